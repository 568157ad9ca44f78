Imports System.Data.OleDb.OleDbParameterCollection
Imports System.Data.OleDb
Imports Newtonsoft.Json
Imports System.Net.Mail

Partial Public Class Form69
    Inherits System.Windows.Forms.Form


    ''' <summary>
    ''' ValueChanged fires on every step a user clicks or types, and also when code assigns Value.
    ''' Assigning the value the control already holds raises nothing. Each change runs the whole
    ''' chain in a fixed order: berakna first, then bygg and bygga, and visamall_bygg last. The view
    ''' refresh therefore always comes after both rebuild calls. If code in the chain assigns a
    ''' different Value to either selector, ValueChanged fires again and the chain runs again before
    ''' the first pass finishes.
    ''' </summary>
    Private Sub NumericUpDown1_ValueChanged(sender As Object, e As EventArgs) Handles NumericUpDown1.ValueChanged
        berakna()

        bygg()
        bygga()
        visamall_bygg()
    End Sub

    ''' <summary>
    ''' This handler runs exactly the same four calls in the same order as the other selector's
    ''' handler. Any change to the sequence must be made in both handlers, or the two selectors will
    ''' leave the form in different states after a change.
    ''' </summary>
    Private Sub NumericUpDown2_ValueChanged(sender As Object, e As EventArgs) Handles NumericUpDown2.ValueChanged
        berakna()
        bygg()
        bygga()
        visamall_bygg()

    End Sub

End Class
