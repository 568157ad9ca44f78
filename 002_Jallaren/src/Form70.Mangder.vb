Partial Public Class Form70
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Each ValueChanged handler copies the control's Decimal Value, already held inside its
    ''' Minimum..Maximum range, into one cell of mangdgrupp. The event is raised only when Value
    ''' really changes, whether the user or code sets it, so assigning the current value writes
    ''' nothing. Here NumericUpDown102 = 5 × 5 + 81 − 4 gives slot 4.
    ''' </summary>
    Private Sub NumericUpDown102_ValueChanged(sender As Object, e As EventArgs) Handles NumericUpDown102.ValueChanged
        mangdgrupp(5, 4) = NumericUpDown102.Value
    End Sub

    ''' <summary>
    ''' Within group 5 only slots 3, 4 and 5 are written in this file, by NumericUpDown103, 102 and
    ''' 101. The value 25 + 81 − 3 = 103 fits the same numbering as groups 6 to 10.
    ''' </summary>
    Private Sub NumericUpDown103_ValueChanged(sender As Object, e As EventArgs) Handles NumericUpDown103.ValueChanged
        mangdgrupp(5, 3) = NumericUpDown103.Value
    End Sub

    ''' <summary>
    ''' The handler for slot 5 sits after the handlers for slots 4 and 3. Each is bound by its
    ''' Handles clause, so the order of the methods in the class has no effect.
    ''' </summary>
    Private Sub NumericUpDown101_ValueChanged(sender As Object, e As EventArgs) Handles NumericUpDown101.ValueChanged
        mangdgrupp(5, 5) = NumericUpDown101.Value
    End Sub

    ''' <summary>
    ''' Group 6 starts at the top of its block: 30 + 81 − 1 = NumericUpDown110 for slot 1, down to
    ''' NumericUpDown106 for slot 5.
    ''' </summary>
    Private Sub NumericUpDown110_ValueChanged(sender As Object, e As EventArgs) Handles NumericUpDown110.ValueChanged
        mangdgrupp(6, 1) = NumericUpDown110.Value
    End Sub

    Private Sub NumericUpDown109_ValueChanged(sender As Object, e As EventArgs) Handles NumericUpDown109.ValueChanged
        mangdgrupp(6, 2) = NumericUpDown109.Value
    End Sub

    ''' <summary>
    ''' This is the middle slot of group 6: 30 + 81 − 3 = 108. Each cell has exactly one writer
    ''' here, so wiring a control to another cell would leave its own cell stale rather than raise
    ''' an error.
    ''' </summary>
    Private Sub NumericUpDown108_ValueChanged(sender As Object, e As EventArgs) Handles NumericUpDown108.ValueChanged
        mangdgrupp(6, 3) = NumericUpDown108.Value
    End Sub

    Private Sub NumericUpDown107_ValueChanged(sender As Object, e As EventArgs) Handles NumericUpDown107.ValueChanged
        mangdgrupp(6, 4) = NumericUpDown107.Value
    End Sub

    ''' <summary>
    ''' This is the last slot of group 6. The cell keeps whatever it held before until this
    ''' control's value first changes.
    ''' </summary>
    Private Sub NumericUpDown106_ValueChanged(sender As Object, e As EventArgs) Handles NumericUpDown106.ValueChanged
        mangdgrupp(6, 5) = NumericUpDown106.Value
    End Sub

    ''' <summary>
    ''' Group 7 occupies NumericUpDown115 to NumericUpDown111, so slot 1 is 35 + 81 − 1 = 115.
    ''' </summary>
    Private Sub NumericUpDown115_ValueChanged(sender As Object, e As EventArgs) Handles NumericUpDown115.ValueChanged
        mangdgrupp(7, 1) = NumericUpDown115.Value
    End Sub

    Private Sub NumericUpDown114_ValueChanged(sender As Object, e As EventArgs) Handles NumericUpDown114.ValueChanged
        mangdgrupp(7, 2) = NumericUpDown114.Value
    End Sub

    ''' <summary>
    ''' Slot 3 of group 7: 35 + 81 − 3 = 113.
    ''' </summary>
    Private Sub NumericUpDown113_ValueChanged(sender As Object, e As EventArgs) Handles NumericUpDown113.ValueChanged
        mangdgrupp(7, 3) = NumericUpDown113.Value
    End Sub

    Private Sub NumericUpDown112_ValueChanged(sender As Object, e As EventArgs) Handles NumericUpDown112.ValueChanged
        mangdgrupp(7, 4) = NumericUpDown112.Value
    End Sub

    ''' <summary>
    ''' Slot 5 of group 7: 35 + 81 − 5 = 111, the lowest number in its block.
    ''' </summary>
    Private Sub NumericUpDown111_ValueChanged(sender As Object, e As EventArgs) Handles NumericUpDown111.ValueChanged
        mangdgrupp(7, 5) = NumericUpDown111.Value
    End Sub

    ''' <summary>
    ''' Group 8 spans NumericUpDown120 (slot 1) to NumericUpDown116 (slot 5), from 40 + 81 − slot.
    ''' </summary>
    Private Sub NumericUpDown120_ValueChanged(sender As Object, e As EventArgs) Handles NumericUpDown120.ValueChanged
        mangdgrupp(8, 1) = NumericUpDown120.Value
    End Sub

    Private Sub NumericUpDown119_ValueChanged(sender As Object, e As EventArgs) Handles NumericUpDown119.ValueChanged
        mangdgrupp(8, 2) = NumericUpDown119.Value
    End Sub

    ''' <summary>
    ''' Slot 4 appears before slot 3 in group 8. Because binding is by Handles, NumericUpDown117 =
    ''' 40 + 81 − 4 still writes slot 4 and NumericUpDown118 writes slot 3.
    ''' </summary>
    Private Sub NumericUpDown117_ValueChanged(sender As Object, e As EventArgs) Handles NumericUpDown117.ValueChanged
        mangdgrupp(8, 4) = NumericUpDown117.Value
    End Sub

    Private Sub NumericUpDown118_ValueChanged(sender As Object, e As EventArgs) Handles NumericUpDown118.ValueChanged
        mangdgrupp(8, 3) = NumericUpDown118.Value
    End Sub

    Private Sub NumericUpDown116_ValueChanged(sender As Object, e As EventArgs) Handles NumericUpDown116.ValueChanged
        mangdgrupp(8, 5) = NumericUpDown116.Value
    End Sub

    ''' <summary>
    ''' Group 9 runs from NumericUpDown125 down to NumericUpDown121, from 45 + 81 − slot.
    ''' </summary>
    Private Sub NumericUpDown125_ValueChanged(sender As Object, e As EventArgs) Handles NumericUpDown125.ValueChanged
        mangdgrupp(9, 1) = NumericUpDown125.Value
    End Sub

    Private Sub NumericUpDown124_ValueChanged(sender As Object, e As EventArgs) Handles NumericUpDown124.ValueChanged
        mangdgrupp(9, 2) = NumericUpDown124.Value
    End Sub

    ''' <summary>
    ''' Slot 3 of group 9: 45 + 81 − 3 = 123.
    ''' </summary>
    Private Sub NumericUpDown123_ValueChanged(sender As Object, e As EventArgs) Handles NumericUpDown123.ValueChanged
        mangdgrupp(9, 3) = NumericUpDown123.Value
    End Sub

    ''' <summary>
    ''' Slot 4 of group 9: 45 + 81 − 4 = 122.
    ''' </summary>
    Private Sub NumericUpDown122_ValueChanged(sender As Object, e As EventArgs) Handles NumericUpDown122.ValueChanged
        mangdgrupp(9, 4) = NumericUpDown122.Value
    End Sub

    Private Sub NumericUpDown121_ValueChanged(sender As Object, e As EventArgs) Handles NumericUpDown121.ValueChanged
        mangdgrupp(9, 5) = NumericUpDown121.Value
    End Sub

    ''' <summary>
    ''' Group 10 is the last amount group, from NumericUpDown130 down to NumericUpDown126. Writing
    ''' index 10 needs mangdgrupp's first dimension to reach at least 10 and its second at least 5,
    ''' or the assignment throws IndexOutOfRangeException.
    ''' </summary>
    Private Sub NumericUpDown130_ValueChanged(sender As Object, e As EventArgs) Handles NumericUpDown130.ValueChanged
        mangdgrupp(10, 1) = NumericUpDown130.Value
    End Sub

    Private Sub NumericUpDown129_ValueChanged(sender As Object, e As EventArgs) Handles NumericUpDown129.ValueChanged
        mangdgrupp(10, 2) = NumericUpDown129.Value
    End Sub

    ''' <summary>
    ''' Slot 3 of group 10: 50 + 81 − 3 = 128.
    ''' </summary>
    Private Sub NumericUpDown128_ValueChanged(sender As Object, e As EventArgs) Handles NumericUpDown128.ValueChanged
        mangdgrupp(10, 3) = NumericUpDown128.Value
    End Sub

    Private Sub NumericUpDown127_ValueChanged(sender As Object, e As EventArgs) Handles NumericUpDown127.ValueChanged
        mangdgrupp(10, 4) = NumericUpDown127.Value
    End Sub

    ''' <summary>
    ''' This is the final amount cell, mangdgrupp(10, 5), fed by NumericUpDown126 = 50 + 81 − 5.
    ''' </summary>
    Private Sub NumericUpDown126_ValueChanged(sender As Object, e As EventArgs) Handles NumericUpDown126.ValueChanged
        mangdgrupp(10, 5) = NumericUpDown126.Value
    End Sub


    ''' <summary>
    ''' The If/Else stores exactly the value of Checked, so after the event the cell matches the
    ''' box. CheckedChanged is also raised when code changes Checked. Checked is True for an
    ''' indeterminate three-state box as well, so that state also stores True.
    ''' </summary>
    Private Sub CheckBox127_CheckedChanged(sender As Object, e As EventArgs) Handles CheckBox127.CheckedChanged
        If CheckBox127.Checked = True Then
            grupplada(1, 1) = True
        Else
            grupplada(1, 1) = False
        End If
    End Sub

    ''' <summary>
    ''' Group 1 runs upward, CheckBox(126 + slot), so CheckBox128 is slot 2.
    ''' </summary>
    Private Sub CheckBox128_CheckedChanged(sender As Object, e As EventArgs) Handles CheckBox128.CheckedChanged
        If CheckBox128.Checked = True Then
            grupplada(1, 2) = True
        Else
            grupplada(1, 2) = False
        End If
    End Sub

    ''' <summary>
    ''' CheckBox129 = 126 + 3 gives slot 3 of group 1.
    ''' </summary>
    Private Sub CheckBox129_CheckedChanged(sender As Object, e As EventArgs) Handles CheckBox129.CheckedChanged
        If CheckBox129.Checked = True Then
            grupplada(1, 3) = True
        Else
            grupplada(1, 3) = False
        End If
    End Sub

    ''' <summary>
    ''' CheckBox130 is slot 4 of group 1 (126 + 4).
    ''' </summary>
    Private Sub CheckBox130_CheckedChanged(sender As Object, e As EventArgs) Handles CheckBox130.CheckedChanged
        If CheckBox130.Checked = True Then
            grupplada(1, 4) = True
        Else
            grupplada(1, 4) = False
        End If
    End Sub

    ''' <summary>
    ''' This is the last box of group 1. From here on, each group's five boxes number downward.
    ''' </summary>
    Private Sub CheckBox131_CheckedChanged(sender As Object, e As EventArgs) Handles CheckBox131.CheckedChanged
        If CheckBox131.Checked = True Then
            grupplada(1, 5) = True
        Else
            grupplada(1, 5) = False
        End If
    End Sub

    ''' <summary>
    ''' Group 2 starts at CheckBox136 = 5 × 2 + 127 − 1 and ends at CheckBox132 for slot 5.
    ''' </summary>
    Private Sub CheckBox136_CheckedChanged(sender As Object, e As EventArgs) Handles CheckBox136.CheckedChanged
        If CheckBox136.Checked = True Then
            grupplada(2, 1) = True
        Else
            grupplada(2, 1) = False
        End If
    End Sub
    Private Sub CheckBox135_CheckedChanged(sender As Object, e As EventArgs) Handles CheckBox135.CheckedChanged
        If CheckBox135.Checked = True Then
            grupplada(2, 2) = True
        Else
            grupplada(2, 2) = False
        End If
    End Sub
    ''' <summary>
    ''' Slot 3 of group 2: 10 + 127 − 3 = 134.
    ''' </summary>
    Private Sub CheckBox134_CheckedChanged(sender As Object, e As EventArgs) Handles CheckBox134.CheckedChanged
        If CheckBox134.Checked = True Then
            grupplada(2, 3) = True
        Else
            grupplada(2, 3) = False
        End If
    End Sub
    Private Sub CheckBox133_CheckedChanged(sender As Object, e As EventArgs) Handles CheckBox133.CheckedChanged
        If CheckBox133.Checked = True Then
            grupplada(2, 4) = True
        Else
            grupplada(2, 4) = False
        End If
    End Sub
    ''' <summary>
    ''' Slot 5 of group 2: 10 + 127 − 5 = 132, the number directly after group 1's CheckBox131.
    ''' </summary>
    Private Sub CheckBox132_CheckedChanged(sender As Object, e As EventArgs) Handles CheckBox132.CheckedChanged
        If CheckBox132.Checked = True Then
            grupplada(2, 5) = True
        Else
            grupplada(2, 5) = False
        End If
    End Sub

    ''' <summary>
    ''' Group 3 spans CheckBox141 (slot 1) to CheckBox137 (slot 5), from 15 + 127 − slot.
    ''' </summary>
    Private Sub CheckBox141_CheckedChanged(sender As Object, e As EventArgs) Handles CheckBox141.CheckedChanged
        If CheckBox141.Checked = True Then
            grupplada(3, 1) = True
        Else
            grupplada(3, 1) = False
        End If
    End Sub
    Private Sub CheckBox140_CheckedChanged(sender As Object, e As EventArgs) Handles CheckBox140.CheckedChanged
        If CheckBox140.Checked = True Then
            grupplada(3, 2) = True
        Else
            grupplada(3, 2) = False
        End If
    End Sub
    ''' <summary>
    ''' Slot 3 of group 3: 15 + 127 − 3 = 139.
    ''' </summary>
    Private Sub CheckBox139_CheckedChanged(sender As Object, e As EventArgs) Handles CheckBox139.CheckedChanged
        If CheckBox139.Checked = True Then
            grupplada(3, 3) = True
        Else
            grupplada(3, 3) = False
        End If
    End Sub
    Private Sub CheckBox138_CheckedChanged(sender As Object, e As EventArgs) Handles CheckBox138.CheckedChanged
        If CheckBox138.Checked = True Then
            grupplada(3, 4) = True
        Else
            grupplada(3, 4) = False
        End If
    End Sub
    Private Sub CheckBox137_CheckedChanged(sender As Object, e As EventArgs) Handles CheckBox137.CheckedChanged
        If CheckBox137.Checked = True Then
            grupplada(3, 5) = True
        Else
            grupplada(3, 5) = False
        End If
    End Sub
    ''' <summary>
    ''' Group 4 spans CheckBox146 down to CheckBox142, so slot 1 is 20 + 127 − 1 = 146.
    ''' </summary>
    Private Sub CheckBox146_CheckedChanged(sender As Object, e As EventArgs) Handles CheckBox146.CheckedChanged
        If CheckBox146.Checked = True Then
            grupplada(4, 1) = True
        Else
            grupplada(4, 1) = False
        End If
    End Sub

    Private Sub CheckBox145_CheckedChanged(sender As Object, e As EventArgs) Handles CheckBox145.CheckedChanged
        If CheckBox145.Checked = True Then
            grupplada(4, 2) = True
        Else
            grupplada(4, 2) = False
        End If
    End Sub

    ''' <summary>
    ''' Slot 3 of group 4: 20 + 127 − 3 = 144.
    ''' </summary>
    Private Sub CheckBox144_CheckedChanged(sender As Object, e As EventArgs) Handles CheckBox144.CheckedChanged
        If CheckBox144.Checked = True Then
            grupplada(4, 3) = True
        Else
            grupplada(4, 3) = False
        End If
    End Sub

    Private Sub CheckBox143_CheckedChanged(sender As Object, e As EventArgs) Handles CheckBox143.CheckedChanged
        If CheckBox143.Checked = True Then
            grupplada(4, 4) = True
        Else
            grupplada(4, 4) = False
        End If
    End Sub

    Private Sub CheckBox142_CheckedChanged(sender As Object, e As EventArgs) Handles CheckBox142.CheckedChanged
        If CheckBox142.Checked = True Then
            grupplada(4, 5) = True
        Else
            grupplada(4, 5) = False
        End If
    End Sub
    ''' <summary>
    ''' Group 5 spans CheckBox151 down to CheckBox147, so slot 1 is 25 + 127 − 1 = 151.
    ''' </summary>
    Private Sub CheckBox151_CheckedChanged(sender As Object, e As EventArgs) Handles CheckBox151.CheckedChanged
        If CheckBox151.Checked = True Then
            grupplada(5, 1) = True
        Else
            grupplada(5, 1) = False
        End If
    End Sub

    Private Sub CheckBox150_CheckedChanged(sender As Object, e As EventArgs) Handles CheckBox150.CheckedChanged
        If CheckBox150.Checked = True Then
            grupplada(5, 2) = True
        Else
            grupplada(5, 2) = False
        End If
    End Sub

    Private Sub CheckBox149_CheckedChanged(sender As Object, e As EventArgs) Handles CheckBox149.CheckedChanged
        If CheckBox149.Checked = True Then
            grupplada(5, 3) = True
        Else
            grupplada(5, 3) = False
        End If
    End Sub

    ''' <summary>
    ''' Slot 4 of group 5: 25 + 127 − 4 = 148.
    ''' </summary>
    Private Sub CheckBox148_CheckedChanged(sender As Object, e As EventArgs) Handles CheckBox148.CheckedChanged
        If CheckBox148.Checked = True Then
            grupplada(5, 4) = True
        Else
            grupplada(5, 4) = False
        End If
    End Sub

    Private Sub CheckBox147_CheckedChanged(sender As Object, e As EventArgs) Handles CheckBox147.CheckedChanged
        If CheckBox147.Checked = True Then
            grupplada(5, 5) = True
        Else
            grupplada(5, 5) = False
        End If
    End Sub


    ''' <summary>
    ''' Group 6 spans CheckBox156 down to CheckBox152, so slot 1 is 30 + 127 − 1 = 156.
    ''' </summary>
    Private Sub CheckBox156_CheckedChanged(sender As Object, e As EventArgs) Handles CheckBox156.CheckedChanged
        If CheckBox156.Checked = True Then
            grupplada(6, 1) = True
        Else
            grupplada(6, 1) = False
        End If
    End Sub
    ''' <summary>
    ''' Slot 2 of group 6: 30 + 127 − 2 = 155.
    ''' </summary>
    Private Sub CheckBox155_CheckedChanged(sender As Object, e As EventArgs) Handles CheckBox155.CheckedChanged
        If CheckBox155.Checked = True Then
            grupplada(6, 2) = True
        Else
            grupplada(6, 2) = False
        End If
    End Sub

    Private Sub CheckBox154_CheckedChanged(sender As Object, e As EventArgs) Handles CheckBox154.CheckedChanged
        If CheckBox154.Checked = True Then
            grupplada(6, 3) = True
        Else
            grupplada(6, 3) = False
        End If
    End Sub

    Private Sub CheckBox153_CheckedChanged(sender As Object, e As EventArgs) Handles CheckBox153.CheckedChanged
        If CheckBox153.Checked = True Then
            grupplada(6, 4) = True
        Else
            grupplada(6, 4) = False
        End If
    End Sub

    Private Sub CheckBox152_CheckedChanged(sender As Object, e As EventArgs) Handles CheckBox152.CheckedChanged
        If CheckBox152.Checked = True Then
            grupplada(6, 5) = True
        Else
            grupplada(6, 5) = False
        End If
    End Sub
    ''' <summary>
    ''' Group 7 spans CheckBox161 down to CheckBox157, so slot 1 is 35 + 127 − 1 = 161.
    ''' </summary>
    Private Sub CheckBox161_CheckedChanged(sender As Object, e As EventArgs) Handles CheckBox161.CheckedChanged
        If CheckBox161.Checked = True Then
            grupplada(7, 1) = True
        Else
            grupplada(7, 1) = False
        End If
    End Sub
    Private Sub CheckBox160_CheckedChanged(sender As Object, e As EventArgs) Handles CheckBox160.CheckedChanged
        If CheckBox160.Checked = True Then
            grupplada(7, 2) = True
        Else
            grupplada(7, 2) = False
        End If
    End Sub

    Private Sub CheckBox159_CheckedChanged(sender As Object, e As EventArgs) Handles CheckBox159.CheckedChanged
        If CheckBox159.Checked = True Then
            grupplada(7, 3) = True
        Else
            grupplada(7, 3) = False
        End If
    End Sub

    ''' <summary>
    ''' Slot 4 of group 7: 35 + 127 − 4 = 158.
    ''' </summary>
    Private Sub CheckBox158_CheckedChanged(sender As Object, e As EventArgs) Handles CheckBox158.CheckedChanged
        If CheckBox158.Checked = True Then
            grupplada(7, 4) = True
        Else
            grupplada(7, 4) = False
        End If
    End Sub

    Private Sub CheckBox157_CheckedChanged(sender As Object, e As EventArgs) Handles CheckBox157.CheckedChanged
        If CheckBox157.Checked = True Then
            grupplada(7, 5) = True
        Else
            grupplada(7, 5) = False
        End If
    End Sub
    ''' <summary>
    ''' Group 8 spans CheckBox166 down to CheckBox162, so slot 1 is 40 + 127 − 1 = 166.
    ''' </summary>
    Private Sub CheckBox166_CheckedChanged(sender As Object, e As EventArgs) Handles CheckBox166.CheckedChanged
        If CheckBox166.Checked = True Then
            grupplada(8, 1) = True
        Else
            grupplada(8, 1) = False
        End If
    End Sub

    Private Sub CheckBox165_CheckedChanged(sender As Object, e As EventArgs) Handles CheckBox165.CheckedChanged
        If CheckBox165.Checked = True Then
            grupplada(8, 2) = True
        Else
            grupplada(8, 2) = False
        End If
    End Sub

    ''' <summary>
    ''' Slot 3 of group 8: 40 + 127 − 3 = 164.
    ''' </summary>
    Private Sub CheckBox164_CheckedChanged(sender As Object, e As EventArgs) Handles CheckBox164.CheckedChanged
        If CheckBox164.Checked = True Then
            grupplada(8, 3) = True
        Else
            grupplada(8, 3) = False
        End If
    End Sub

    Private Sub CheckBox163_CheckedChanged(sender As Object, e As EventArgs) Handles CheckBox163.CheckedChanged
        If CheckBox163.Checked = True Then
            grupplada(8, 4) = True
        Else
            grupplada(8, 4) = False
        End If
    End Sub

    Private Sub CheckBox162_CheckedChanged(sender As Object, e As EventArgs) Handles CheckBox162.CheckedChanged
        If CheckBox162.Checked = True Then
            grupplada(8, 5) = True
        Else
            grupplada(8, 5) = False
        End If
    End Sub
    ''' <summary>
    ''' Group 9 spans CheckBox171 down to CheckBox167, so slot 1 is 45 + 127 − 1 = 171.
    ''' </summary>
    Private Sub CheckBox171_CheckedChanged(sender As Object, e As EventArgs) Handles CheckBox171.CheckedChanged
        If CheckBox171.Checked = True Then
            grupplada(9, 1) = True
        Else
            grupplada(9, 1) = False
        End If
    End Sub

    Private Sub CheckBox170_CheckedChanged(sender As Object, e As EventArgs) Handles CheckBox170.CheckedChanged
        If CheckBox170.Checked = True Then
            grupplada(9, 2) = True
        Else
            grupplada(9, 2) = False
        End If
    End Sub

    ''' <summary>
    ''' Slot 3 of group 9: 45 + 127 − 3 = 169.
    ''' </summary>
    Private Sub CheckBox169_CheckedChanged(sender As Object, e As EventArgs) Handles CheckBox169.CheckedChanged
        If CheckBox169.Checked = True Then
            grupplada(9, 3) = True
        Else
            grupplada(9, 3) = False
        End If
    End Sub

    Private Sub CheckBox168_CheckedChanged(sender As Object, e As EventArgs) Handles CheckBox168.CheckedChanged
        If CheckBox168.Checked = True Then
            grupplada(9, 4) = True
        Else
            grupplada(9, 4) = False
        End If
    End Sub

    Private Sub CheckBox167_CheckedChanged(sender As Object, e As EventArgs) Handles CheckBox167.CheckedChanged
        If CheckBox167.Checked = True Then
            grupplada(9, 5) = True
        Else
            grupplada(9, 5) = False
        End If
    End Sub
    ''' <summary>
    ''' Group 10 spans CheckBox176 down to CheckBox172. Index 10 needs grupplada's first dimension
    ''' to reach at least 10, or the assignment throws IndexOutOfRangeException.
    ''' </summary>
    Private Sub CheckBox176_CheckedChanged(sender As Object, e As EventArgs) Handles CheckBox176.CheckedChanged
        If CheckBox176.Checked = True Then
            grupplada(10, 1) = True
        Else
            grupplada(10, 1) = False
        End If
    End Sub
    Private Sub CheckBox175_CheckedChanged(sender As Object, e As EventArgs) Handles CheckBox175.CheckedChanged
        If CheckBox175.Checked = True Then
            grupplada(10, 2) = True
        Else
            grupplada(10, 2) = False
        End If
    End Sub
    ''' <summary>
    ''' Slot 3 of group 10: 50 + 127 − 3 = 174.
    ''' </summary>
    Private Sub CheckBox174_CheckedChanged(sender As Object, e As EventArgs) Handles CheckBox174.CheckedChanged
        If CheckBox174.Checked = True Then
            grupplada(10, 3) = True
        Else
            grupplada(10, 3) = False
        End If
    End Sub
    Private Sub CheckBox173_CheckedChanged(sender As Object, e As EventArgs) Handles CheckBox173.CheckedChanged
        If CheckBox173.Checked = True Then
            grupplada(10, 4) = True
        Else
            grupplada(10, 4) = False
        End If
    End Sub
    ''' <summary>
    ''' This is the last switch cell, grupplada(10, 5), fed by CheckBox172 = 50 + 127 − 5.
    ''' </summary>
    Private Sub CheckBox172_CheckedChanged(sender As Object, e As EventArgs) Handles CheckBox172.CheckedChanged
        If CheckBox172.Checked = True Then
            grupplada(10, 5) = True
        Else
            grupplada(10, 5) = False
        End If
    End Sub

    ''' <summary>
    ''' Each bound is stored on its own, and nothing here compares it with the group's maximum, so a
    ''' minimum above the maximum is kept as entered. The value arrives as a Decimal limited only by
    ''' the control's Minimum and Maximum. Group 1's minimum comes from NumericUpDown140 = 142 − 2 ×
    ''' 1.
    ''' </summary>
    Private Sub NumericUpDown140_ValueChanged(sender As Object, e As EventArgs) Handles NumericUpDown140.ValueChanged
        grupplada_min(1) = NumericUpDown140.Value
    End Sub

    Private Sub NumericUpDown138_ValueChanged(sender As Object, e As EventArgs) Handles NumericUpDown138.ValueChanged
        grupplada_min(2) = NumericUpDown138.Value
    End Sub

    ''' <summary>
    ''' Group 2's maximum comes from NumericUpDown137 = 141 − 2 × 2, one below its minimum control
    ''' NumericUpDown138.
    ''' </summary>
    Private Sub NumericUpDown137_ValueChanged(sender As Object, e As EventArgs) Handles NumericUpDown137.ValueChanged
        grupplada_max(2) = NumericUpDown137.Value
    End Sub

    ''' <summary>
    ''' Group 3 minimum: 142 − 6 = 136.
    ''' </summary>
    Private Sub NumericUpDown136_ValueChanged(sender As Object, e As EventArgs) Handles NumericUpDown136.ValueChanged
        grupplada_min(3) = NumericUpDown136.Value
    End Sub

    ''' <summary>
    ''' Group 4 minimum: 142 − 8 = 134.
    ''' </summary>
    Private Sub NumericUpDown134_ValueChanged(sender As Object, e As EventArgs) Handles NumericUpDown134.ValueChanged
        grupplada_min(4) = NumericUpDown134.Value
    End Sub

    ''' <summary>
    ''' Group 5 minimum: 142 − 10 = 132. Only groups 1 to 5 have bounds, while the switches cover
    ''' groups 1 to 10.
    ''' </summary>
    Private Sub NumericUpDown132_ValueChanged(sender As Object, e As EventArgs) Handles NumericUpDown132.ValueChanged
        grupplada_min(5) = NumericUpDown132.Value
    End Sub


    ''' <summary>
    ''' Group 1 maximum: 141 − 2 = 139. Like the other handlers, the bound handlers write only when
    ''' Value really changes, so a bound left at its initial value never reaches the array from
    ''' here.
    ''' </summary>
    Private Sub NumericUpDown139_ValueChanged(sender As Object, e As EventArgs) Handles NumericUpDown139.ValueChanged
        grupplada_max(1) = NumericUpDown139.Value
    End Sub

    ''' <summary>
    ''' Group 3 maximum: 141 − 6 = 135.
    ''' </summary>
    Private Sub NumericUpDown135_ValueChanged(sender As Object, e As EventArgs) Handles NumericUpDown135.ValueChanged
        grupplada_max(3) = NumericUpDown135.Value
    End Sub

    ''' <summary>
    ''' Group 4 maximum: 141 − 8 = 133.
    ''' </summary>
    Private Sub NumericUpDown133_ValueChanged(sender As Object, e As EventArgs) Handles NumericUpDown133.ValueChanged
        grupplada_max(4) = NumericUpDown133.Value
    End Sub

    ''' <summary>
    ''' Group 5 maximum: 141 − 10 = 131, the lowest-numbered bound control.
    ''' </summary>
    Private Sub NumericUpDown131_ValueChanged(sender As Object, e As EventArgs) Handles NumericUpDown131.ValueChanged
        grupplada_max(5) = NumericUpDown131.Value
    End Sub
End Class
