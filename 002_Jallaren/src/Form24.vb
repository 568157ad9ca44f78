''' <summary>
''' Lets the user pick, row by row, which counts of two-, three- and four-sign combinations the base
''' frame filter accepts. Each pick is stored as a Boolean in antal_tkn2_grundram,
''' antal_tkn3_grundram or antal_tkn4_grundram, at the index equal to the count printed on the
''' button. Every toggle or clear ends in check_tkn2, check_tkn3 or check_tkn4, which recompute
''' filter(37), filter(38) or filter(39) from that row's array. They then hand over to
''' check_knappar_farg, which recolours Form6.Button9 and calls Form2.Stoppared.
''' skapaantalspelobjekt shows or hides the higher count buttons according to spelobjekt.
''' </summary>
Public Class Form24
    ''' <summary>
    ''' Derives filter(37) from the two-sign row, so the flag is True exactly when at least one
    ''' entry from 0 to 9 of antal_tkn2_grundram is True. For example, with only entry 4 set, the
    ''' loop sets the flag at i = 4 and nothing resets it afterwards; with every entry False, the
    ''' flag keeps the False written first.
    ''' </summary>
    Sub check_tkn2()
        ' The reset comes first so that an empty row ends False; without it, a flag raised by an
        ' earlier click could never drop back.
        filter(37) = False

        For i As Integer = 0 To 9
            If antal_tkn2_grundram(i) = True Then
                filter(37) = True
            End If
        Next

        ' Runs only after the flag is final, so the indicator reflects this row's new state
        ' together with the current flags of the other two rows.
        check_knappar_farg()

    End Sub
    ''' <summary>
    ''' Same rule as check_tkn2 for the three-sign row: filter(38) is True when any entry from 0 to
    ''' 12 of antal_tkn3_grundram is set, which covers the '0' button and the counts 1 to 12.
    ''' </summary>
    Sub check_tkn3()
        filter(38) = False

        For i As Integer = 0 To 12
            If antal_tkn3_grundram(i) = True Then
                filter(38) = True
            End If
        Next

        check_knappar_farg()

    End Sub
    ''' <summary>
    ''' Same rule again for the four-sign row, scanning entries 0 to 11 into filter(39); this row's
    ''' buttons go up to count 11.
    ''' </summary>
    Sub check_tkn4()
        filter(39) = False

        For i As Integer = 0 To 11
            If antal_tkn4_grundram(i) = True Then
                filter(39) = True
            End If
        Next

        check_knappar_farg()

    End Sub
    ''' <summary>
    ''' Shared tail of every change on this form. It reads only filter(37) to filter(39), so it must
    ''' run after the relevant check routine has recomputed its own flag.
    ''' </summary>
    Sub check_knappar_farg()
        ' Gold means at least one row has a selection; for example, filter(38) True on its own
        ' with the other two False still gives Gold.
        If filter(37) = True Or filter(38) = True Or filter(39) = True Then
            Form6.Button9.BackColor = Color.Gold
        Else
            Form6.Button9.BackColor = Color.WhiteSmoke
        End If

        ' Called on every change, including clears that leave all three flags False, so Form2 is
        ' updated whether the filter was switched on or off.
        Form2.Stoppared()

    End Sub

    ''' <summary>
    ''' Each count button toggles the array entry whose index equals the number on its face (Button2
    ''' shows '1' and owns index 1). It paints itself Gold when selected and White when not, so the
    ''' colour and the entry must always be changed together.
    ''' </summary>
    Private Sub Button2_Click(sender As Object, e As EventArgs) Handles Button2.Click
        If antal_tkn2_grundram(1) = False Then
            antal_tkn2_grundram(1) = True
            Button2.BackColor = Color.Gold
        Else
            antal_tkn2_grundram(1) = False
            Button2.BackColor = Color.White
        End If
        ' Recomputes the row flag after the toggle; calling it before the assignment would leave
        ' filter(37) one click behind.
        check_tkn2()
    End Sub

    Private Sub Button3_Click(sender As Object, e As EventArgs) Handles Button3.Click
        If antal_tkn2_grundram(2) = False Then
            antal_tkn2_grundram(2) = True
            Button3.BackColor = Color.Gold
        Else
            antal_tkn2_grundram(2) = False
            Button3.BackColor = Color.White
        End If
        check_tkn2()
    End Sub

    Private Sub Button4_Click(sender As Object, e As EventArgs) Handles Button4.Click
        If antal_tkn2_grundram(3) = False Then
            antal_tkn2_grundram(3) = True
            Button4.BackColor = Color.Gold
        Else
            antal_tkn2_grundram(3) = False
            Button4.BackColor = Color.White
        End If
        check_tkn2()
    End Sub

    Private Sub Button5_Click(sender As Object, e As EventArgs) Handles Button5.Click
        If antal_tkn2_grundram(4) = False Then
            antal_tkn2_grundram(4) = True
            Button5.BackColor = Color.Gold
        Else
            antal_tkn2_grundram(4) = False
            Button5.BackColor = Color.White
        End If
        check_tkn2()
    End Sub

    Private Sub Button6_Click(sender As Object, e As EventArgs) Handles Button6.Click
        If antal_tkn2_grundram(5) = False Then
            antal_tkn2_grundram(5) = True
            Button6.BackColor = Color.Gold
        Else
            antal_tkn2_grundram(5) = False
            Button6.BackColor = Color.White
        End If
        check_tkn2()
    End Sub

    Private Sub Button7_Click(sender As Object, e As EventArgs) Handles Button7.Click
        If antal_tkn2_grundram(6) = False Then
            antal_tkn2_grundram(6) = True
            Button7.BackColor = Color.Gold
        Else
            antal_tkn2_grundram(6) = False
            Button7.BackColor = Color.White
        End If
        check_tkn2()
    End Sub

    Private Sub Button8_Click(sender As Object, e As EventArgs) Handles Button8.Click
        If antal_tkn2_grundram(7) = False Then
            antal_tkn2_grundram(7) = True
            Button8.BackColor = Color.Gold
        Else
            antal_tkn2_grundram(7) = False
            Button8.BackColor = Color.White
        End If
        check_tkn2()
    End Sub

    Private Sub Button9_Click(sender As Object, e As EventArgs) Handles Button9.Click
        If antal_tkn2_grundram(8) = False Then
            antal_tkn2_grundram(8) = True
            Button9.BackColor = Color.Gold
        Else
            antal_tkn2_grundram(8) = False
            Button9.BackColor = Color.White
        End If
        check_tkn2()
    End Sub

    Private Sub Button10_Click(sender As Object, e As EventArgs) Handles Button10.Click
        If antal_tkn2_grundram(9) = False Then
            antal_tkn2_grundram(9) = True
            Button10.BackColor = Color.Gold
        Else
            antal_tkn2_grundram(9) = False
            Button10.BackColor = Color.White
        End If
        check_tkn2()
    End Sub

    '----------- TKN 3 --------------

    Private Sub Button29_Click(sender As Object, e As EventArgs) Handles Button29.Click
        ' In the three-sign row the button names do not follow the counts: Button29 to Button25
        ' hold counts 1 to 5, Button1 holds 6 and Button11 to Button16 hold 7 to 12, so go by the
        ' index written, not the name.
        If antal_tkn3_grundram(1) = False Then
            antal_tkn3_grundram(1) = True
            Button29.BackColor = Color.Gold
        Else
            antal_tkn3_grundram(1) = False
            Button29.BackColor = Color.White
        End If
        check_tkn3()
    End Sub
    Private Sub Button28_Click(sender As Object, e As EventArgs) Handles Button28.Click
        If antal_tkn3_grundram(2) = False Then
            antal_tkn3_grundram(2) = True
            Button28.BackColor = Color.Gold
        Else
            antal_tkn3_grundram(2) = False
            Button28.BackColor = Color.White
        End If
        check_tkn3()
    End Sub
    Private Sub Button27_Click(sender As Object, e As EventArgs) Handles Button27.Click
        If antal_tkn3_grundram(3) = False Then
            antal_tkn3_grundram(3) = True
            Button27.BackColor = Color.Gold
        Else
            antal_tkn3_grundram(3) = False
            Button27.BackColor = Color.White
        End If
        check_tkn3()
    End Sub
    Private Sub Button26_Click(sender As Object, e As EventArgs) Handles Button26.Click
        If antal_tkn3_grundram(4) = False Then
            antal_tkn3_grundram(4) = True
            Button26.BackColor = Color.Gold
        Else
            antal_tkn3_grundram(4) = False
            Button26.BackColor = Color.White
        End If
        check_tkn3()
    End Sub
    Private Sub Button25_Click(sender As Object, e As EventArgs) Handles Button25.Click
        If antal_tkn3_grundram(5) = False Then
            antal_tkn3_grundram(5) = True
            Button25.BackColor = Color.Gold
        Else
            antal_tkn3_grundram(5) = False
            Button25.BackColor = Color.White
        End If
        check_tkn3()
    End Sub
    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click
        If antal_tkn3_grundram(6) = False Then
            antal_tkn3_grundram(6) = True
            Button1.BackColor = Color.Gold
        Else
            antal_tkn3_grundram(6) = False
            Button1.BackColor = Color.White
        End If
        check_tkn3()
    End Sub
    Private Sub Button11_Click(sender As Object, e As EventArgs) Handles Button11.Click
        If antal_tkn3_grundram(7) = False Then
            antal_tkn3_grundram(7) = True
            Button11.BackColor = Color.Gold
        Else
            antal_tkn3_grundram(7) = False
            Button11.BackColor = Color.White
        End If
        check_tkn3()
    End Sub
    Private Sub Button12_Click(sender As Object, e As EventArgs) Handles Button12.Click
        If antal_tkn3_grundram(8) = False Then
            antal_tkn3_grundram(8) = True
            Button12.BackColor = Color.Gold
        Else
            antal_tkn3_grundram(8) = False
            Button12.BackColor = Color.White
        End If
        check_tkn3()
    End Sub

    Private Sub Button13_Click(sender As Object, e As EventArgs) Handles Button13.Click
        If antal_tkn3_grundram(9) = False Then
            antal_tkn3_grundram(9) = True
            Button13.BackColor = Color.Gold
        Else
            antal_tkn3_grundram(9) = False
            Button13.BackColor = Color.White
        End If
        check_tkn3()
    End Sub
    Private Sub Button14_Click(sender As Object, e As EventArgs) Handles Button14.Click
        If antal_tkn3_grundram(10) = False Then
            antal_tkn3_grundram(10) = True
            Button14.BackColor = Color.Gold
        Else
            antal_tkn3_grundram(10) = False
            Button14.BackColor = Color.White
        End If
        check_tkn3()
    End Sub
    Private Sub Button15_Click(sender As Object, e As EventArgs) Handles Button15.Click
        If antal_tkn3_grundram(11) = False Then
            antal_tkn3_grundram(11) = True
            Button15.BackColor = Color.Gold
        Else
            antal_tkn3_grundram(11) = False
            Button15.BackColor = Color.White
        End If
        check_tkn3()
    End Sub

    Private Sub Button16_Click(sender As Object, e As EventArgs) Handles Button16.Click
        If antal_tkn3_grundram(12) = False Then
            antal_tkn3_grundram(12) = True
            Button16.BackColor = Color.Gold
        Else
            antal_tkn3_grundram(12) = False
            Button16.BackColor = Color.White
        End If
        check_tkn3()
    End Sub

    '---------- TKN 4 ------------

    Private Sub Button44_Click(sender As Object, e As EventArgs) Handles Button44.Click
        ' In the four-sign row, Button44 down to Button40 hold counts 1 to 5 and Button17 to
        ' Button22 hold 6 to 11; each one writes antal_tkn4_grundram at its count and then calls
        ' check_tkn4.
        If antal_tkn4_grundram(1) = False Then
            antal_tkn4_grundram(1) = True
            Button44.BackColor = Color.Gold
        Else
            antal_tkn4_grundram(1) = False
            Button44.BackColor = Color.White
        End If
        check_tkn4()
    End Sub

    Private Sub Button43_Click(sender As Object, e As EventArgs) Handles Button43.Click
        If antal_tkn4_grundram(2) = False Then
            antal_tkn4_grundram(2) = True
            Button43.BackColor = Color.Gold
        Else
            antal_tkn4_grundram(2) = False
            Button43.BackColor = Color.White
        End If
        check_tkn4()
    End Sub
    Private Sub Button42_Click(sender As Object, e As EventArgs) Handles Button42.Click
        If antal_tkn4_grundram(3) = False Then
            antal_tkn4_grundram(3) = True
            Button42.BackColor = Color.Gold
        Else
            antal_tkn4_grundram(3) = False
            Button42.BackColor = Color.White
        End If
        check_tkn4()
    End Sub
    Private Sub Button41_Click(sender As Object, e As EventArgs) Handles Button41.Click
        If antal_tkn4_grundram(4) = False Then
            antal_tkn4_grundram(4) = True
            Button41.BackColor = Color.Gold
        Else
            antal_tkn4_grundram(4) = False
            Button41.BackColor = Color.White
        End If
        check_tkn4()
    End Sub
    Private Sub Button40_Click(sender As Object, e As EventArgs) Handles Button40.Click
        If antal_tkn4_grundram(5) = False Then
            antal_tkn4_grundram(5) = True
            Button40.BackColor = Color.Gold
        Else
            antal_tkn4_grundram(5) = False
            Button40.BackColor = Color.White
        End If
        check_tkn4()
    End Sub
    Private Sub Button17_Click(sender As Object, e As EventArgs) Handles Button17.Click
        If antal_tkn4_grundram(6) = False Then
            antal_tkn4_grundram(6) = True
            Button17.BackColor = Color.Gold
        Else
            antal_tkn4_grundram(6) = False
            Button17.BackColor = Color.White
        End If
        check_tkn4()
    End Sub
    Private Sub Button18_Click(sender As Object, e As EventArgs) Handles Button18.Click
        If antal_tkn4_grundram(7) = False Then
            antal_tkn4_grundram(7) = True
            Button18.BackColor = Color.Gold
        Else
            antal_tkn4_grundram(7) = False
            Button18.BackColor = Color.White
        End If
        check_tkn4()
    End Sub
    Private Sub Button19_Click(sender As Object, e As EventArgs) Handles Button19.Click
        If antal_tkn4_grundram(8) = False Then
            antal_tkn4_grundram(8) = True
            Button19.BackColor = Color.Gold
        Else
            antal_tkn4_grundram(8) = False
            Button19.BackColor = Color.White
        End If
        check_tkn4()
    End Sub

    Private Sub Button20_Click(sender As Object, e As EventArgs) Handles Button20.Click
        If antal_tkn4_grundram(9) = False Then
            antal_tkn4_grundram(9) = True
            Button20.BackColor = Color.Gold
        Else
            antal_tkn4_grundram(9) = False
            Button20.BackColor = Color.White
        End If
        check_tkn4()
    End Sub
    Private Sub Button21_Click(sender As Object, e As EventArgs) Handles Button21.Click
        If antal_tkn4_grundram(10) = False Then
            antal_tkn4_grundram(10) = True
            Button21.BackColor = Color.Gold
        Else
            antal_tkn4_grundram(10) = False
            Button21.BackColor = Color.White
        End If
        check_tkn4()
    End Sub
    Private Sub Button22_Click(sender As Object, e As EventArgs) Handles Button22.Click
        If antal_tkn4_grundram(11) = False Then
            antal_tkn4_grundram(11) = True
            Button22.BackColor = Color.Gold
        Else
            antal_tkn4_grundram(11) = False
            Button22.BackColor = Color.White
        End If
        check_tkn4()
    End Sub
    ''' <summary>
    ''' Makes every count button visible, then hides the higher ones according to spelobjekt. The If
    ''' blocks are independent rather than ElseIf, so a small spelobjekt falls through every
    ''' threshold above it and hides all of their buttons. For spelobjekt from 7 to 13, the two-sign
    ''' row shows counts up to spelobjekt - 1 (at most 9), the three-sign row up to spelobjekt - 2
    ''' and the four-sign row up to spelobjekt - 3. Hiding a button leaves its array entry
    ''' unchanged, so an earlier selection still counts in the flags.
    ''' </summary>
    Public Sub skapaantalspelobjekt()
        ' Everything is shown first, so that calling this again with a larger spelobjekt brings
        ' back buttons that an earlier, smaller value had hidden.
        Button1.Visible = True
        Button2.Visible = True
        Button3.Visible = True
        Button4.Visible = True
        Button5.Visible = True
        Button6.Visible = True
        Button7.Visible = True
        Button8.Visible = True
        Button9.Visible = True
        Button10.Visible = True
        Button25.Visible = True
        Button1.Visible = True
        Button11.Visible = True
        Button12.Visible = True
        Button13.Visible = True
        Button14.Visible = True
        Button15.Visible = True
        Button16.Visible = True
        Button41.Visible = True
        Button40.Visible = True
        Button17.Visible = True
        Button18.Visible = True
        Button19.Visible = True
        Button20.Visible = True
        Button21.Visible = True
        Button22.Visible = True

        ' Worked example: spelobjekt = 10 passes the 14, 13, 12 and 11 tests. That hides Button16,
        ' Button15, Button14 and Button13 (three-sign counts 12 to 9) and Button22 to Button19
        ' (four-sign counts 11 to 8). The < 10 test fails, so the two-sign row keeps all nine
        ' counts.
        If spelobjekt < 14 Then
            Button16.Visible = False
            Button22.Visible = False
        End If
        If spelobjekt < 13 Then
            Button15.Visible = False
            Button21.Visible = False
        End If
        If spelobjekt < 12 Then
            Button14.Visible = False
            Button20.Visible = False
        End If
        If spelobjekt < 11 Then
            Button13.Visible = False
            Button19.Visible = False
        End If
        If spelobjekt < 10 Then
            Button12.Visible = False
            Button18.Visible = False
            Button10.Visible = False
        End If
        If spelobjekt < 9 Then
            Button11.Visible = False
            Button17.Visible = False
            Button9.Visible = False
        End If
        If spelobjekt < 8 Then
            Button1.Visible = False
            Button40.Visible = False
            Button8.Visible = False
        End If
        ' This is the lowest threshold, so no spelobjekt hides more than this. Two-sign counts 1
        ' to 5, three-sign counts 1 to 4 and four-sign counts 1 to 3 always stay visible.
        If spelobjekt < 7 Then
            Button25.Visible = False
            Button41.Visible = False
            Button7.Visible = False
        End If

    End Sub
    ''' <summary>
    ''' Does nothing, so button colours are not rebuilt from the arrays when the form loads.
    ''' </summary>
    Private Sub Form24_Load(sender As Object, e As EventArgs) Handles MyBase.Load

    End Sub

    ''' <summary>
    ''' Trash icon for the two-sign row: clears entries 1 to 9, whitens their nine buttons, then
    ''' recomputes filter(37). Entry 0 lies outside the loop and keeps its value, so filter(37)
    ''' stays True if entry 0 was set.
    ''' </summary>
    Private Sub PictureBox1_Click(sender As Object, e As EventArgs) Handles PictureBox1.Click
        For i As Integer = 1 To 9
            antal_tkn2_grundram(i) = False
        Next
        Button2.BackColor = Color.White
        Button3.BackColor = Color.White
        Button4.BackColor = Color.White
        Button5.BackColor = Color.White
        Button6.BackColor = Color.White
        Button7.BackColor = Color.White
        Button8.BackColor = Color.White
        Button9.BackColor = Color.White
        Button10.BackColor = Color.White
        check_tkn2()
    End Sub

    ''' <summary>
    ''' Trash icon for the three-sign row: clears entries 1 to 12 and whitens the twelve buttons
    ''' before check_tkn3; entry 0 is left as it is.
    ''' </summary>
    Private Sub PictureBox2_Click(sender As Object, e As EventArgs) Handles PictureBox2.Click
        For i As Integer = 1 To 12
            antal_tkn3_grundram(i) = False
        Next
        Button29.BackColor = Color.White
        Button28.BackColor = Color.White
        Button27.BackColor = Color.White
        Button26.BackColor = Color.White
        Button25.BackColor = Color.White
        Button1.BackColor = Color.White
        Button11.BackColor = Color.White
        Button12.BackColor = Color.White
        Button13.BackColor = Color.White
        Button14.BackColor = Color.White
        Button15.BackColor = Color.White
        Button16.BackColor = Color.White
        check_tkn3()
    End Sub

    ''' <summary>
    ''' Trash icon for the four-sign row: clears entries 1 to 11 and whitens the eleven buttons
    ''' before check_tkn4; entry 0 is left as it is.
    ''' </summary>
    Private Sub PictureBox3_Click(sender As Object, e As EventArgs) Handles PictureBox3.Click
        For i As Integer = 1 To 11
            antal_tkn4_grundram(i) = False
        Next
        Button44.BackColor = Color.White
        Button43.BackColor = Color.White
        Button42.BackColor = Color.White
        Button41.BackColor = Color.White
        Button40.BackColor = Color.White
        Button17.BackColor = Color.White
        Button18.BackColor = Color.White
        Button19.BackColor = Color.White
        Button20.BackColor = Color.White
        Button21.BackColor = Color.White
        Button22.BackColor = Color.White
        check_tkn4()
    End Sub

    ''' <summary>
    ''' Clears all three rows in turn, each block followed by its own check routine.
    ''' check_knappar_farg and Form2.Stoppared therefore run three times. The indicator reaches its
    ''' final colour only after the third call, because the first two still see the flags of the
    ''' rows not yet cleared.
    ''' </summary>
    Private Sub PictureBox6_Click(sender As Object, e As EventArgs) Handles PictureBox6.Click
        For i As Integer = 1 To 9
            antal_tkn2_grundram(i) = False
        Next
        Button2.BackColor = Color.White
        Button3.BackColor = Color.White
        Button4.BackColor = Color.White
        Button5.BackColor = Color.White
        Button6.BackColor = Color.White
        Button7.BackColor = Color.White
        Button8.BackColor = Color.White
        Button9.BackColor = Color.White
        Button10.BackColor = Color.White
        Button11.BackColor = Color.White
        check_tkn2()

        For i As Integer = 1 To 12
            antal_tkn3_grundram(i) = False
        Next
        Button29.BackColor = Color.White
        Button28.BackColor = Color.White
        Button27.BackColor = Color.White
        Button26.BackColor = Color.White
        Button25.BackColor = Color.White
        Button1.BackColor = Color.White
        Button11.BackColor = Color.White
        Button12.BackColor = Color.White
        Button13.BackColor = Color.White
        Button14.BackColor = Color.White
        Button15.BackColor = Color.White
        Button16.BackColor = Color.White
        check_tkn3()

        For i As Integer = 1 To 11
            antal_tkn4_grundram(i) = False
        Next
        Button44.BackColor = Color.White
        Button43.BackColor = Color.White
        Button42.BackColor = Color.White
        Button41.BackColor = Color.White
        Button40.BackColor = Color.White
        Button17.BackColor = Color.White
        Button18.BackColor = Color.White
        Button19.BackColor = Color.White
        Button20.BackColor = Color.White
        Button21.BackColor = Color.White
        Button22.BackColor = Color.White
        check_tkn4()
    End Sub

    Private Sub Button23_Click(sender As Object, e As EventArgs) Handles Button23.Click
        ' The '0' button of each row, which the designer creates hidden, toggles index 0 of that
        ' row's array in the same way as the numbered buttons, and each check routine's loop
        ' includes index 0.
        If antal_tkn2_grundram(0) = False Then
            antal_tkn2_grundram(0) = True
            Button23.BackColor = Color.Gold
        Else
            antal_tkn2_grundram(0) = False
            Button23.BackColor = Color.White
        End If
        check_tkn2()
    End Sub

    Private Sub Button24_Click(sender As Object, e As EventArgs) Handles Button24.Click
        ' Index 0 of the three-sign row; check_tkn3 starts its loop at 0, so this entry alone can
        ' keep filter(38) True.
        If antal_tkn3_grundram(0) = False Then
            antal_tkn3_grundram(0) = True
            Button24.BackColor = Color.Gold
        Else
            antal_tkn3_grundram(0) = False
            Button24.BackColor = Color.White
        End If
        check_tkn3()
    End Sub

    Private Sub Button30_Click(sender As Object, e As EventArgs) Handles Button30.Click
        ' Index 0 of the four-sign row; check_tkn4 starts its loop at 0, so this entry alone can
        ' keep filter(39) True.
        If antal_tkn4_grundram(0) = False Then
            antal_tkn4_grundram(0) = True
            Button30.BackColor = Color.Gold
        Else
            antal_tkn4_grundram(0) = False
            Button30.BackColor = Color.White
        End If
        check_tkn4()
    End Sub
End Class
