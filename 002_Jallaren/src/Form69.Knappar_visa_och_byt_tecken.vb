Imports System
Imports System.Data.SqlClient
Imports Newtonsoft.Json
Imports Newtonsoft.Json.Linq


Partial Public Class Form69
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Runs berakna before visamall_golay, so the display step sees whatever the first call leaves
    ''' behind.
    ''' </summary>
    Private Sub Button444_Click(sender As Object, e As EventArgs)
        berakna()
        visamall_golay()
    End Sub
    Private Sub Button2_Click(sender As Object, e As EventArgs) 

    End Sub

    Private Sub Label175_Click(sender As Object, e As EventArgs)

    End Sub

    Private Sub Label174_Click(sender As Object, e As EventArgs)

    End Sub

    Private Sub Panel30_Paint(sender As Object, e As PaintEventArgs)

    End Sub

    Private Sub Button3_Click(sender As Object, e As EventArgs)

        DataGridView1.Rows.Clear()
        ' Column 0 holds the match names and columns 1 to 40 hold template rows, giving 41
        ' columns.
        DataGridView1.ColumnCount = 41
        ' Adds spelobjekt empty rows; the later loop that labels rows 0 to 12 needs at least 13 of
        ' them.
        DataGridView1.Rows.Add(spelobjekt)
        DataGridView1.Columns(0).Width = 62
        senaste_mall = "Fil"
        ' Each pass of i3 overwrites the same element, so radnummer_mall(i, i2) ends up as
        ' Mid(radnummer_mall_golay(i), i2, 3). For example, with "1X2X" and i2 = 2, it keeps
        ' "X2X".
        For i = 1 To rader_mall_fil
            For i2 As Integer = 1 To 13
                For i3 As Integer = 1 To 3

                    radnummer_mall(i, i2) = Mid(radnummer_mall_golay(i), i2, i3)

                Next

            Next

        Next

        Label47.Text = ""
        Label48.Text = ""
        Label49.Text = ""
        ' Labels 51 and 54 both show the template's row count. Later steps read Label54 back to
        ' size the range limits.
        Label51.Text = rader_mall_fil
        Label54.Text = rader_mall_fil
        Label52.Text = Label10.Text
        Label53.Text = Label13.Text
        Label55.Text = Label10.Text
        Label56.Text = Label13.Text
        For i2 As Integer = 1 To 40
            DataGridView1.Columns(i2).Width = 41
        Next
        For i2 As Integer = 0 To 12
            DataGridView1.Rows(i2).Cells(0).Value = "Match " & i2 + 1
        Next
        For i = 0 To 40
            If i > 0 Then DataGridView1.Columns(i).HeaderText = "" & i & ""
            DataGridView1.Rows(0).Cells(i).Style.BackColor = Color.Beige
            DataGridView1.Rows(1).Cells(i).Style.BackColor = Color.Beige
            DataGridView1.Rows(2).Cells(i).Style.BackColor = Color.Beige
            ' Each condition checks spelobjekt before colouring that row, so row 12 is coloured
            ' only when there are at least 13 rows.
            If spelobjekt > 3 Then DataGridView1.Rows(6).Cells(i).Style.BackColor = Color.Beige
            If spelobjekt > 7 Then DataGridView1.Rows(7).Cells(i).Style.BackColor = Color.Beige
            If spelobjekt > 8 Then DataGridView1.Rows(8).Cells(i).Style.BackColor = Color.Beige
            If spelobjekt > 12 Then DataGridView1.Rows(12).Cells(i).Style.BackColor = Color.Beige
        Next
        ' Runs visa_mall_fil only after the grid's rows, widths, headers and colours are set.
        visa_mall_fil()
        NumericUpDown5.Maximum = Val(Label54.Text)
        NumericUpDown6.Maximum = Val(Label54.Text)
        ' A count of 0 would leave Maximum at 0, and setting Value to 1 would then be out of
        ' range. Raising Maximum to 1 keeps that assignment valid.
        If NumericUpDown5.Maximum = 0 Then NumericUpDown5.Maximum = 1
        If NumericUpDown6.Maximum = 0 Then NumericUpDown6.Maximum = 1
        ' Both limits span the whole file. With 27 rows, NumericUpDown5 is 1 and NumericUpDown6 is
        ' 27.
        NumericUpDown5.Value = 1
        NumericUpDown6.Value = Val(Label54.Text)

    End Sub

    Private Sub Button220_Click(sender As Object, e As EventArgs)


    End Sub

    ''' <summary>
    ''' This is the handler wired to Button2 with Handles. It passes the click to bytut.
    ''' </summary>
    Private Sub Button2_Click_1(sender As Object, e As EventArgs) Handles Button2.Click
        bytut()
    End Sub


End Class
