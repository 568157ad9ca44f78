''' <summary>
''' Keeps the shared base-frame filter state in step with this screen. Typed row patterns of 1, X, 2
''' and * go into ListBox1, and the gold/white count buttons for 0 to 50 flip flags in
''' antal_inverstyper_grundram. After every change a handler calls check_inverstyper, which rebuilds
''' inverstyper_grundram and antal_inverstyp_grundram from the list, sets filter(35) from the flags
''' and then runs check_knappar_farg to recolour Form6.Button17 and call Form2.Stoppared. The save
''' and load buttons write or merge the pattern list as a text file of one count line followed by
''' one pattern per line, with file number 1 opened through the VB file functions.
''' </summary>
Public Class Form26

    ''' <summary>
    ''' Toggles the flag for count 7. Each count button ButtonK drives index K − 4, so Button11 is
    ''' index 7, and gold means the count is selected. The state lives in the shared array, not in
    ''' the colour, so the colour is set here to match the flag.
    ''' </summary>
    Private Sub Button11_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button11.Click
        If antal_inverstyper_grundram(7) = False Then
            antal_inverstyper_grundram(7) = True
            Button11.BackColor = Color.Gold
        Else
            antal_inverstyper_grundram(7) = False
            Button11.BackColor = Color.White
        End If
        ' Every toggle ends here so filter(35) and the Form6 button colour follow the new set of
        ' selected counts straight away.
        check_inverstyper()
    End Sub

    Private Sub Form12_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

    End Sub

    ''' <summary>
    ''' Adds the typed pattern to the list when OK is clicked. It shares its steps with the Enter
    ''' branch of TextBox1_KeyPress: limit check, empty check, duplicate check, add, and then a
    ''' rebuild of the shared state.
    ''' </summary>
    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        Dim i As Single
        ' Caps the list at 50 entries. With Count 49 the check passes and the new row becomes the
        ' 50th; with Count 50 the message shows and nothing is added.
        If ListBox1.Items.Count > 49 Then
            MsgBox("Progammet kan hantera max 50 olika inverstyperer för grundramen", MsgBoxStyle.Exclamation, "Maxvärde nådd")
            Exit Sub
        End If

        ' An empty box adds nothing and only puts the caret back in the box.
        If Len(TextBox1.Text) = 0 Then
            TextBox1.Focus()
            TextBox1.SelectAll()
            Exit Sub
        End If

        With ListBox1
            ' The duplicate test compares the upper-cased text with each stored item, which are
            ' upper-cased when added. Typing "1x2" while "1X2" is listed therefore matches and is
            ' rejected, and the text stays selected for retyping.
            For i = 1 To ListBox1.Items.Count
                If ListBox1.Items.Item(i - 1) = UCase(TextBox1.Text) Then
                    TextBox1.Focus()
                    TextBox1.SelectAll()
                    Exit Sub
                End If
            Next
        End With

        ListBox1.Items.Add(UCase(TextBox1.Text))
        ' Slots are 1-based, so the first pattern goes to slot 1. check_inverstyper sets this slot
        ' and the count again from the list, so these two assignments and the list always agree
        ' once it returns.
        inverstyper_grundram(ListBox1.Items.Count) = UCase(TextBox1.Text)
        antal_inverstyp_grundram = ListBox1.Items.Count
        check_inverstyper()
        TextBox1.Focus()
        TextBox1.SelectAll()
    End Sub

    Private Sub ListBox1_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    ''' <summary>
    ''' Asks before clearing: 4 + 32 is a Yes/No box with a question icon. Only the pattern list is
    ''' cleared, and the count flags and their button colours stay as they are.
    ''' </summary>
    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        If MsgBox("Vill du radera alla sekvenstyper", 4 + 32, "Radera allt") = MsgBoxResult.Yes Then
            ListBox1.Items.Clear()
            TextBox1.Text = ""
            TextBox1.Focus()
        End If
        ' Runs on both answers. After a Yes, the rebuild blanks all 50 slots and sets the count to
        ' 0.
        check_inverstyper()
    End Sub

    ''' <summary>
    ''' Rebuilds all shared state that comes from this screen. It must run after any change to the
    ''' list or to the count flags, because the other forms read inverstyper_grundram,
    ''' antal_inverstyp_grundram and filter(35) rather than the controls.
    ''' </summary>
    Sub check_inverstyper()
        Dim i As Single
        'tom sekvensstyper 
        For i = 1 To 50
            ' Slots are blanked first, so a shorter list leaves no stale entries behind. If the
            ' list drops from 3 rows to 2, slot 3 is emptied here and not refilled below.
            inverstyper_grundram(i) = 0
        Next i
        'hmta hur mnga filtertyper som r filtrerade
        filter(35) = False
        ' filter(35) is True when at least one count from 0 to 50 is selected, index 0 included.
        ' It does not look at the pattern list, so a list with no selected counts leaves the
        ' filter off.
        For i = 0 To 50
            If antal_inverstyper_grundram(i) = True Then filter(35) = True
        Next i
        ' Copies list row i − 1 into slot i, so the slots keep the list's order and casing.
        For i = 1 To ListBox1.Items.Count
            inverstyper_grundram(i) = ListBox1.Items.Item(i - 1)
        Next i
        antal_inverstyp_grundram = ListBox1.Items.Count
        check_knappar_farg()
    End Sub

    ''' <summary>
    ''' Shows whether this filter is active by colouring Form6.Button17 gold or WhiteSmoke, using
    ''' the default instance of Form6. It then calls Form2.Stoppared on every rebuild.
    ''' </summary>
    Sub check_knappar_farg()

        If filter(35) = True Then
            Form6.Button17.BackColor = Color.Gold
        Else
            Form6.Button17.BackColor = Color.WhiteSmoke
        End If

        Form2.Stoppared()




    End Sub

    ''' <summary>
    ''' Deletes the selected pattern after a Yes/No prompt, then rebuilds the shared slots so the
    ''' later entries move up one slot.
    ''' </summary>
    Private Sub Button3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button3.Click
        ' Any runtime error in this handler jumps to skippa, which resumes at the statement after
        ' the one that failed, so an error never leaves the handler with an exception.
        On Error GoTo skippa
        Dim q, i As String
        With ListBox1
            q = CStr(ListBox1.SelectedIndex)
        End With
        If MsgBox("Vill du radera " & ListBox1.Items.Item(ListBox1.SelectedIndex) & " ?", 4 + 32, "Radera allt") = MsgBoxResult.Yes Then
            ListBox1.Items.RemoveAt(ListBox1.SelectedIndex)
            TextBox1.Text = ""
            TextBox1.Focus()
        End If
        ' Runs whether or not the user confirmed, so the slots always reflect the list as it now
        ' stands.
        check_inverstyper()
        Exit Sub
skippa:
        Resume Next
    End Sub

    ''' <summary>
    ''' Limits typing to the pattern characters and treats Enter like the OK button.
    ''' </summary>
    Private Sub TextBox1_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles TextBox1.KeyPress
        Dim i As Single
        ' Only backspace (8), Enter (13), 1, x, X, 2 and * get through. Any other key has its
        ' KeyChar overwritten and the handler returns. A lower-case x is accepted here and
        ' upper-cased when the row is added.
        If Not (Asc(e.KeyChar) = 8 Or Asc(e.KeyChar) = 13 Or e.KeyChar = "1" Or e.KeyChar = "x" Or e.KeyChar = "X" Or e.KeyChar = "2" Or e.KeyChar = "*") Then
            e.KeyChar = ""
            Exit Sub
        Else
            ' The remaining steps run only on Enter. Backspace and the pattern characters fall
            ' through and are typed as normal.
            If e.KeyChar = ChrW(Keys.Return) Then
                If ListBox1.Items.Count > 49 Then
                    MsgBox("Progammet kan hantera max 50 olika inverstyperer för grundramen", MsgBoxStyle.Exclamation, "Maxvärde nådd")
                    Exit Sub
                End If


                If Len(TextBox1.Text) = 0 Then
                    TextBox1.Focus()
                    TextBox1.SelectAll()
                    Exit Sub
                End If

                With ListBox1
                    For i = 1 To ListBox1.Items.Count
                        If ListBox1.Items.Item(i - 1) = UCase(TextBox1.Text) Then
                            TextBox1.Focus()
                            TextBox1.SelectAll()
                            Exit Sub
                        End If
                    Next
                End With

                ListBox1.Items.Add(UCase(TextBox1.Text))
                ' Stores the text as typed, but check_inverstyper just below recopies every slot
                ' from the list, so the slot ends up holding the upper-cased list item.
                inverstyper_grundram(ListBox1.Items.Count) = (TextBox1.Text)
                check_inverstyper()
                TextBox1.Focus()
                TextBox1.SelectAll()
            End If
        End If
    End Sub

    ''' <summary>
    ''' Count 0 toggle (Button4, index 4 − 4). Selecting 0 alone is enough to turn filter(35) on.
    ''' </summary>
    Private Sub Button4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button4.Click
        If antal_inverstyper_grundram(0) = False Then
            antal_inverstyper_grundram(0) = True
            Button4.BackColor = Color.Gold
        Else
            antal_inverstyper_grundram(0) = False
            Button4.BackColor = Color.White
        End If
        check_inverstyper()
    End Sub

    ''' <summary>
    ''' Count 1 toggle, Button5 at index 1. Clicking twice restores both the flag and the white
    ''' colour.
    ''' </summary>
    Private Sub Button5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button5.Click
        If antal_inverstyper_grundram(1) = False Then
            antal_inverstyper_grundram(1) = True
            Button5.BackColor = Color.Gold
        Else
            antal_inverstyper_grundram(1) = False
            Button5.BackColor = Color.White
        End If
        check_inverstyper()
    End Sub

    ''' <summary>
    ''' Count 2 toggle, Button6 at index 2.
    ''' </summary>
    Private Sub Button6_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button6.Click
        If antal_inverstyper_grundram(2) = False Then
            antal_inverstyper_grundram(2) = True
            Button6.BackColor = Color.Gold
        Else
            antal_inverstyper_grundram(2) = False
            Button6.BackColor = Color.White
        End If
        check_inverstyper()
    End Sub

    ''' <summary>
    ''' Count 3 toggle, Button7 at index 3.
    ''' </summary>
    Private Sub Button7_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button7.Click
        If antal_inverstyper_grundram(3) = False Then
            antal_inverstyper_grundram(3) = True
            Button7.BackColor = Color.Gold
        Else
            antal_inverstyper_grundram(3) = False
            Button7.BackColor = Color.White
        End If
        check_inverstyper()
    End Sub

    ''' <summary>
    ''' Count 4 toggle, Button8 at index 4.
    ''' </summary>
    Private Sub Button8_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button8.Click
        If antal_inverstyper_grundram(4) = False Then
            antal_inverstyper_grundram(4) = True
            Button8.BackColor = Color.Gold
        Else
            antal_inverstyper_grundram(4) = False
            Button8.BackColor = Color.White
        End If
        check_inverstyper()
    End Sub

    ''' <summary>
    ''' Count 5 toggle, Button9 at index 5.
    ''' </summary>
    Private Sub Button9_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button9.Click
        If antal_inverstyper_grundram(5) = False Then
            antal_inverstyper_grundram(5) = True
            Button9.BackColor = Color.Gold
        Else
            antal_inverstyper_grundram(5) = False
            Button9.BackColor = Color.White
        End If
        check_inverstyper()
    End Sub

    ''' <summary>
    ''' Count 6 toggle, Button10 at index 6. Count 7 is handled by Button11_Click near the top of
    ''' the class.
    ''' </summary>
    Private Sub Button10_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button10.Click
        If antal_inverstyper_grundram(6) = False Then
            antal_inverstyper_grundram(6) = True
            Button10.BackColor = Color.Gold
        Else
            antal_inverstyper_grundram(6) = False
            Button10.BackColor = Color.White
        End If
        check_inverstyper()
    End Sub

    ''' <summary>
    ''' Count 8 toggle, Button12 at index 8.
    ''' </summary>
    Private Sub Button12_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button12.Click
        If antal_inverstyper_grundram(8) = False Then
            antal_inverstyper_grundram(8) = True
            Button12.BackColor = Color.Gold
        Else
            antal_inverstyper_grundram(8) = False
            Button12.BackColor = Color.White
        End If
        check_inverstyper()
    End Sub

    ''' <summary>
    ''' Count 9 toggle, Button13 at index 9.
    ''' </summary>
    Private Sub Button13_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button13.Click
        If antal_inverstyper_grundram(9) = False Then
            antal_inverstyper_grundram(9) = True
            Button13.BackColor = Color.Gold
        Else
            antal_inverstyper_grundram(9) = False
            Button13.BackColor = Color.White
        End If
        check_inverstyper()
    End Sub

    ''' <summary>
    ''' Count 10 toggle, Button14 at index 10, the last button on the first row of the grid.
    ''' </summary>
    Private Sub Button14_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button14.Click
        If antal_inverstyper_grundram(10) = False Then
            antal_inverstyper_grundram(10) = True
            Button14.BackColor = Color.Gold
        Else
            antal_inverstyper_grundram(10) = False
            Button14.BackColor = Color.White
        End If
        check_inverstyper()
    End Sub

    ''' <summary>
    ''' Count 11 toggle, Button15 at index 11.
    ''' </summary>
    Private Sub Button15_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button15.Click
        If antal_inverstyper_grundram(11) = False Then
            antal_inverstyper_grundram(11) = True
            Button15.BackColor = Color.Gold
        Else
            antal_inverstyper_grundram(11) = False
            Button15.BackColor = Color.White
        End If
        check_inverstyper()
    End Sub

    Private Sub Button16_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button16.Click
        If antal_inverstyper_grundram(12) = False Then
            antal_inverstyper_grundram(12) = True
            Button16.BackColor = Color.Gold
        Else
            antal_inverstyper_grundram(12) = False
            Button16.BackColor = Color.White
        End If
        check_inverstyper()
    End Sub

    ''' <summary>
    ''' Count 13 toggle, Button17 at index 13. This is this form's Button17, not the Form6 button
    ''' recoloured by check_knappar_farg.
    ''' </summary>
    Private Sub Button17_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button17.Click
        If antal_inverstyper_grundram(13) = False Then
            antal_inverstyper_grundram(13) = True
            Button17.BackColor = Color.Gold
        Else
            antal_inverstyper_grundram(13) = False
            Button17.BackColor = Color.White
        End If
        check_inverstyper()
    End Sub

    Private Sub Button18_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button18.Click
        If antal_inverstyper_grundram(14) = False Then
            antal_inverstyper_grundram(14) = True
            Button18.BackColor = Color.Gold
        Else
            antal_inverstyper_grundram(14) = False
            Button18.BackColor = Color.White
        End If
        check_inverstyper()
    End Sub

    Private Sub Button19_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button19.Click
        If antal_inverstyper_grundram(15) = False Then
            antal_inverstyper_grundram(15) = True
            Button19.BackColor = Color.Gold
        Else
            antal_inverstyper_grundram(15) = False
            Button19.BackColor = Color.White
        End If
        check_inverstyper()
    End Sub

    ''' <summary>
    ''' Count 16 toggle, Button20 at index 16.
    ''' </summary>
    Private Sub Button20_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button20.Click
        If antal_inverstyper_grundram(16) = False Then
            antal_inverstyper_grundram(16) = True
            Button20.BackColor = Color.Gold
        Else
            antal_inverstyper_grundram(16) = False
            Button20.BackColor = Color.White
        End If
        check_inverstyper()
    End Sub

    Private Sub Button21_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button21.Click
        If antal_inverstyper_grundram(17) = False Then
            antal_inverstyper_grundram(17) = True
            Button21.BackColor = Color.Gold
        Else
            antal_inverstyper_grundram(17) = False
            Button21.BackColor = Color.White
        End If
        check_inverstyper()
    End Sub

    Private Sub Button22_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button22.Click
        If antal_inverstyper_grundram(18) = False Then
            antal_inverstyper_grundram(18) = True
            Button22.BackColor = Color.Gold
        Else
            antal_inverstyper_grundram(18) = False
            Button22.BackColor = Color.White
        End If
        check_inverstyper()
    End Sub

    Private Sub Button23_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button23.Click
        If antal_inverstyper_grundram(19) = False Then
            antal_inverstyper_grundram(19) = True
            Button23.BackColor = Color.Gold
        Else
            antal_inverstyper_grundram(19) = False
            Button23.BackColor = Color.White
        End If
        check_inverstyper()
    End Sub

    ''' <summary>
    ''' Count 20 toggle, Button24 at index 20 (24 − 4).
    ''' </summary>
    Private Sub Button24_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button24.Click
        If antal_inverstyper_grundram(20) = False Then
            antal_inverstyper_grundram(20) = True
            Button24.BackColor = Color.Gold
        Else
            antal_inverstyper_grundram(20) = False
            Button24.BackColor = Color.White
        End If
        check_inverstyper()
    End Sub

    Private Sub Button25_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button25.Click
        If antal_inverstyper_grundram(21) = False Then
            antal_inverstyper_grundram(21) = True
            Button25.BackColor = Color.Gold
        Else
            antal_inverstyper_grundram(21) = False
            Button25.BackColor = Color.White
        End If
        check_inverstyper()
    End Sub

    Private Sub Button26_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button26.Click
        If antal_inverstyper_grundram(22) = False Then
            antal_inverstyper_grundram(22) = True
            Button26.BackColor = Color.Gold
        Else
            antal_inverstyper_grundram(22) = False
            Button26.BackColor = Color.White
        End If
        check_inverstyper()
    End Sub

    Private Sub Button27_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button27.Click
        If antal_inverstyper_grundram(23) = False Then
            antal_inverstyper_grundram(23) = True
            Button27.BackColor = Color.Gold
        Else
            antal_inverstyper_grundram(23) = False
            Button27.BackColor = Color.White
        End If
        check_inverstyper()
    End Sub

    ''' <summary>
    ''' Count 24 toggle, Button28 at index 24.
    ''' </summary>
    Private Sub Button28_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button28.Click
        If antal_inverstyper_grundram(24) = False Then
            antal_inverstyper_grundram(24) = True
            Button28.BackColor = Color.Gold
        Else
            antal_inverstyper_grundram(24) = False
            Button28.BackColor = Color.White
        End If
        check_inverstyper()
    End Sub

    Private Sub Button29_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button29.Click
        If antal_inverstyper_grundram(25) = False Then
            antal_inverstyper_grundram(25) = True
            Button29.BackColor = Color.Gold
        Else
            antal_inverstyper_grundram(25) = False
            Button29.BackColor = Color.White
        End If
        check_inverstyper()
    End Sub

    Private Sub Button30_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button30.Click
        If antal_inverstyper_grundram(26) = False Then
            antal_inverstyper_grundram(26) = True
            Button30.BackColor = Color.Gold
        Else
            antal_inverstyper_grundram(26) = False
            Button30.BackColor = Color.White
        End If
        check_inverstyper()
    End Sub

    Private Sub Button31_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button31.Click
        If antal_inverstyper_grundram(27) = False Then
            antal_inverstyper_grundram(27) = True
            Button31.BackColor = Color.Gold
        Else
            antal_inverstyper_grundram(27) = False
            Button31.BackColor = Color.White
        End If
        check_inverstyper()
    End Sub

    ''' <summary>
    ''' Count 28 toggle, Button32 at index 28.
    ''' </summary>
    Private Sub Button32_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button32.Click
        If antal_inverstyper_grundram(28) = False Then
            antal_inverstyper_grundram(28) = True
            Button32.BackColor = Color.Gold
        Else
            antal_inverstyper_grundram(28) = False
            Button32.BackColor = Color.White
        End If
        check_inverstyper()
    End Sub

    Private Sub Button33_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button33.Click
        If antal_inverstyper_grundram(29) = False Then
            antal_inverstyper_grundram(29) = True
            Button33.BackColor = Color.Gold
        Else
            antal_inverstyper_grundram(29) = False
            Button33.BackColor = Color.White
        End If
        check_inverstyper()
    End Sub

    Private Sub Button34_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button34.Click
        If antal_inverstyper_grundram(30) = False Then
            antal_inverstyper_grundram(30) = True
            Button34.BackColor = Color.Gold
        Else
            antal_inverstyper_grundram(30) = False
            Button34.BackColor = Color.White
        End If
        check_inverstyper()
    End Sub

    Private Sub Button35_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button35.Click
        If antal_inverstyper_grundram(31) = False Then
            antal_inverstyper_grundram(31) = True
            Button35.BackColor = Color.Gold
        Else
            antal_inverstyper_grundram(31) = False
            Button35.BackColor = Color.White
        End If
        check_inverstyper()
    End Sub

    ''' <summary>
    ''' Count 32 toggle, Button36 at index 32.
    ''' </summary>
    Private Sub Button36_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button36.Click
        If antal_inverstyper_grundram(32) = False Then
            antal_inverstyper_grundram(32) = True
            Button36.BackColor = Color.Gold
        Else
            antal_inverstyper_grundram(32) = False
            Button36.BackColor = Color.White
        End If
        check_inverstyper()
    End Sub

    Private Sub Button37_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button37.Click
        If antal_inverstyper_grundram(33) = False Then
            antal_inverstyper_grundram(33) = True
            Button37.BackColor = Color.Gold
        Else
            antal_inverstyper_grundram(33) = False
            Button37.BackColor = Color.White
        End If
        check_inverstyper()
    End Sub

    Private Sub Button38_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button38.Click
        If antal_inverstyper_grundram(34) = False Then
            antal_inverstyper_grundram(34) = True
            Button38.BackColor = Color.Gold
        Else
            antal_inverstyper_grundram(34) = False
            Button38.BackColor = Color.White
        End If
        check_inverstyper()
    End Sub

    Private Sub Button39_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button39.Click
        If antal_inverstyper_grundram(35) = False Then
            antal_inverstyper_grundram(35) = True
            Button39.BackColor = Color.Gold
        Else
            antal_inverstyper_grundram(35) = False
            Button39.BackColor = Color.White
        End If
        check_inverstyper()
    End Sub

    ''' <summary>
    ''' Count 36 toggle, Button40 at index 36.
    ''' </summary>
    Private Sub Button40_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button40.Click
        If antal_inverstyper_grundram(36) = False Then
            antal_inverstyper_grundram(36) = True
            Button40.BackColor = Color.Gold
        Else
            antal_inverstyper_grundram(36) = False
            Button40.BackColor = Color.White
        End If
        check_inverstyper()
    End Sub

    Private Sub Button41_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button41.Click
        If antal_inverstyper_grundram(37) = False Then
            antal_inverstyper_grundram(37) = True
            Button41.BackColor = Color.Gold
        Else
            antal_inverstyper_grundram(37) = False
            Button41.BackColor = Color.White
        End If
        check_inverstyper()
    End Sub

    Private Sub Button42_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button42.Click
        If antal_inverstyper_grundram(38) = False Then
            antal_inverstyper_grundram(38) = True
            Button42.BackColor = Color.Gold
        Else
            antal_inverstyper_grundram(38) = False
            Button42.BackColor = Color.White
        End If
        check_inverstyper()
    End Sub

    Private Sub Button43_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button43.Click
        If antal_inverstyper_grundram(39) = False Then
            antal_inverstyper_grundram(39) = True
            Button43.BackColor = Color.Gold
        Else
            antal_inverstyper_grundram(39) = False
            Button43.BackColor = Color.White
        End If
        check_inverstyper()
    End Sub

    ''' <summary>
    ''' Count 40 toggle, Button44 at index 40.
    ''' </summary>
    Private Sub Button44_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button44.Click
        If antal_inverstyper_grundram(40) = False Then
            antal_inverstyper_grundram(40) = True
            Button44.BackColor = Color.Gold
        Else
            antal_inverstyper_grundram(40) = False
            Button44.BackColor = Color.White
        End If
        check_inverstyper()
    End Sub

    Private Sub Button45_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button45.Click
        If antal_inverstyper_grundram(41) = False Then
            antal_inverstyper_grundram(41) = True
            Button45.BackColor = Color.Gold
        Else
            antal_inverstyper_grundram(41) = False
            Button45.BackColor = Color.White
        End If
        check_inverstyper()
    End Sub

    Private Sub Button46_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button46.Click
        If antal_inverstyper_grundram(42) = False Then
            antal_inverstyper_grundram(42) = True
            Button46.BackColor = Color.Gold
        Else
            antal_inverstyper_grundram(42) = False
            Button46.BackColor = Color.White
        End If
        check_inverstyper()
    End Sub

    Private Sub Button47_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button47.Click
        If antal_inverstyper_grundram(43) = False Then
            antal_inverstyper_grundram(43) = True
            Button47.BackColor = Color.Gold
        Else
            antal_inverstyper_grundram(43) = False
            Button47.BackColor = Color.White
        End If
        check_inverstyper()
    End Sub

    ''' <summary>
    ''' Count 44 toggle, Button48 at index 44.
    ''' </summary>
    Private Sub Button48_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button48.Click
        If antal_inverstyper_grundram(44) = False Then
            antal_inverstyper_grundram(44) = True
            Button48.BackColor = Color.Gold
        Else
            antal_inverstyper_grundram(44) = False
            Button48.BackColor = Color.White
        End If
        check_inverstyper()
    End Sub

    Private Sub Button49_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button49.Click
        If antal_inverstyper_grundram(45) = False Then
            antal_inverstyper_grundram(45) = True
            Button49.BackColor = Color.Gold
        Else
            antal_inverstyper_grundram(45) = False
            Button49.BackColor = Color.White
        End If
        check_inverstyper()
    End Sub

    Private Sub Button50_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button50.Click
        If antal_inverstyper_grundram(46) = False Then
            antal_inverstyper_grundram(46) = True
            Button50.BackColor = Color.Gold
        Else
            antal_inverstyper_grundram(46) = False
            Button50.BackColor = Color.White
        End If
        check_inverstyper()
    End Sub

    Private Sub Button51_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button51.Click
        If antal_inverstyper_grundram(47) = False Then
            antal_inverstyper_grundram(47) = True
            Button51.BackColor = Color.Gold
        Else
            antal_inverstyper_grundram(47) = False
            Button51.BackColor = Color.White
        End If
        check_inverstyper()
    End Sub

    ''' <summary>
    ''' Count 48 toggle, Button52 at index 48.
    ''' </summary>
    Private Sub Button52_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button52.Click
        If antal_inverstyper_grundram(48) = False Then
            antal_inverstyper_grundram(48) = True
            Button52.BackColor = Color.Gold
        Else
            antal_inverstyper_grundram(48) = False
            Button52.BackColor = Color.White
        End If
        check_inverstyper()
    End Sub

    Private Sub Button53_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button53.Click
        If antal_inverstyper_grundram(49) = False Then
            antal_inverstyper_grundram(49) = True
            Button53.BackColor = Color.Gold
        Else
            antal_inverstyper_grundram(49) = False
            Button53.BackColor = Color.White
        End If
        check_inverstyper()
    End Sub

    ''' <summary>
    ''' Count 50 toggle, Button54 at index 50, the top index of the flag array.
    ''' </summary>
    Private Sub Button54_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button54.Click
        If antal_inverstyper_grundram(50) = False Then
            antal_inverstyper_grundram(50) = True
            Button54.BackColor = Color.Gold
        Else
            antal_inverstyper_grundram(50) = False
            Button54.BackColor = Color.White
        End If
        check_inverstyper()
    End Sub

    Private Sub Button105_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)


    End Sub

    Private Sub ListBox1_SelectedIndexChanged_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ListBox1.SelectedIndexChanged

    End Sub

    Private Sub TextBox1_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox1.TextChanged

    End Sub

    ''' <summary>
    ''' The recycle-bin picture clears every count selection, flags 0 to 50 and all 51 buttons, but
    ''' keeps the pattern list.
    ''' </summary>
    Private Sub PictureBox1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox1.Click
        Dim i As Integer
        For i = 0 To 50
            antal_inverstyper_grundram(i) = False
        Next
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
        ' With no flags left set, this rebuild turns filter(35) off and Form6.Button17 goes
        ' WhiteSmoke.
        check_inverstyper()
    End Sub

    ''' <summary>
    ''' Saves the pattern list to a file the user picks. Form4 is disabled while the dialog is open
    ''' and enabled again afterwards.
    ''' </summary>
    Private Sub Button105_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button105.Click
        Dim rad, i As Byte
        ' File number 1 is closed first so FileOpen can reuse it even if an earlier save or load
        ' left it open.
        FileClose(1)
        Form4.Enabled = False
        ' From here, runtime errors resume at the next statement, so a failure inside the save
        ' does not stop the handler before Form4 is enabled again.
        On Error GoTo skippa
        Dim PPP As String
        ' The dialog starts in a Filter folder under exePath, and DirCreate is called on that
        ' folder before the dialog opens.
        PPP = exePath & "\" & "Filter"
        DirCreate(PPP)

        On Error GoTo skippa

        SaveFileDialog1.Filter = "Sekvenser(*.sekv1)|*.sekv1"
        SaveFileDialog1.FilterIndex = 2
        SaveFileDialog1.InitialDirectory = exePath & "\" & "Filter"
        SaveFileDialog1.FileName = ""

        If SaveFileDialog1.ShowDialog = System.Windows.Forms.DialogResult.OK Then
            ' OpenMode.Output creates the file or overwrites it.
            FileOpen(1, SaveFileDialog1.FileName, OpenMode.Output)

            'spara ner antal träffar
            PrintLine(1, ListBox1.Items.Count)

            ' The loop runs to antal_inverstyp_grundram, which check_inverstyper keeps equal to
            ' the list count, so the row count written above matches the number of rows that
            ' follow. A Byte counter is enough for at most 50 rows.
            For rad = 1 To antal_inverstyp_grundram
                PrintLine(1, inverstyper_grundram(rad))
            Next
            FileClose(1)
        End If
        check_inverstyper()
        Form4.Enabled = True
        Exit Sub
skippa:
        Resume Next
AvnavPos:
        Form4.Enabled = True

        If OpenFileDialog1.ShowDialog() = System.Windows.Forms.DialogResult.Cancel Then
            OpenFileDialog1.Dispose()
        End If
        FileClose(1)
        Exit Sub
    End Sub

    ''' <summary>
    ''' Loads a pattern file and merges it into the list. Rows already present are skipped, and
    ''' existing rows are kept.
    ''' </summary>
    Private Sub Button106_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button106.Click
        Dim antalträffar, rad, i As Byte
        Dim rad_i_fil As String
        Dim hittad As Byte
        Form4.Enabled = False
        FileClose(1)
        On Error GoTo skippa
        Dim PPP As String
        PPP = exePath & "\" & "Filter"
        DirCreate(PPP)

        OpenFileDialog1.Filter = "Sekvenser(*.sekv1)|*.sekv1"
        OpenFileDialog1.FilterIndex = 2
        OpenFileDialog1.InitialDirectory = exePath & "\" & "Filter"
        OpenFileDialog1.FileName = ""

        If OpenFileDialog1.ShowDialog = System.Windows.Forms.DialogResult.OK Then
            FileOpen(1, OpenFileDialog1.FileName, OpenMode.Input)
            ' The first line is the row count written by the save handler. A count of 0 skips the
            ' loop, so nothing is added.
            antalträffar = LineInput(1)

            For rad = 1 To antalträffar
                ' The size check runs before each row is read and stops the load at 50 rows, the
                ' last slot; the loop is left so the end below still rebuilds the shared state and
                ' enables Form4 again.
                If ListBox1.Items.Count > 49 Then
                    MsgBox("Progammet kan hantera max 50 olika filtertyper för grundramen", MsgBoxStyle.Exclamation, "Maxvärde nådd")
                    FileClose(1)
                    Exit For
                End If

                rad_i_fil = LineInput(1)

                hittad = 0
                With ListBox1
                    ' The duplicate test looks at the shared slots, which mirror the list because
                    ' check_inverstyper ran after the last change and each row added below goes to
                    ' the slot after the list's last row.
                    For i = 1 To ListBox1.Items.Count
                        If inverstyper_grundram(i) = rad_i_fil Then
                            hittad = 1
                        End If
                    Next
                End With

                If hittad = 0 Then
                    ' A new row goes into the slot after the list's last row, and into the list
                    ' upper-cased. The final check_inverstyper then recopies all slots from the
                    ' list. For example, with "1X2" listed and a file of 1X2 and 2*1, row 1 is
                    ' skipped, row 2 is added in slot 2, and the list holds two rows.
                    inverstyper_grundram(ListBox1.Items.Count + 1) = rad_i_fil
                    ListBox1.Items.Add(UCase(rad_i_fil))
                End If
            Next
        End If
        check_inverstyper()
        FileClose(1)
        Form4.Enabled = True
        ' This repeats the count that check_inverstyper set a few lines above.
        antal_inverstyp_grundram = ListBox1.Items.Count
        Exit Sub
skippa:
        Resume Next
AvnavPos:
        Form4.Enabled = True

        If OpenFileDialog1.ShowDialog() = System.Windows.Forms.DialogResult.Cancel Then
            OpenFileDialog1.Dispose()
        End If
        FileClose(1)
        Exit Sub
    End Sub

    ''' <summary>
    ''' The second picture resets the whole screen: it clears the count flags, the pattern list and
    ''' the text box, and repaints all 51 buttons white.
    ''' </summary>
    Private Sub PictureBox2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox2.Click
        Dim i As Integer
        For i = 0 To 50
            antal_inverstyper_grundram(i) = False
        Next
        ListBox1.Items.Clear()
        TextBox1.Text = ""
        TextBox1.Focus()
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
        ' After this rebuild the slots are blank, the count is 0 and filter(35) is off, because no
        ' flags remain set.
        check_inverstyper()
    End Sub
End Class
