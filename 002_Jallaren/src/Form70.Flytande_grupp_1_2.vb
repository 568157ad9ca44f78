Partial Public Class Form70
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' CheckBox11 toggles column 7 of row 1 in flytande_gruppfilter. In row 1 the column is always
    ''' the box number minus 4, so here 11 − 4 = 7. The same rule puts CheckBox5 at column 1 and
    ''' CheckBox34 at column 30, which is exactly the range the reset picture clears.
    ''' </summary>
    Private Sub CheckBox11_click(sender As Object, e As EventArgs) Handles CheckBox11.Click

        ' The stored array value chooses the branch, not the box's Checked state. With AutoCheck
        ' on, a click has already flipped Checked by the time Click fires, so branching on Checked
        ' would reverse the toggle.
        If flytande_gruppfilter(1, 7) = True Then
            ' Lavender is the "off" colour for row 1. The reset picture paints the same colour, so
            ' change both places together.
            CheckBox11.BackColor = Color.Lavender
            flytande_gruppfilter(1, 7) = False
            ' Checked is set explicitly so the box agrees with the array, whatever the click
            ' itself did to the box.
            CheckBox11.Checked = False
            Form2.Stopparedutgang()
            Exit Sub
        Else
            ' LightGreen marks an active filter in both groups. The colour and Checked are set in
            ' the same branch as the array, so all three stay in step.
            CheckBox11.BackColor = Color.LightGreen
            flytande_gruppfilter(1, 7) = True
            CheckBox11.Checked = True
        End If
        Form2.Stopparedutgang()
    End Sub
    ''' <summary>
    ''' CheckBox12 maps to column 8 of row 1 (12 − 4 = 8).
    ''' </summary>
    Private Sub CheckBox12_click(sender As Object, e As EventArgs) Handles CheckBox12.Click

        ' Same toggle: a stored True becomes False with Lavender, and a stored False becomes True
        ' with LightGreen. Clicking twice returns the column and the box to where they started.
        If flytande_gruppfilter(1, 8) = True Then
            CheckBox12.BackColor = Color.Lavender
            flytande_gruppfilter(1, 8) = False
            CheckBox12.Checked = False
            Form2.Stopparedutgang()
            Exit Sub
        Else
            CheckBox12.BackColor = Color.LightGreen
            flytande_gruppfilter(1, 8) = True
            CheckBox12.Checked = True
        End If
        Form2.Stopparedutgang()
    End Sub
    ''' <summary>
    ''' CheckBox13 maps to column 9 of row 1 (13 − 4 = 9).
    ''' </summary>
    Private Sub CheckBox13_click(sender As Object, e As EventArgs) Handles CheckBox13.Click

        If flytande_gruppfilter(1, 9) = True Then
            CheckBox13.BackColor = Color.Lavender
            flytande_gruppfilter(1, 9) = False
            CheckBox13.Checked = False
            Form2.Stopparedutgang()
            Exit Sub
        Else
            CheckBox13.BackColor = Color.LightGreen
            flytande_gruppfilter(1, 9) = True
            CheckBox13.Checked = True
        End If
        Form2.Stopparedutgang()
    End Sub
    ''' <summary>
    ''' CheckBox14 maps to column 10 of row 1 (14 − 4 = 10).
    ''' </summary>
    Private Sub CheckBox14_click(sender As Object, e As EventArgs) Handles CheckBox14.Click

        If flytande_gruppfilter(1, 10) = True Then
            CheckBox14.BackColor = Color.Lavender
            flytande_gruppfilter(1, 10) = False
            CheckBox14.Checked = False
            Form2.Stopparedutgang()
            Exit Sub
        Else
            CheckBox14.BackColor = Color.LightGreen
            flytande_gruppfilter(1, 10) = True
            CheckBox14.Checked = True
        End If
        Form2.Stopparedutgang()
    End Sub
    ''' <summary>
    ''' CheckBox15 maps to column 11 (15 − 4 = 11). Both branches of this handler go on to the
    ''' Stopparedutgang call.
    ''' </summary>
    Private Sub CheckBox15_click(sender As Object, e As EventArgs) Handles CheckBox15.Click
        If flytande_gruppfilter(1, 11) = True Then
            CheckBox15.BackColor = Color.Lavender
            flytande_gruppfilter(1, 11) = False
            CheckBox15.Checked = False
        Else
            CheckBox15.BackColor = Color.LightGreen
            flytande_gruppfilter(1, 11) = True
            CheckBox15.Checked = True
        End If
        ' The array is written before this call. So by the time Stopparedutgang runs on Form2's
        ' default instance, column 11 already holds its new value.
        Form2.Stopparedutgang()
    End Sub
    ''' <summary>
    ''' CheckBox16 maps to column 12 of row 1 (16 − 4 = 12).
    ''' </summary>
    Private Sub CheckBox16_click(sender As Object, e As EventArgs) Handles CheckBox16.Click
        ' Comparing with True reads the element as a Boolean. A column that has never been set
        ' starts False, so the first click switches the filter on.
        If flytande_gruppfilter(1, 12) = True Then
            CheckBox16.BackColor = Color.Lavender
            flytande_gruppfilter(1, 12) = False
            CheckBox16.Checked = False
        Else
            CheckBox16.BackColor = Color.LightGreen
            flytande_gruppfilter(1, 12) = True
            CheckBox16.Checked = True
        End If
        Form2.Stopparedutgang()
    End Sub
    ''' <summary>
    ''' CheckBox17 maps to column 13 of row 1 (17 − 4 = 13).
    ''' </summary>
    Private Sub CheckBox17_click(sender As Object, e As EventArgs) Handles CheckBox17.Click
        If flytande_gruppfilter(1, 13) = True Then
            CheckBox17.BackColor = Color.Lavender
            flytande_gruppfilter(1, 13) = False
            CheckBox17.Checked = False
        Else
            CheckBox17.BackColor = Color.LightGreen
            flytande_gruppfilter(1, 13) = True
            CheckBox17.Checked = True
        End If
        Form2.Stopparedutgang()
    End Sub
    ''' <summary>
    ''' CheckBox18 maps to column 14 of row 1 (18 − 4 = 14).
    ''' </summary>
    Private Sub CheckBox18_click(sender As Object, e As EventArgs) Handles CheckBox18.Click
        If flytande_gruppfilter(1, 14) = True Then
            CheckBox18.BackColor = Color.Lavender
            flytande_gruppfilter(1, 14) = False
            CheckBox18.Checked = False
        Else
            CheckBox18.BackColor = Color.LightGreen
            flytande_gruppfilter(1, 14) = True
            CheckBox18.Checked = True
        End If
        Form2.Stopparedutgang()
    End Sub
    ''' <summary>
    ''' CheckBox19 maps to column 15 of row 1 (19 − 4 = 15), halfway through the thirty columns the
    ''' reset picture clears.
    ''' </summary>
    Private Sub CheckBox19_click(sender As Object, e As EventArgs) Handles CheckBox19.Click
        If flytande_gruppfilter(1, 15) = True Then
            CheckBox19.BackColor = Color.Lavender
            flytande_gruppfilter(1, 15) = False
            CheckBox19.Checked = False
        Else
            CheckBox19.BackColor = Color.LightGreen
            flytande_gruppfilter(1, 15) = True
            CheckBox19.Checked = True
        End If
        Form2.Stopparedutgang()
    End Sub
    ''' <summary>
    ''' CheckBox20 maps to column 16 of row 1 (20 − 4 = 16).
    ''' </summary>
    Private Sub CheckBox20_click(sender As Object, e As EventArgs) Handles CheckBox20.Click
        If flytande_gruppfilter(1, 16) = True Then
            CheckBox20.BackColor = Color.Lavender
            flytande_gruppfilter(1, 16) = False
            CheckBox20.Checked = False
        Else
            CheckBox20.BackColor = Color.LightGreen
            flytande_gruppfilter(1, 16) = True
            CheckBox20.Checked = True
        End If
        Form2.Stopparedutgang()
    End Sub
    ''' <summary>
    ''' CheckBox21 maps to column 17 of row 1 (21 − 4 = 17).
    ''' </summary>
    Private Sub CheckBox21_click(sender As Object, e As EventArgs) Handles CheckBox21.Click
        If flytande_gruppfilter(1, 17) = True Then
            CheckBox21.BackColor = Color.Lavender
            flytande_gruppfilter(1, 17) = False
            CheckBox21.Checked = False
        Else
            CheckBox21.BackColor = Color.LightGreen
            flytande_gruppfilter(1, 17) = True
            CheckBox21.Checked = True
        End If
        Form2.Stopparedutgang()
    End Sub
    ''' <summary>
    ''' CheckBox22 maps to column 18 of row 1 (22 − 4 = 18).
    ''' </summary>
    Private Sub CheckBox22_click(sender As Object, e As EventArgs) Handles CheckBox22.Click
        If flytande_gruppfilter(1, 18) = True Then
            CheckBox22.BackColor = Color.Lavender
            flytande_gruppfilter(1, 18) = False
            CheckBox22.Checked = False
        Else
            CheckBox22.BackColor = Color.LightGreen
            flytande_gruppfilter(1, 18) = True
            CheckBox22.Checked = True
        End If
        Form2.Stopparedutgang()
    End Sub
    ''' <summary>
    ''' CheckBox23 maps to column 19 of row 1 (23 − 4 = 19).
    ''' </summary>
    Private Sub CheckBox23_click(sender As Object, e As EventArgs) Handles CheckBox23.Click
        If flytande_gruppfilter(1, 19) = True Then
            CheckBox23.BackColor = Color.Lavender
            flytande_gruppfilter(1, 19) = False
            CheckBox23.Checked = False
        Else
            CheckBox23.BackColor = Color.LightGreen
            flytande_gruppfilter(1, 19) = True
            CheckBox23.Checked = True
        End If
        Form2.Stopparedutgang()
    End Sub
    ''' <summary>
    ''' CheckBox24 maps to column 20 of row 1 (24 − 4 = 20).
    ''' </summary>
    Private Sub CheckBox24_click(sender As Object, e As EventArgs) Handles CheckBox24.Click
        If flytande_gruppfilter(1, 20) = True Then
            CheckBox24.BackColor = Color.Lavender
            flytande_gruppfilter(1, 20) = False
            CheckBox24.Checked = False
        Else
            CheckBox24.BackColor = Color.LightGreen
            flytande_gruppfilter(1, 20) = True
            CheckBox24.Checked = True
        End If
        Form2.Stopparedutgang()
    End Sub
    ''' <summary>
    ''' CheckBox25 maps to column 21 of row 1 (25 − 4 = 21).
    ''' </summary>
    Private Sub CheckBox25_click(sender As Object, e As EventArgs) Handles CheckBox25.Click

        If flytande_gruppfilter(1, 21) = True Then
            CheckBox25.BackColor = Color.Lavender
            flytande_gruppfilter(1, 21) = False
            CheckBox25.Checked = False
        Else
            CheckBox25.BackColor = Color.LightGreen
            flytande_gruppfilter(1, 21) = True
            CheckBox25.Checked = True
        End If
        Form2.Stopparedutgang()
    End Sub
    ''' <summary>
    ''' CheckBox26 maps to column 22 of row 1 (26 − 4 = 22).
    ''' </summary>
    Private Sub CheckBox26_click(sender As Object, e As EventArgs) Handles CheckBox26.Click
        If flytande_gruppfilter(1, 22) = True Then
            CheckBox26.BackColor = Color.Lavender
            flytande_gruppfilter(1, 22) = False
            CheckBox26.Checked = False
        Else
            CheckBox26.BackColor = Color.LightGreen
            flytande_gruppfilter(1, 22) = True
            CheckBox26.Checked = True
        End If
        Form2.Stopparedutgang()
    End Sub
    ''' <summary>
    ''' CheckBox27 maps to column 23 of row 1 (27 − 4 = 23).
    ''' </summary>
    Private Sub CheckBox27_click(sender As Object, e As EventArgs) Handles CheckBox27.Click
        If flytande_gruppfilter(1, 23) = True Then
            CheckBox27.BackColor = Color.Lavender
            flytande_gruppfilter(1, 23) = False
            CheckBox27.Checked = False
        Else
            CheckBox27.BackColor = Color.LightGreen
            flytande_gruppfilter(1, 23) = True
            CheckBox27.Checked = True
        End If
        Form2.Stopparedutgang()
    End Sub
    ''' <summary>
    ''' CheckBox28 maps to column 24 of row 1 (28 − 4 = 24).
    ''' </summary>
    Private Sub CheckBox28_click(sender As Object, e As EventArgs) Handles CheckBox28.Click


        If flytande_gruppfilter(1, 24) = True Then
            CheckBox28.BackColor = Color.Lavender
            flytande_gruppfilter(1, 24) = False
            CheckBox28.Checked = False
        Else
            CheckBox28.BackColor = Color.LightGreen
            flytande_gruppfilter(1, 24) = True
            CheckBox28.Checked = True
        End If
        Form2.Stopparedutgang()



    End Sub
    ''' <summary>
    ''' CheckBox29 maps to column 25 of row 1 (29 − 4 = 25).
    ''' </summary>
    Private Sub CheckBox29_click(sender As Object, e As EventArgs) Handles CheckBox29.Click


        If flytande_gruppfilter(1, 25) = True Then
            CheckBox29.BackColor = Color.Lavender
            flytande_gruppfilter(1, 25) = False
            CheckBox29.Checked = False
        Else
            CheckBox29.BackColor = Color.LightGreen
            flytande_gruppfilter(1, 25) = True
            CheckBox29.Checked = True
        End If
        Form2.Stopparedutgang()


    End Sub
    ''' <summary>
    ''' CheckBox30 maps to column 26 of row 1 (30 − 4 = 26).
    ''' </summary>
    Private Sub CheckBox30_click(sender As Object, e As EventArgs) Handles CheckBox30.Click


        If flytande_gruppfilter(1, 26) = True Then
            CheckBox30.BackColor = Color.Lavender
            flytande_gruppfilter(1, 26) = False
            CheckBox30.Checked = False
        Else
            CheckBox30.BackColor = Color.LightGreen
            flytande_gruppfilter(1, 26) = True
            CheckBox30.Checked = True
        End If
        Form2.Stopparedutgang()


    End Sub
    ''' <summary>
    ''' CheckBox31 maps to column 27 of row 1 (31 − 4 = 27).
    ''' </summary>
    Private Sub CheckBox31_click(sender As Object, e As EventArgs) Handles CheckBox31.Click

        If flytande_gruppfilter(1, 27) = True Then
            CheckBox31.BackColor = Color.Lavender
            flytande_gruppfilter(1, 27) = False
            CheckBox31.Checked = False
        Else
            CheckBox31.BackColor = Color.LightGreen
            flytande_gruppfilter(1, 27) = True
            CheckBox31.Checked = True
        End If
        Form2.Stopparedutgang()


    End Sub
    ''' <summary>
    ''' CheckBox32 maps to column 28 of row 1 (32 − 4 = 28).
    ''' </summary>
    Private Sub CheckBox32_click(sender As Object, e As EventArgs) Handles CheckBox32.Click

        If flytande_gruppfilter(1, 28) = True Then
            CheckBox32.BackColor = Color.Lavender
            flytande_gruppfilter(1, 28) = False
            CheckBox32.Checked = False
        Else
            CheckBox32.BackColor = Color.LightGreen
            flytande_gruppfilter(1, 28) = True
            CheckBox32.Checked = True
        End If
        Form2.Stopparedutgang()

    End Sub
    ''' <summary>
    ''' CheckBox33 maps to column 29 of row 1 (33 − 4 = 29).
    ''' </summary>
    Private Sub CheckBox33_click(sender As Object, e As EventArgs) Handles CheckBox33.Click

        If flytande_gruppfilter(1, 29) = True Then
            CheckBox33.BackColor = Color.Lavender
            flytande_gruppfilter(1, 29) = False
            CheckBox33.Checked = False
        Else
            CheckBox33.BackColor = Color.LightGreen
            flytande_gruppfilter(1, 29) = True
            CheckBox33.Checked = True
        End If
        Form2.Stopparedutgang()


    End Sub
    ''' <summary>
    ''' CheckBox34 maps to column 30 (34 − 4 = 30), the last column the reset loop clears. A row 1
    ''' box mapped past column 30 would keep its value through a reset.
    ''' </summary>
    Private Sub CheckBox34_click(sender As Object, e As EventArgs) Handles CheckBox34.Click

        If flytande_gruppfilter(1, 30) = True Then
            CheckBox34.BackColor = Color.Lavender
            flytande_gruppfilter(1, 30) = False
            CheckBox34.Checked = False
        Else
            CheckBox34.BackColor = Color.LightGreen
            flytande_gruppfilter(1, 30) = True
            CheckBox34.Checked = True
        End If
        Form2.Stopparedutgang()

    End Sub
    ''' <summary>
    ''' Limit boxes come in pairs, with the odd-numbered box as the minimum and the next one as the
    ''' maximum: 81/82 feed pair 1, 83/84 pair 2, 85/86 pair 3 and 87/88 pair 4. This handler does
    ''' not compare the minimum with the maximum, so both are stored exactly as entered.
    ''' </summary>
    Private Sub NumericUpDown81_ValueChanged(sender As Object, e As EventArgs) Handles NumericUpDown81.ValueChanged
        ' ValueChanged fires whenever Value changes, including assignments from code such as the
        ' reset. So flytande_filter_min(1) follows this box for every change made on this form.
        flytande_filter_min(1) = NumericUpDown81.Value
        Form2.Stopparedutgang()
    End Sub
    ''' <summary>
    ''' NumericUpDown82 is the upper limit of pair 1 and is written to flytande_filter_max(1) on
    ''' every change.
    ''' </summary>
    Private Sub NumericUpDown82_ValueChanged(sender As Object, e As EventArgs) Handles NumericUpDown82.ValueChanged
        flytande_filter_max(1) = NumericUpDown82.Value
        Form2.Stopparedutgang()
    End Sub

    ''' <summary>
    ''' CheckBox5 is column 1 of row 1, where the box-number-minus-4 mapping starts.
    ''' </summary>
    Private Sub CheckBox5_Click(sender As Object, e As EventArgs) Handles CheckBox5.Click


        ' The toggle works as in the other row 1 handlers: the stored value decides, and the
        ' colour, Checked and array are then written to the same new state.
        If flytande_gruppfilter(1, 1) = True Then
            CheckBox5.BackColor = Color.Lavender
            flytande_gruppfilter(1, 1) = False
            CheckBox5.Checked = False
        Else
            CheckBox5.BackColor = Color.LightGreen
            flytande_gruppfilter(1, 1) = True
            CheckBox5.Checked = True
        End If
        Form2.Stopparedutgang()


    End Sub

    ''' <summary>
    ''' Reset of the first group. It clears row 1, zeroes limit pair 1 and repaints CheckBox5 to
    ''' CheckBox34. Row 2 and limit pairs 2 to 4 are left as they are.
    ''' </summary>
    Private Sub PictureBox1_Click(sender As Object, e As EventArgs) Handles PictureBox1.Click
        ' The loop covers columns 1 to 30, the same columns that CheckBox5 to CheckBox34 map to
        ' under the minus-4 rule.
        For i = 1 To 30
            flytande_gruppfilter(1, i) = False
        Next

        ' Assigning to the box raises its ValueChanged handler whenever the value actually
        ' changes. That handler copies 0 into flytande_filter_min(1) and calls Stopparedutgang.
        ' False converts to 0, which must lie within the box's Minimum and Maximum, or the
        ' assignment throws before the rest of the reset runs.
        NumericUpDown81.Value = False
        ' Likewise, this assignment feeds 0 into flytande_filter_max(1) through NumericUpDown82's
        ' handler.
        NumericUpDown82.Value = False
        ' This explicit call still stops the output when both limits were already zero, because in
        ' that case no ValueChanged event fires.
        Form2.Stopparedutgang()


        ' Setting Checked from code does not raise Click, so the toggle handlers do not run here
        ' and cannot switch the just-cleared columns back on. Only the colours and ticks need
        ' repainting.
        CheckBox5.BackColor = Color.Lavender
        CheckBox5.Checked = False
        ' CheckBox6 to CheckBox10 stand for columns 2 to 6 under the same minus-4 rule (for
        ' example, 6 − 4 = 2).
        CheckBox6.BackColor = Color.Lavender
        CheckBox6.Checked = False
        CheckBox7.BackColor = Color.Lavender
        CheckBox7.Checked = False
        CheckBox8.BackColor = Color.Lavender
        CheckBox8.Checked = False
        CheckBox9.BackColor = Color.Lavender
        CheckBox9.Checked = False
        CheckBox10.BackColor = Color.Lavender
        CheckBox10.Checked = False
        ' From CheckBox11 onward, the boxes match the toggle handlers above; each one's column is
        ' its number minus 4.
        CheckBox11.BackColor = Color.Lavender
        CheckBox11.Checked = False
        CheckBox12.BackColor = Color.Lavender
        CheckBox12.Checked = False
        CheckBox13.BackColor = Color.Lavender
        CheckBox13.Checked = False
        CheckBox14.BackColor = Color.Lavender
        CheckBox14.Checked = False
        CheckBox15.BackColor = Color.Lavender
        CheckBox15.Checked = False
        CheckBox16.BackColor = Color.Lavender
        CheckBox16.Checked = False
        CheckBox17.BackColor = Color.Lavender
        CheckBox17.Checked = False
        CheckBox18.BackColor = Color.Lavender
        CheckBox18.Checked = False
        CheckBox19.BackColor = Color.Lavender
        CheckBox19.Checked = False
        CheckBox20.BackColor = Color.Lavender
        CheckBox20.Checked = False
        CheckBox21.BackColor = Color.Lavender
        CheckBox21.Checked = False
        ' CheckBox22 is column 18. Its colour returns to Lavender, the same "off" colour its own
        ' handler uses.
        CheckBox22.BackColor = Color.Lavender
        CheckBox22.Checked = False
        CheckBox23.BackColor = Color.Lavender
        CheckBox23.Checked = False
        CheckBox24.BackColor = Color.Lavender
        CheckBox24.Checked = False
        CheckBox25.BackColor = Color.Lavender
        CheckBox25.Checked = False
        CheckBox26.BackColor = Color.Lavender
        CheckBox26.Checked = False
        CheckBox27.BackColor = Color.Lavender
        CheckBox27.Checked = False
        CheckBox28.BackColor = Color.Lavender
        CheckBox28.Checked = False
        CheckBox29.BackColor = Color.Lavender
        CheckBox29.Checked = False
        ' CheckBox30 is column 26 (30 − 4 = 26).
        CheckBox30.BackColor = Color.Lavender
        CheckBox30.Checked = False
        CheckBox31.BackColor = Color.Lavender
        CheckBox31.Checked = False
        CheckBox32.BackColor = Color.Lavender
        CheckBox32.Checked = False
        CheckBox33.BackColor = Color.Lavender
        CheckBox33.Checked = False
        ' CheckBox34 is column 30, the last box of row 1, which matches the end of the loop above.
        CheckBox34.BackColor = Color.Lavender
        CheckBox34.Checked = False
    End Sub

    ''' <summary>
    ''' NumericUpDown83 holds the minimum of limit pair 2. The reset picture does not touch this box
    ''' or pairs 3 and 4.
    ''' </summary>
    Private Sub NumericUpDown83_ValueChanged(sender As Object, e As EventArgs) Handles NumericUpDown83.ValueChanged
        ' The Decimal value is stored on every change, and Stopparedutgang runs after the store.
        flytande_filter_min(2) = NumericUpDown83.Value
        Form2.Stopparedutgang()
    End Sub
    ''' <summary>
    ''' NumericUpDown84 holds the maximum of limit pair 2.
    ''' </summary>
    Private Sub NumericUpDown84_ValueChanged(sender As Object, e As EventArgs) Handles NumericUpDown84.ValueChanged
        flytande_filter_max(2) = NumericUpDown84.Value
        Form2.Stopparedutgang()
    End Sub
    ''' <summary>
    ''' NumericUpDown85 holds the minimum of limit pair 3.
    ''' </summary>
    Private Sub NumericUpDown85_ValueChanged(sender As Object, e As EventArgs) Handles NumericUpDown85.ValueChanged
        flytande_filter_min(3) = NumericUpDown85.Value
        Form2.Stopparedutgang()
    End Sub
    ''' <summary>
    ''' NumericUpDown86 holds the maximum of limit pair 3.
    ''' </summary>
    Private Sub NumericUpDown86_ValueChanged(sender As Object, e As EventArgs) Handles NumericUpDown86.ValueChanged
        flytande_filter_max(3) = NumericUpDown86.Value
        Form2.Stopparedutgang()
    End Sub
    ''' <summary>
    ''' NumericUpDown87 holds the minimum of limit pair 4.
    ''' </summary>
    Private Sub NumericUpDown87_ValueChanged(sender As Object, e As EventArgs) Handles NumericUpDown87.ValueChanged
        flytande_filter_min(4) = NumericUpDown87.Value
        Form2.Stopparedutgang()
    End Sub
    ''' <summary>
    ''' NumericUpDown88 holds the maximum of limit pair 4, the highest index written to
    ''' flytande_filter_min or flytande_filter_max on this form.
    ''' </summary>
    Private Sub NumericUpDown88_ValueChanged(sender As Object, e As EventArgs) Handles NumericUpDown88.ValueChanged
        flytande_filter_max(4) = NumericUpDown88.Value
        Form2.Stopparedutgang()
    End Sub

    ''' <summary>
    ''' Row 2 numbers its boxes downward: the column is 65 minus the box number, so CheckBox64 is
    ''' column 1, CheckBox62 is column 3 and CheckBox44 is column 21. Row 2 uses LightSteelBlue as
    ''' its "off" colour instead of Lavender.
    ''' </summary>
    Private Sub CheckBox64_Click(sender As Object, e As EventArgs) Handles CheckBox64.Click


        ' The stored value in row 2 decides the branch, just as in row 1. Two clicks leave column
        ' 1 where it started.
        If flytande_gruppfilter(2, 1) = True Then
            CheckBox64.BackColor = Color.LightSteelBlue
            flytande_gruppfilter(2, 1) = False
            CheckBox64.Checked = False
        Else
            CheckBox64.BackColor = Color.LightGreen
            flytande_gruppfilter(2, 1) = True
            CheckBox64.Checked = True
        End If
        Form2.Stopparedutgang()


    End Sub

    ''' <summary>
    ''' CheckBox62 maps to column 3 of row 2 (65 − 62 = 3).
    ''' </summary>
    Private Sub CheckBox62_Click(sender As Object, e As EventArgs) Handles CheckBox62.Click


        If flytande_gruppfilter(2, 3) = True Then
            CheckBox62.BackColor = Color.LightSteelBlue
            flytande_gruppfilter(2, 3) = False
            CheckBox62.Checked = False
        Else
            CheckBox62.BackColor = Color.LightGreen
            flytande_gruppfilter(2, 3) = True
            CheckBox62.Checked = True
        End If
        Form2.Stopparedutgang()


    End Sub

    ''' <summary>
    ''' CheckBox61 maps to column 4 of row 2 (65 − 61 = 4).
    ''' </summary>
    Private Sub CheckBox61_Click(sender As Object, e As EventArgs) Handles CheckBox61.Click
        If flytande_gruppfilter(2, 4) = True Then
            CheckBox61.BackColor = Color.LightSteelBlue
            flytande_gruppfilter(2, 4) = False
            CheckBox61.Checked = False
        Else
            CheckBox61.BackColor = Color.LightGreen
            flytande_gruppfilter(2, 4) = True
            CheckBox61.Checked = True
        End If
        Form2.Stopparedutgang()

    End Sub
    ''' <summary>
    ''' CheckBox60 maps to column 5 of row 2 (65 − 60 = 5).
    ''' </summary>
    Private Sub CheckBox60_Click(sender As Object, e As EventArgs) Handles CheckBox60.Click
        If flytande_gruppfilter(2, 5) = True Then
            CheckBox60.BackColor = Color.LightSteelBlue
            flytande_gruppfilter(2, 5) = False
            CheckBox60.Checked = False
        Else
            CheckBox60.BackColor = Color.LightGreen
            flytande_gruppfilter(2, 5) = True
            CheckBox60.Checked = True
        End If
        Form2.Stopparedutgang()

    End Sub
    ''' <summary>
    ''' CheckBox59 maps to column 6 of row 2 (65 − 59 = 6).
    ''' </summary>
    Private Sub CheckBox59_Click(sender As Object, e As EventArgs) Handles CheckBox59.Click
        If flytande_gruppfilter(2, 6) = True Then
            CheckBox59.BackColor = Color.LightSteelBlue
            flytande_gruppfilter(2, 6) = False
            CheckBox59.Checked = False
        Else
            CheckBox59.BackColor = Color.LightGreen
            flytande_gruppfilter(2, 6) = True
            CheckBox59.Checked = True
        End If
        Form2.Stopparedutgang()

    End Sub
    ''' <summary>
    ''' CheckBox58 maps to column 7 of row 2 (65 − 58 = 7). This is the same column number
    ''' CheckBox11 uses in row 1, but the first index keeps the two apart.
    ''' </summary>
    Private Sub CheckBox58_Click(sender As Object, e As EventArgs) Handles CheckBox58.Click
        If flytande_gruppfilter(2, 7) = True Then
            CheckBox58.BackColor = Color.LightSteelBlue
            flytande_gruppfilter(2, 7) = False
            CheckBox58.Checked = False
        Else
            CheckBox58.BackColor = Color.LightGreen
            flytande_gruppfilter(2, 7) = True
            CheckBox58.Checked = True
        End If
        Form2.Stopparedutgang()

    End Sub
    ''' <summary>
    ''' CheckBox57 maps to column 8 of row 2 (65 − 57 = 8).
    ''' </summary>
    Private Sub CheckBox57_Click(sender As Object, e As EventArgs) Handles CheckBox57.Click
        If flytande_gruppfilter(2, 8) = True Then
            CheckBox57.BackColor = Color.LightSteelBlue
            flytande_gruppfilter(2, 8) = False
            CheckBox57.Checked = False
        Else
            CheckBox57.BackColor = Color.LightGreen
            flytande_gruppfilter(2, 8) = True
            CheckBox57.Checked = True
        End If
        Form2.Stopparedutgang()

    End Sub
    ''' <summary>
    ''' CheckBox56 maps to column 9 of row 2 (65 − 56 = 9).
    ''' </summary>
    Private Sub CheckBox56_Click(sender As Object, e As EventArgs) Handles CheckBox56.Click
        If flytande_gruppfilter(2, 9) = True Then
            CheckBox56.BackColor = Color.LightSteelBlue
            flytande_gruppfilter(2, 9) = False
            CheckBox56.Checked = False
        Else
            CheckBox56.BackColor = Color.LightGreen
            flytande_gruppfilter(2, 9) = True
            CheckBox56.Checked = True
        End If
        Form2.Stopparedutgang()

    End Sub
    ''' <summary>
    ''' CheckBox55 maps to column 10 of row 2 (65 − 55 = 10).
    ''' </summary>
    Private Sub CheckBox55_Click(sender As Object, e As EventArgs) Handles CheckBox55.Click
        If flytande_gruppfilter(2, 10) = True Then
            CheckBox55.BackColor = Color.LightSteelBlue
            flytande_gruppfilter(2, 10) = False
            CheckBox55.Checked = False
        Else
            CheckBox55.BackColor = Color.LightGreen
            flytande_gruppfilter(2, 10) = True
            CheckBox55.Checked = True
        End If
        Form2.Stopparedutgang()

    End Sub
    ''' <summary>
    ''' CheckBox54 maps to column 11 of row 2 (65 − 54 = 11).
    ''' </summary>
    Private Sub CheckBox54_Click(sender As Object, e As EventArgs) Handles CheckBox54.Click
        If flytande_gruppfilter(2, 11) = True Then
            CheckBox54.BackColor = Color.LightSteelBlue
            flytande_gruppfilter(2, 11) = False
            CheckBox54.Checked = False
        Else
            CheckBox54.BackColor = Color.LightGreen
            flytande_gruppfilter(2, 11) = True
            CheckBox54.Checked = True
        End If
        Form2.Stopparedutgang()

    End Sub
    ''' <summary>
    ''' CheckBox53 maps to column 12 of row 2 (65 − 53 = 12).
    ''' </summary>
    Private Sub CheckBox53_Click(sender As Object, e As EventArgs) Handles CheckBox53.Click
        If flytande_gruppfilter(2, 12) = True Then
            CheckBox53.BackColor = Color.LightSteelBlue
            flytande_gruppfilter(2, 12) = False
            CheckBox53.Checked = False
        Else
            CheckBox53.BackColor = Color.LightGreen
            flytande_gruppfilter(2, 12) = True
            CheckBox53.Checked = True
        End If
        Form2.Stopparedutgang()

    End Sub
    ''' <summary>
    ''' CheckBox52 maps to column 13 of row 2 (65 − 52 = 13).
    ''' </summary>
    Private Sub CheckBox52_Click(sender As Object, e As EventArgs) Handles CheckBox52.Click
        If flytande_gruppfilter(2, 13) = True Then
            CheckBox52.BackColor = Color.LightSteelBlue
            flytande_gruppfilter(2, 13) = False
            CheckBox52.Checked = False
        Else
            CheckBox52.BackColor = Color.LightGreen
            flytande_gruppfilter(2, 13) = True
            CheckBox52.Checked = True
        End If
        Form2.Stopparedutgang()

    End Sub
    ''' <summary>
    ''' CheckBox51 maps to column 14 of row 2 (65 − 51 = 14).
    ''' </summary>
    Private Sub CheckBox51_Click(sender As Object, e As EventArgs) Handles CheckBox51.Click
        If flytande_gruppfilter(2, 14) = True Then
            CheckBox51.BackColor = Color.LightSteelBlue
            flytande_gruppfilter(2, 14) = False
            CheckBox51.Checked = False
        Else
            CheckBox51.BackColor = Color.LightGreen
            flytande_gruppfilter(2, 14) = True
            CheckBox51.Checked = True
        End If
        Form2.Stopparedutgang()

    End Sub
    ''' <summary>
    ''' CheckBox50 maps to column 15 of row 2 (65 − 50 = 15).
    ''' </summary>
    Private Sub CheckBox50_Click(sender As Object, e As EventArgs) Handles CheckBox50.Click
        If flytande_gruppfilter(2, 15) = True Then
            CheckBox50.BackColor = Color.LightSteelBlue
            flytande_gruppfilter(2, 15) = False
            CheckBox50.Checked = False
        Else
            CheckBox50.BackColor = Color.LightGreen
            flytande_gruppfilter(2, 15) = True
            CheckBox50.Checked = True
        End If
        Form2.Stopparedutgang()

    End Sub
    ''' <summary>
    ''' CheckBox49 maps to column 16 of row 2 (65 − 49 = 16).
    ''' </summary>
    Private Sub CheckBox49_Click(sender As Object, e As EventArgs) Handles CheckBox49.Click
        If flytande_gruppfilter(2, 16) = True Then
            CheckBox49.BackColor = Color.LightSteelBlue
            flytande_gruppfilter(2, 16) = False
            CheckBox49.Checked = False
        Else
            CheckBox49.BackColor = Color.LightGreen
            flytande_gruppfilter(2, 16) = True
            CheckBox49.Checked = True
        End If
        Form2.Stopparedutgang()

    End Sub
    ''' <summary>
    ''' CheckBox48 maps to column 17 of row 2 (65 − 48 = 17).
    ''' </summary>
    Private Sub CheckBox48_Click(sender As Object, e As EventArgs) Handles CheckBox48.Click
        If flytande_gruppfilter(2, 17) = True Then
            CheckBox48.BackColor = Color.LightSteelBlue
            flytande_gruppfilter(2, 17) = False
            CheckBox48.Checked = False
        Else
            CheckBox48.BackColor = Color.LightGreen
            flytande_gruppfilter(2, 17) = True
            CheckBox48.Checked = True
        End If
        Form2.Stopparedutgang()

    End Sub
    ''' <summary>
    ''' CheckBox47 maps to column 18 of row 2 (65 − 47 = 18).
    ''' </summary>
    Private Sub CheckBox47_Click(sender As Object, e As EventArgs) Handles CheckBox47.Click
        If flytande_gruppfilter(2, 18) = True Then
            CheckBox47.BackColor = Color.LightSteelBlue
            flytande_gruppfilter(2, 18) = False
            CheckBox47.Checked = False
        Else
            CheckBox47.BackColor = Color.LightGreen
            flytande_gruppfilter(2, 18) = True
            CheckBox47.Checked = True
        End If
        Form2.Stopparedutgang()

    End Sub
    ''' <summary>
    ''' CheckBox46 maps to column 19 of row 2 (65 − 46 = 19).
    ''' </summary>
    Private Sub CheckBox46_Click(sender As Object, e As EventArgs) Handles CheckBox46.Click
        If flytande_gruppfilter(2, 19) = True Then
            CheckBox46.BackColor = Color.LightSteelBlue
            flytande_gruppfilter(2, 19) = False
            CheckBox46.Checked = False
        Else
            CheckBox46.BackColor = Color.LightGreen
            flytande_gruppfilter(2, 19) = True
            CheckBox46.Checked = True
        End If
        Form2.Stopparedutgang()

    End Sub
    ''' <summary>
    ''' CheckBox45 maps to column 20 of row 2 (65 − 45 = 20).
    ''' </summary>
    Private Sub CheckBox45_Click(sender As Object, e As EventArgs) Handles CheckBox45.Click
        If flytande_gruppfilter(2, 20) = True Then
            CheckBox45.BackColor = Color.LightSteelBlue
            flytande_gruppfilter(2, 20) = False
            CheckBox45.Checked = False
        Else
            CheckBox45.BackColor = Color.LightGreen
            flytande_gruppfilter(2, 20) = True
            CheckBox45.Checked = True
        End If
        Form2.Stopparedutgang()

    End Sub
    ''' <summary>
    ''' CheckBox44 maps to column 21 of row 2 (65 − 44 = 21), the highest row 2 column set on this
    ''' form. PictureBox1 clears only row 1, so every row 2 column keeps its value until its own box
    ''' is clicked again.
    ''' </summary>
    Private Sub CheckBox44_Click(sender As Object, e As EventArgs) Handles CheckBox44.Click
        If flytande_gruppfilter(2, 21) = True Then
            CheckBox44.BackColor = Color.LightSteelBlue
            flytande_gruppfilter(2, 21) = False
            CheckBox44.Checked = False
        Else
            CheckBox44.BackColor = Color.LightGreen
            flytande_gruppfilter(2, 21) = True
            CheckBox44.Checked = True
        End If
        Form2.Stopparedutgang()

    End Sub

End Class
