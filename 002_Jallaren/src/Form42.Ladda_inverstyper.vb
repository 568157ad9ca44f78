Option Strict Off
Option Explicit On

Partial Public Class Form42
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Rebuilds Form26's view of the selected types from shared state: antal_inverstyper_grundram
    ''' holds one Boolean per button, antal_inverstyp_grundram is a count, and inverstyper_grundram
    ''' holds the type values. Form26 is used through its Visual Basic default instance, so only
    ''' that instance is updated, not any copy created with New. Nothing here checks that the flag
    ''' array, the count and the value array agree.
    ''' </summary>
    Public Sub Ladda_antal_inverstyp_grundram()
        ' Every button is set back to white before any is coloured gold. Without this pass, a
        ' button that was chosen earlier but is no longer flagged would stay gold, because the
        ' checks below only ever set gold and never clear it.
        Form26.Button4.BackColor = Color.White
        Form26.Button5.BackColor = Color.White
        Form26.Button6.BackColor = Color.White
        Form26.Button7.BackColor = Color.White
        Form26.Button8.BackColor = Color.White
        Form26.Button9.BackColor = Color.White
        Form26.Button10.BackColor = Color.White
        Form26.Button11.BackColor = Color.White
        Form26.Button12.BackColor = Color.White
        Form26.Button13.BackColor = Color.White
        Form26.Button14.BackColor = Color.White
        Form26.Button15.BackColor = Color.White
        Form26.Button16.BackColor = Color.White
        Form26.Button17.BackColor = Color.White
        Form26.Button18.BackColor = Color.White
        Form26.Button19.BackColor = Color.White
        Form26.Button20.BackColor = Color.White
        Form26.Button21.BackColor = Color.White
        Form26.Button22.BackColor = Color.White
        Form26.Button23.BackColor = Color.White
        Form26.Button24.BackColor = Color.White
        Form26.Button25.BackColor = Color.White
        Form26.Button26.BackColor = Color.White
        Form26.Button27.BackColor = Color.White
        Form26.Button28.BackColor = Color.White
        Form26.Button29.BackColor = Color.White
        Form26.Button30.BackColor = Color.White
        Form26.Button31.BackColor = Color.White
        Form26.Button32.BackColor = Color.White
        Form26.Button33.BackColor = Color.White
        Form26.Button34.BackColor = Color.White
        Form26.Button35.BackColor = Color.White
        Form26.Button36.BackColor = Color.White
        Form26.Button37.BackColor = Color.White
        Form26.Button38.BackColor = Color.White
        Form26.Button39.BackColor = Color.White
        Form26.Button40.BackColor = Color.White
        Form26.Button41.BackColor = Color.White
        Form26.Button42.BackColor = Color.White
        Form26.Button43.BackColor = Color.White
        Form26.Button44.BackColor = Color.White
        Form26.Button45.BackColor = Color.White
        Form26.Button46.BackColor = Color.White
        Form26.Button47.BackColor = Color.White
        Form26.Button48.BackColor = Color.White
        Form26.Button49.BackColor = Color.White
        Form26.Button50.BackColor = Color.White
        Form26.Button51.BackColor = Color.White
        Form26.Button52.BackColor = Color.White
        Form26.Button53.BackColor = Color.White
        Form26.Button54.BackColor = Color.White
        ' Flag index k colours Button(k + 4): index 0 gives Button4, index 10 gives Button14, and
        ' index 50 gives Button54. A False flag leaves its button white from the reset above. The
        ' flag array must hold at least 51 entries, indices 0 to 50, or the first missing index
        ' throws IndexOutOfRangeException.
        If antal_inverstyper_grundram(0) = True Then
            Form26.Button4.BackColor = Color.Gold
        End If
        If antal_inverstyper_grundram(1) = True Then
            Form26.Button5.BackColor = Color.Gold
        End If
        If antal_inverstyper_grundram(2) = True Then
            Form26.Button6.BackColor = Color.Gold
        End If
        If antal_inverstyper_grundram(3) = True Then
            Form26.Button7.BackColor = Color.Gold
        End If
        If antal_inverstyper_grundram(4) = True Then
            Form26.Button8.BackColor = Color.Gold
        End If
        If antal_inverstyper_grundram(5) = True Then
            Form26.Button9.BackColor = Color.Gold
        End If
        If antal_inverstyper_grundram(6) = True Then
            Form26.Button10.BackColor = Color.Gold
        End If
        If antal_inverstyper_grundram(7) = True Then
            Form26.Button11.BackColor = Color.Gold
        End If
        If antal_inverstyper_grundram(8) = True Then
            Form26.Button12.BackColor = Color.Gold
        End If
        If antal_inverstyper_grundram(9) = True Then
            Form26.Button13.BackColor = Color.Gold
        End If
        If antal_inverstyper_grundram(10) = True Then
            Form26.Button14.BackColor = Color.Gold
        End If
        If antal_inverstyper_grundram(11) = True Then
            Form26.Button15.BackColor = Color.Gold
        End If
        If antal_inverstyper_grundram(12) = True Then
            Form26.Button16.BackColor = Color.Gold
        End If
        If antal_inverstyper_grundram(13) = True Then
            Form26.Button17.BackColor = Color.Gold
        End If
        If antal_inverstyper_grundram(14) = True Then
            Form26.Button18.BackColor = Color.Gold
        End If
        If antal_inverstyper_grundram(15) = True Then
            Form26.Button19.BackColor = Color.Gold
        End If
        If antal_inverstyper_grundram(16) = True Then
            Form26.Button20.BackColor = Color.Gold
        End If
        If antal_inverstyper_grundram(17) = True Then
            Form26.Button21.BackColor = Color.Gold
        End If
        If antal_inverstyper_grundram(18) = True Then
            Form26.Button22.BackColor = Color.Gold
        End If
        If antal_inverstyper_grundram(19) = True Then
            Form26.Button23.BackColor = Color.Gold
        End If
        If antal_inverstyper_grundram(20) = True Then
            Form26.Button24.BackColor = Color.Gold
        End If
        If antal_inverstyper_grundram(21) = True Then
            Form26.Button25.BackColor = Color.Gold
        End If
        If antal_inverstyper_grundram(22) = True Then
            Form26.Button26.BackColor = Color.Gold
        End If
        If antal_inverstyper_grundram(23) = True Then
            Form26.Button27.BackColor = Color.Gold
        End If
        If antal_inverstyper_grundram(24) = True Then
            Form26.Button28.BackColor = Color.Gold
        End If
        If antal_inverstyper_grundram(25) = True Then
            Form26.Button29.BackColor = Color.Gold
        End If
        If antal_inverstyper_grundram(26) = True Then
            Form26.Button30.BackColor = Color.Gold
        End If
        If antal_inverstyper_grundram(27) = True Then
            Form26.Button31.BackColor = Color.Gold
        End If
        If antal_inverstyper_grundram(28) = True Then
            Form26.Button32.BackColor = Color.Gold
        End If
        If antal_inverstyper_grundram(29) = True Then
            Form26.Button33.BackColor = Color.Gold
        End If
        If antal_inverstyper_grundram(30) = True Then
            Form26.Button34.BackColor = Color.Gold
        End If
        If antal_inverstyper_grundram(31) = True Then
            Form26.Button35.BackColor = Color.Gold
        End If
        If antal_inverstyper_grundram(32) = True Then
            Form26.Button36.BackColor = Color.Gold
        End If
        If antal_inverstyper_grundram(33) = True Then
            Form26.Button37.BackColor = Color.Gold
        End If
        If antal_inverstyper_grundram(34) = True Then
            Form26.Button38.BackColor = Color.Gold
        End If
        If antal_inverstyper_grundram(35) = True Then
            Form26.Button39.BackColor = Color.Gold
        End If
        If antal_inverstyper_grundram(36) = True Then
            Form26.Button40.BackColor = Color.Gold
        End If
        If antal_inverstyper_grundram(37) = True Then
            Form26.Button41.BackColor = Color.Gold
        End If
        If antal_inverstyper_grundram(38) = True Then
            Form26.Button42.BackColor = Color.Gold
        End If
        If antal_inverstyper_grundram(39) = True Then
            Form26.Button43.BackColor = Color.Gold
        End If
        If antal_inverstyper_grundram(40) = True Then
            Form26.Button44.BackColor = Color.Gold
        End If
        If antal_inverstyper_grundram(41) = True Then
            Form26.Button45.BackColor = Color.Gold
        End If
        If antal_inverstyper_grundram(42) = True Then
            Form26.Button46.BackColor = Color.Gold
        End If
        If antal_inverstyper_grundram(43) = True Then
            Form26.Button47.BackColor = Color.Gold
        End If
        If antal_inverstyper_grundram(44) = True Then
            Form26.Button48.BackColor = Color.Gold
        End If
        If antal_inverstyper_grundram(45) = True Then
            Form26.Button49.BackColor = Color.Gold
        End If
        If antal_inverstyper_grundram(46) = True Then
            Form26.Button50.BackColor = Color.Gold
        End If
        If antal_inverstyper_grundram(47) = True Then
            Form26.Button51.BackColor = Color.Gold
        End If
        If antal_inverstyper_grundram(48) = True Then
            Form26.Button52.BackColor = Color.Gold
        End If

        ' Past this point the mapping stays the same: index 49 gives Button53.
        If antal_inverstyper_grundram(49) = True Then
            Form26.Button53.BackColor = Color.Gold
        End If
        ' Index 50 is the highest flag read. Any flags beyond it have no button and are ignored.
        If antal_inverstyper_grundram(50) = True Then
            Form26.Button54.BackColor = Color.Gold
        End If


        ' The list and the text box are emptied before refilling, so calling this method
        ' repeatedly does not pile up duplicate entries.
        Form26.ListBox1.Items.Clear()
        Form26.TextBox1.Text = ""
        ' When the count is zero or negative, nothing is added, and the list is left empty.
        If antal_inverstyp_grundram > 0 Then
            ' The loop runs from 1, not 0, so inverstyper_grundram(0) is never listed. The value
            ' array must therefore hold at least count + 1 entries. For example, a count of 3
            ' lists indices 1, 2 and 3 in that order.
            For i As Integer = 1 To antal_inverstyp_grundram
                ' Items go into the list in array order, not in button order, and the list is not
                ' sorted. The colours come from the flag array while the list comes from the value
                ' array, so each shows its own source even when the two disagree.
                Form26.ListBox1.Items.Add(inverstyper_grundram(i))
            Next
        End If

        ' This call comes after the buttons, list and text box have been rebuilt, so anything it
        ' reads from Form26 already reflects the current selection.
        Form3.Laddaform26()
        ' This runs last, after Form3.Laddaform26, so it sees both the rebuilt controls and
        ' whatever that call changed.
        Form26.check_inverstyper()
    End Sub
End Class
