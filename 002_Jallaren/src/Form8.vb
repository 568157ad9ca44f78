''' <summary>
''' Joins the designer partial of Form8, so each control is a WithEvents field built in
''' InitializeComponent, and Handles clauses bind subs here to its events.
''' </summary>
Public Class Form8

    Private Sub Form8_GotFocus(sender As Object, e As EventArgs) Handles Me.GotFocus
    End Sub

    Private Sub Form8_Load(sender As Object, e As EventArgs) Handles MyBase.Load

    End Sub

    ''' <summary>
    ''' Of the 0 to 100 grid, only Button4 ("0"), Button16 ("12") and Button49 ("45") are bound
    ''' here.
    ''' </summary>
    Private Sub Button4_Click(sender As Object, e As EventArgs) Handles Button4.Click

    End Sub

    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click

    End Sub

    Private Sub Button16_Click(sender As Object, e As EventArgs) Handles Button16.Click

    End Sub

    Private Sub Button49_Click(sender As Object, e As EventArgs) Handles Button49.Click

    End Sub
End Class
