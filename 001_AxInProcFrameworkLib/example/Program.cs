// Puts the control on a form, calls one wrapper and prints what a caller sees.
using System;
using System.Windows.Forms;
using AxInProcFrameworkLib;

static class Program
{
    /// <summary>
    /// Hosting an ActiveX control needs a single-threaded apartment, and AxHost throws
    /// ThreadStateException when it is missing.
    /// </summary>
    [STAThread]
    static void Main()
    {
        var form = new Form();
        var control = new AxInProcComponentFx();
        form.Controls.Add(control);
        try
        {
            // No handle exists yet, so the wrapper's state check is expected to throw, and the
            // catch prints the whole exception.
            Console.WriteLine("GetVersion: " + control.GetVersion());
        }
        catch (AxHost.InvalidActiveXStateException e)
        {
            Console.WriteLine("GetVersion before the control is attached: " + e.GetType().Name + ": " + e);
        }
        try
        {
            // The string is built left to right, so reading Handle creates the handle and the
            // ActiveX instance before CheckExistence runs, and that creation can itself throw.
            Console.WriteLine("Handle " + control.Handle + ", CheckExistence: " + control.CheckExistence());
        }
        catch (Exception e)
        {
            Console.WriteLine("Creating the control's handle: " + e.GetType().Name + ": " + e.Message);
        }
    }
}
