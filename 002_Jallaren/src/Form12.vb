''' <summary>
''' Keeps the shared base-frame sequence filter in step with this form: the list box holds the
''' entered outcome sequences, and 51 number buttons toggle which counts from 0 to 50 are allowed.
''' Every change ends in check_filtertyp. It copies the list into the shared filtertyp_grundram
''' array (1-based) and stores its length in antal_filtertyp_grundram. It also sets filter(19) when
''' any count is marked, recolours the matching button on Form6 and calls Form2.Stoppared. The count
''' toggles live in antal_filtertyper_grundram(0..50) and are mirrored by each button's colour, Gold
''' for on and White for off, so code that changes one must change the other. Saving writes the
''' array, not the list box, so the array must hold the current list before a save.
''' </summary>
Public Class Form12
    ''' <summary>
    ''' Toggles one allowed count. The buttons run from Button4 for count 0 up to Button54 for count
    ''' 50, so the slot is the button number minus 4; Button11 - 4 = 7, which matches its label "7".
    ''' </summary>
    Private Sub Button11_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button11.Click
        ' The slot and the button colour are flipped together, so Gold always means True and White
        ' means False for this count.
        If antal_filtertyper_grundram(7) = False Then
            antal_filtertyper_grundram(7) = True
            Button11.BackColor = Color.Gold
        Else
            antal_filtertyper_grundram(7) = False
            Button11.BackColor = Color.White
        End If
        ' Runs after every toggle so filter(19) and the Form6 button follow the change at once.
        check_filtertyp()
    End Sub
    
    Private Sub Form12_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
    End Sub
    
    ''' <summary>
    ''' Adds the typed sequence when OK is pressed, using the same checks as the Enter path in
    ''' TextBox1_KeyPress.
    ''' </summary>
    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        Dim nr As Single

        ' With 50 items already listed the count is above 49, so the list is capped at 50 entries,
        ' matching slots 1 to 50 of filtertyp_grundram.
        If ListBox1.Items.Count > 49 Then
            MsgBox("Progammet kan hantera max 50 olika filtertyper för grundramen", MsgBoxStyle.Exclamation, "Maxvärde nådd")
            Exit Sub
        End If
        ' An empty box adds nothing; focus and selection go back to the box so the user can type
        ' again.
        If Len(TextBox1.Text) = 0 Then
            TextBox1.Focus()
            TextBox1.SelectAll()
            Exit Sub
        End If
        ' Entries are stored upper-cased, so comparing each item with UCase of the input treats
        ' "1x2" and "1X2" as the same sequence and leaves the list unchanged.
        For nr = 1 To ListBox1.Items.Count
            If ListBox1.Items.Item(nr - 1) = UCase(TextBox1.Text) Then
                TextBox1.Focus()
                TextBox1.SelectAll()
                Exit Sub
            End If
        Next nr
        ' The new item is last, so its 1-based slot in filtertyp_grundram equals the new Count;
        ' with 3 items listed, the fourth sequence goes into slot 4.
        ListBox1.Items.Add(UCase(TextBox1.Text))
        filtertyp_grundram(ListBox1.Items.Count) = UCase(TextBox1.Text)
        antal_filtertyp_grundram = ListBox1.Items.Count
        TextBox1.Focus()
        TextBox1.SelectAll()
        ' This path sets the array slot and the count directly rather than through
        ' check_filtertyp, so filter(19) and the Form6 colour are not recomputed here.
        Form2.Stoppared()
    End Sub
    ''' <summary>
    ''' Clears all sequences after a Yes/No prompt; the count toggles and their button colours are
    ''' left as they are.
    ''' </summary>
    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        If MsgBox("Vill du radera alla sekvenstyper", MsgBoxStyle.YesNo Or MsgBoxStyle.Question, "Radera allt") = vbYes Then
            ' check_filtertyp then blanks slots 1 to 50 and sets antal_filtertyp_grundram to 0, so
            ' a save made afterwards writes only a count line of 0.
            ListBox1.Items.Clear()
            TextBox1.Text = ""
            TextBox1.Focus()
            check_filtertyp()
        End If
    End Sub
    ''' <summary>
    ''' Rebuilds the shared filter state from the controls. It blanks slots 1 to 50 of
    ''' filtertyp_grundram, sets filter(19) if any count from 0 to 50 is marked, copies the list
    ''' into the array, stores the count and refreshes the Form6 button.
    ''' </summary>
    Public Sub check_filtertyp()
        ' Any failing statement is skipped and the next one runs, so a partial rebuild raises no
        ' error to the caller.
        On Error Resume Next
        Dim s1 As Single
        ' Slot 0 of filtertyp_grundram is never touched; this form uses the array 1-based
        ' throughout.
        For s1 = 1 To 50
            filtertyp_grundram(s1) = 0
            filter(19) = False
        Next s1
        ' filter(19) depends only on the count toggles, not on whether the list holds any
        ' sequences; marking count 3 with an empty list still turns it on.
        filter(19) = False
        ' A single True among the 51 toggles is enough. The loop does not stop early, but the
        ' result is the same.
        For s1 = 0 To 50
            If antal_filtertyper_grundram(s1) = True Then
                filter(19) = True
            End If
        Next s1
        ' List item i-1 goes into slot i, so the first entry, for example "1X2", lands in
        ' filtertyp_grundram(1).
        For s1 = 1 To ListBox1.Items.Count
            filtertyp_grundram(s1) = ListBox1.Items.Item(s1 - 1)
        Next s1
        ' From here on, antal_filtertyp_grundram and the filled slots agree with the list box.
        antal_filtertyp_grundram = ListBox1.Items.Count
        ' check_knappar_farg calls Form2.Stoppared as well, so Stoppared runs twice for each
        ' rebuild.
        check_knappar_farg()
        Form2.Stoppared()
    End Sub
    ''' <summary>
    ''' Shows filter(19) on Form6.Button14, Gold when the filter is on and WhiteSmoke when it is
    ''' off. It reads filter(19), so it must run after that flag is set, which check_filtertyp
    ''' ensures.
    ''' </summary>
    Public Sub check_knappar_farg()
        If filter(19) = True Then
            Form6.Button14.BackColor = Color.Gold
        Else
            Form6.Button14.BackColor = Color.WhiteSmoke
        End If
        Form2.Stoppared()
    End Sub
    ''' <summary>
    ''' Deletes the selected sequence after confirmation, then rebuilds the array so the entries
    ''' after it move down one slot.
    ''' </summary>
    Private Sub Button3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button3.Click
        Dim answer As String
        ' On any error control jumps to nisse, whose Resume Next carries on with the statement
        ' after the failing one.
        On Error GoTo nisse
        ' SelectedIndex is -1 when nothing is selected. It is kept as text and converted back for
        ' the comparison below, so -1 skips the prompt.
        answer = ListBox1.SelectedIndex
        If answer >= 0 Then
            If MsgBox("Vill du radera " & ListBox1.Items.Item(ListBox1.SelectedIndex) & " ?", MsgBoxStyle.YesNo Or MsgBoxStyle.Question, "Radera allt") = vbYes Then
                ' Removing the second of "1", "X", "2" leaves "1" and "2"; check_filtertyp then
                ' puts "2" into slot 2 and blanks slot 3.
                ListBox1.Items.RemoveAt(ListBox1.SelectedIndex)
                TextBox1.Text = ""
                TextBox1.Focus()
                check_filtertyp()
            End If
        End If
        Exit Sub
nisse:
        Resume Next
    End Sub

    ''' <summary>
    ''' Limits keystrokes to sequence characters and treats Enter as pressing OK.
    ''' </summary>
    Private Sub TextBox1_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles TextBox1.KeyPress
        ' Accepted keys are backspace (8), Enter (13), 1, x, X, 2 and *; any other key falls into
        ' the branch below.
        If Not (Asc(e.KeyChar) = 8 _
        Or Asc(e.KeyChar) = 13 _
        Or e.KeyChar = "1" _
        Or e.KeyChar = "x" _
        Or e.KeyChar = "X" _
        Or e.KeyChar = "2" _
        Or e.KeyChar = "*") Then
            ' The rejected character is overwritten in the event args before the box handles the
            ' key.
            e.KeyChar = ""
        Else
            ' Enter repeats the OK-button checks: the 50-entry cap, the empty-text check and the
            ' upper-case duplicate scan.
            If e.KeyChar = Chr(13) Then
                Dim nr As Single
                If ListBox1.Items.Count > 49 Then
                    MsgBox("Progammet kan hantera max 50 olika filtertyper för grundramen", MsgBoxStyle.Exclamation, "Maxvärde nådd")
                    Exit Sub
                End If
                If Len(TextBox1.Text) = 0 Then
                    TextBox1.Focus()
                    TextBox1.SelectAll()
                    Exit Sub
                End If
                For nr = 1 To ListBox1.Items.Count
                    If ListBox1.Items.Item(nr - 1) = UCase(TextBox1.Text) Then
                        TextBox1.Focus()
                        TextBox1.SelectAll()
                        Exit Sub
                    End If
                Next nr
                ' A lower-case x typed here is stored as X, so "1x2" is listed as "1X2".
                ListBox1.Items.Add(UCase(TextBox1.Text))
                ' The array slot is not written here; check_filtertyp below rebuilds every slot
                ' from the list.
                antal_filtertyp_grundram = ListBox1.Items.Count
                TextBox1.Focus()
                TextBox1.SelectAll()
                ' Unlike the OK button, this path also recomputes filter(19) and the Form6 colour.
                check_filtertyp()
            End If
        End If
    End Sub

    Private Sub ListBox1_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    ''' <summary>
    ''' Slot 0 stands for a count of zero. The same toggle pattern repeats in every handler from
    ''' here up to Button54 and slot 50.
    ''' </summary>
    Private Sub Button4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button4.Click
        If antal_filtertyper_grundram(0) = False Then
            antal_filtertyper_grundram(0) = True
            Button4.BackColor = Color.Gold
        Else
            antal_filtertyper_grundram(0) = False
            Button4.BackColor = Color.White
        End If
        check_filtertyp()
    End Sub

    Private Sub Button5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button5.Click
        If antal_filtertyper_grundram(1) = False Then
            antal_filtertyper_grundram(1) = True
            Button5.BackColor = Color.Gold
        Else
            antal_filtertyper_grundram(1) = False
            Button5.BackColor = Color.White
        End If
        check_filtertyp()
    End Sub

    Private Sub Button6_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button6.Click
        If antal_filtertyper_grundram(2) = False Then
            antal_filtertyper_grundram(2) = True
            Button6.BackColor = Color.Gold
        Else
            antal_filtertyper_grundram(2) = False
            Button6.BackColor = Color.White
        End If
        check_filtertyp()
    End Sub

    Private Sub Button7_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button7.Click
        If antal_filtertyper_grundram(3) = False Then
            antal_filtertyper_grundram(3) = True
            Button7.BackColor = Color.Gold
        Else
            antal_filtertyper_grundram(3) = False
            Button7.BackColor = Color.White
        End If
        check_filtertyp()
    End Sub

    Private Sub Button8_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button8.Click
        If antal_filtertyper_grundram(4) = False Then
            antal_filtertyper_grundram(4) = True
            Button8.BackColor = Color.Gold
        Else
            antal_filtertyper_grundram(4) = False
            Button8.BackColor = Color.White
        End If
        check_filtertyp()
    End Sub

    Private Sub Button9_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button9.Click
        If antal_filtertyper_grundram(5) = False Then
            antal_filtertyper_grundram(5) = True
            Button9.BackColor = Color.Gold
        Else
            antal_filtertyper_grundram(5) = False
            Button9.BackColor = Color.White
        End If
        check_filtertyp()
    End Sub

    Private Sub Button10_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button10.Click
        If antal_filtertyper_grundram(6) = False Then
            antal_filtertyper_grundram(6) = True
            Button10.BackColor = Color.Gold
        Else
            antal_filtertyper_grundram(6) = False
            Button10.BackColor = Color.White
        End If
        check_filtertyp()
    End Sub

    Private Sub Button12_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button12.Click
        If antal_filtertyper_grundram(8) = False Then
            antal_filtertyper_grundram(8) = True
            Button12.BackColor = Color.Gold
        Else
            antal_filtertyper_grundram(8) = False
            Button12.BackColor = Color.White
        End If
        check_filtertyp()
    End Sub

    Private Sub Button13_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button13.Click
        If antal_filtertyper_grundram(9) = False Then
            antal_filtertyper_grundram(9) = True
            Button13.BackColor = Color.Gold
        Else
            antal_filtertyper_grundram(9) = False
            Button13.BackColor = Color.White
        End If
        check_filtertyp()
    End Sub

    Private Sub Button14_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button14.Click
        If antal_filtertyper_grundram(10) = False Then
            antal_filtertyper_grundram(10) = True
            Button14.BackColor = Color.Gold
        Else
            antal_filtertyper_grundram(10) = False
            Button14.BackColor = Color.White
        End If
        check_filtertyp()
    End Sub

    Private Sub Button15_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button15.Click
        If antal_filtertyper_grundram(11) = False Then
            antal_filtertyper_grundram(11) = True
            Button15.BackColor = Color.Gold
        Else
            antal_filtertyper_grundram(11) = False
            Button15.BackColor = Color.White
        End If
        check_filtertyp()
    End Sub

    Private Sub Button16_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button16.Click
        If antal_filtertyper_grundram(12) = False Then
            antal_filtertyper_grundram(12) = True
            Button16.BackColor = Color.Gold
        Else
            antal_filtertyper_grundram(12) = False
            Button16.BackColor = Color.White
        End If
        check_filtertyp()
    End Sub

    Private Sub Button17_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button17.Click
        If antal_filtertyper_grundram(13) = False Then
            antal_filtertyper_grundram(13) = True
            Button17.BackColor = Color.Gold
        Else
            antal_filtertyper_grundram(13) = False
            Button17.BackColor = Color.White
        End If
        check_filtertyp()
    End Sub

    Private Sub Button18_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button18.Click
        If antal_filtertyper_grundram(14) = False Then
            antal_filtertyper_grundram(14) = True
            Button18.BackColor = Color.Gold
        Else
            antal_filtertyper_grundram(14) = False
            Button18.BackColor = Color.White
        End If
        check_filtertyp()
    End Sub

    Private Sub Button19_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button19.Click
        If antal_filtertyper_grundram(15) = False Then
            antal_filtertyper_grundram(15) = True
            Button19.BackColor = Color.Gold
        Else
            antal_filtertyper_grundram(15) = False
            Button19.BackColor = Color.White
        End If
        check_filtertyp()
    End Sub

    Private Sub Button20_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button20.Click
        If antal_filtertyper_grundram(16) = False Then
            antal_filtertyper_grundram(16) = True
            Button20.BackColor = Color.Gold
        Else
            antal_filtertyper_grundram(16) = False
            Button20.BackColor = Color.White
        End If
        check_filtertyp()
    End Sub

    Private Sub Button21_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button21.Click
        If antal_filtertyper_grundram(17) = False Then
            antal_filtertyper_grundram(17) = True
            Button21.BackColor = Color.Gold
        Else
            antal_filtertyper_grundram(17) = False
            Button21.BackColor = Color.White
        End If
        check_filtertyp()
    End Sub

    Private Sub Button22_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button22.Click
        If antal_filtertyper_grundram(18) = False Then
            antal_filtertyper_grundram(18) = True
            Button22.BackColor = Color.Gold
        Else
            antal_filtertyper_grundram(18) = False
            Button22.BackColor = Color.White
        End If
        check_filtertyp()
    End Sub

    Private Sub Button23_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button23.Click
        If antal_filtertyper_grundram(19) = False Then
            antal_filtertyper_grundram(19) = True
            Button23.BackColor = Color.Gold
        Else
            antal_filtertyper_grundram(19) = False
            Button23.BackColor = Color.White
        End If
        check_filtertyp()
    End Sub

    Private Sub Button24_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button24.Click
        If antal_filtertyper_grundram(20) = False Then
            antal_filtertyper_grundram(20) = True
            Button24.BackColor = Color.Gold
        Else
            antal_filtertyper_grundram(20) = False
            Button24.BackColor = Color.White
        End If
        check_filtertyp()
    End Sub

    Private Sub Button25_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button25.Click
        If antal_filtertyper_grundram(21) = False Then
            antal_filtertyper_grundram(21) = True
            Button25.BackColor = Color.Gold
        Else
            antal_filtertyper_grundram(21) = False
            Button25.BackColor = Color.White
        End If
        check_filtertyp()
    End Sub

    Private Sub Button26_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button26.Click
        If antal_filtertyper_grundram(22) = False Then
            antal_filtertyper_grundram(22) = True
            Button26.BackColor = Color.Gold
        Else
            antal_filtertyper_grundram(22) = False
            Button26.BackColor = Color.White
        End If
        check_filtertyp()
    End Sub

    Private Sub Button27_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button27.Click
        If antal_filtertyper_grundram(23) = False Then
            antal_filtertyper_grundram(23) = True
            Button27.BackColor = Color.Gold
        Else
            antal_filtertyper_grundram(23) = False
            Button27.BackColor = Color.White
        End If
        check_filtertyp()
    End Sub

    Private Sub Button28_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button28.Click
        If antal_filtertyper_grundram(24) = False Then
            antal_filtertyper_grundram(24) = True
            Button28.BackColor = Color.Gold
        Else
            antal_filtertyper_grundram(24) = False
            Button28.BackColor = Color.White
        End If
        check_filtertyp()
    End Sub

    Private Sub Button29_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button29.Click
        If antal_filtertyper_grundram(25) = False Then
            antal_filtertyper_grundram(25) = True
            Button29.BackColor = Color.Gold
        Else
            antal_filtertyper_grundram(25) = False
            Button29.BackColor = Color.White
        End If
        check_filtertyp()
    End Sub

    Private Sub Button30_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button30.Click
        If antal_filtertyper_grundram(26) = False Then
            antal_filtertyper_grundram(26) = True
            Button30.BackColor = Color.Gold
        Else
            antal_filtertyper_grundram(26) = False
            Button30.BackColor = Color.White
        End If
        check_filtertyp()
    End Sub

    Private Sub Button31_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button31.Click
        If antal_filtertyper_grundram(27) = False Then
            antal_filtertyper_grundram(27) = True
            Button31.BackColor = Color.Gold
        Else
            antal_filtertyper_grundram(27) = False
            Button31.BackColor = Color.White
        End If
        check_filtertyp()
    End Sub

    Private Sub Button32_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button32.Click
        If antal_filtertyper_grundram(28) = False Then
            antal_filtertyper_grundram(28) = True
            Button32.BackColor = Color.Gold
        Else
            antal_filtertyper_grundram(28) = False
            Button32.BackColor = Color.White
        End If
        check_filtertyp()
    End Sub

    Private Sub Button33_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button33.Click
        If antal_filtertyper_grundram(29) = False Then
            antal_filtertyper_grundram(29) = True
            Button33.BackColor = Color.Gold
        Else
            antal_filtertyper_grundram(29) = False
            Button33.BackColor = Color.White
        End If
        check_filtertyp()
    End Sub

    Private Sub Button34_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button34.Click
        If antal_filtertyper_grundram(30) = False Then
            antal_filtertyper_grundram(30) = True
            Button34.BackColor = Color.Gold
        Else
            antal_filtertyper_grundram(30) = False
            Button34.BackColor = Color.White
        End If
        check_filtertyp()
    End Sub

    Private Sub Button35_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button35.Click
        If antal_filtertyper_grundram(31) = False Then
            antal_filtertyper_grundram(31) = True
            Button35.BackColor = Color.Gold
        Else
            antal_filtertyper_grundram(31) = False
            Button35.BackColor = Color.White
        End If
        check_filtertyp()
    End Sub

    Private Sub Button36_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button36.Click
        If antal_filtertyper_grundram(32) = False Then
            antal_filtertyper_grundram(32) = True
            Button36.BackColor = Color.Gold
        Else
            antal_filtertyper_grundram(32) = False
            Button36.BackColor = Color.White
        End If
        check_filtertyp()
    End Sub

    Private Sub Button37_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button37.Click
        If antal_filtertyper_grundram(33) = False Then
            antal_filtertyper_grundram(33) = True
            Button37.BackColor = Color.Gold
        Else
            antal_filtertyper_grundram(33) = False
            Button37.BackColor = Color.White
        End If
        check_filtertyp()
    End Sub

    Private Sub Button38_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button38.Click
        If antal_filtertyper_grundram(34) = False Then
            antal_filtertyper_grundram(34) = True
            Button38.BackColor = Color.Gold
        Else
            antal_filtertyper_grundram(34) = False
            Button38.BackColor = Color.White
        End If
        check_filtertyp()
    End Sub

    Private Sub Button39_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button39.Click
        If antal_filtertyper_grundram(35) = False Then
            antal_filtertyper_grundram(35) = True
            Button39.BackColor = Color.Gold
        Else
            antal_filtertyper_grundram(35) = False
            Button39.BackColor = Color.White
        End If
        check_filtertyp()
    End Sub

    Private Sub Button40_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button40.Click
        If antal_filtertyper_grundram(36) = False Then
            antal_filtertyper_grundram(36) = True
            Button40.BackColor = Color.Gold
        Else
            antal_filtertyper_grundram(36) = False
            Button40.BackColor = Color.White
        End If
        check_filtertyp()
    End Sub

    Private Sub Button41_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button41.Click
        If antal_filtertyper_grundram(37) = False Then
            antal_filtertyper_grundram(37) = True
            Button41.BackColor = Color.Gold
        Else
            antal_filtertyper_grundram(37) = False
            Button41.BackColor = Color.White
        End If
        check_filtertyp()
    End Sub

    Private Sub Button42_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button42.Click
        If antal_filtertyper_grundram(38) = False Then
            antal_filtertyper_grundram(38) = True
            Button42.BackColor = Color.Gold
        Else
            antal_filtertyper_grundram(38) = False
            Button42.BackColor = Color.White
        End If
        check_filtertyp()
    End Sub

    Private Sub Button43_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button43.Click
        If antal_filtertyper_grundram(39) = False Then
            antal_filtertyper_grundram(39) = True
            Button43.BackColor = Color.Gold
        Else
            antal_filtertyper_grundram(39) = False
            Button43.BackColor = Color.White
        End If
        check_filtertyp()
    End Sub

    Private Sub Button44_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button44.Click
        If antal_filtertyper_grundram(40) = False Then
            antal_filtertyper_grundram(40) = True
            Button44.BackColor = Color.Gold
        Else
            antal_filtertyper_grundram(40) = False
            Button44.BackColor = Color.White
        End If
        check_filtertyp()
    End Sub

    Private Sub Button45_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button45.Click
        If antal_filtertyper_grundram(41) = False Then
            antal_filtertyper_grundram(41) = True
            Button45.BackColor = Color.Gold
        Else
            antal_filtertyper_grundram(41) = False
            Button45.BackColor = Color.White
        End If
        check_filtertyp()
    End Sub

    Private Sub Button46_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button46.Click
        If antal_filtertyper_grundram(42) = False Then
            antal_filtertyper_grundram(42) = True
            Button46.BackColor = Color.Gold
        Else
            antal_filtertyper_grundram(42) = False
            Button46.BackColor = Color.White
        End If
        check_filtertyp()
    End Sub

    Private Sub Button47_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button47.Click
        If antal_filtertyper_grundram(43) = False Then
            antal_filtertyper_grundram(43) = True
            Button47.BackColor = Color.Gold
        Else
            antal_filtertyper_grundram(43) = False
            Button47.BackColor = Color.White
        End If
        check_filtertyp()
    End Sub

    Private Sub Button48_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button48.Click
        If antal_filtertyper_grundram(44) = False Then
            antal_filtertyper_grundram(44) = True
            Button48.BackColor = Color.Gold
        Else
            antal_filtertyper_grundram(44) = False
            Button48.BackColor = Color.White
        End If
        check_filtertyp()
    End Sub

    Private Sub Button49_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button49.Click
        If antal_filtertyper_grundram(45) = False Then
            antal_filtertyper_grundram(45) = True
            Button49.BackColor = Color.Gold
        Else
            antal_filtertyper_grundram(45) = False
            Button49.BackColor = Color.White
        End If
        check_filtertyp()
    End Sub

    Private Sub Button50_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button50.Click
        If antal_filtertyper_grundram(46) = False Then
            antal_filtertyper_grundram(46) = True
            Button50.BackColor = Color.Gold
        Else
            antal_filtertyper_grundram(46) = False
            Button50.BackColor = Color.White
        End If
        check_filtertyp()
    End Sub

    Private Sub Button51_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button51.Click
        If antal_filtertyper_grundram(47) = False Then
            antal_filtertyper_grundram(47) = True
            Button51.BackColor = Color.Gold
        Else
            antal_filtertyper_grundram(47) = False
            Button51.BackColor = Color.White
        End If
        check_filtertyp()
    End Sub

    Private Sub Button52_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button52.Click
        If antal_filtertyper_grundram(48) = False Then
            antal_filtertyper_grundram(48) = True
            Button52.BackColor = Color.Gold
        Else
            antal_filtertyper_grundram(48) = False
            Button52.BackColor = Color.White
        End If
        check_filtertyp()
    End Sub

    Private Sub Button53_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button53.Click
        If antal_filtertyper_grundram(49) = False Then
            antal_filtertyper_grundram(49) = True
            Button53.BackColor = Color.Gold
        Else
            antal_filtertyper_grundram(49) = False
            Button53.BackColor = Color.White
        End If
        check_filtertyp()
    End Sub

    ''' <summary>
    ''' Button54 is labelled 50 and drives the last slot, the top of the range that check_filtertyp
    ''' and both reset handlers scan.
    ''' </summary>
    Private Sub Button54_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button54.Click
        If antal_filtertyper_grundram(50) = False Then
            antal_filtertyper_grundram(50) = True
            Button54.BackColor = Color.Gold
        Else
            antal_filtertyper_grundram(50) = False
            Button54.BackColor = Color.White
        End If
        check_filtertyp()
    End Sub

    Private Sub Button105_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    Private Sub Button55_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub


    Private Sub TextBox2_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    Private Sub Panel3_Paint(ByVal sender As System.Object, ByVal e As System.Windows.Forms.PaintEventArgs)

    End Sub

    Private Sub ListBox1_SelectedIndexChanged_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ListBox1.SelectedIndexChanged

    End Sub

    Private Sub TextBox1_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox1.TextChanged

    End Sub

    ''' <summary>
    ''' Clears all 51 count toggles and paints every number button white; the sequence list is kept.
    ''' </summary>
    Private Sub PictureBox1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox1.Click
        Dim d As Integer
        ' The range 0 to 50 matches the one check_filtertyp scans, so filter(19) ends False after
        ' the call below.
        For d = 0 To 50
            antal_filtertyper_grundram(d) = False
        Next d
        ' The colours are reset one by one because the toggles and the button colours are stored
        ' separately; a button left Gold would disagree with its False slot.
        Button4.BackColor = Color.White
        Button5.BackColor = Color.White
        Button6.BackColor = Color.White
        Button7.BackColor = Color.White
        Button8.BackColor = Color.White
        Button9.BackColor = Color.White
        Button10.BackColor = Color.White
        Button11.BackColor = Color.White
        Button12.BackColor = Color.White
        Button13.BackColor = Color.White
        Button14.BackColor = Color.White
        Button15.BackColor = Color.White
        Button16.BackColor = Color.White
        Button17.BackColor = Color.White
        Button18.BackColor = Color.White
        Button19.BackColor = Color.White
        Button20.BackColor = Color.White
        Button21.BackColor = Color.White
        Button22.BackColor = Color.White
        Button23.BackColor = Color.White
        Button24.BackColor = Color.White
        Button25.BackColor = Color.White
        Button26.BackColor = Color.White
        Button27.BackColor = Color.White
        Button28.BackColor = Color.White
        Button29.BackColor = Color.White
        Button30.BackColor = Color.White
        Button31.BackColor = Color.White
        Button32.BackColor = Color.White
        Button33.BackColor = Color.White
        Button34.BackColor = Color.White
        Button35.BackColor = Color.White
        Button36.BackColor = Color.White
        Button37.BackColor = Color.White
        Button38.BackColor = Color.White
        Button39.BackColor = Color.White
        Button40.BackColor = Color.White
        Button41.BackColor = Color.White
        Button42.BackColor = Color.White
        Button43.BackColor = Color.White
        Button44.BackColor = Color.White
        Button45.BackColor = Color.White
        Button46.BackColor = Color.White
        Button47.BackColor = Color.White
        Button48.BackColor = Color.White
        Button49.BackColor = Color.White
        Button50.BackColor = Color.White
        Button51.BackColor = Color.White
        Button52.BackColor = Color.White
        Button53.BackColor = Color.White
        Button54.BackColor = Color.White
        ' With every toggle False, filter(19) becomes False and Form6.Button14 turns WhiteSmoke.
        check_filtertyp()
    End Sub

    ''' <summary>
    ''' Loads sequences from a .sekv1 file into the list and skips ones already stored. The file
    ''' holds the number of sequences on its first line, then one sequence per line, as
    ''' Button56_Click writes it.
    ''' </summary>
    Private Sub Button55_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button55.Click

        ' Form4 is disabled while the dialog and the file are in use and is enabled again at the
        ' end.
        Form4.Enabled = False
        ' Releases file number 1 in case it is still open, since the same number is opened below.
        FileClose(1)
        ' Any error resumes at the next statement, so a bad line or an unreadable file does not
        ' stop the handler before Form4 is enabled again.
        On Error GoTo error_handler
        Dim datafil As String
        Dim linje As String
        Dim count As Byte
        Dim nr As Byte
        Dim ok As Byte
        ' Sequence files are kept in a Filter folder under exePath, which is also where the dialog
        ' starts.
        datafil = exePath & "\Filter"
        DirCreate(datafil)
        ' Only *.sekv1 files are listed in the dialog.
        OpenFileDialog1.Filter = "Sekvenser(*.sekv1)|*.sekv1"
        OpenFileDialog1.FilterIndex = 2
        OpenFileDialog1.InitialDirectory = exePath & "\Filter"
        If OpenFileDialog1.ShowDialog = Windows.Forms.DialogResult.OK Then
            FileOpen(1, OpenFileDialog1.FileName, OpenMode.Input)
            ' The first line is the count and is converted to Byte, so it has to be a whole number
            ' from 0 to 255.
            count = LineInput(1)
            For nr = 1 To count
                ' Loading stops once the list holds 50 entries, the last slot; the loop is left so
                ' the end below still sets the count and enables Form4 again.
                If ListBox1.Items.Count > 49 Then
                    MsgBox("Progammet kan hantera max 50 olika filtertyper för grundramen", MsgBoxStyle.Exclamation, "Maxvärde nådd")
                    FileClose(1)
                    Exit For
                End If
                ' Each following line is one sequence, read as raw text.
                linje = LineInput(1)
                ok = 0
                ' The duplicate check compares the line with slots 1 to Count of
                ' filtertyp_grundram, not with the list box text.
                For x3 As Integer = 1 To ListBox1.Items.Count
                    If filtertyp_grundram(x3) = linje Then ok = 1
                Next
                If ok = 0 Then
                    ' The line is stored in the slot after the list's last entry, so the slots keep
                    ' matching the list, and is shown upper-cased in the list.
                    filtertyp_grundram(ListBox1.Items.Count + 1) = linje
                    ListBox1.Items.Add(UCase(linje))
                End If
            Next nr
        End If
        ' The count comes from the list, which can be smaller than the count in the file when
        ' duplicates were skipped.
        antal_filtertyp_grundram = ListBox1.Items.Count
        FileClose(1)
        Form4.Enabled = True
        Form2.Stoppared()
        Exit Sub
error_handler:
        Resume Next
        If OpenFileDialog1.ShowDialog = Windows.Forms.DialogResult.Cancel Then
            OpenFileDialog1.Dispose()
        End If
        Form4.Enabled = True
        FileClose(1)
    End Sub

    ''' <summary>
    ''' Writes the current sequences to a .sekv1 file: the count on the first line, then slots 1 to
    ''' Count of filtertyp_grundram, one per line.
    ''' </summary>
    Private Sub Button56_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button56.Click
        ' Form4 stays disabled while the save dialog and the file are in use.
        Form4.Enabled = False
        FileClose(1)
        On Error GoTo error_handler
        Dim datafil As String
        Dim nr As Byte
        datafil = exePath & "\Filter"
        DirCreate(datafil)
        On Error GoTo error_handler
        SaveFileDialog1.Filter = "Sekvenser(*.sekv1)|*.sekv1"
        SaveFileDialog1.InitialDirectory = exePath & "\Filter"
        SaveFileDialog1.FilterIndex = 2
        ' RestoreDirectory makes the dialog put the process's current folder back after it closes.
        SaveFileDialog1.RestoreDirectory = True
        If SaveFileDialog1.ShowDialog() = Windows.Forms.DialogResult.OK Then
            FileOpen(1, SaveFileDialog1.FileName, OpenMode.Output)
            ' PrintLine writes the count as text, which the loader reads back with LineInput and
            ' converts to a number.
            PrintLine(1, ListBox1.Items.Count)
            ' The list box supplies only the count and the text written comes from the array; with
            ' 2 entries, slots 1 and 2 are written after the line "2".
            For nr = 1 To ListBox1.Items.Count
                PrintLine(1, filtertyp_grundram(nr))
            Next
            ' Closing inside the If releases the file as soon as it is written.
            FileClose(1)
        End If
        Form4.Enabled = True
        Exit Sub
error_handler:
        Resume Next
        If OpenFileDialog1.ShowDialog = Windows.Forms.DialogResult.Cancel Then
            OpenFileDialog1.Dispose()
        End If
        Form4.Enabled = True
        FileClose(1)
    End Sub

    ''' <summary>
    ''' Full reset: clears all 51 count toggles, paints every number button white, empties the
    ''' sequence list and the input box, then rebuilds.
    ''' </summary>
    Private Sub PictureBox2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox2.Click
        Dim d As Integer
        For d = 0 To 50
            antal_filtertyper_grundram(d) = False
        Next d
        Button4.BackColor = Color.White
        Button5.BackColor = Color.White
        Button6.BackColor = Color.White
        Button7.BackColor = Color.White
        Button8.BackColor = Color.White
        Button9.BackColor = Color.White
        Button10.BackColor = Color.White
        Button11.BackColor = Color.White
        Button12.BackColor = Color.White
        Button13.BackColor = Color.White
        Button14.BackColor = Color.White
        Button15.BackColor = Color.White
        Button16.BackColor = Color.White
        Button17.BackColor = Color.White
        Button18.BackColor = Color.White
        Button19.BackColor = Color.White
        Button20.BackColor = Color.White
        Button21.BackColor = Color.White
        Button22.BackColor = Color.White
        Button23.BackColor = Color.White
        Button24.BackColor = Color.White
        Button25.BackColor = Color.White
        Button26.BackColor = Color.White
        Button27.BackColor = Color.White
        Button28.BackColor = Color.White
        Button29.BackColor = Color.White
        Button30.BackColor = Color.White
        Button31.BackColor = Color.White
        Button32.BackColor = Color.White
        Button33.BackColor = Color.White
        Button34.BackColor = Color.White
        Button35.BackColor = Color.White
        Button36.BackColor = Color.White
        Button37.BackColor = Color.White
        Button38.BackColor = Color.White
        Button39.BackColor = Color.White
        Button40.BackColor = Color.White
        Button41.BackColor = Color.White
        Button42.BackColor = Color.White
        Button43.BackColor = Color.White
        Button44.BackColor = Color.White
        Button45.BackColor = Color.White
        Button46.BackColor = Color.White
        Button47.BackColor = Color.White
        Button48.BackColor = Color.White
        Button49.BackColor = Color.White
        Button50.BackColor = Color.White
        Button51.BackColor = Color.White
        Button52.BackColor = Color.White
        Button53.BackColor = Color.White
        Button54.BackColor = Color.White
        ' With the list empty, check_filtertyp sets the sequence count to 0 and blanks every slot.
        ListBox1.Items.Clear()
        TextBox1.Text = ""
        TextBox1.Focus()
        ' filter(19) ends False and Form6.Button14 turns WhiteSmoke, because all the toggles were
        ' cleared above.
        check_filtertyp()
    End Sub
End Class
