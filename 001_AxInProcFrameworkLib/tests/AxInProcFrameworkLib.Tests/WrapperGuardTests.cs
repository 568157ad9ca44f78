/*
 * Calls each wrapper on a new AxInProcComponentFx that never gets a handle, and checks that the
 * call throws AxHost.InvalidActiveXStateException and that the exception's text ends with a colon
 * and the wrapper's name. Wrappers supplies the name and call pairs that xUnit passes into the
 * theory.
 */
using System;
using System.Collections.Generic;
using System.Windows.Forms;
using AxInProcFrameworkLib;
using Xunit;

public class WrapperGuardTests
{
    /// <summary>
    /// Each row pairs the name the exception text should end with and a lambda that calls that
    /// wrapper. The test never inspects the argument values.
    /// </summary>
    public static IEnumerable<object[]> Wrappers()
    {
        yield return new object[] { "CheckExistence", (Action<AxInProcComponentFx>)(c => c.CheckExistence()) };
        yield return new object[] { "GetVersion", (Action<AxInProcComponentFx>)(c => c.GetVersion()) };
        yield return new object[] { "GetLaunchStatus", (Action<AxInProcComponentFx>)(c => c.GetLaunchStatus()) };
        yield return new object[] { "Load", (Action<AxInProcComponentFx>)(c => c.Load("type", null)) };
        yield return new object[] { "UnLoad", (Action<AxInProcComponentFx>)(c => c.UnLoad()) };
        yield return new object[] { "ProcessMethod", (Action<AxInProcComponentFx>)(c => c.ProcessMethod("m", null)) };
        yield return new object[] { "PingResponse", (Action<AxInProcComponentFx>)(c => c.PingResponse()) };
        yield return new object[] { "Log", (Action<AxInProcComponentFx>)(c => c.Log("text")) };
        yield return new object[] { "SetLogLevel", (Action<AxInProcComponentFx>)(c => c.SetLogLevel(2)) };
    }

    [Theory]
    [MemberData(nameof(Wrappers))]
    public void CallBeforeTheControlIsAttachedThrowsNamingTheMethod(string method, Action<AxInProcComponentFx> call)
    {
        var control = new AxInProcComponentFx();
        var e = Assert.Throws<AxHost.InvalidActiveXStateException>(() => call(control));
        // For the Load row, e.ToString() must end with ":Load". The test matches the full ToString
        // text, not Message.
        Assert.EndsWith(":" + method, e.ToString());
    }
}
