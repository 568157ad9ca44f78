Partial Public Class Form42
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Copies the shared arrays grupp_min, grupp_max, flytande_filter_min, flytande_filter_max and
    ''' row 1 of flytande_gruppfilter, all indexed from 1, into the controls of Form70. Nothing is
    ''' read back or checked, so a min larger than its max is shown as stored.
    ''' </summary>
    Public Sub Laddagruppfilter()
        ' Any failing assignment jumps to slut, where Resume Next continues with the following
        ' statement. For example, a stored value outside a NumericUpDown's Minimum..Maximum makes
        ' the Value setter throw. That one control then keeps its previous value while every later
        ' control is still loaded.
        On Error GoTo slut
        'läser in filterinställningar i filterrutan
        Form70.NumericUpDown1.Value = grupp_min(1)
        ' Groups 2 to 5 go to min controls 4, 6, 8 and 10, counting upward.
        Form70.NumericUpDown4.Value = grupp_min(2)
        Form70.NumericUpDown6.Value = grupp_min(3)
        Form70.NumericUpDown8.Value = grupp_min(4)
        Form70.NumericUpDown10.Value = grupp_min(5)
        ' Groups 6 to 10 run downward, through min controls 20, 18, 16, 14 and 12. For example,
        ' grupp_min(7) lands in NumericUpDown18 and grupp_max(7) in NumericUpDown17.
        Form70.NumericUpDown20.Value = grupp_min(6)
        Form70.NumericUpDown18.Value = grupp_min(7)
        Form70.NumericUpDown16.Value = grupp_min(8)
        Form70.NumericUpDown14.Value = grupp_min(9)
        Form70.NumericUpDown12.Value = grupp_min(10)
        ' Groups 11 to 15 also run downward, from min control 30 to 22.
        Form70.NumericUpDown30.Value = grupp_min(11)
        Form70.NumericUpDown28.Value = grupp_min(12)
        Form70.NumericUpDown26.Value = grupp_min(13)
        Form70.NumericUpDown24.Value = grupp_min(14)
        Form70.NumericUpDown22.Value = grupp_min(15)
        ' Groups 16 to 30 run downward in one block, from min control 60 to 32. For example,
        ' grupp_min(30) goes to NumericUpDown32 and grupp_max(30) to NumericUpDown31.
        Form70.NumericUpDown60.Value = grupp_min(16)
        Form70.NumericUpDown58.Value = grupp_min(17)
        Form70.NumericUpDown56.Value = grupp_min(18)
        Form70.NumericUpDown54.Value = grupp_min(19)
        Form70.NumericUpDown52.Value = grupp_min(20)
        Form70.NumericUpDown50.Value = grupp_min(21)
        Form70.NumericUpDown48.Value = grupp_min(22)
        Form70.NumericUpDown46.Value = grupp_min(23)
        Form70.NumericUpDown44.Value = grupp_min(24)
        Form70.NumericUpDown42.Value = grupp_min(25)
        Form70.NumericUpDown40.Value = grupp_min(26)
        Form70.NumericUpDown38.Value = grupp_min(27)
        Form70.NumericUpDown36.Value = grupp_min(28)
        Form70.NumericUpDown34.Value = grupp_min(29)
        Form70.NumericUpDown32.Value = grupp_min(30)
        'grupper
        Form70.NumericUpDown2.Value = grupp_max(1)
        Form70.NumericUpDown3.Value = grupp_max(2)
        Form70.NumericUpDown5.Value = grupp_max(3)
        Form70.NumericUpDown7.Value = grupp_max(4)
        Form70.NumericUpDown9.Value = grupp_max(5)
        Form70.NumericUpDown19.Value = grupp_max(6)
        Form70.NumericUpDown17.Value = grupp_max(7)
        Form70.NumericUpDown15.Value = grupp_max(8)
        Form70.NumericUpDown13.Value = grupp_max(9)
        Form70.NumericUpDown11.Value = grupp_max(10)
        Form70.NumericUpDown29.Value = grupp_max(11)
        Form70.NumericUpDown27.Value = grupp_max(12)
        Form70.NumericUpDown25.Value = grupp_max(13)
        Form70.NumericUpDown23.Value = grupp_max(14)
        Form70.NumericUpDown21.Value = grupp_max(15)
        Form70.NumericUpDown59.Value = grupp_max(16)
        Form70.NumericUpDown57.Value = grupp_max(17)
        Form70.NumericUpDown55.Value = grupp_max(18)
        Form70.NumericUpDown53.Value = grupp_max(19)
        Form70.NumericUpDown51.Value = grupp_max(20)
        Form70.NumericUpDown49.Value = grupp_max(21)
        Form70.NumericUpDown47.Value = grupp_max(22)
        Form70.NumericUpDown45.Value = grupp_max(23)
        Form70.NumericUpDown43.Value = grupp_max(24)
        Form70.NumericUpDown41.Value = grupp_max(25)
        Form70.NumericUpDown39.Value = grupp_max(26)
        Form70.NumericUpDown37.Value = grupp_max(27)
        Form70.NumericUpDown35.Value = grupp_max(28)
        Form70.NumericUpDown33.Value = grupp_max(29)
        Form70.NumericUpDown31.Value = grupp_max(30)
        'grupp
        Form70.NumericUpDown81.Value = flytande_filter_min(1)
        Form70.NumericUpDown82.Value = flytande_filter_max(1)
        Form70.NumericUpDown83.Value = flytande_filter_min(2)
        Form70.NumericUpDown84.Value = flytande_filter_max(2)
        Form70.NumericUpDown85.Value = flytande_filter_min(3)
        Form70.NumericUpDown86.Value = flytande_filter_max(3)
        Form70.NumericUpDown87.Value = flytande_filter_min(4)
        Form70.NumericUpDown88.Value = flytande_filter_max(4)

        ' Only row 1 of the two-dimensional flytande_gruppfilter is read, at columns 1 to 30, and
        ' column k drives CheckBox(k+4). Each flag sets both Checked and BackColor, LightGreen
        ' when true and Lavender when false. The statements are not always in the same order, but
        ' both properties end up set on every path.
        If flytande_gruppfilter(1, 1) = True Then
            Form70.CheckBox5.Checked = True
            Form70.CheckBox5.BackColor = Color.LightGreen
        Else
            Form70.CheckBox5.BackColor = Color.Lavender
            Form70.CheckBox5.Checked = False
        End If
        If flytande_gruppfilter(1, 2) = True Then
            Form70.CheckBox6.BackColor = Color.LightGreen
            Form70.CheckBox6.Checked = True
        Else
            Form70.CheckBox6.BackColor = Color.Lavender
            Form70.CheckBox6.Checked = False
        End If
        If flytande_gruppfilter(1, 3) = True Then
            Form70.CheckBox7.BackColor = Color.LightGreen
            Form70.CheckBox7.Checked = True
        Else
            Form70.CheckBox7.BackColor = Color.Lavender
            Form70.CheckBox7.Checked = False
        End If
        If flytande_gruppfilter(1, 4) = True Then
            Form70.CheckBox8.BackColor = Color.LightGreen
            Form70.CheckBox8.Checked = True
        Else
            Form70.CheckBox8.BackColor = Color.Lavender
            Form70.CheckBox8.Checked = False
        End If
        If flytande_gruppfilter(1, 5) = True Then
            Form70.CheckBox9.BackColor = Color.LightGreen
            Form70.CheckBox9.Checked = True
        Else
            Form70.CheckBox9.BackColor = Color.Lavender
            Form70.CheckBox9.Checked = False
        End If
        If flytande_gruppfilter(1, 6) = True Then
            Form70.CheckBox10.BackColor = Color.LightGreen
            Form70.CheckBox10.Checked = True
        Else
            Form70.CheckBox10.BackColor = Color.Lavender
            Form70.CheckBox10.Checked = False
        End If
        If flytande_gruppfilter(1, 7) = True Then
            Form70.CheckBox11.BackColor = Color.LightGreen
            Form70.CheckBox11.Checked = True
        Else
            Form70.CheckBox11.BackColor = Color.Lavender
            Form70.CheckBox11.Checked = False
        End If
        If flytande_gruppfilter(1, 8) = True Then
            Form70.CheckBox12.BackColor = Color.LightGreen
            Form70.CheckBox12.Checked = True
        Else
            Form70.CheckBox12.BackColor = Color.Lavender
            Form70.CheckBox12.Checked = False
        End If
        If flytande_gruppfilter(1, 9) = True Then
            Form70.CheckBox13.BackColor = Color.LightGreen
            Form70.CheckBox13.Checked = True
        Else
            Form70.CheckBox13.BackColor = Color.Lavender
            Form70.CheckBox13.Checked = False
        End If
        If flytande_gruppfilter(1, 10) = True Then
            ' Here Checked is set before BackColor, the reverse of most neighbouring blocks. The
            ' final state of the box is the same either way.
            Form70.CheckBox14.Checked = True
            Form70.CheckBox14.BackColor = Color.LightGreen
        Else
            Form70.CheckBox14.BackColor = Color.Lavender
            Form70.CheckBox14.Checked = False
        End If
        If flytande_gruppfilter(1, 11) = True Then
            Form70.CheckBox15.BackColor = Color.LightGreen
            Form70.CheckBox15.Checked = True
        Else
            Form70.CheckBox15.BackColor = Color.Lavender
            Form70.CheckBox15.Checked = False
        End If
        If flytande_gruppfilter(1, 12) = True Then
            Form70.CheckBox16.BackColor = Color.LightGreen
            Form70.CheckBox16.Checked = True
        Else
            Form70.CheckBox16.BackColor = Color.Lavender
            Form70.CheckBox16.Checked = False
        End If
        If flytande_gruppfilter(1, 13) = True Then
            Form70.CheckBox17.BackColor = Color.LightGreen
            Form70.CheckBox17.Checked = True
        Else
            Form70.CheckBox17.BackColor = Color.Lavender
            Form70.CheckBox17.Checked = False
        End If
        If flytande_gruppfilter(1, 14) = True Then
            Form70.CheckBox18.BackColor = Color.LightGreen
            Form70.CheckBox18.Checked = True
        Else
            Form70.CheckBox18.BackColor = Color.Lavender
            Form70.CheckBox18.Checked = False
        End If
        If flytande_gruppfilter(1, 15) = True Then
            Form70.CheckBox19.BackColor = Color.LightGreen
            Form70.CheckBox19.Checked = True
        Else
            Form70.CheckBox19.BackColor = Color.Lavender
            Form70.CheckBox19.Checked = False
        End If
        If flytande_gruppfilter(1, 16) = True Then
            Form70.CheckBox20.BackColor = Color.LightGreen
            Form70.CheckBox20.Checked = True
        Else
            Form70.CheckBox20.BackColor = Color.Lavender
            Form70.CheckBox20.Checked = False
        End If
        'Grupp
        If flytande_gruppfilter(1, 17) = True Then
            Form70.CheckBox21.BackColor = Color.LightGreen
            Form70.CheckBox21.Checked = True
        Else
            Form70.CheckBox21.BackColor = Color.Lavender
            Form70.CheckBox21.Checked = False
        End If
        If flytande_gruppfilter(1, 18) = True Then
            Form70.CheckBox22.BackColor = Color.LightGreen
            Form70.CheckBox22.Checked = True
        Else
            Form70.CheckBox22.BackColor = Color.Lavender
            Form70.CheckBox22.Checked = False
        End If
        If flytande_gruppfilter(1, 19) = True Then
            Form70.CheckBox23.BackColor = Color.LightGreen
            Form70.CheckBox23.Checked = True
        Else
            Form70.CheckBox23.BackColor = Color.Lavender
            Form70.CheckBox23.Checked = False
        End If
        If flytande_gruppfilter(1, 20) = True Then
            Form70.CheckBox24.BackColor = Color.LightGreen
            Form70.CheckBox24.Checked = True
        Else
            Form70.CheckBox24.BackColor = Color.Lavender
            Form70.CheckBox24.Checked = False
        End If
        If flytande_gruppfilter(1, 21) = True Then
            Form70.CheckBox25.BackColor = Color.LightGreen
            Form70.CheckBox25.Checked = True
        Else
            Form70.CheckBox25.BackColor = Color.Lavender
            Form70.CheckBox25.Checked = False
        End If
        If flytande_gruppfilter(1, 22) = True Then
            Form70.CheckBox26.BackColor = Color.LightGreen
            Form70.CheckBox26.Checked = True
        Else
            Form70.CheckBox26.BackColor = Color.Lavender
            Form70.CheckBox26.Checked = False
        End If
        If flytande_gruppfilter(1, 23) = True Then
            Form70.CheckBox27.BackColor = Color.LightGreen
            Form70.CheckBox27.Checked = True
        Else
            Form70.CheckBox27.BackColor = Color.Lavender
            Form70.CheckBox27.Checked = False
        End If
        If flytande_gruppfilter(1, 24) = True Then
            Form70.CheckBox28.BackColor = Color.LightGreen
            Form70.CheckBox28.Checked = True
        Else
            Form70.CheckBox28.BackColor = Color.Lavender
            Form70.CheckBox28.Checked = False
        End If
        If flytande_gruppfilter(1, 25) = True Then
            Form70.CheckBox29.BackColor = Color.LightGreen
            Form70.CheckBox29.Checked = True
        Else
            Form70.CheckBox29.BackColor = Color.Lavender
            Form70.CheckBox29.Checked = False
        End If
        If flytande_gruppfilter(1, 26) = True Then
            Form70.CheckBox30.BackColor = Color.LightGreen
            Form70.CheckBox30.Checked = True
        Else
            Form70.CheckBox30.BackColor = Color.Lavender
            Form70.CheckBox30.Checked = False
        End If
        If flytande_gruppfilter(1, 27) = True Then
            Form70.CheckBox31.BackColor = Color.LightGreen
            Form70.CheckBox31.Checked = True
        Else
            Form70.CheckBox31.BackColor = Color.Lavender
            Form70.CheckBox31.Checked = False
        End If
        If flytande_gruppfilter(1, 28) = True Then
            Form70.CheckBox32.BackColor = Color.LightGreen
            Form70.CheckBox32.Checked = True
        Else
            Form70.CheckBox32.BackColor = Color.Lavender
            Form70.CheckBox32.Checked = False
        End If
        'Grupp
        If flytande_gruppfilter(1, 29) = True Then
            Form70.CheckBox33.Checked = True
            Form70.CheckBox33.BackColor = Color.LightGreen
        Else
            Form70.CheckBox33.BackColor = Color.Lavender
            Form70.CheckBox33.Checked = False
        End If
        If flytande_gruppfilter(1, 30) = True Then
            Form70.CheckBox34.BackColor = Color.LightGreen
            Form70.CheckBox34.Checked = True
        Else
            Form70.CheckBox34.BackColor = Color.Lavender
            Form70.CheckBox34.Checked = False
        End If
        ' Leaves before reaching slut, because executing Resume Next when no error is active would
        ' itself raise an error.
        Exit Sub
' Error target for the whole method. Resume Next returns to the statement after the one that
' failed.
slut:
        Resume Next
    End Sub


    ''' <summary>
    ''' Shows the grid's file name, without its extension, whenever a cell is entered. It reads
    ''' column 2 of the current row. For example, entering row 3 reads row 3.
    ''' </summary>
    Private Sub DataGridView1_CellEnter(sender As Object, e As DataGridViewCellEventArgs) Handles DataGridView1.CellEnter
        ' Every failure below is skipped rather than reported. If CurrentRow is Nothing, r stays
        ' 0, so row 0 is read.
        On Error Resume Next
        Dim r As Integer
        Dim t As Integer
        Dim s As String
        r = DataGridView1.CurrentRow.Index
        t = r
        ' The clamp keeps the index at 0 or more, so Item is never asked for a negative row.
        If t < 0 Then t = 0
        ' If the cell is empty, ToString fails and s keeps its initial value of Nothing.
        s = DataGridView1.Item(2, t).Value.ToString
        ' Mid from position 1 for Len(s) - 4 characters drops the last four characters. For
        ' example, "omgang1.txt" (11 characters) becomes "omgang1" (7). If s is shorter than four
        ' characters, or is Nothing, the length is negative and Mid throws. The error is skipped
        ' and TextBox1 keeps its old text.
        TextBox1.Text = Mid(s, 1, Len(s) - 4)
    End Sub

    ''' <summary>
    ''' The handlers from here to the end are wired through Handles but contain no statements, so
    ''' these events change nothing.
    ''' </summary>
    Private Sub DataGridView1_CellMouseMove(sender As Object, e As DataGridViewCellMouseEventArgs) Handles DataGridView1.CellMouseMove
    End Sub

    ''' <summary>
    ''' Runs each time CellEnter assigns TextBox1.Text, with no effect.
    ''' </summary>
    Private Sub TextBox1_TextChanged(sender As Object, e As EventArgs) Handles TextBox1.TextChanged
    End Sub

    Private Sub TabPage1_Click(sender As Object, e As EventArgs) Handles TabPage1.Click
    End Sub

    Private Sub Label3_Click(sender As Object, e As EventArgs) Handles Label3.Click

    End Sub
End Class
