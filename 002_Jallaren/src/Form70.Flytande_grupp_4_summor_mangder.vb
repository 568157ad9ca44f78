Partial Public Class Form70
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Toggles cell (4, 10) of the shared flytande_gruppfilter table. Across the row-4 boxes the
    ''' column is 125 minus the box number, so CheckBox115 drives column 10 and CheckBox95 drives
    ''' column 30. The stored flag, not the box's own Checked value, picks the branch. The handler
    ''' then writes Checked, so the tick always ends up matching the array.
    ''' </summary>
    Private Sub CheckBox115_Click(sender As Object, e As EventArgs) Handles CheckBox115.Click
        If flytande_gruppfilter(4, 10) = True Then
            ' LightSteelBlue marks an off cell in row 4, the same colour PictureBox4 paints when
            ' it clears the row; LightGreen marks an on cell.
            CheckBox115.BackColor = Color.LightSteelBlue
            flytande_gruppfilter(4, 10) = False
            ' By the time Click runs, WinForms has already flipped Checked on an auto-check box,
            ' so this assignment brings the tick back in line with the array. It also raises
            ' CheckedChanged for the box.
            CheckBox115.Checked = False
        Else
            CheckBox115.BackColor = Color.LightGreen
            flytande_gruppfilter(4, 10) = True
            CheckBox115.Checked = True
        End If
        Form2.Stopparedutgang()
    End Sub

    ''' <summary>
    ''' Same toggle for cell (4, 11), since 125 - 114 = 11. After the flag and colour change it
    ''' calls Form2.Stopparedutgang, so a reduction in progress is halted once the filter set
    ''' differs.
    ''' </summary>
    Private Sub CheckBox114_Click(sender As Object, e As EventArgs) Handles CheckBox114.Click
        If flytande_gruppfilter(4, 11) = True Then
            CheckBox114.BackColor = Color.LightSteelBlue
            flytande_gruppfilter(4, 11) = False
            CheckBox114.Checked = False
        Else
            CheckBox114.BackColor = Color.LightGreen
            flytande_gruppfilter(4, 11) = True
            CheckBox114.Checked = True
        End If
        ' The call comes after the array write, so Stopparedutgang runs with the new filter value
        ' already stored.
        Form2.Stopparedutgang()
    End Sub

    ''' <summary>
    ''' Cell (4, 12): 125 - 113 = 12. A click on a cleared cell takes the Else branch and turns it
    ''' on.
    ''' </summary>
    Private Sub CheckBox113_Click(sender As Object, e As EventArgs) Handles CheckBox113.Click
        If flytande_gruppfilter(4, 12) = True Then
            CheckBox113.BackColor = Color.LightSteelBlue
            flytande_gruppfilter(4, 12) = False
            CheckBox113.Checked = False
        Else
            CheckBox113.BackColor = Color.LightGreen
            flytande_gruppfilter(4, 12) = True
            CheckBox113.Checked = True
        End If
        Form2.Stopparedutgang()
    End Sub

    ''' <summary>
    ''' Cell (4, 13). Two clicks in a row return both the flag and the colour to where they started.
    ''' </summary>
    Private Sub CheckBox112_Click(sender As Object, e As EventArgs) Handles CheckBox112.Click
        If flytande_gruppfilter(4, 13) = True Then
            CheckBox112.BackColor = Color.LightSteelBlue
            flytande_gruppfilter(4, 13) = False
            CheckBox112.Checked = False
        Else
            CheckBox112.BackColor = Color.LightGreen
            flytande_gruppfilter(4, 13) = True
            CheckBox112.Checked = True
        End If
        Form2.Stopparedutgang()
    End Sub


    ''' <summary>
    ''' Cell (4, 14), following the same flag-first, display-second order as the other row-4 boxes.
    ''' </summary>
    Private Sub CheckBox111_Click(sender As Object, e As EventArgs) Handles CheckBox111.Click
        If flytande_gruppfilter(4, 14) = True Then
            CheckBox111.BackColor = Color.LightSteelBlue
            flytande_gruppfilter(4, 14) = False
            CheckBox111.Checked = False
        Else
            CheckBox111.BackColor = Color.LightGreen
            flytande_gruppfilter(4, 14) = True
            CheckBox111.Checked = True
        End If
        Form2.Stopparedutgang()
    End Sub


    ''' <summary>
    ''' Cell (4, 15). The colour is set before Checked, so the box is repainted even though the tick
    ''' change raises an event.
    ''' </summary>
    Private Sub CheckBox110_Click(sender As Object, e As EventArgs) Handles CheckBox110.Click
        If flytande_gruppfilter(4, 15) = True Then
            CheckBox110.BackColor = Color.LightSteelBlue
            flytande_gruppfilter(4, 15) = False
            CheckBox110.Checked = False
        Else
            CheckBox110.BackColor = Color.LightGreen
            flytande_gruppfilter(4, 15) = True
            CheckBox110.Checked = True
        End If
        Form2.Stopparedutgang()
    End Sub


    ''' <summary>
    ''' Cell (4, 16). CheckBox108, which would come next in numeric order, has its handler further
    ''' down the file.
    ''' </summary>
    Private Sub CheckBox109_Click(sender As Object, e As EventArgs) Handles CheckBox109.Click
        If flytande_gruppfilter(4, 16) = True Then
            CheckBox109.BackColor = Color.LightSteelBlue
            flytande_gruppfilter(4, 16) = False
            CheckBox109.Checked = False
        Else
            CheckBox109.BackColor = Color.LightGreen
            flytande_gruppfilter(4, 16) = True
            CheckBox109.Checked = True
        End If
        Form2.Stopparedutgang()
    End Sub


    ''' <summary>
    ''' Cell (4, 18). The box numbering skips 108 here; that box covers column 17.
    ''' </summary>
    Private Sub CheckBox107_Click(sender As Object, e As EventArgs) Handles CheckBox107.Click
        If flytande_gruppfilter(4, 18) = True Then
            CheckBox107.BackColor = Color.LightSteelBlue
            flytande_gruppfilter(4, 18) = False
            CheckBox107.Checked = False
        Else
            CheckBox107.BackColor = Color.LightGreen
            flytande_gruppfilter(4, 18) = True
            CheckBox107.Checked = True
        End If
        Form2.Stopparedutgang()
    End Sub


    ''' <summary>
    ''' Cell (4, 19): 125 - 106 = 19.
    ''' </summary>
    Private Sub CheckBox106_Click(sender As Object, e As EventArgs) Handles CheckBox106.Click
        If flytande_gruppfilter(4, 19) = True Then
            CheckBox106.BackColor = Color.LightSteelBlue
            flytande_gruppfilter(4, 19) = False
            CheckBox106.Checked = False
        Else
            CheckBox106.BackColor = Color.LightGreen
            flytande_gruppfilter(4, 19) = True
            CheckBox106.Checked = True
        End If
        Form2.Stopparedutgang()
    End Sub


    ''' <summary>
    ''' Cell (4, 20). After PictureBox4 clears row 4, the first click here lands in the Else branch
    ''' and sets the cell True.
    ''' </summary>
    Private Sub CheckBox105_Click(sender As Object, e As EventArgs) Handles CheckBox105.Click
        If flytande_gruppfilter(4, 20) = True Then
            CheckBox105.BackColor = Color.LightSteelBlue
            flytande_gruppfilter(4, 20) = False
            CheckBox105.Checked = False
        Else
            CheckBox105.BackColor = Color.LightGreen
            flytande_gruppfilter(4, 20) = True
            CheckBox105.Checked = True
        End If
        Form2.Stopparedutgang()
    End Sub

    ''' <summary>
    ''' Cell (4, 21), toggled and followed by a halt like its neighbours.
    ''' </summary>
    Private Sub CheckBox104_Click(sender As Object, e As EventArgs) Handles CheckBox104.Click
        If flytande_gruppfilter(4, 21) = True Then
            CheckBox104.BackColor = Color.LightSteelBlue
            flytande_gruppfilter(4, 21) = False
            CheckBox104.Checked = False
        Else
            CheckBox104.BackColor = Color.LightGreen
            flytande_gruppfilter(4, 21) = True
            CheckBox104.Checked = True
        End If
        Form2.Stopparedutgang()
    End Sub


    ''' <summary>
    ''' Cell (4, 22): 125 - 103 = 22.
    ''' </summary>
    Private Sub CheckBox103_Click(sender As Object, e As EventArgs) Handles CheckBox103.Click
        If flytande_gruppfilter(4, 22) = True Then
            CheckBox103.BackColor = Color.LightSteelBlue
            flytande_gruppfilter(4, 22) = False
            CheckBox103.Checked = False
        Else
            CheckBox103.BackColor = Color.LightGreen
            flytande_gruppfilter(4, 22) = True
            CheckBox103.Checked = True
        End If
        Form2.Stopparedutgang()
    End Sub


    ''' <summary>
    ''' Cell (4, 23).
    ''' </summary>
    Private Sub CheckBox102_Click(sender As Object, e As EventArgs) Handles CheckBox102.Click
        If flytande_gruppfilter(4, 23) = True Then
            CheckBox102.BackColor = Color.LightSteelBlue
            flytande_gruppfilter(4, 23) = False
            CheckBox102.Checked = False
        Else
            CheckBox102.BackColor = Color.LightGreen
            flytande_gruppfilter(4, 23) = True
            CheckBox102.Checked = True
        End If
        Form2.Stopparedutgang()
    End Sub


    ''' <summary>
    ''' Cell (4, 24).
    ''' </summary>
    Private Sub CheckBox101_Click(sender As Object, e As EventArgs) Handles CheckBox101.Click
        If flytande_gruppfilter(4, 24) = True Then
            CheckBox101.BackColor = Color.LightSteelBlue
            flytande_gruppfilter(4, 24) = False
            CheckBox101.Checked = False
        Else
            CheckBox101.BackColor = Color.LightGreen
            flytande_gruppfilter(4, 24) = True
            CheckBox101.Checked = True
        End If
        Form2.Stopparedutgang()
    End Sub

    ''' <summary>
    ''' Worked mapping: 125 - 100 = 25, so this box drives cell (4, 25).
    ''' </summary>
    Private Sub CheckBox100_Click(sender As Object, e As EventArgs) Handles CheckBox100.Click
        If flytande_gruppfilter(4, 25) = True Then
            CheckBox100.BackColor = Color.LightSteelBlue
            flytande_gruppfilter(4, 25) = False
            CheckBox100.Checked = False
        Else
            CheckBox100.BackColor = Color.LightGreen
            flytande_gruppfilter(4, 25) = True
            CheckBox100.Checked = True
        End If
        Form2.Stopparedutgang()
    End Sub

    ''' <summary>
    ''' Cell (4, 26).
    ''' </summary>
    Private Sub CheckBox99_Click(sender As Object, e As EventArgs) Handles CheckBox99.Click
        If flytande_gruppfilter(4, 26) = True Then
            CheckBox99.BackColor = Color.LightSteelBlue
            flytande_gruppfilter(4, 26) = False
            CheckBox99.Checked = False
        Else
            CheckBox99.BackColor = Color.LightGreen
            flytande_gruppfilter(4, 26) = True
            CheckBox99.Checked = True
        End If
        Form2.Stopparedutgang()
    End Sub

    ''' <summary>
    ''' Cell (4, 27).
    ''' </summary>
    Private Sub CheckBox98_Click(sender As Object, e As EventArgs) Handles CheckBox98.Click
        If flytande_gruppfilter(4, 27) = True Then
            CheckBox98.BackColor = Color.LightSteelBlue
            flytande_gruppfilter(4, 27) = False
            CheckBox98.Checked = False
        Else
            CheckBox98.BackColor = Color.LightGreen
            flytande_gruppfilter(4, 27) = True
            CheckBox98.Checked = True
        End If
        Form2.Stopparedutgang()
    End Sub

    ''' <summary>
    ''' Cell (4, 28).
    ''' </summary>
    Private Sub CheckBox97_Click(sender As Object, e As EventArgs) Handles CheckBox97.Click
        If flytande_gruppfilter(4, 28) = True Then
            CheckBox97.BackColor = Color.LightSteelBlue
            flytande_gruppfilter(4, 28) = False
            CheckBox97.Checked = False
        Else
            CheckBox97.BackColor = Color.LightGreen
            flytande_gruppfilter(4, 28) = True
            CheckBox97.Checked = True
        End If
        Form2.Stopparedutgang()
    End Sub

    ''' <summary>
    ''' Cell (4, 29).
    ''' </summary>
    Private Sub CheckBox96_Click(sender As Object, e As EventArgs) Handles CheckBox96.Click
        If flytande_gruppfilter(4, 29) = True Then
            CheckBox96.BackColor = Color.LightSteelBlue
            flytande_gruppfilter(4, 29) = False
            CheckBox96.Checked = False
        Else
            CheckBox96.BackColor = Color.LightGreen
            flytande_gruppfilter(4, 29) = True
            CheckBox96.Checked = True
        End If
        Form2.Stopparedutgang()
    End Sub

    ''' <summary>
    ''' Last column of row 4: 125 - 95 = 30, which is also the upper bound of the reset loops.
    ''' </summary>
    Private Sub CheckBox95_Click(sender As Object, e As EventArgs) Handles CheckBox95.Click
        If flytande_gruppfilter(4, 30) = True Then
            CheckBox95.BackColor = Color.LightSteelBlue
            flytande_gruppfilter(4, 30) = False
            CheckBox95.Checked = False
        Else
            CheckBox95.BackColor = Color.LightGreen
            flytande_gruppfilter(4, 30) = True
            CheckBox95.Checked = True
        End If
        Form2.Stopparedutgang()
    End Sub

    ''' <summary>
    ''' Column 17, placed out of numeric order. With it, CheckBox95 to CheckBox115 cover columns 10
    ''' to 30 exactly once each: 21 boxes for 21 columns.
    ''' </summary>
    Private Sub CheckBox108_Click(sender As Object, e As EventArgs) Handles CheckBox108.Click
        If flytande_gruppfilter(4, 17) = True Then
            CheckBox108.BackColor = Color.LightSteelBlue
            flytande_gruppfilter(4, 17) = False
            CheckBox108.Checked = False
        Else
            CheckBox108.BackColor = Color.LightGreen
            flytande_gruppfilter(4, 17) = True
            CheckBox108.Checked = True
        End If
        Form2.Stopparedutgang()
    End Sub

    ''' <summary>
    ''' Clears all of row 3. Every flytande_gruppfilter(3, 1..30) flag goes False and
    ''' NumericUpDown85 and NumericUpDown86 go to zero. A running reduction is then halted, and
    ''' CheckBox65 to CheckBox94 are repainted and unticked. Lavender is the off colour for row-3
    ''' boxes, as LightSteelBlue is for row 4.
    ''' </summary>
    Private Sub PictureBox3_Click(sender As Object, e As EventArgs) Handles PictureBox3.Click
        Dim y As Integer
        ' The bounds 1 to 30 match the thirty boxes CheckBox65 to CheckBox94 repainted below.
        ' Column 0, which a VB array always has, is left as it was.
        For y = 1 To 30
            flytande_gruppfilter(3, y) = False
        Next
        ' Setting Value raises ValueChanged only when the value actually changes. It throws
        ' ArgumentOutOfRangeException if zero lies outside the control's Minimum to Maximum range.
        NumericUpDown85.Value = 0
        NumericUpDown86.Value = 0
        ' The halt comes after the array is cleared but before the boxes are repainted, so the
        ' shared state already holds the cleared row when Stopparedutgang runs.
        Form2.Stopparedutgang()

        CheckBox94.BackColor = Color.Lavender
        ' Unticking raises CheckedChanged only for boxes that were ticked. CheckBox94's
        ' CheckedChanged handler in this form is empty, so for that box only the display changes.
        CheckBox94.Checked = False
        CheckBox93.BackColor = Color.Lavender
        CheckBox93.Checked = False
        CheckBox92.BackColor = Color.Lavender
        CheckBox92.Checked = False
        CheckBox91.BackColor = Color.Lavender
        CheckBox91.Checked = False
        CheckBox90.BackColor = Color.Lavender
        CheckBox90.Checked = False

        CheckBox89.BackColor = Color.Lavender
        CheckBox89.Checked = False
        CheckBox88.BackColor = Color.Lavender
        CheckBox88.Checked = False
        CheckBox87.BackColor = Color.Lavender
        CheckBox87.Checked = False
        CheckBox86.BackColor = Color.Lavender
        CheckBox86.Checked = False
        CheckBox85.BackColor = Color.Lavender
        CheckBox85.Checked = False


        CheckBox84.BackColor = Color.Lavender
        CheckBox84.Checked = False
        CheckBox83.BackColor = Color.Lavender
        CheckBox83.Checked = False
        CheckBox82.BackColor = Color.Lavender
        CheckBox82.Checked = False
        CheckBox81.BackColor = Color.Lavender
        CheckBox81.Checked = False
        CheckBox80.BackColor = Color.Lavender
        CheckBox80.Checked = False

        CheckBox79.BackColor = Color.Lavender
        CheckBox79.Checked = False
        CheckBox78.BackColor = Color.Lavender
        CheckBox78.Checked = False
        CheckBox77.BackColor = Color.Lavender
        CheckBox77.Checked = False
        CheckBox76.BackColor = Color.Lavender
        CheckBox76.Checked = False
        CheckBox75.BackColor = Color.Lavender
        CheckBox75.Checked = False

        CheckBox74.BackColor = Color.Lavender
        CheckBox74.Checked = False
        CheckBox73.BackColor = Color.Lavender
        CheckBox73.Checked = False
        CheckBox72.BackColor = Color.Lavender
        CheckBox72.Checked = False
        CheckBox71.BackColor = Color.Lavender
        CheckBox71.Checked = False
        CheckBox70.BackColor = Color.Lavender
        CheckBox70.Checked = False

        CheckBox69.BackColor = Color.Lavender
        CheckBox69.Checked = False
        CheckBox68.BackColor = Color.Lavender
        CheckBox68.Checked = False
        CheckBox67.BackColor = Color.Lavender
        CheckBox67.Checked = False
        CheckBox66.BackColor = Color.Lavender
        CheckBox66.Checked = False
        CheckBox65.BackColor = Color.Lavender
        CheckBox65.Checked = False

    End Sub

    ''' <summary>
    ''' Row-4 counterpart of the row-3 reset. All thirty flytande_gruppfilter(4, *) flags go False,
    ''' NumericUpDown87 and NumericUpDown88 are zeroed, and the reduction is halted. CheckBox95 to
    ''' CheckBox124 are then painted LightSteelBlue and unticked, so the display agrees with the
    ''' cleared row.
    ''' </summary>
    Private Sub PictureBox4_Click(sender As Object, e As EventArgs) Handles PictureBox4.Click
        Dim y As Integer
        ' After this loop, the next click on any row-4 toggle takes its Else branch and turns that
        ' cell on.
        For y = 1 To 30
            flytande_gruppfilter(4, y) = False
        Next
        NumericUpDown87.Value = 0
        NumericUpDown88.Value = 0
        Form2.Stopparedutgang()

        ' CheckBox116 to CheckBox124 are reset here alongside the toggled boxes 95 to 115. This
        ' reset works box by box and does not depend on which column each box drives.
        CheckBox124.BackColor = Color.LightSteelBlue
        CheckBox124.Checked = False
        CheckBox123.BackColor = Color.LightSteelBlue
        CheckBox123.Checked = False
        CheckBox122.BackColor = Color.LightSteelBlue
        CheckBox122.Checked = False
        CheckBox121.BackColor = Color.LightSteelBlue
        CheckBox121.Checked = False
        CheckBox120.BackColor = Color.LightSteelBlue
        CheckBox120.Checked = False

        CheckBox119.BackColor = Color.LightSteelBlue
        CheckBox119.Checked = False
        CheckBox118.BackColor = Color.LightSteelBlue
        CheckBox118.Checked = False
        CheckBox117.BackColor = Color.LightSteelBlue
        CheckBox117.Checked = False
        CheckBox116.BackColor = Color.LightSteelBlue
        CheckBox116.Checked = False
        CheckBox115.BackColor = Color.LightSteelBlue
        CheckBox115.Checked = False

        CheckBox114.BackColor = Color.LightSteelBlue
        CheckBox114.Checked = False
        CheckBox113.BackColor = Color.LightSteelBlue
        CheckBox113.Checked = False
        CheckBox112.BackColor = Color.LightSteelBlue
        CheckBox112.Checked = False
        CheckBox111.BackColor = Color.LightSteelBlue
        CheckBox111.Checked = False
        CheckBox110.BackColor = Color.LightSteelBlue
        CheckBox110.Checked = False

        CheckBox109.BackColor = Color.LightSteelBlue
        CheckBox109.Checked = False
        ' CheckBox108 is reset here in numeric order, even though its Click handler sits last
        ' among the row-4 toggles.
        CheckBox108.BackColor = Color.LightSteelBlue
        CheckBox108.Checked = False
        CheckBox107.BackColor = Color.LightSteelBlue
        CheckBox107.Checked = False
        CheckBox106.BackColor = Color.LightSteelBlue
        CheckBox106.Checked = False
        CheckBox105.BackColor = Color.LightSteelBlue
        CheckBox105.Checked = False

        CheckBox104.BackColor = Color.LightSteelBlue
        CheckBox104.Checked = False
        CheckBox103.BackColor = Color.LightSteelBlue
        CheckBox103.Checked = False
        CheckBox102.BackColor = Color.LightSteelBlue
        CheckBox102.Checked = False
        CheckBox101.BackColor = Color.LightSteelBlue
        CheckBox101.Checked = False
        CheckBox100.BackColor = Color.LightSteelBlue
        CheckBox100.Checked = False

        CheckBox99.BackColor = Color.LightSteelBlue
        CheckBox99.Checked = False
        CheckBox98.BackColor = Color.LightSteelBlue
        CheckBox98.Checked = False
        CheckBox97.BackColor = Color.LightSteelBlue
        CheckBox97.Checked = False
        CheckBox96.BackColor = Color.LightSteelBlue
        CheckBox96.Checked = False
        CheckBox95.BackColor = Color.LightSteelBlue
        CheckBox95.Checked = False
    End Sub

    ''' <summary>
    ''' Toggles cell (2, 2) with the same flag-driven scheme and colours as the row-4 boxes, and
    ''' likewise halts a running reduction afterwards.
    ''' </summary>
    Private Sub CheckBox63_Click(sender As Object, e As EventArgs) Handles CheckBox63.Click
        If flytande_gruppfilter(2, 2) = True Then
            CheckBox63.BackColor = Color.LightSteelBlue
            flytande_gruppfilter(2, 2) = False
            CheckBox63.Checked = False
        Else
            CheckBox63.BackColor = Color.LightGreen
            flytande_gruppfilter(2, 2) = True
            CheckBox63.Checked = True
        End If
        Form2.Stopparedutgang()
    End Sub

    Private Sub Panel1_Paint(sender As Object, e As PaintEventArgs)

    End Sub

    Private Sub spelfil3_max_9_ValueChanged(sender As Object, e As EventArgs)

    End Sub

    Private Sub Button2_Click(sender As Object, e As EventArgs)

    End Sub

    ''' <summary>
    ''' No Handles clause is attached here. When it runs, FileClose(2) closes whatever the VB
    ''' FileOpen functions opened under file number 2.
    ''' </summary>
    Private Sub Button3_Click(sender As Object, e As EventArgs)
        FileClose(2)
    End Sub

    Private Sub CheckBox3_CheckedChanged(sender As Object, e As EventArgs)

    End Sub

    Private Sub TabPage1_Click(sender As Object, e As EventArgs)

    End Sub

    ''' <summary>
    ''' Any change to CheckBox5, whether from a click or from code, halts a running reduction. No
    ''' stored setting is written here.
    ''' </summary>
    Private Sub CheckBox5_CheckedChanged(sender As Object, e As EventArgs) Handles CheckBox5.CheckedChanged
        Form2.Stopparedutgang()
    End Sub

    ''' <summary>
    ''' Same as CheckBox5: the only effect is the halt.
    ''' </summary>
    Private Sub CheckBox6_CheckedChanged(sender As Object, e As EventArgs) Handles CheckBox6.CheckedChanged
        Form2.Stopparedutgang()
    End Sub

    ''' <summary>
    ''' Same as CheckBox5; CheckBox8 just below does nothing on change.
    ''' </summary>
    Private Sub CheckBox7_CheckedChanged(sender As Object, e As EventArgs) Handles CheckBox7.CheckedChanged
        Form2.Stopparedutgang()
    End Sub
    Private Sub CheckBox8_CheckedChanged(sender As Object, e As EventArgs) Handles CheckBox8.CheckedChanged

    End Sub

    Private Sub CheckBox64_CheckedChanged(sender As Object, e As EventArgs) Handles CheckBox64.CheckedChanged

    End Sub

    Private Sub CheckBox63_CheckedChanged(sender As Object, e As EventArgs) Handles CheckBox63.CheckedChanged

    End Sub

    Private Sub CheckBox94_CheckedChanged(sender As Object, e As EventArgs) Handles CheckBox94.CheckedChanged


    End Sub

    ''' <summary>
    ''' NumericUpDown.Value is Decimal, and the assignment converts it to whatever type
    ''' grupper_summa_min has. The value is written on every change, including changes made from
    ''' code by the reset handlers. None of the limit edits in this block halt a reduction.
    ''' </summary>
    Private Sub NumericUpDown61_ValueChanged(sender As Object, e As EventArgs) Handles NumericUpDown61.ValueChanged
        grupper_summa_min = NumericUpDown61.Value
    End Sub

    Private Sub NumericUpDown63_ValueChanged(sender As Object, e As EventArgs) Handles NumericUpDown63.ValueChanged
        ' Upper bound of the same overall pair. PictureBox5 clears it together with
        ' grupper_summa_min and the CheckBox1 switch.
        grupper_summa_max = NumericUpDown63.Value
    End Sub

    ''' <summary>
    ''' grupper_flytande_min and grupper_flytande_max are indexed 1 to 4. The min and max boxes pair
    ''' up as 62/64, 65/66, 67/68 and 69/70, and PictureBox6 to PictureBox9 each clear one pair.
    ''' </summary>
    Private Sub NumericUpDown62_ValueChanged(sender As Object, e As EventArgs) Handles NumericUpDown62.ValueChanged
        grupper_flytande_min(1) = NumericUpDown62.Value
    End Sub

    Private Sub NumericUpDown65_ValueChanged(sender As Object, e As EventArgs) Handles NumericUpDown65.ValueChanged
        grupper_flytande_min(2) = NumericUpDown65.Value
    End Sub

    Private Sub NumericUpDown67_ValueChanged(sender As Object, e As EventArgs) Handles NumericUpDown67.ValueChanged
        grupper_flytande_min(3) = NumericUpDown67.Value
    End Sub

    Private Sub NumericUpDown69_ValueChanged(sender As Object, e As EventArgs) Handles NumericUpDown69.ValueChanged
        grupper_flytande_min(4) = NumericUpDown69.Value
    End Sub

    ''' <summary>
    ''' Max side of index 1, paired with NumericUpDown62 on the min side.
    ''' </summary>
    Private Sub NumericUpDown64_ValueChanged(sender As Object, e As EventArgs) Handles NumericUpDown64.ValueChanged
        grupper_flytande_max(1) = NumericUpDown64.Value
    End Sub

    Private Sub NumericUpDown66_ValueChanged(sender As Object, e As EventArgs) Handles NumericUpDown66.ValueChanged
        grupper_flytande_max(2) = NumericUpDown66.Value
    End Sub

    Private Sub NumericUpDown68_ValueChanged(sender As Object, e As EventArgs) Handles NumericUpDown68.ValueChanged
        grupper_flytande_max(3) = NumericUpDown68.Value
    End Sub

    Private Sub NumericUpDown70_ValueChanged(sender As Object, e As EventArgs) Handles NumericUpDown70.ValueChanged
        grupper_flytande_max(4) = NumericUpDown70.Value
    End Sub

    ''' <summary>
    ''' Stores the switch as the integer 1 or 0 rather than a Boolean. The per-group switches below
    ''' use the same 1/0 form, while CheckBox126 uses True/False.
    ''' </summary>
    Private Sub CheckBox1_CheckedChanged(sender As Object, e As EventArgs) Handles CheckBox1.CheckedChanged
        If CheckBox1.Checked = True Then
            grupper_summa_aktiv = 1
        Else
            grupper_summa_aktiv = 0
        End If
    End Sub

    ''' <summary>
    ''' Switch for floating group 1, the index that pairs with NumericUpDown62/64 and is cleared by
    ''' PictureBox6.
    ''' </summary>
    Private Sub CheckBox2_CheckedChanged(sender As Object, e As EventArgs) Handles CheckBox2.CheckedChanged
        If CheckBox2.Checked = True Then
            flytande_grupper_summa_aktiv(1) = 1
        Else
            flytande_grupper_summa_aktiv(1) = 0
        End If

    End Sub

    ''' <summary>
    ''' Switch for index 2, cleared by PictureBox7.
    ''' </summary>
    Private Sub CheckBox3_CheckedChanged_1(sender As Object, e As EventArgs) Handles CheckBox3.CheckedChanged
        If CheckBox3.Checked = True Then
            flytande_grupper_summa_aktiv(2) = 1
        Else
            flytande_grupper_summa_aktiv(2) = 0
        End If
    End Sub

    ''' <summary>
    ''' Switch for index 3, cleared by PictureBox8.
    ''' </summary>
    Private Sub CheckBox4_CheckedChanged(sender As Object, e As EventArgs) Handles CheckBox4.CheckedChanged
        If CheckBox4.Checked = True Then
            flytande_grupper_summa_aktiv(3) = 1
        Else
            flytande_grupper_summa_aktiv(3) = 0
        End If
    End Sub

    ''' <summary>
    ''' Switch for index 4. CheckBox125 lies outside the 1 to 4 numbering of the other switches, and
    ''' PictureBox9 clears it.
    ''' </summary>
    Private Sub CheckBox125_CheckedChanged(sender As Object, e As EventArgs) Handles CheckBox125.CheckedChanged
        If CheckBox125.Checked = True Then
            flytande_grupper_summa_aktiv(4) = 1
        Else
            flytande_grupper_summa_aktiv(4) = 0
        End If
    End Sub

    Private Sub CheckBox54_CheckedChanged(sender As Object, e As EventArgs) Handles CheckBox54.CheckedChanged

    End Sub

    Private Sub CheckBox30_CheckedChanged(sender As Object, e As EventArgs) Handles CheckBox30.CheckedChanged

    End Sub
    ''' <summary>
    ''' Lower bound of the total range for the floating groups, enabled separately through
    ''' CheckBox126.
    ''' </summary>
    Private Sub NumericUpDown71_ValueChanged(sender As Object, e As EventArgs) Handles NumericUpDown71.ValueChanged
        grupper_flytande_min_summa = NumericUpDown71.Value
    End Sub

    Private Sub NumericUpDown72_ValueChanged(sender As Object, e As EventArgs) Handles NumericUpDown72.ValueChanged
        grupper_flytande_max_summa = NumericUpDown72.Value
    End Sub

    Private Sub Label87_Click(sender As Object, e As EventArgs) Handles Label87.Click

    End Sub

    ''' <summary>
    ''' Unlike the per-group switches, this flag is a Boolean, so code reading it compares
    ''' True/False rather than 1/0.
    ''' </summary>
    Private Sub CheckBox126_CheckedChanged(sender As Object, e As EventArgs) Handles CheckBox126.CheckedChanged
        If CheckBox126.Checked = True Then
            flytande_grupper_totalsumma_aktiv = True
        Else
            flytande_grupper_totalsumma_aktiv = False
        End If
    End Sub

    ''' <summary>
    ''' Resets index 1 of the floating limits: both bounds to zero, Label71 to the text "0", and the
    ''' switch off.
    ''' </summary>
    Private Sub PictureBox6_Click(sender As Object, e As EventArgs) Handles PictureBox6.Click
        ' If the box held a non-zero value, this raises ValueChanged, and its handler writes 0
        ' into grupper_flytande_min(1).
        NumericUpDown62.Value = 0
        NumericUpDown64.Value = 0
        Label71.Text = "0"
        ' Unticking raises CheckedChanged only when the box was ticked. The next line therefore
        ' sets the flag directly, so it is 0 even when the box was already clear.
        CheckBox2.Checked = False
        flytande_grupper_summa_aktiv(1) = 0
    End Sub

    ''' <summary>
    ''' Same reset for index 2, using NumericUpDown65/66, Label76 and CheckBox3.
    ''' </summary>
    Private Sub PictureBox7_Click(sender As Object, e As EventArgs) Handles PictureBox7.Click
        NumericUpDown65.Value = 0
        NumericUpDown66.Value = 0
        Label76.Text = "0"
        CheckBox3.Checked = False
        flytande_grupper_summa_aktiv(2) = 0
    End Sub

    ''' <summary>
    ''' Same reset for index 3, using NumericUpDown67/68, Label78 and CheckBox4.
    ''' </summary>
    Private Sub PictureBox8_Click(sender As Object, e As EventArgs) Handles PictureBox8.Click
        NumericUpDown67.Value = 0
        NumericUpDown68.Value = 0
        Label78.Text = "0"
        CheckBox4.Checked = False
        flytande_grupper_summa_aktiv(3) = 0
    End Sub

    ''' <summary>
    ''' Same reset for index 4, using NumericUpDown69/70, Label80 and CheckBox125.
    ''' </summary>
    Private Sub PictureBox9_Click(sender As Object, e As EventArgs) Handles PictureBox9.Click
        NumericUpDown69.Value = 0
        NumericUpDown70.Value = 0
        Label80.Text = "0"
        CheckBox125.Checked = False
        flytande_grupper_summa_aktiv(4) = 0
    End Sub

    ''' <summary>
    ''' Reset for the overall group sum: NumericUpDown61/63, Label114 and CheckBox1.
    ''' grupper_summa_aktiv is forced to 0 for the same reason as in the per-group resets.
    ''' </summary>
    Private Sub PictureBox5_Click(sender As Object, e As EventArgs) Handles PictureBox5.Click
        NumericUpDown61.Value = 0
        NumericUpDown63.Value = 0
        Label114.Text = "0"
        CheckBox1.Checked = False
        grupper_summa_aktiv = 0

    End Sub

    Private Sub CheckBox120_CheckedChanged(sender As Object, e As EventArgs) Handles CheckBox120.CheckedChanged

    End Sub

    ''' <summary>
    ''' mangdgrupp is written as (row, slot), with rows 1 to 5 and slots 1 to 5. Control numbers do
    ''' not run in slot order, so trace each cell by its handler. For example, NumericUpDown77 feeds
    ''' (1, 4) and NumericUpDown76 feeds (1, 5).
    ''' </summary>
    Private Sub NumericUpDown73_ValueChanged(sender As Object, e As EventArgs) Handles NumericUpDown73.ValueChanged
        mangdgrupp(1, 1) = NumericUpDown73.Value
    End Sub

    Private Sub NumericUpDown74_ValueChanged(sender As Object, e As EventArgs) Handles NumericUpDown74.ValueChanged
        mangdgrupp(1, 2) = NumericUpDown74.Value
    End Sub

    Private Sub NumericUpDown75_ValueChanged(sender As Object, e As EventArgs) Handles NumericUpDown75.ValueChanged
        mangdgrupp(1, 3) = NumericUpDown75.Value
    End Sub

    Private Sub NumericUpDown77_ValueChanged(sender As Object, e As EventArgs) Handles NumericUpDown77.ValueChanged
        mangdgrupp(1, 4) = NumericUpDown77.Value
    End Sub

    Private Sub NumericUpDown76_ValueChanged(sender As Object, e As EventArgs) Handles NumericUpDown76.ValueChanged
        mangdgrupp(1, 5) = NumericUpDown76.Value
    End Sub

    ''' <summary>
    ''' Row 2 starts at NumericUpDown90 for slot 1 and NumericUpDown89 for slot 2, then jumps to 80,
    ''' 79 and 78 for slots 3 to 5.
    ''' </summary>
    Private Sub NumericUpDown90_ValueChanged(sender As Object, e As EventArgs) Handles NumericUpDown90.ValueChanged
        mangdgrupp(2, 1) = NumericUpDown90.Value
    End Sub

    Private Sub NumericUpDown89_ValueChanged(sender As Object, e As EventArgs) Handles NumericUpDown89.ValueChanged
        mangdgrupp(2, 2) = NumericUpDown89.Value
    End Sub

    Private Sub NumericUpDown80_ValueChanged(sender As Object, e As EventArgs) Handles NumericUpDown80.ValueChanged
        mangdgrupp(2, 3) = NumericUpDown80.Value
    End Sub

    Private Sub NumericUpDown79_ValueChanged(sender As Object, e As EventArgs) Handles NumericUpDown79.ValueChanged
        mangdgrupp(2, 4) = NumericUpDown79.Value
    End Sub

    Private Sub NumericUpDown78_ValueChanged(sender As Object, e As EventArgs) Handles NumericUpDown78.ValueChanged
        mangdgrupp(2, 5) = NumericUpDown78.Value
    End Sub

    ''' <summary>
    ''' Row 3 runs downward from NumericUpDown95 at slot 1 to NumericUpDown91 at slot 5.
    ''' </summary>
    Private Sub NumericUpDown95_ValueChanged(sender As Object, e As EventArgs) Handles NumericUpDown95.ValueChanged
        mangdgrupp(3, 1) = NumericUpDown95.Value
    End Sub

    Private Sub NumericUpDown94_ValueChanged(sender As Object, e As EventArgs) Handles NumericUpDown94.ValueChanged
        mangdgrupp(3, 2) = NumericUpDown94.Value
    End Sub

    Private Sub NumericUpDown93_ValueChanged(sender As Object, e As EventArgs) Handles NumericUpDown93.ValueChanged
        mangdgrupp(3, 3) = NumericUpDown93.Value
    End Sub

    Private Sub NumericUpDown92_ValueChanged(sender As Object, e As EventArgs) Handles NumericUpDown92.ValueChanged
        mangdgrupp(3, 4) = NumericUpDown92.Value
    End Sub

    Private Sub NumericUpDown91_ValueChanged(sender As Object, e As EventArgs) Handles NumericUpDown91.ValueChanged
        mangdgrupp(3, 5) = NumericUpDown91.Value
    End Sub

    ''' <summary>
    ''' Row 4 likewise runs from NumericUpDown100 at slot 1 down to NumericUpDown96 at slot 5.
    ''' </summary>
    Private Sub NumericUpDown100_ValueChanged(sender As Object, e As EventArgs) Handles NumericUpDown100.ValueChanged
        mangdgrupp(4, 1) = NumericUpDown100.Value
    End Sub

    Private Sub NumericUpDown99_ValueChanged(sender As Object, e As EventArgs) Handles NumericUpDown99.ValueChanged
        mangdgrupp(4, 2) = NumericUpDown99.Value
    End Sub

    Private Sub NumericUpDown98_ValueChanged(sender As Object, e As EventArgs) Handles NumericUpDown98.ValueChanged
        mangdgrupp(4, 3) = NumericUpDown98.Value
    End Sub

    Private Sub NumericUpDown97_ValueChanged(sender As Object, e As EventArgs) Handles NumericUpDown97.ValueChanged
        mangdgrupp(4, 4) = NumericUpDown97.Value
    End Sub

    Private Sub NumericUpDown96_ValueChanged(sender As Object, e As EventArgs) Handles NumericUpDown96.ValueChanged
        mangdgrupp(4, 5) = NumericUpDown96.Value
    End Sub

    ''' <summary>
    ''' This form writes only slots 1 and 2 of row 5, from NumericUpDown105 and NumericUpDown104.
    ''' </summary>
    Private Sub NumericUpDown105_ValueChanged(sender As Object, e As EventArgs) Handles NumericUpDown105.ValueChanged
        mangdgrupp(5, 1) = NumericUpDown105.Value
    End Sub

    Private Sub NumericUpDown104_ValueChanged(sender As Object, e As EventArgs) Handles NumericUpDown104.ValueChanged
        mangdgrupp(5, 2) = NumericUpDown104.Value
    End Sub

End Class
