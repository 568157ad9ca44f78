Partial Public Class Form70
    Inherits System.Windows.Forms.Form

    Private Sub Form70_Load(sender As System.Object, e As System.EventArgs)
        Me.Top = 347
        Me.Left = 917
    End Sub
    ''' <summary>
    ''' Group 1 is the only group whose two boxes are numbered in rising order, NumericUpDown1 for
    ''' the minimum and NumericUpDown2 for the maximum. For groups 2 to 30 the maximum box is
    ''' numbered one below the minimum box. NumericUpDown.Value is a Decimal that always lies
    ''' between the control's Minimum and Maximum, so those control settings are the only limits on
    ''' what reaches grupp_min. ValueChanged also fires when Value is set from code, so filling
    ''' these boxes from saved settings writes the arrays and calls Stopparedutgang once per box.
    ''' </summary>
    Private Sub NumericUpDown1_ValueChanged(sender As System.Object, e As System.EventArgs) Handles NumericUpDown1.ValueChanged
        grupp_min(1) = NumericUpDown1.Value
        Jallaren.Form2.Stopparedutgang()
    End Sub
    ''' <summary>
    ''' Each bound is stored on its own, and nothing here compares grupp_max(1) with grupp_min(1).
    ''' Any rule that a minimum must not exceed its maximum has to be kept by whoever reads the
    ''' arrays.
    ''' </summary>
    Private Sub NumericUpDown2_ValueChanged(sender As System.Object, e As System.EventArgs) Handles NumericUpDown2.ValueChanged
        grupp_max(1) = NumericUpDown2.Value
        Jallaren.Form2.Stopparedutgang()
    End Sub
    ''' <summary>
    ''' Groups 2 to 5 take their minimums from the even boxes 4, 6, 8 and 10, one box per group.
    ''' Their maximums come from the odd boxes 3, 5, 7 and 9 in the handlers further down.
    ''' </summary>
    Private Sub NumericUpDown4_ValueChanged(sender As System.Object, e As System.EventArgs) Handles NumericUpDown4.ValueChanged
        grupp_min(2) = NumericUpDown4.Value
        Jallaren.Form2.Stopparedutgang()
    End Sub
    ''' <summary>
    ''' Group 3 shows the pairing: its minimum comes from NumericUpDown6 and its maximum from
    ''' NumericUpDown5, always one box number apart.
    ''' </summary>
    Private Sub NumericUpDown6_ValueChanged(sender As System.Object, e As System.EventArgs) Handles NumericUpDown6.ValueChanged
        grupp_min(3) = NumericUpDown6.Value
        Jallaren.Form2.Stopparedutgang()
    End Sub
    Private Sub NumericUpDown8_ValueChanged(sender As System.Object, e As System.EventArgs) Handles NumericUpDown8.ValueChanged
        grupp_min(4) = NumericUpDown8.Value
        Jallaren.Form2.Stopparedutgang()
    End Sub
    ''' <summary>
    ''' Group 5's minimum is NumericUpDown10, the last box of the ascending run. From group 6 on,
    ''' box numbers fall as group numbers rise.
    ''' </summary>
    Private Sub NumericUpDown10_ValueChanged(sender As System.Object, e As System.EventArgs) Handles NumericUpDown10.ValueChanged
        grupp_min(5) = NumericUpDown10.Value
        Jallaren.Form2.Stopparedutgang()
    End Sub
    ''' <summary>
    ''' Groups 6 to 10 read their minimums from NumericUpDown20, 18, 16, 14 and 12, in that order.
    ''' Moving or renumbering a control means following this reversed order, or the value lands in
    ''' the wrong group's slot.
    ''' </summary>
    Private Sub NumericUpDown20_ValueChanged(sender As System.Object, e As System.EventArgs) Handles NumericUpDown20.ValueChanged
        grupp_min(6) = NumericUpDown20.Value
        Jallaren.Form2.Stopparedutgang()
    End Sub
    Private Sub NumericUpDown18_ValueChanged(sender As System.Object, e As System.EventArgs) Handles NumericUpDown18.ValueChanged
        grupp_min(7) = NumericUpDown18.Value
        Jallaren.Form2.Stopparedutgang()
    End Sub
    Private Sub NumericUpDown16_ValueChanged(sender As System.Object, e As System.EventArgs) Handles NumericUpDown16.ValueChanged
        grupp_min(8) = NumericUpDown16.Value
        Jallaren.Form2.Stopparedutgang()
    End Sub
    ''' <summary>
    ''' Group 9 follows the same step: 20 minus 2 for each group after 6 gives 20 - 2*3 = 14.
    ''' </summary>
    Private Sub NumericUpDown14_ValueChanged(sender As System.Object, e As System.EventArgs) Handles NumericUpDown14.ValueChanged
        grupp_min(9) = NumericUpDown14.Value
        Jallaren.Form2.Stopparedutgang()
    End Sub
    Private Sub NumericUpDown12_ValueChanged(sender As System.Object, e As System.EventArgs) Handles NumericUpDown12.ValueChanged
        grupp_min(10) = NumericUpDown12.Value
        Jallaren.Form2.Stopparedutgang()
    End Sub
    ''' <summary>
    ''' Groups 11 to 15 repeat the descending pattern in their own block. Their minimums come from
    ''' boxes 30, 28, 26, 24 and 22.
    ''' </summary>
    Private Sub NumericUpDown30_ValueChanged(sender As System.Object, e As System.EventArgs) Handles NumericUpDown30.ValueChanged
        grupp_min(11) = NumericUpDown30.Value
        Jallaren.Form2.Stopparedutgang()
    End Sub
    Private Sub NumericUpDown28_ValueChanged(sender As System.Object, e As System.EventArgs) Handles NumericUpDown28.ValueChanged
        grupp_min(12) = NumericUpDown28.Value
        Jallaren.Form2.Stopparedutgang()
    End Sub
    Private Sub NumericUpDown26_ValueChanged(sender As System.Object, e As System.EventArgs) Handles NumericUpDown26.ValueChanged
        grupp_min(13) = NumericUpDown26.Value
        Jallaren.Form2.Stopparedutgang()
    End Sub
    ''' <summary>
    ''' Group 14 checks the block formula: 30 - 2*(14 - 11) = 24.
    ''' </summary>
    Private Sub NumericUpDown24_ValueChanged(sender As System.Object, e As System.EventArgs) Handles NumericUpDown24.ValueChanged
        grupp_min(14) = NumericUpDown24.Value
        Jallaren.Form2.Stopparedutgang()
    End Sub
    Private Sub NumericUpDown22_ValueChanged(sender As System.Object, e As System.EventArgs) Handles NumericUpDown22.ValueChanged
        grupp_min(15) = NumericUpDown22.Value
        Jallaren.Form2.Stopparedutgang()
    End Sub
    ''' <summary>
    ''' Groups 16 to 25 form the longest block, with minimum boxes 60 down to 42 in steps of two.
    ''' Group 16 reads NumericUpDown60, and each later group reads the box two lower.
    ''' </summary>
    Private Sub NumericUpDown60_ValueChanged(sender As System.Object, e As System.EventArgs) Handles NumericUpDown60.ValueChanged
        grupp_min(16) = NumericUpDown60.Value
        Jallaren.Form2.Stopparedutgang()
    End Sub
    Private Sub NumericUpDown58_ValueChanged(sender As System.Object, e As System.EventArgs) Handles NumericUpDown58.ValueChanged
        grupp_min(17) = NumericUpDown58.Value
        Jallaren.Form2.Stopparedutgang()
    End Sub
    Private Sub NumericUpDown56_ValueChanged(sender As System.Object, e As System.EventArgs) Handles NumericUpDown56.ValueChanged
        grupp_min(18) = NumericUpDown56.Value
        Jallaren.Form2.Stopparedutgang()
    End Sub
    Private Sub NumericUpDown54_ValueChanged(sender As System.Object, e As System.EventArgs) Handles NumericUpDown54.ValueChanged
        grupp_min(19) = NumericUpDown54.Value
        Jallaren.Form2.Stopparedutgang()
    End Sub
    ''' <summary>
    ''' Group 20 falls in the middle of that block: 60 - 2*(20 - 16) = 52.
    ''' </summary>
    Private Sub NumericUpDown52_ValueChanged(sender As System.Object, e As System.EventArgs) Handles NumericUpDown52.ValueChanged
        grupp_min(20) = NumericUpDown52.Value
        Jallaren.Form2.Stopparedutgang()
    End Sub
    Private Sub NumericUpDown50_ValueChanged(sender As System.Object, e As System.EventArgs) Handles NumericUpDown50.ValueChanged
        grupp_min(21) = NumericUpDown50.Value
        Jallaren.Form2.Stopparedutgang()
    End Sub
    Private Sub NumericUpDown48_ValueChanged(sender As System.Object, e As System.EventArgs) Handles NumericUpDown48.ValueChanged
        grupp_min(22) = NumericUpDown48.Value
        Jallaren.Form2.Stopparedutgang()
    End Sub
    Private Sub NumericUpDown46_ValueChanged(sender As System.Object, e As System.EventArgs) Handles NumericUpDown46.ValueChanged
        grupp_min(23) = NumericUpDown46.Value
        Jallaren.Form2.Stopparedutgang()
    End Sub
    Private Sub NumericUpDown44_ValueChanged(sender As System.Object, e As System.EventArgs) Handles NumericUpDown44.ValueChanged
        grupp_min(24) = NumericUpDown44.Value
        Jallaren.Form2.Stopparedutgang()
    End Sub

    ''' <summary>
    ''' Group 25 ends the 16-to-25 block with NumericUpDown42. The next group continues two lower,
    ''' at NumericUpDown40.
    ''' </summary>
    Private Sub NumericUpDown42_ValueChanged(sender As System.Object, e As System.EventArgs) Handles NumericUpDown42.ValueChanged
        grupp_min(25) = NumericUpDown42.Value
        Jallaren.Form2.Stopparedutgang()
    End Sub

    ''' <summary>
    ''' Groups 26 to 30 take their minimums from boxes 40, 38, 36, 34 and 32. Group 26 is box 40 and
    ''' group 30 is box 32.
    ''' </summary>
    Private Sub NumericUpDown40_ValueChanged(sender As System.Object, e As System.EventArgs) Handles NumericUpDown40.ValueChanged
        grupp_min(26) = NumericUpDown40.Value
        grupp_min(25) = NumericUpDown42.Value
        Jallaren.Form2.Stopparedutgang()
    End Sub
    Private Sub NumericUpDown38_ValueChanged(sender As System.Object, e As System.EventArgs) Handles NumericUpDown38.ValueChanged
        grupp_min(27) = NumericUpDown38.Value
        grupp_min(25) = NumericUpDown42.Value
        Jallaren.Form2.Stopparedutgang()
    End Sub
    Private Sub NumericUpDown36_ValueChanged(sender As System.Object, e As System.EventArgs) Handles NumericUpDown36.ValueChanged
        grupp_min(28) = NumericUpDown36.Value
        Jallaren.Form2.Stopparedutgang()
    End Sub
    Private Sub NumericUpDown34_ValueChanged(sender As System.Object, e As System.EventArgs) Handles NumericUpDown34.ValueChanged
        grupp_min(29) = NumericUpDown34.Value
        Jallaren.Form2.Stopparedutgang()
    End Sub
    Private Sub NumericUpDown32_ValueChanged(sender As System.Object, e As System.EventArgs) Handles NumericUpDown32.ValueChanged
        ' grupp_min(30) is the highest minimum slot written here, so the array must allow index 30
        ' or this line throws IndexOutOfRangeException. Index 0 of either array is never written
        ' in this class.
        grupp_min(30) = NumericUpDown32.Value
        Jallaren.Form2.Stopparedutgang()
    End Sub
    ''' <summary>
    ''' The maximum handlers mirror the minimum ones. Each writes one slot of grupp_max from the box
    ''' numbered one below that group's minimum box, and ends with the same Stopparedutgang call.
    ''' </summary>
    Private Sub NumericUpDown3_ValueChanged(sender As System.Object, e As System.EventArgs) Handles NumericUpDown3.ValueChanged
        grupp_max(2) = NumericUpDown3.Value
        Jallaren.Form2.Stopparedutgang()
    End Sub
    Private Sub NumericUpDown5_ValueChanged(sender As System.Object, e As System.EventArgs) Handles NumericUpDown5.ValueChanged
        grupp_max(3) = NumericUpDown5.Value
        Jallaren.Form2.Stopparedutgang()
    End Sub
    Private Sub NumericUpDown7_ValueChanged(sender As System.Object, e As System.EventArgs) Handles NumericUpDown7.ValueChanged
        grupp_max(4) = NumericUpDown7.Value
        Jallaren.Form2.Stopparedutgang()
    End Sub
    ''' <summary>
    ''' Group 5's maximum comes from NumericUpDown9, one below its minimum box NumericUpDown10.
    ''' </summary>
    Private Sub NumericUpDown9_ValueChanged(sender As System.Object, e As System.EventArgs) Handles NumericUpDown9.ValueChanged
        grupp_max(5) = NumericUpDown9.Value
        Jallaren.Form2.Stopparedutgang()
    End Sub
    ''' <summary>
    ''' Groups 6 to 10 take their maximums from boxes 19, 17, 15, 13 and 11. Group 6, for example,
    ''' pairs NumericUpDown20 (min) with NumericUpDown19 (max).
    ''' </summary>
    Private Sub NumericUpDown19_ValueChanged(sender As System.Object, e As System.EventArgs) Handles NumericUpDown19.ValueChanged
        grupp_max(6) = NumericUpDown19.Value
        Jallaren.Form2.Stopparedutgang()
    End Sub
    Private Sub NumericUpDown17_ValueChanged(sender As System.Object, e As System.EventArgs) Handles NumericUpDown17.ValueChanged
        grupp_max(7) = NumericUpDown17.Value
        Jallaren.Form2.Stopparedutgang()
    End Sub
    Private Sub NumericUpDown15_ValueChanged(sender As System.Object, e As System.EventArgs) Handles NumericUpDown15.ValueChanged
        grupp_max(8) = NumericUpDown15.Value
        Jallaren.Form2.Stopparedutgang()
    End Sub
    Private Sub NumericUpDown13_ValueChanged(sender As System.Object, e As System.EventArgs) Handles NumericUpDown13.ValueChanged
        grupp_max(9) = NumericUpDown13.Value
        Jallaren.Form2.Stopparedutgang()
    End Sub
    Private Sub NumericUpDown11_ValueChanged(sender As System.Object, e As System.EventArgs) Handles NumericUpDown11.ValueChanged
        grupp_max(10) = NumericUpDown11.Value
        Jallaren.Form2.Stopparedutgang()
    End Sub
    ''' <summary>
    ''' Groups 11 to 15 use the odd boxes 29 down to 21. Group 11 pairs minimum box 30 with maximum
    ''' box 29.
    ''' </summary>
    Private Sub NumericUpDown29_ValueChanged(sender As System.Object, e As System.EventArgs) Handles NumericUpDown29.ValueChanged
        grupp_max(11) = NumericUpDown29.Value
        Jallaren.Form2.Stopparedutgang()
    End Sub
    Private Sub NumericUpDown27_ValueChanged(sender As System.Object, e As System.EventArgs) Handles NumericUpDown27.ValueChanged
        grupp_max(12) = NumericUpDown27.Value
        Jallaren.Form2.Stopparedutgang()
    End Sub
    Private Sub NumericUpDown25_ValueChanged(sender As System.Object, e As System.EventArgs) Handles NumericUpDown25.ValueChanged
        grupp_max(13) = NumericUpDown25.Value
        Jallaren.Form2.Stopparedutgang()
    End Sub
    Private Sub NumericUpDown23_ValueChanged(sender As System.Object, e As System.EventArgs) Handles NumericUpDown23.ValueChanged
        grupp_max(14) = NumericUpDown23.Value
        Jallaren.Form2.Stopparedutgang()
    End Sub
    Private Sub NumericUpDown21_ValueChanged(sender As System.Object, e As System.EventArgs) Handles NumericUpDown21.ValueChanged
        grupp_max(15) = NumericUpDown21.Value
        Jallaren.Form2.Stopparedutgang()
    End Sub

    ''' <summary>
    ''' Groups 16 to 25 read their maximums from boxes 59 down to 41. Group 20, for instance, takes
    ''' its minimum from NumericUpDown52 and its maximum from NumericUpDown51.
    ''' </summary>
    Private Sub NumericUpDown59_ValueChanged(sender As System.Object, e As System.EventArgs) Handles NumericUpDown59.ValueChanged
        grupp_max(16) = NumericUpDown59.Value
        Jallaren.Form2.Stopparedutgang()
    End Sub
    Private Sub NumericUpDown57_ValueChanged(sender As System.Object, e As System.EventArgs) Handles NumericUpDown57.ValueChanged
        grupp_max(17) = NumericUpDown57.Value
        Jallaren.Form2.Stopparedutgang()
    End Sub
    Private Sub NumericUpDown55_ValueChanged(sender As System.Object, e As System.EventArgs) Handles NumericUpDown55.ValueChanged
        grupp_max(18) = NumericUpDown55.Value
        Jallaren.Form2.Stopparedutgang()
    End Sub
    Private Sub NumericUpDown53_ValueChanged(sender As System.Object, e As System.EventArgs) Handles NumericUpDown53.ValueChanged
        grupp_max(19) = NumericUpDown53.Value
        Jallaren.Form2.Stopparedutgang()
    End Sub
    Private Sub NumericUpDown51_ValueChanged(sender As System.Object, e As System.EventArgs) Handles NumericUpDown51.ValueChanged
        grupp_max(20) = NumericUpDown51.Value
        Jallaren.Form2.Stopparedutgang()
    End Sub
    Private Sub NumericUpDown49_ValueChanged(sender As System.Object, e As System.EventArgs) Handles NumericUpDown49.ValueChanged
        grupp_max(21) = NumericUpDown49.Value
        Jallaren.Form2.Stopparedutgang()
    End Sub
    Private Sub NumericUpDown47_ValueChanged(sender As System.Object, e As System.EventArgs) Handles NumericUpDown47.ValueChanged
        grupp_max(22) = NumericUpDown47.Value
        Jallaren.Form2.Stopparedutgang()
    End Sub
    Private Sub NumericUpDown45_ValueChanged(sender As System.Object, e As System.EventArgs) Handles NumericUpDown45.ValueChanged
        grupp_max(23) = NumericUpDown45.Value
        Jallaren.Form2.Stopparedutgang()
    End Sub
    Private Sub NumericUpDown43_ValueChanged(sender As System.Object, e As System.EventArgs) Handles NumericUpDown43.ValueChanged
        grupp_max(24) = NumericUpDown43.Value
        Jallaren.Form2.Stopparedutgang()
    End Sub
    ''' <summary>
    ''' Group 25's maximum is NumericUpDown41, paired with minimum box NumericUpDown42.
    ''' </summary>
    Private Sub NumericUpDown41_ValueChanged(sender As System.Object, e As System.EventArgs) Handles NumericUpDown41.ValueChanged
        grupp_max(25) = NumericUpDown41.Value
        Jallaren.Form2.Stopparedutgang()
    End Sub
    ''' <summary>
    ''' Groups 26 to 30 end the maximum sequence with boxes 39, 37, 35, 33 and 31.
    ''' </summary>
    Private Sub NumericUpDown39_ValueChanged(sender As System.Object, e As System.EventArgs) Handles NumericUpDown39.ValueChanged
        grupp_max(26) = NumericUpDown39.Value
        Jallaren.Form2.Stopparedutgang()
    End Sub
    Private Sub NumericUpDown37_ValueChanged(sender As System.Object, e As System.EventArgs) Handles NumericUpDown37.ValueChanged
        grupp_max(27) = NumericUpDown37.Value
        Jallaren.Form2.Stopparedutgang()
    End Sub
    Private Sub NumericUpDown35_ValueChanged(sender As System.Object, e As System.EventArgs) Handles NumericUpDown35.ValueChanged
        grupp_max(28) = NumericUpDown35.Value
        Jallaren.Form2.Stopparedutgang()
    End Sub
    Private Sub NumericUpDown33_ValueChanged(sender As System.Object, e As System.EventArgs) Handles NumericUpDown33.ValueChanged
        grupp_max(29) = NumericUpDown33.Value
        Jallaren.Form2.Stopparedutgang()
    End Sub
    Private Sub NumericUpDown31_ValueChanged(sender As System.Object, e As System.EventArgs) Handles NumericUpDown31.ValueChanged
        ' grupp_max(30) is the highest maximum slot written here, so grupp_max must also allow
        ' index 30.
        grupp_max(30) = NumericUpDown31.Value
        Jallaren.Form2.Stopparedutgang()
    End Sub
    ''' <summary>
    ''' The toggle runs on Click, not CheckedChanged, so setting Checked from code inside the
    ''' handler does not raise the event again. With AutoCheck on, the box has already flipped by
    ''' the time Click is raised. The handler still decides the new state from the stored flag, then
    ''' forces Checked to match it, so the array entry is the state that counts.
    ''' </summary>
    Private Sub CheckBox6_click(sender As System.Object, e As System.EventArgs) Handles CheckBox6.Click
        ' Only row 1 of flytande_gruppfilter is touched by these boxes. The column is the checkbox
        ' number minus 4, so CheckBox6 is column 2 and CheckBox10 is column 6.
        If flytande_gruppfilter(1, 2) Then
            ' Lavender marks a filter that is off and LightGreen one that is on. Each branch
            ' updates the color, the array entry and Checked together, so all three stay in step.
            CheckBox6.BackColor = Color.Lavender
            flytande_gruppfilter(1, 2) = False
            CheckBox6.Checked = False
        Else
            CheckBox6.BackColor = Color.LightGreen
            flytande_gruppfilter(1, 2) = True
            CheckBox6.Checked = True
        End If
        ' Both branches reach this call, so switching this filter on or off ends with
        ' Stopparedutgang.
        Jallaren.Form2.Stopparedutgang()
    End Sub
    ''' <summary>
    ''' CheckBox7 toggles column 3 of row 1 with the same colors, flag handling and forced Checked
    ''' value as CheckBox6.
    ''' </summary>
    Private Sub CheckBox7_click(sender As System.Object, e As System.EventArgs) Handles CheckBox7.Click
        If flytande_gruppfilter(1, 3) Then
            CheckBox7.BackColor = Color.Lavender
            flytande_gruppfilter(1, 3) = False
            CheckBox7.Checked = False
        Else
            CheckBox7.BackColor = Color.LightGreen
            flytande_gruppfilter(1, 3) = True
            CheckBox7.Checked = True
        End If
        Jallaren.Form2.Stopparedutgang()
    End Sub
    ''' <summary>
    ''' CheckBox8 works on column 4 of row 1. Its on branch sets LightGreen, stores True and checks
    ''' the box.
    ''' </summary>
    Private Sub CheckBox8_click(sender As System.Object, e As System.EventArgs) Handles CheckBox8.Click
        If flytande_gruppfilter(1, 4) Then
            CheckBox8.BackColor = Color.Lavender
            flytande_gruppfilter(1, 4) = False
            CheckBox8.Checked = False
            Jallaren.Form2.Stopparedutgang()
            Exit Sub
        Else
            ' If the flag was False, including before anything has been stored in it, this branch
            ' switches the filter on.
            CheckBox8.BackColor = Color.LightGreen
            flytande_gruppfilter(1, 4) = True
            CheckBox8.Checked = True
        End If
        Jallaren.Form2.Stopparedutgang()
    End Sub
    ''' <summary>
    ''' CheckBox9 works on column 5 of row 1 with the same structure as CheckBox8.
    ''' </summary>
    Private Sub CheckBox9_click(sender As System.Object, e As System.EventArgs) Handles CheckBox9.Click
        If flytande_gruppfilter(1, 5) Then
            CheckBox9.BackColor = Color.Lavender
            flytande_gruppfilter(1, 5) = False
            CheckBox9.Checked = False
            Jallaren.Form2.Stopparedutgang()
            Exit Sub
        Else
            CheckBox9.BackColor = Color.LightGreen
            flytande_gruppfilter(1, 5) = True
            CheckBox9.Checked = True
        End If
        Jallaren.Form2.Stopparedutgang()
    End Sub
    ''' <summary>
    ''' CheckBox10 works on column 6, the highest column these boxes use, so the second dimension of
    ''' flytande_gruppfilter must allow index 6.
    ''' </summary>
    Private Sub CheckBox10_click(sender As System.Object, e As System.EventArgs) Handles CheckBox10.Click
        If flytande_gruppfilter(1, 6) Then
            CheckBox10.BackColor = Color.Lavender
            flytande_gruppfilter(1, 6) = False
            CheckBox10.Checked = False
            Jallaren.Form2.Stopparedutgang()
            Exit Sub
        Else
            CheckBox10.BackColor = Color.LightGreen
            flytande_gruppfilter(1, 6) = True
            CheckBox10.Checked = True
        End If
        ' In this handler, only the on branch, which ends the If without leaving the method,
        ' reaches this call.
        Jallaren.Form2.Stopparedutgang()
    End Sub
End Class
