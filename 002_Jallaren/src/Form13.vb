Imports System.IO 'fr filläsning
Partial Public Class Form13
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Places the window at a fixed screen position, 140 pixels from the left and 347 from the top,
    ''' every time it loads.
    ''' </summary>
    Private Sub Form13_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Top = 347
        Left = 140
    End Sub
    ''' <summary>
    ''' Button11 toggles slot 7 of antal_sekvenser_grundram. Each toggle button uses slot = button
    ''' number minus 4, so Button4 is slot 0 and Button32 is slot 28. Gold marks an active slot and
    ''' white an inactive one, and check_sekvens then recomputes the filter flag.
    ''' </summary>
    Private Sub Button11_Click(sender As Object, e As EventArgs) Handles Button11.Click
        ' The test reads the current flag, so repeated clicks alternate on and off. The button
        ' colour is only set here on click, so it starts as designed rather than from whatever the
        ' shared array already holds when the form opens.
        If antal_sekvenser_grundram(7) = False Then
            antal_sekvenser_grundram(7) = True
            Button11.BackColor = Color.Gold
        Else
            antal_sekvenser_grundram(7) = False
            Button11.BackColor = Color.White
        End If
        check_sekvens()
    End Sub
    Private Sub Form12_Load(sender As Object, e As EventArgs) Handles MyBase.Load
    End Sub

    ''' <summary>
    ''' Adds the typed sequence to the list. It rejects the text when the list already has 100
    ''' entries, when the box is empty, or when the upper-cased text matches an existing entry; in
    ''' the last two cases the text is reselected so the user can retype it.
    ''' </summary>
    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click
        ' A count above 99 means 100 entries are present, which matches slots 1 to 100 that
        ' check_sekvens fills in sekvens_grundram.
        If ListBox1.Items.Count > 99 Then MsgBox("Progammet kan hantera max 100 olika sekvenser för grundramen", MsgBoxStyle.Exclamation, "Maxvärde nådd") : Exit Sub
        If Len(TextBox1.Text) = 0 Then TextBox1.Focus() : TextBox1.SelectAll() : Exit Sub
        ' The loop counter is 1-based, so the list index is i - 1. Comparing against UCase of the
        ' box means "x1" is caught as a duplicate of a stored "X1".
        For i As Single = 1 To ListBox1.Items.Count
            If ListBox1.Items(i - 1) = UCase(TextBox1.Text) Then TextBox1.Focus() : TextBox1.SelectAll() : Exit Sub
        Next
        ListBox1.Items.Add(UCase(TextBox1.Text))
        ' The new entry's 1-based slot equals the new item count, so the third entry lands in
        ' sekvens_grundram(3). check_sekvens rewrites every slot from the list right after anyway.
        sekvens_grundram(ListBox1.Items.Count) = UCase(TextBox1.Text)
        antal_sekvens_grundram = ListBox1.Items.Count
        check_sekvens()
        TextBox1.Focus()
        TextBox1.SelectAll()
    End Sub
    ''' <summary>
    ''' The list is cleared only after a Yes answer, but check_sekvens runs either way. Answering No
    ''' still refreshes the stored sequences and the main window indicator.
    ''' </summary>
    Private Sub Button2_Click(sender As Object, e As EventArgs) Handles Button2.Click
        If MsgBox("Vill du radera alla sekvenstyper", MsgBoxStyle.YesNo + MsgBoxStyle.Question, "Radera allt") = vbYes Then
            ListBox1.Items.Clear()
            TextBox1.Text = ""
            TextBox1.Focus()
        End If
        check_sekvens()
    End Sub
    ''' <summary>
    ''' Rebuilds the shared state from the form in three passes. It blanks slots 1 to 100 of
    ''' sekvens_grundram, sets filter(20) if any count toggle 0 to 100 is on, then copies the list
    ''' items into slots 1 onward. Example: with list "1X2","XX" and only slot 3 toggled,
    ''' sekvens_grundram(1)="1X2", (2)="XX", the rest are blank, antal_sekvens_grundram=2 and
    ''' filter(20)=True.
    ''' </summary>
    Sub check_sekvens()
        ''tömmer sekvens_grundram
        For i As Single = 1 To 100
            ' Slot 0 is never written here; stored sequences are numbered from 1, matching the
            ' list index plus one.
            sekvens_grundram(i) = ""
            antal_sekvens_grundram = 0
            filter(20) = False
        Next
        ' filter(20) is reset before the scan so it ends True only when at least one toggle is on.
        ' Switching every toggle off therefore turns the filter off.
        filter(20) = False
        '' kollar vilken av grundramens sekvenser som ska visas
        For i As Single = 0 To 100
            If antal_sekvenser_grundram(i) = True Then
                filter(20) = True
            End If
        Next
        'sätter ihop listboxen med vilka sekvenser som kommer att användas i program till den arrayen
        For i As Single = 1 To ListBox1.Items.Count
            ' The add paths put upper-cased text into the list, so this copy also replaces any
            ' slot that was earlier written with the raw box text.
            sekvens_grundram(i) = ListBox1.Items(i - 1)
        Next
        ' The count is taken from the list after copying, so it always equals the number of filled
        ' slots, 0 when the list is empty.
        antal_sekvens_grundram = ListBox1.Items.Count
        check_knappar_farg()
    End Sub
    ''' <summary>
    ''' Mirrors filter(20) onto Button7 of the Form6 default instance, gold when on and WhiteSmoke
    ''' when off, then calls Form2.Stoppared. Every change made on this form reaches this method
    ''' through check_sekvens.
    ''' </summary>
    Sub check_knappar_farg()
        If filter(20) = True Then
            Form6.Button7.BackColor = Color.Gold
        Else
            Form6.Button7.BackColor = Color.WhiteSmoke
        End If
        Form2.Stoppared()
    End Sub
    ''' <summary>
    ''' Deletes the selected list entry after confirmation, but returns at once when the box is
    ''' empty, so the box must contain text. If nothing is selected, SelectedIndex is -1 and reading
    ''' Items(-1) raises an error. On Error then jumps to slut, leaving the list, the box and the
    ''' stored state unchanged.
    ''' </summary>
    Private Sub Button3_Click(sender As Object, e As EventArgs) Handles Button3.Click
        On Error GoTo slut 'fortsätter som om ingenting hänt
        If TextBox1.Text = vbNullString Then Exit Sub
        Dim minus_index As String = (ListBox1.SelectedIndex)
        ' The single-line If guards only RemoveAt. The box is cleared and check_sekvens runs
        ' whether the answer is Yes or No.
        If MsgBox("Vill du radera " & ListBox1.Items(ListBox1.SelectedIndex) & " ?", MsgBoxStyle.YesNo + MsgBoxStyle.Question, "Radera allt") = vbYes Then ListBox1.Items.RemoveAt(ListBox1.SelectedIndex)
        TextBox1.Text = ""
        TextBox1.Focus()
        check_sekvens()
slut:
    End Sub
    ''' <summary>
    ''' Filters keystrokes so only backspace (8), Enter (13), 1, x, X and 2 reach the box; any other
    ''' key is replaced with Chr(0), which the TextBox does not insert. Enter then runs the same add
    ''' checks as Button1.
    ''' </summary>
    Private Sub TextBox1_KeyPress(sender As Object, e As KeyPressEventArgs) Handles TextBox1.KeyPress
        If Not (Asc(e.KeyChar) = 8 Or Asc(e.KeyChar) = 13 Or e.KeyChar = "1" Or e.KeyChar = "x" Or e.KeyChar = "X" Or e.KeyChar = "2") Then
            e.KeyChar = Chr(0)
        End If
        ' Enter still has its KeyChar intact here because 13 is in the allowed set above.
        If e.KeyChar = Chr(13) Then
            If ListBox1.Items.Count > 99 Then MsgBox("Progammet kan hantera max 100 olika sekvenser för grundramen", MsgBoxStyle.Exclamation, "Maxvärde nådd") : Exit Sub
            If Len(TextBox1.Text) = 0 Then TextBox1.Focus() : TextBox1.SelectAll() : Exit Sub
            For i As Single = 1 To ListBox1.Items.Count
                If ListBox1.Items(i - 1) = UCase(TextBox1.Text) Then TextBox1.Focus() : TextBox1.SelectAll() : Exit Sub
            Next
            ListBox1.Items.Add(UCase(TextBox1.Text))
            ' This stores the text as typed, possibly with a lower-case x. check_sekvens on the
            ' next line overwrites the slot with the upper-cased list item and also sets
            ' antal_sekvens_grundram.
            sekvens_grundram(ListBox1.Items.Count) = TextBox1.Text
            check_sekvens()
            TextBox1.Focus()
            TextBox1.SelectAll()
            ' check_sekvens has already called Form2.Stoppared through check_knappar_farg, so
            ' pressing Enter runs it twice.
            Form2.Stoppared()
        End If
    End Sub
    ''' <summary>
    ''' Every edit to the box calls Form2.Stoppared, including the clears done by the delete and
    ''' clear handlers and keystrokes before anything is added.
    ''' </summary>
    Private Sub TextBox1_TextChanged(sender As Object, e As EventArgs) Handles TextBox1.TextChanged
        Form2.Stoppared()
    End Sub
    ''' <summary>
    ''' Button4 is the first toggle, at slot 0. The same flip, recolour and recompute pattern
    ''' repeats through Button32 at slot 28.
    ''' </summary>
    Private Sub Button4_Click(sender As Object, e As EventArgs) Handles Button4.Click
        If antal_sekvenser_grundram(0) = False Then
            antal_sekvenser_grundram(0) = True
            Button4.BackColor = Color.Gold
        Else
            antal_sekvenser_grundram(0) = False
            Button4.BackColor = Color.White
        End If
        check_sekvens()
    End Sub
    Private Sub Button5_Click(sender As Object, e As EventArgs) Handles Button5.Click
        If antal_sekvenser_grundram(1) = False Then
            antal_sekvenser_grundram(1) = True
            Button5.BackColor = Color.Gold
        Else
            antal_sekvenser_grundram(1) = False
            Button5.BackColor = Color.White
        End If
        check_sekvens()
    End Sub
    Private Sub Button6_Click(sender As Object, e As EventArgs) Handles Button6.Click
        If antal_sekvenser_grundram(2) = False Then
            antal_sekvenser_grundram(2) = True
            Button6.BackColor = Color.Gold
        Else
            antal_sekvenser_grundram(2) = False
            Button6.BackColor = Color.White
        End If
        check_sekvens()
    End Sub
    Private Sub Button7_Click(sender As Object, e As EventArgs) Handles Button7.Click
        If antal_sekvenser_grundram(3) = False Then
            antal_sekvenser_grundram(3) = True
            Button7.BackColor = Color.Gold
        Else
            antal_sekvenser_grundram(3) = False
            Button7.BackColor = Color.White
        End If
        check_sekvens()
    End Sub
    Private Sub Button8_Click(sender As Object, e As EventArgs) Handles Button8.Click
        If antal_sekvenser_grundram(4) = False Then
            antal_sekvenser_grundram(4) = True
            Button8.BackColor = Color.Gold
        Else
            antal_sekvenser_grundram(4) = False
            Button8.BackColor = Color.White
        End If
        check_sekvens()
    End Sub
    Private Sub Button9_Click(sender As Object, e As EventArgs) Handles Button9.Click
        If antal_sekvenser_grundram(5) = False Then
            antal_sekvenser_grundram(5) = True
            Button9.BackColor = Color.Gold
        Else
            antal_sekvenser_grundram(5) = False
            Button9.BackColor = Color.White
        End If
        check_sekvens()
    End Sub
    Private Sub Button10_Click(sender As Object, e As EventArgs) Handles Button10.Click
        If antal_sekvenser_grundram(6) = False Then
            antal_sekvenser_grundram(6) = True
            Button10.BackColor = Color.Gold
        Else
            antal_sekvenser_grundram(6) = False
            Button10.BackColor = Color.White
        End If
        check_sekvens()
    End Sub
    ''' <summary>
    ''' Button12 maps to slot 8, following Button11 at slot 7.
    ''' </summary>
    Private Sub Button12_Click(sender As Object, e As EventArgs) Handles Button12.Click
        If antal_sekvenser_grundram(8) = False Then
            antal_sekvenser_grundram(8) = True
            Button12.BackColor = Color.Gold
        Else
            antal_sekvenser_grundram(8) = False
            Button12.BackColor = Color.White
        End If
        check_sekvens()
    End Sub
    Private Sub Button13_Click(sender As Object, e As EventArgs) Handles Button13.Click
        If antal_sekvenser_grundram(9) = False Then
            antal_sekvenser_grundram(9) = True
            Button13.BackColor = Color.Gold
        Else
            antal_sekvenser_grundram(9) = False
            Button13.BackColor = Color.White
        End If
        check_sekvens()
    End Sub
    Private Sub Button14_Click(sender As Object, e As EventArgs) Handles Button14.Click
        If antal_sekvenser_grundram(10) = False Then
            antal_sekvenser_grundram(10) = True
            Button14.BackColor = Color.Gold
        Else
            antal_sekvenser_grundram(10) = False
            Button14.BackColor = Color.White
        End If
        check_sekvens()
    End Sub
    Private Sub Button15_Click(sender As Object, e As EventArgs) Handles Button15.Click
        If antal_sekvenser_grundram(11) = False Then
            antal_sekvenser_grundram(11) = True
            Button15.BackColor = Color.Gold
        Else
            antal_sekvenser_grundram(11) = False
            Button15.BackColor = Color.White
        End If
        check_sekvens()
    End Sub
    ''' <summary>
    ''' Any single active slot is enough to switch filter(20) on; check_sekvens does not count how
    ''' many slots are active.
    ''' </summary>
    Private Sub Button16_Click(sender As Object, e As EventArgs) Handles Button16.Click
        If antal_sekvenser_grundram(12) = False Then
            antal_sekvenser_grundram(12) = True
            Button16.BackColor = Color.Gold
        Else
            antal_sekvenser_grundram(12) = False
            Button16.BackColor = Color.White
        End If
        check_sekvens()
    End Sub
    Private Sub Button17_Click(sender As Object, e As EventArgs) Handles Button17.Click
        If antal_sekvenser_grundram(13) = False Then
            antal_sekvenser_grundram(13) = True
            Button17.BackColor = Color.Gold
        Else
            antal_sekvenser_grundram(13) = False
            Button17.BackColor = Color.White
        End If
        check_sekvens()
    End Sub
    Private Sub Button18_Click(sender As Object, e As EventArgs) Handles Button18.Click
        If antal_sekvenser_grundram(14) = False Then
            antal_sekvenser_grundram(14) = True
            Button18.BackColor = Color.Gold
        Else
            antal_sekvenser_grundram(14) = False
            Button18.BackColor = Color.White
        End If
        check_sekvens()
    End Sub
    Private Sub Button19_Click(sender As Object, e As EventArgs) Handles Button19.Click
        If antal_sekvenser_grundram(15) = False Then
            antal_sekvenser_grundram(15) = True
            Button19.BackColor = Color.Gold
        Else
            antal_sekvenser_grundram(15) = False
            Button19.BackColor = Color.White
        End If
        check_sekvens()
    End Sub
    Private Sub Button20_Click(sender As Object, e As EventArgs) Handles Button20.Click
        If antal_sekvenser_grundram(16) = False Then
            antal_sekvenser_grundram(16) = True
            Button20.BackColor = Color.Gold
        Else
            antal_sekvenser_grundram(16) = False
            Button20.BackColor = Color.White
        End If
        check_sekvens()
    End Sub
    Private Sub Button21_Click(sender As Object, e As EventArgs) Handles Button21.Click
        If antal_sekvenser_grundram(17) = False Then
            antal_sekvenser_grundram(17) = True
            Button21.BackColor = Color.Gold
        Else
            antal_sekvenser_grundram(17) = False
            Button21.BackColor = Color.White
        End If
        check_sekvens()
    End Sub
    Private Sub Button22_Click(sender As Object, e As EventArgs) Handles Button22.Click
        If antal_sekvenser_grundram(18) = False Then
            antal_sekvenser_grundram(18) = True
            Button22.BackColor = Color.Gold
        Else
            antal_sekvenser_grundram(18) = False
            Button22.BackColor = Color.White
        End If
        check_sekvens()
    End Sub
    Private Sub Button23_Click(sender As Object, e As EventArgs) Handles Button23.Click
        If antal_sekvenser_grundram(19) = False Then
            antal_sekvenser_grundram(19) = True
            Button23.BackColor = Color.Gold
        Else
            antal_sekvenser_grundram(19) = False
            Button23.BackColor = Color.White
        End If
        check_sekvens()
    End Sub
    ''' <summary>
    ''' Button24 writes slot 20 of antal_sekvenser_grundram, which is a different array from filter,
    ''' so it changes filter(20) only through the scan in check_sekvens.
    ''' </summary>
    Private Sub Button24_Click(sender As Object, e As EventArgs) Handles Button24.Click
        If antal_sekvenser_grundram(20) = False Then
            antal_sekvenser_grundram(20) = True
            Button24.BackColor = Color.Gold
        Else
            antal_sekvenser_grundram(20) = False
            Button24.BackColor = Color.White
        End If
        check_sekvens()
    End Sub
    Private Sub Button25_Click(sender As Object, e As EventArgs) Handles Button25.Click
        If antal_sekvenser_grundram(21) = False Then
            antal_sekvenser_grundram(21) = True
            Button25.BackColor = Color.Gold
        Else
            antal_sekvenser_grundram(21) = False
            Button25.BackColor = Color.White
        End If
        check_sekvens()
    End Sub
    Private Sub Button26_Click(sender As Object, e As EventArgs) Handles Button26.Click
        If antal_sekvenser_grundram(22) = False Then
            antal_sekvenser_grundram(22) = True
            Button26.BackColor = Color.Gold
        Else
            antal_sekvenser_grundram(22) = False
            Button26.BackColor = Color.White
        End If
        check_sekvens()
    End Sub
    Private Sub Button27_Click(sender As Object, e As EventArgs) Handles Button27.Click
        If antal_sekvenser_grundram(23) = False Then
            antal_sekvenser_grundram(23) = True
            Button27.BackColor = Color.Gold
        Else
            antal_sekvenser_grundram(23) = False
            Button27.BackColor = Color.White
        End If
        check_sekvens()
    End Sub
    Private Sub Button28_Click(sender As Object, e As EventArgs) Handles Button28.Click
        If antal_sekvenser_grundram(24) = False Then
            antal_sekvenser_grundram(24) = True
            Button28.BackColor = Color.Gold
        Else
            antal_sekvenser_grundram(24) = False
            Button28.BackColor = Color.White
        End If
        check_sekvens()
    End Sub
    Private Sub Button29_Click(sender As Object, e As EventArgs) Handles Button29.Click
        If antal_sekvenser_grundram(25) = False Then
            antal_sekvenser_grundram(25) = True
            Button29.BackColor = Color.Gold
        Else
            antal_sekvenser_grundram(25) = False
            Button29.BackColor = Color.White
        End If
        check_sekvens()
    End Sub
    Private Sub Button30_Click(sender As Object, e As EventArgs) Handles Button30.Click
        If antal_sekvenser_grundram(26) = False Then
            antal_sekvenser_grundram(26) = True
            Button30.BackColor = Color.Gold
        Else
            antal_sekvenser_grundram(26) = False
            Button30.BackColor = Color.White
        End If
        check_sekvens()
    End Sub
    Private Sub Button31_Click(sender As Object, e As EventArgs) Handles Button31.Click
        If antal_sekvenser_grundram(27) = False Then
            antal_sekvenser_grundram(27) = True
            Button31.BackColor = Color.Gold
        Else
            antal_sekvenser_grundram(27) = False
            Button31.BackColor = Color.White
        End If
        check_sekvens()
    End Sub
    ''' <summary>
    ''' Button32 is the last toggle and uses slot 28. check_sekvens scans up to slot 100, but no
    ''' handler on this form sets slots 29 to 100.
    ''' </summary>
    Private Sub Button32_Click(sender As Object, e As EventArgs) Handles Button32.Click
        If antal_sekvenser_grundram(28) = False Then
            antal_sekvenser_grundram(28) = True
            Button32.BackColor = Color.Gold
        Else
            antal_sekvenser_grundram(28) = False
            Button32.BackColor = Color.White
        End If
        check_sekvens()
    End Sub
End Class
