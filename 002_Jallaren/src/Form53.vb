Imports System.Windows
Imports Newtonsoft.Json
Imports System.IO

Public Class Form53
    ''' <summary>
    ''' Copies the state of filter slot 14 for the active system onto Form18.Button15. Any value
    ''' above zero (1 for Aktiv, 2 for Grupp) paints it Gold, and zero paints it WhiteSmoke. It then
    ''' clears utgangsramsreduceringklar and runs check_filter_ok, so every caller that changes
    ''' sequence types or counts also gets the filter selector enabled or reset.
    ''' </summary>
    Sub check_knappar_farg()

        If utgangsfilter(aktivtutgangssystem, 14) > 0 Then
            Form18.Button15.BackColor = Color.Gold
        Else
            Form18.Button15.BackColor = Color.WhiteSmoke
        End If

        ' Cleared on every call, so any change made through this form leaves
        ' utgangsramsreduceringklar False.
        utgangsramsreduceringklar = False
        check_filter_ok()

    End Sub
    ''' <summary>
    ''' Decides whether the filter selector may be used. DomainUpDown1 and NumericUpDown1 are
    ''' enabled only while at least one of the 51 count flags (0 to 50) is set for the active
    ''' system. When none is set, the selector is disabled, shown as Inaktiv, and filter slot 14 is
    ''' forced back to 0.
    ''' </summary>
    Sub check_filter_ok()

        ' Disabled first, so the selector ends up disabled unless the scan below finds a set flag.
        DomainUpDown1.Enabled = False

        ' filterok is a fresh local on each call and starts at 0; the loop only ever raises it to
        ' 1.
        Dim filterok As Byte
        ' Scans all 51 flags without stopping early, and one set flag is enough. Example: with
        ' only count 7 set, filterok ends as 1.
        For f = 0 To 50
            If antal_inverstyper_utgangsram(aktivtutgangssystem, f) Then
                filterok = 1
            End If
        Next

        If filterok = 1 Then

            DomainUpDown1.Enabled = True
            NumericUpDown1.Enabled = True

        Else
            ' No count is accepted, so the selector is disabled, its text goes back to Inaktiv and
            ' slot 14 is zeroed; a previously chosen Aktiv or Grupp does not survive clearing the
            ' last flag.
            DomainUpDown1.Enabled = False
            NumericUpDown1.Enabled = False
            DomainUpDown1.Text = "Inaktiv"
            utgangsfilter(aktivtutgangssystem, 14) = 0
        End If


    End Sub

    ''' <summary>
    ''' Adds the text box entry as a new sequence type. Three guards run in order: a list that
    ''' already holds 50 entries is refused with a message, an empty box only gets focus back, and
    ''' an entry whose uppercase form is already listed is silently ignored. Otherwise the uppercase
    ''' text is appended to the list and stored at the 1-based slot equal to the new item count.
    ''' </summary>
    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click

        ' More than 49 means 50 entries already exist. This check runs before the empty and
        ' duplicate checks, so even an empty box gets the message when the list is full.
        If ListBox1.Items.Count > 49 Then
            MsgBox("Progammet kan hantera max 50 olika sekvenstyper för varje utgångssystem", vbExclamation, "Maxvärde nådd")
            Exit Sub
        End If

        If Len(TextBox1.Text) = 0 Then
            TextBox1.Focus()
            TextBox1.SelectAll()
            Exit Sub
        End If


        ' Duplicates are found by comparing the stored uppercase items with the uppercased input,
        ' so typing 1x2 while 1X2 is listed counts as a duplicate.
        For x = 1 To ListBox1.Items.Count
            If ListBox1.Items(x - 1) = UCase(TextBox1.Text) Then
                TextBox1.Focus()
                TextBox1.SelectAll()
                Exit Sub
            End If
        Next

        ' Called before the list and the slots change.
        Form2.Stopparedutgang()
        ListBox1.Items.Add(UCase(TextBox1.Text))
        ' Worked example: with two items listed, adding 1X2 makes the count 3 and writes 1X2 to
        ' inverstyper_utgangsram(aktivtutgangssystem, 3), so slot n matches list item n-1.
        antal_inverstyp_utgangsram(aktivtutgangssystem) = ListBox1.Items.Count
        inverstyper_utgangsram(aktivtutgangssystem, ListBox1.Items.Count) = UCase(TextBox1.Text)

        ' Refreshes the dependent state; check_sekvenstyp also sets the count again from the list.
        check_sekvenstyp()
        ' Focus and selection return to the box so the next entry can be typed over the old one.
        TextBox1.Focus()
        TextBox1.SelectAll()
    End Sub
    ''' <summary>
    ''' Common refresh run after every change on this form. It resets antal_tvingat(14), runs
    ''' check_knappar_farg (which in turn runs check_filter_ok), copies list items into
    ''' inverstyper_utgangsram and finally sets the active system's count from the list length.
    ''' </summary>
    Sub check_sekvenstyp()
        ' Entry 14 of antal_tvingat is zeroed on every refresh; slot 14 is also the slot this form
        ' uses in utgangsfilter and utgangsfilter_grupp.
        antal_tvingat(14) = 0
        check_knappar_farg()

        For X = 1 To ListBox1.Items.Count
            inverstyper_utgangsram(aktivtutgangssystem, X) = ListBox1.Items(X - 1)
        Next

        ' The count is taken from the list, so any value stored earlier, such as a header count
        ' read from a file, is replaced by the number of listed items.
        antal_inverstyp_utgangsram(aktivtutgangssystem) = ListBox1.Items.Count

    End Sub

    ''' <summary>
    ''' Toggles acceptance of count 0, the caption of Button4. Every handler from Button4 to
    ''' Button54 follows this pattern with index equal to the button number minus 4, so Button4 maps
    ''' to index 0 and Button54 to index 50 of antal_inverstyper_utgangsram for the active system.
    ''' </summary>
    Private Sub Button4_Click(sender As Object, e As EventArgs) Handles Button4.Click

        ' utgsys starts at 0 on every click and is set to 1 when the output frame has any pick.
        Dim utgsys As Byte


        ' Scans items 1 to spelobjekt; an item counts when any of its columns 1, 2 or 3 is set.
        ' With spelobjekt at 0 the loop body never runs, and the click always ends at the message
        ' below.
        For i As Byte = 1 To spelobjekt
            If utgangssystem(aktivtutgangssystem, i, 1) Or utgangssystem(aktivtutgangssystem, i, 2) Or utgangssystem(aktivtutgangssystem, i, 3) Then
                utgsys = 1
            End If
        Next


        ' No frame is set up, so the flag and the button colour are left untouched.
        If utgsys = 0 Then
            MsgBox("Det finns ingen utgångsram", vbExclamation, "Avsaknad av utgångsram")
            Exit Sub
        End If

        ' A False flag becomes True and the button turns Gold; a True flag becomes False and the
        ' button turns White, so the colour shows the flag's state on screen.
        If antal_inverstyper_utgangsram(aktivtutgangssystem, 0) = False Then
            antal_inverstyper_utgangsram(aktivtutgangssystem, 0) = True
            Button4.BackColor = Color.Gold

        Else
            antal_inverstyper_utgangsram(aktivtutgangssystem, 0) = False
            Button4.BackColor = Color.White
        End If

        ' The refresh runs after the toggle. Turning on the first flag enables the filter selector
        ' through check_filter_ok, and turning off the last one resets the filter to Inaktiv.
        Form2.Stopparedutgang()
        check_sekvenstyp()

    End Sub

    ''' <summary>
    ''' Same toggle for count 1 (index 1). The frame check uses VB's non-short-circuit Or, so all
    ''' three columns of every item are read even after one is found set.
    ''' </summary>
    Private Sub Button5_Click(sender As Object, e As EventArgs) Handles Button5.Click


        Dim utgsys As Byte


        For i As Byte = 1 To spelobjekt
            If utgangssystem(aktivtutgangssystem, i, 1) Or utgangssystem(aktivtutgangssystem, i, 2) Or utgangssystem(aktivtutgangssystem, i, 3) Then
                utgsys = 1
            End If
        Next


        If utgsys = 0 Then
            MsgBox("Det finns ingen utgångsram", vbExclamation, "Avsaknad av utgångsram")
            Exit Sub
        End If


        ' Example: with counts 0 and 1 both off, a click here sets index 1 True, paints Button5
        ' Gold, and the refresh enables DomainUpDown1 because one flag is now set.
        If antal_inverstyper_utgangsram(aktivtutgangssystem, 1) = False Then
            antal_inverstyper_utgangsram(aktivtutgangssystem, 1) = True
            Button5.BackColor = Color.Gold
        Else
            antal_inverstyper_utgangsram(aktivtutgangssystem, 1) = False
            Button5.BackColor = Color.White
        End If

        Form2.Stopparedutgang()
        check_sekvenstyp()

    End Sub

    ''' <summary>
    ''' Toggles count 2 (index 2). The guard loop does not stop at the first set item; it only ever
    ''' raises utgsys from 0 to 1.
    ''' </summary>
    Private Sub Button6_Click(sender As Object, e As EventArgs) Handles Button6.Click

        Dim utgsys As Byte


        For i As Byte = 1 To spelobjekt
            If utgangssystem(aktivtutgangssystem, i, 1) Or utgangssystem(aktivtutgangssystem, i, 2) Or utgangssystem(aktivtutgangssystem, i, 3) Then
                utgsys = 1
            End If
        Next


        If utgsys = 0 Then
            MsgBox("Det finns ingen utgångsram", vbExclamation, "Avsaknad av utgångsram")
            Exit Sub
        End If


        ' Turning this flag off while other counts remain set leaves the filter mode as chosen;
        ' only clearing the last set flag makes check_filter_ok reset it.
        If antal_inverstyper_utgangsram(aktivtutgangssystem, 2) = False Then
            antal_inverstyper_utgangsram(aktivtutgangssystem, 2) = True
            Button6.BackColor = Color.Gold

        Else

            antal_inverstyper_utgangsram(aktivtutgangssystem, 2) = False
            Button6.BackColor = Color.White
        End If

        Form2.Stopparedutgang()
        check_sekvenstyp()

    End Sub

    ''' <summary>
    ''' Toggles count 3 (index 3). The flag row is picked by aktivtutgangssystem at click time, so
    ''' once another output system is active the same button writes to that system's row.
    ''' </summary>
    Private Sub Button7_Click(sender As Object, e As EventArgs) Handles Button7.Click

        Dim utgsys As Byte


        For i As Byte = 1 To spelobjekt
            If utgangssystem(aktivtutgangssystem, i, 1) Or utgangssystem(aktivtutgangssystem, i, 2) Or utgangssystem(aktivtutgangssystem, i, 3) Then
                utgsys = 1
            End If
        Next


        If utgsys = 0 Then
            MsgBox("Det finns ingen utgångsram", vbExclamation, "Avsaknad av utgångsram")
            Exit Sub
        End If


        If antal_inverstyper_utgangsram(aktivtutgangssystem, 3) = False Then
            antal_inverstyper_utgangsram(aktivtutgangssystem, 3) = True
            Button7.BackColor = Color.Gold

        Else
            antal_inverstyper_utgangsram(aktivtutgangssystem, 3) = False
            Button7.BackColor = Color.White
        End If

        Form2.Stopparedutgang()
        check_sekvenstyp()

    End Sub

    ''' <summary>
    ''' Toggles count 4 (index 4). A click refused by the frame check returns before
    ''' Form2.Stopparedutgang, so nothing outside this form is called.
    ''' </summary>
    Private Sub Button8_Click(sender As Object, e As EventArgs) Handles Button8.Click

        Dim utgsys As Byte


        For i As Byte = 1 To spelobjekt
            If utgangssystem(aktivtutgangssystem, i, 1) Or utgangssystem(aktivtutgangssystem, i, 2) Or utgangssystem(aktivtutgangssystem, i, 3) Then
                utgsys = 1
            End If
        Next


        If utgsys = 0 Then
            MsgBox("Det finns ingen utgångsram", vbExclamation, "Avsaknad av utgångsram")
            Exit Sub
        End If


        ' Clicking twice returns both the flag and the colour to where they started: Gold when
        ' switched on, White when switched off again.
        If antal_inverstyper_utgangsram(aktivtutgangssystem, 4) = False Then
            antal_inverstyper_utgangsram(aktivtutgangssystem, 4) = True
            Button8.BackColor = Color.Gold

        Else
            antal_inverstyper_utgangsram(aktivtutgangssystem, 4) = False
            Button8.BackColor = Color.White
        End If

        Form2.Stopparedutgang()
        check_sekvenstyp()

    End Sub

    ''' <summary>
    ''' Toggles count 5 (index 5). The refresh after the toggle passes through check_knappar_farg,
    ''' which repaints Form18.Button15 from filter slot 14 and clears utgangsramsreduceringklar on
    ''' every click.
    ''' </summary>
    Private Sub Button9_Click(sender As Object, e As EventArgs) Handles Button9.Click

        Dim utgsys As Byte


        For i As Byte = 1 To spelobjekt
            If utgangssystem(aktivtutgangssystem, i, 1) Or utgangssystem(aktivtutgangssystem, i, 2) Or utgangssystem(aktivtutgangssystem, i, 3) Then
                utgsys = 1
            End If
        Next


        If utgsys = 0 Then
            MsgBox("Det finns ingen utgångsram", vbExclamation, "Avsaknad av utgångsram")
            Exit Sub
        End If


        If antal_inverstyper_utgangsram(aktivtutgangssystem, 5) = False Then
            antal_inverstyper_utgangsram(aktivtutgangssystem, 5) = True
            Button9.BackColor = Color.Gold

        Else
            antal_inverstyper_utgangsram(aktivtutgangssystem, 5) = False
            Button9.BackColor = Color.White
        End If

        Form2.Stopparedutgang()
        check_sekvenstyp()


    End Sub

    ''' <summary>
    ''' Toggles count 6 (index 6). Form2.Stopparedutgang is called after the flag has its new value
    ''' and before check_sekvenstyp refreshes the filter selector.
    ''' </summary>
    Private Sub Button10_Click(sender As Object, e As EventArgs) Handles Button10.Click

        Dim utgsys As Byte


        For i As Byte = 1 To spelobjekt
            If utgangssystem(aktivtutgangssystem, i, 1) Or utgangssystem(aktivtutgangssystem, i, 2) Or utgangssystem(aktivtutgangssystem, i, 3) Then
                utgsys = 1
            End If
        Next


        If utgsys = 0 Then
            MsgBox("Det finns ingen utgångsram", vbExclamation, "Avsaknad av utgångsram")
            Exit Sub
        End If


        If antal_inverstyper_utgangsram(aktivtutgangssystem, 6) = False Then
            antal_inverstyper_utgangsram(aktivtutgangssystem, 6) = True
            Button10.BackColor = Color.Gold

        Else
            antal_inverstyper_utgangsram(aktivtutgangssystem, 6) = False
            Button10.BackColor = Color.White
        End If

        Form2.Stopparedutgang()
        check_sekvenstyp()


    End Sub

    ''' <summary>
    ''' Toggles count 7 (index 7). Worked example: with counts 3 and 7 on and mode Aktiv, switching
    ''' 7 off leaves count 3 set, so check_filter_ok keeps the selector enabled and the mode stays
    ''' 1.
    ''' </summary>
    Private Sub Button11_Click(sender As Object, e As EventArgs) Handles Button11.Click

        Dim utgsys As Byte


        For i As Byte = 1 To spelobjekt
            If utgangssystem(aktivtutgangssystem, i, 1) Or utgangssystem(aktivtutgangssystem, i, 2) Or utgangssystem(aktivtutgangssystem, i, 3) Then
                utgsys = 1
            End If
        Next


        If utgsys = 0 Then
            MsgBox("Det finns ingen utgångsram", vbExclamation, "Avsaknad av utgångsram")
            Exit Sub
        End If


        If antal_inverstyper_utgangsram(aktivtutgangssystem, 7) = False Then
            antal_inverstyper_utgangsram(aktivtutgangssystem, 7) = True
            Button11.BackColor = Color.Gold

        Else
            antal_inverstyper_utgangsram(aktivtutgangssystem, 7) = False
            Button11.BackColor = Color.White
        End If

        Form2.Stopparedutgang()
        check_sekvenstyp()


    End Sub

    ''' <summary>
    ''' Toggles count 8 (index 8). Worked example: with only count 8 on and mode Grupp, switching it
    ''' off leaves no flag set, so check_filter_ok disables the selector, shows Inaktiv and sets
    ''' slot 14 to 0.
    ''' </summary>
    Private Sub Button12_Click(sender As Object, e As EventArgs) Handles Button12.Click
        Dim utgsys As Byte


        For i As Byte = 1 To spelobjekt
            If utgangssystem(aktivtutgangssystem, i, 1) Or utgangssystem(aktivtutgangssystem, i, 2) Or utgangssystem(aktivtutgangssystem, i, 3) Then
                utgsys = 1
            End If
        Next


        If utgsys = 0 Then
            MsgBox("Det finns ingen utgångsram", vbExclamation, "Avsaknad av utgångsram")
            Exit Sub
        End If


        If antal_inverstyper_utgangsram(aktivtutgangssystem, 8) = False Then
            antal_inverstyper_utgangsram(aktivtutgangssystem, 8) = True
            Button12.BackColor = Color.Gold

        Else
            antal_inverstyper_utgangsram(aktivtutgangssystem, 8) = False
            Button12.BackColor = Color.White
        End If

        Form2.Stopparedutgang()
        check_sekvenstyp()


    End Sub

    ''' <summary>
    ''' Toggles count 9 (index 9). The guard only reads utgangssystem and never changes it.
    ''' </summary>
    Private Sub Button13_Click(sender As Object, e As EventArgs) Handles Button13.Click

        Dim utgsys As Byte


        For i As Byte = 1 To spelobjekt
            If utgangssystem(aktivtutgangssystem, i, 1) Or utgangssystem(aktivtutgangssystem, i, 2) Or utgangssystem(aktivtutgangssystem, i, 3) Then
                utgsys = 1
            End If
        Next


        If utgsys = 0 Then
            MsgBox("Det finns ingen utgångsram", vbExclamation, "Avsaknad av utgångsram")
            Exit Sub
        End If


        If antal_inverstyper_utgangsram(aktivtutgangssystem, 9) = False Then
            antal_inverstyper_utgangsram(aktivtutgangssystem, 9) = True
            Button13.BackColor = Color.Gold

        Else
            antal_inverstyper_utgangsram(aktivtutgangssystem, 9) = False
            Button13.BackColor = Color.White
        End If

        Form2.Stopparedutgang()
        check_sekvenstyp()

    End Sub

    ''' <summary>
    ''' Toggles count 10 (index 10), the last button of the top row, which holds counts 0 to 10;
    ''' each later row holds ten counts.
    ''' </summary>
    Private Sub Button14_Click(sender As Object, e As EventArgs) Handles Button14.Click


        Dim utgsys As Byte


        For i As Byte = 1 To spelobjekt
            If utgangssystem(aktivtutgangssystem, i, 1) Or utgangssystem(aktivtutgangssystem, i, 2) Or utgangssystem(aktivtutgangssystem, i, 3) Then
                utgsys = 1
            End If
        Next


        If utgsys = 0 Then
            MsgBox("Det finns ingen utgångsram", vbExclamation, "Avsaknad av utgångsram")
            Exit Sub
        End If


        If antal_inverstyper_utgangsram(aktivtutgangssystem, 10) = False Then
            antal_inverstyper_utgangsram(aktivtutgangssystem, 10) = True
            Button14.BackColor = Color.Gold

        Else
            antal_inverstyper_utgangsram(aktivtutgangssystem, 10) = False
            Button14.BackColor = Color.White
        End If

        Form2.Stopparedutgang()
        check_sekvenstyp()


    End Sub

    ''' <summary>
    ''' Toggles count 11 (index 11). This Button15 belongs to this form; Form18.Button15, which
    ''' check_knappar_farg repaints, is a different control.
    ''' </summary>
    Private Sub Button15_Click(sender As Object, e As EventArgs) Handles Button15.Click
        Dim utgsys As Byte


        For i As Byte = 1 To spelobjekt
            If utgangssystem(aktivtutgangssystem, i, 1) Or utgangssystem(aktivtutgangssystem, i, 2) Or utgangssystem(aktivtutgangssystem, i, 3) Then
                utgsys = 1
            End If
        Next


        If utgsys = 0 Then
            MsgBox("Det finns ingen utgångsram", vbExclamation, "Avsaknad av utgångsram")
            Exit Sub
        End If


        If antal_inverstyper_utgangsram(aktivtutgangssystem, 11) = False Then
            antal_inverstyper_utgangsram(aktivtutgangssystem, 11) = True
            Button15.BackColor = Color.Gold

        Else
            antal_inverstyper_utgangsram(aktivtutgangssystem, 11) = False
            Button15.BackColor = Color.White
        End If

        Form2.Stopparedutgang()
        check_sekvenstyp()


    End Sub

    ''' <summary>
    ''' Toggles count 12 (index 12). The colour set here is not read back anywhere in this form;
    ''' check_filter_ok scans the flag array instead.
    ''' </summary>
    Private Sub Button16_Click(sender As Object, e As EventArgs) Handles Button16.Click
        Dim utgsys As Byte


        For i As Byte = 1 To spelobjekt
            If utgangssystem(aktivtutgangssystem, i, 1) Or utgangssystem(aktivtutgangssystem, i, 2) Or utgangssystem(aktivtutgangssystem, i, 3) Then
                utgsys = 1
            End If
        Next


        If utgsys = 0 Then
            MsgBox("Det finns ingen utgångsram", vbExclamation, "Avsaknad av utgångsram")
            Exit Sub
        End If


        If antal_inverstyper_utgangsram(aktivtutgangssystem, 12) = False Then
            antal_inverstyper_utgangsram(aktivtutgangssystem, 12) = True
            Button16.BackColor = Color.Gold

        Else
            antal_inverstyper_utgangsram(aktivtutgangssystem, 12) = False
            Button16.BackColor = Color.White

        End If

        Form2.Stopparedutgang()
        check_sekvenstyp()


    End Sub

    ''' <summary>
    ''' Toggles count 13 (index 13). The button number minus four gives the index, 17 - 4 = 13,
    ''' which matches the caption set in the designer.
    ''' </summary>
    Private Sub Button17_Click(sender As Object, e As EventArgs) Handles Button17.Click


        Dim utgsys As Byte


        For i As Byte = 1 To spelobjekt
            If utgangssystem(aktivtutgangssystem, i, 1) Or utgangssystem(aktivtutgangssystem, i, 2) Or utgangssystem(aktivtutgangssystem, i, 3) Then
                utgsys = 1
            End If
        Next


        If utgsys = 0 Then
            MsgBox("Det finns ingen utgångsram", vbExclamation, "Avsaknad av utgångsram")
            Exit Sub
        End If


        If antal_inverstyper_utgangsram(aktivtutgangssystem, 13) = False Then
            antal_inverstyper_utgangsram(aktivtutgangssystem, 13) = True
            Button17.BackColor = Color.Gold

        Else
            antal_inverstyper_utgangsram(aktivtutgangssystem, 13) = False
            Button17.BackColor = Color.White
        End If

        Form2.Stopparedutgang()
        check_sekvenstyp()
    End Sub

    ''' <summary>
    ''' Toggles count 14 (index 14). This index belongs to the count-flag array, which is separate
    ''' from utgangsfilter, whose slot 14 holds the filter mode.
    ''' </summary>
    Private Sub Button18_Click(sender As Object, e As EventArgs) Handles Button18.Click
        Dim utgsys As Byte


        For i As Byte = 1 To spelobjekt
            If utgangssystem(aktivtutgangssystem, i, 1) Or utgangssystem(aktivtutgangssystem, i, 2) Or utgangssystem(aktivtutgangssystem, i, 3) Then
                utgsys = 1
            End If
        Next


        If utgsys = 0 Then
            MsgBox("Det finns ingen utgångsram", vbExclamation, "Avsaknad av utgångsram")
            Exit Sub
        End If


        If antal_inverstyper_utgangsram(aktivtutgangssystem, 14) = False Then
            antal_inverstyper_utgangsram(aktivtutgangssystem, 14) = True
            Button18.BackColor = Color.Gold

        Else
            antal_inverstyper_utgangsram(aktivtutgangssystem, 14) = False
            Button18.BackColor = Color.White
        End If

        Form2.Stopparedutgang()
        check_sekvenstyp()

    End Sub

    ''' <summary>
    ''' Toggles count 15 (index 15). With no frame set, the message box appears on every click and
    ''' the button keeps its colour.
    ''' </summary>
    Private Sub Button19_Click(sender As Object, e As EventArgs) Handles Button19.Click
        Dim utgsys As Byte


        For i As Byte = 1 To spelobjekt
            If utgangssystem(aktivtutgangssystem, i, 1) Or utgangssystem(aktivtutgangssystem, i, 2) Or utgangssystem(aktivtutgangssystem, i, 3) Then
                utgsys = 1
            End If
        Next


        If utgsys = 0 Then
            MsgBox("Det finns ingen utgångsram", vbExclamation, "Avsaknad av utgångsram")
            Exit Sub
        End If


        If antal_inverstyper_utgangsram(aktivtutgangssystem, 15) = False Then
            antal_inverstyper_utgangsram(aktivtutgangssystem, 15) = True
            Button19.BackColor = Color.Gold

        Else
            antal_inverstyper_utgangsram(aktivtutgangssystem, 15) = False
            Button19.BackColor = Color.White
        End If

        Form2.Stopparedutgang()
        check_sekvenstyp()


    End Sub

    ''' <summary>
    ''' Toggles count 16 (index 16). Both branches of the toggle are followed by the same two calls,
    ''' so switching on and switching off refresh the filter state alike.
    ''' </summary>
    Private Sub Button20_Click(sender As Object, e As EventArgs) Handles Button20.Click


        Dim utgsys As Byte


        For i As Byte = 1 To spelobjekt
            If utgangssystem(aktivtutgangssystem, i, 1) Or utgangssystem(aktivtutgangssystem, i, 2) Or utgangssystem(aktivtutgangssystem, i, 3) Then
                utgsys = 1
            End If
        Next


        If utgsys = 0 Then
            MsgBox("Det finns ingen utgångsram", vbExclamation, "Avsaknad av utgångsram")
            Exit Sub
        End If


        If antal_inverstyper_utgangsram(aktivtutgangssystem, 16) = False Then
            antal_inverstyper_utgangsram(aktivtutgangssystem, 16) = True
            Button20.BackColor = Color.Gold

        Else
            antal_inverstyper_utgangsram(aktivtutgangssystem, 16) = False
            Button20.BackColor = Color.White
        End If

        Form2.Stopparedutgang()
        check_sekvenstyp()


    End Sub

    ''' <summary>
    ''' Toggles count 17 (index 17). utgsys is a Byte used only as a found marker, so its value is 0
    ''' or 1.
    ''' </summary>
    Private Sub Button21_Click(sender As Object, e As EventArgs) Handles Button21.Click
        Dim utgsys As Byte


        For i As Byte = 1 To spelobjekt
            If utgangssystem(aktivtutgangssystem, i, 1) Or utgangssystem(aktivtutgangssystem, i, 2) Or utgangssystem(aktivtutgangssystem, i, 3) Then
                utgsys = 1
            End If
        Next


        If utgsys = 0 Then
            MsgBox("Det finns ingen utgångsram", vbExclamation, "Avsaknad av utgångsram")
            Exit Sub
        End If


        If antal_inverstyper_utgangsram(aktivtutgangssystem, 17) = False Then
            antal_inverstyper_utgangsram(aktivtutgangssystem, 17) = True
            Button21.BackColor = Color.Gold

        Else
            antal_inverstyper_utgangsram(aktivtutgangssystem, 17) = False
            Button21.BackColor = Color.White
        End If

        Form2.Stopparedutgang()
        check_sekvenstyp()

    End Sub

    ''' <summary>
    ''' Toggles count 18 (index 18). The frame test is repeated in every count handler, so changing
    ''' what counts as a frame means changing all 51 copies.
    ''' </summary>
    Private Sub Button22_Click(sender As Object, e As EventArgs) Handles Button22.Click

        Dim utgsys As Byte


        For i As Byte = 1 To spelobjekt
            If utgangssystem(aktivtutgangssystem, i, 1) Or utgangssystem(aktivtutgangssystem, i, 2) Or utgangssystem(aktivtutgangssystem, i, 3) Then
                utgsys = 1
            End If
        Next


        If utgsys = 0 Then
            MsgBox("Det finns ingen utgångsram", vbExclamation, "Avsaknad av utgångsram")
            Exit Sub
        End If


        If antal_inverstyper_utgangsram(aktivtutgangssystem, 18) = False Then
            antal_inverstyper_utgangsram(aktivtutgangssystem, 18) = True
            Button22.BackColor = Color.Gold

        Else
            antal_inverstyper_utgangsram(aktivtutgangssystem, 18) = False
            Button22.BackColor = Color.White
        End If
        Form2.Stopparedutgang()
        check_sekvenstyp()
    End Sub

    ''' <summary>
    ''' Toggles count 19 (index 19). check_sekvenstyp, run at the end, also rewrites the count of
    ''' sequence types from the list, although this handler does not change the list.
    ''' </summary>
    Private Sub Button23_Click(sender As Object, e As EventArgs) Handles Button23.Click
        Dim utgsys As Byte


        For i As Byte = 1 To spelobjekt
            If utgangssystem(aktivtutgangssystem, i, 1) Or utgangssystem(aktivtutgangssystem, i, 2) Or utgangssystem(aktivtutgangssystem, i, 3) Then
                utgsys = 1
            End If
        Next


        If utgsys = 0 Then
            MsgBox("Det finns ingen utgångsram", vbExclamation, "Avsaknad av utgångsram")
            Exit Sub
        End If


        If antal_inverstyper_utgangsram(aktivtutgangssystem, 19) = False Then
            antal_inverstyper_utgangsram(aktivtutgangssystem, 19) = True
            Button23.BackColor = Color.Gold

        Else
            antal_inverstyper_utgangsram(aktivtutgangssystem, 19) = False
            Button23.BackColor = Color.White
        End If

        Form2.Stopparedutgang()
        check_sekvenstyp()

    End Sub

    ''' <summary>
    ''' Toggles count 20 (index 20), the last button of the second row (counts 11 to 20 on Button15
    ''' to Button24).
    ''' </summary>
    Private Sub Button24_Click(sender As Object, e As EventArgs) Handles Button24.Click


        Dim utgsys As Byte


        For i As Byte = 1 To spelobjekt
            If utgangssystem(aktivtutgangssystem, i, 1) Or utgangssystem(aktivtutgangssystem, i, 2) Or utgangssystem(aktivtutgangssystem, i, 3) Then
                utgsys = 1
            End If
        Next


        If utgsys = 0 Then
            MsgBox("Det finns ingen utgångsram", vbExclamation, "Avsaknad av utgångsram")
            Exit Sub
        End If


        If antal_inverstyper_utgangsram(aktivtutgangssystem, 20) = False Then
            antal_inverstyper_utgangsram(aktivtutgangssystem, 20) = True
            Button24.BackColor = Color.Gold

        Else
            antal_inverstyper_utgangsram(aktivtutgangssystem, 20) = False
            Button24.BackColor = Color.White
        End If

        Form2.Stopparedutgang()
        check_sekvenstyp()
    End Sub

    ''' <summary>
    ''' Toggles count 21 (index 21). Turning a flag on never changes the filter mode; it only lets
    ''' check_filter_ok enable the selector.
    ''' </summary>
    Private Sub Button25_Click(sender As Object, e As EventArgs) Handles Button25.Click
        Dim utgsys As Byte


        For i As Byte = 1 To spelobjekt
            If utgangssystem(aktivtutgangssystem, i, 1) Or utgangssystem(aktivtutgangssystem, i, 2) Or utgangssystem(aktivtutgangssystem, i, 3) Then
                utgsys = 1
            End If
        Next


        If utgsys = 0 Then
            MsgBox("Det finns ingen utgångsram", vbExclamation, "Avsaknad av utgångsram")
            Exit Sub
        End If


        If antal_inverstyper_utgangsram(aktivtutgangssystem, 21) = False Then
            antal_inverstyper_utgangsram(aktivtutgangssystem, 21) = True
            Button25.BackColor = Color.Gold

        Else
            antal_inverstyper_utgangsram(aktivtutgangssystem, 21) = False
            Button25.BackColor = Color.White
        End If

        Form2.Stopparedutgang()
        check_sekvenstyp()

    End Sub

    ''' <summary>
    ''' Toggles count 22 (index 22). Only the row of aktivtutgangssystem is touched; other systems'
    ''' flags are neither read nor changed.
    ''' </summary>
    Private Sub Button26_Click(sender As Object, e As EventArgs) Handles Button26.Click
        Dim utgsys As Byte


        For i As Byte = 1 To spelobjekt
            If utgangssystem(aktivtutgangssystem, i, 1) Or utgangssystem(aktivtutgangssystem, i, 2) Or utgangssystem(aktivtutgangssystem, i, 3) Then
                utgsys = 1
            End If
        Next


        If utgsys = 0 Then
            MsgBox("Det finns ingen utgångsram", vbExclamation, "Avsaknad av utgångsram")
            Exit Sub
        End If


        If antal_inverstyper_utgangsram(aktivtutgangssystem, 22) = False Then
            antal_inverstyper_utgangsram(aktivtutgangssystem, 22) = True
            Button26.BackColor = Color.Gold

        Else
            antal_inverstyper_utgangsram(aktivtutgangssystem, 22) = False
            Button26.BackColor = Color.White
        End If

        Form2.Stopparedutgang()
        check_sekvenstyp()
    End Sub

    ''' <summary>
    ''' Toggles count 23 (index 23). The message box is modal, so the handler waits there and then
    ''' exits without toggling.
    ''' </summary>
    Private Sub Button27_Click(sender As Object, e As EventArgs) Handles Button27.Click
        Dim utgsys As Byte


        For i As Byte = 1 To spelobjekt
            If utgangssystem(aktivtutgangssystem, i, 1) Or utgangssystem(aktivtutgangssystem, i, 2) Or utgangssystem(aktivtutgangssystem, i, 3) Then
                utgsys = 1
            End If
        Next


        If utgsys = 0 Then
            MsgBox("Det finns ingen utgångsram", vbExclamation, "Avsaknad av utgångsram")
            Exit Sub
        End If


        If antal_inverstyper_utgangsram(aktivtutgangssystem, 23) = False Then
            antal_inverstyper_utgangsram(aktivtutgangssystem, 23) = True
            Button27.BackColor = Color.Gold

        Else
            antal_inverstyper_utgangsram(aktivtutgangssystem, 23) = False
            Button27.BackColor = Color.White
        End If

        Form2.Stopparedutgang()
        check_sekvenstyp()

    End Sub

    ''' <summary>
    ''' Toggles count 24 (index 24). Worked example: with index 24 set and mode Inaktiv,
    ''' check_knappar_farg paints Form18.Button15 WhiteSmoke because slot 14 is 0, while the
    ''' selector becomes enabled.
    ''' </summary>
    Private Sub Button28_Click(sender As Object, e As EventArgs) Handles Button28.Click
        Dim utgsys As Byte


        For i As Byte = 1 To spelobjekt
            If utgangssystem(aktivtutgangssystem, i, 1) Or utgangssystem(aktivtutgangssystem, i, 2) Or utgangssystem(aktivtutgangssystem, i, 3) Then
                utgsys = 1
            End If
        Next


        If utgsys = 0 Then
            MsgBox("Det finns ingen utgångsram", vbExclamation, "Avsaknad av utgångsram")
            Exit Sub
        End If


        If antal_inverstyper_utgangsram(aktivtutgangssystem, 24) = False Then
            antal_inverstyper_utgangsram(aktivtutgangssystem, 24) = True
            Button28.BackColor = Color.Gold

        Else
            antal_inverstyper_utgangsram(aktivtutgangssystem, 24) = False
            Button28.BackColor = Color.White

        End If

        Form2.Stopparedutgang()
        check_sekvenstyp()

    End Sub


    ''' <summary>
    ''' Toggles count 25 (index 25). Each toggle also zeroes antal_tvingat(14) through
    ''' check_sekvenstyp.
    ''' </summary>
    Private Sub Button29_Click(sender As Object, e As EventArgs) Handles Button29.Click
        Dim utgsys As Byte


        For i As Byte = 1 To spelobjekt
            If utgangssystem(aktivtutgangssystem, i, 1) Or utgangssystem(aktivtutgangssystem, i, 2) Or utgangssystem(aktivtutgangssystem, i, 3) Then
                utgsys = 1
            End If
        Next


        If utgsys = 0 Then
            MsgBox("Det finns ingen utgångsram", vbExclamation, "Avsaknad av utgångsram")
            Exit Sub
        End If


        If antal_inverstyper_utgangsram(aktivtutgangssystem, 25) = False Then
            antal_inverstyper_utgangsram(aktivtutgangssystem, 25) = True
            Button29.BackColor = Color.Gold

        Else
            antal_inverstyper_utgangsram(aktivtutgangssystem, 25) = False
            Button29.BackColor = Color.White
        End If

        Form2.Stopparedutgang()
        check_sekvenstyp()


    End Sub

    ''' <summary>
    ''' Toggles count 26 (index 26). Gold marks an accepted count and White a rejected one; White is
    ''' also the designer's starting colour for all 51 count buttons.
    ''' </summary>
    Private Sub Button30_Click(sender As Object, e As EventArgs) Handles Button30.Click
        Dim utgsys As Byte


        For i As Byte = 1 To spelobjekt
            If utgangssystem(aktivtutgangssystem, i, 1) Or utgangssystem(aktivtutgangssystem, i, 2) Or utgangssystem(aktivtutgangssystem, i, 3) Then
                utgsys = 1
            End If
        Next


        If utgsys = 0 Then
            MsgBox("Det finns ingen utgångsram", vbExclamation, "Avsaknad av utgångsram")
            Exit Sub
        End If


        If antal_inverstyper_utgangsram(aktivtutgangssystem, 26) = False Then
            antal_inverstyper_utgangsram(aktivtutgangssystem, 26) = True
            Button30.BackColor = Color.Gold

        Else
            antal_inverstyper_utgangsram(aktivtutgangssystem, 26) = False
            Button30.BackColor = Color.White
        End If

        Form2.Stopparedutgang()
        check_sekvenstyp()


    End Sub
    ''' <summary>
    ''' Toggles count 27 (index 27). The frame must be set up in utgangssystem for the active system
    ''' before any count can be toggled here.
    ''' </summary>
    Private Sub Button31_Click(sender As Object, e As EventArgs) Handles Button31.Click


        Dim utgsys As Byte


        For i As Byte = 1 To spelobjekt
            If utgangssystem(aktivtutgangssystem, i, 1) Or utgangssystem(aktivtutgangssystem, i, 2) Or utgangssystem(aktivtutgangssystem, i, 3) Then
                utgsys = 1
            End If
        Next


        If utgsys = 0 Then
            MsgBox("Det finns ingen utgångsram", vbExclamation, "Avsaknad av utgångsram")
            Exit Sub
        End If


        If antal_inverstyper_utgangsram(aktivtutgangssystem, 27) = False Then
            antal_inverstyper_utgangsram(aktivtutgangssystem, 27) = True
            Button31.BackColor = Color.Gold

        Else
            antal_inverstyper_utgangsram(aktivtutgangssystem, 27) = False
            Button31.BackColor = Color.White
        End If

        Form2.Stopparedutgang()
        check_sekvenstyp()

    End Sub

    ''' <summary>
    ''' Toggles count 28 (index 28). After the refresh, filter slot 14 is either unchanged or 0; a
    ''' toggle never sets it to 1 or 2.
    ''' </summary>
    Private Sub Button32_Click(sender As Object, e As EventArgs) Handles Button32.Click
        Dim utgsys As Byte


        For i As Byte = 1 To spelobjekt
            If utgangssystem(aktivtutgangssystem, i, 1) Or utgangssystem(aktivtutgangssystem, i, 2) Or utgangssystem(aktivtutgangssystem, i, 3) Then
                utgsys = 1
            End If
        Next


        If utgsys = 0 Then
            MsgBox("Det finns ingen utgångsram", vbExclamation, "Avsaknad av utgångsram")
            Exit Sub
        End If


        If antal_inverstyper_utgangsram(aktivtutgangssystem, 28) = False Then
            antal_inverstyper_utgangsram(aktivtutgangssystem, 28) = True
            Button32.BackColor = Color.Gold

        Else
            antal_inverstyper_utgangsram(aktivtutgangssystem, 28) = False
            Button32.BackColor = Color.White
        End If

        Form2.Stopparedutgang()
        check_sekvenstyp()

    End Sub

    ''' <summary>
    ''' Toggles count 29 (index 29). Within this form, the count flags are switched only by these
    ''' handlers, the two picture-box handlers and check_inverstyper.
    ''' </summary>
    Private Sub Button33_Click(sender As Object, e As EventArgs) Handles Button33.Click
        Dim utgsys As Byte


        For i As Byte = 1 To spelobjekt
            If utgangssystem(aktivtutgangssystem, i, 1) Or utgangssystem(aktivtutgangssystem, i, 2) Or utgangssystem(aktivtutgangssystem, i, 3) Then
                utgsys = 1
            End If
        Next


        If utgsys = 0 Then
            MsgBox("Det finns ingen utgångsram", vbExclamation, "Avsaknad av utgångsram")
            Exit Sub
        End If


        If antal_inverstyper_utgangsram(aktivtutgangssystem, 29) = False Then
            antal_inverstyper_utgangsram(aktivtutgangssystem, 29) = True
            Button33.BackColor = Color.Gold

        Else
            antal_inverstyper_utgangsram(aktivtutgangssystem, 29) = False
            Button33.BackColor = Color.White
        End If

        Form2.Stopparedutgang()
        check_sekvenstyp()

    End Sub

    ''' <summary>
    ''' Toggles count 30 (index 30), the last button of the third row (counts 21 to 30 on Button25
    ''' to Button34).
    ''' </summary>
    Private Sub Button34_Click(sender As Object, e As EventArgs) Handles Button34.Click
        Dim utgsys As Byte


        For i As Byte = 1 To spelobjekt
            If utgangssystem(aktivtutgangssystem, i, 1) Or utgangssystem(aktivtutgangssystem, i, 2) Or utgangssystem(aktivtutgangssystem, i, 3) Then
                utgsys = 1
            End If
        Next


        If utgsys = 0 Then
            MsgBox("Det finns ingen utgångsram", vbExclamation, "Avsaknad av utgångsram")
            Exit Sub
        End If


        If antal_inverstyper_utgangsram(aktivtutgangssystem, 30) = False Then
            antal_inverstyper_utgangsram(aktivtutgangssystem, 30) = True
            Button34.BackColor = Color.Gold

        Else
            antal_inverstyper_utgangsram(aktivtutgangssystem, 30) = False
            Button34.BackColor = Color.White
        End If

        check_sekvenstyp()

    End Sub


    ''' <summary>
    ''' Toggles count 31 (index 31). The frame test does not look at the sequence-type list, so
    ''' counts can be toggled while the list is empty.
    ''' </summary>
    Private Sub Button35_Click(sender As Object, e As EventArgs) Handles Button35.Click
        Dim utgsys As Byte


        For i As Byte = 1 To spelobjekt
            If utgangssystem(aktivtutgangssystem, i, 1) Or utgangssystem(aktivtutgangssystem, i, 2) Or utgangssystem(aktivtutgangssystem, i, 3) Then
                utgsys = 1
            End If
        Next


        If utgsys = 0 Then
            MsgBox("Det finns ingen utgångsram", vbExclamation, "Avsaknad av utgångsram")
            Exit Sub
        End If


        If antal_inverstyper_utgangsram(aktivtutgangssystem, 31) = False Then
            antal_inverstyper_utgangsram(aktivtutgangssystem, 31) = True
            Button35.BackColor = Color.Gold

        Else
            antal_inverstyper_utgangsram(aktivtutgangssystem, 31) = False
            Button35.BackColor = Color.White
        End If

        Form2.Stopparedutgang()
        check_sekvenstyp()

    End Sub

    ''' <summary>
    ''' Toggles count 32 (index 32). The handler ends through check_sekvenstyp, which runs
    ''' check_filter_ok and so re-reads all 51 flags after this one change.
    ''' </summary>
    Private Sub Button36_Click(sender As Object, e As EventArgs) Handles Button36.Click
        Dim utgsys As Byte


        For i As Byte = 1 To spelobjekt
            If utgangssystem(aktivtutgangssystem, i, 1) Or utgangssystem(aktivtutgangssystem, i, 2) Or utgangssystem(aktivtutgangssystem, i, 3) Then
                utgsys = 1
            End If
        Next


        If utgsys = 0 Then
            MsgBox("Det finns ingen utgångsram", vbExclamation, "Avsaknad av utgångsram")
            Exit Sub
        End If


        If antal_inverstyper_utgangsram(aktivtutgangssystem, 32) = False Then
            antal_inverstyper_utgangsram(aktivtutgangssystem, 32) = True
            Button36.BackColor = Color.Gold

        Else
            antal_inverstyper_utgangsram(aktivtutgangssystem, 32) = False
            Button36.BackColor = Color.White
        End If

        Form2.Stopparedutgang()
        check_sekvenstyp()

    End Sub


    ''' <summary>
    ''' Toggles count 33 (index 33). Example: with counts 0 to 32 all off and this one switched on,
    ''' check_filter_ok sets filterok to 1 from index 33 alone.
    ''' </summary>
    Private Sub Button37_Click(sender As Object, e As EventArgs) Handles Button37.Click
        Dim utgsys As Byte


        For i As Byte = 1 To spelobjekt
            If utgangssystem(aktivtutgangssystem, i, 1) Or utgangssystem(aktivtutgangssystem, i, 2) Or utgangssystem(aktivtutgangssystem, i, 3) Then
                utgsys = 1
            End If
        Next


        If utgsys = 0 Then
            MsgBox("Det finns ingen utgångsram", vbExclamation, "Avsaknad av utgångsram")
            Exit Sub
        End If


        If antal_inverstyper_utgangsram(aktivtutgangssystem, 33) = False Then
            antal_inverstyper_utgangsram(aktivtutgangssystem, 33) = True
            Button37.BackColor = Color.Gold

        Else
            antal_inverstyper_utgangsram(aktivtutgangssystem, 33) = False
            Button37.BackColor = Color.White
        End If

        Form2.Stopparedutgang()
        check_sekvenstyp()

    End Sub

    ''' <summary>
    ''' Toggles count 34 (index 34). The guard is evaluated afresh on every click, so a frame
    ''' cleared elsewhere blocks further toggles while flags already set stay set.
    ''' </summary>
    Private Sub Button38_Click(sender As Object, e As EventArgs) Handles Button38.Click
        Dim utgsys As Byte


        For i As Byte = 1 To spelobjekt
            If utgangssystem(aktivtutgangssystem, i, 1) Or utgangssystem(aktivtutgangssystem, i, 2) Or utgangssystem(aktivtutgangssystem, i, 3) Then
                utgsys = 1
            End If
        Next


        If utgsys = 0 Then
            MsgBox("Det finns ingen utgångsram", vbExclamation, "Avsaknad av utgångsram")
            Exit Sub
        End If


        If antal_inverstyper_utgangsram(aktivtutgangssystem, 34) = False Then
            antal_inverstyper_utgangsram(aktivtutgangssystem, 34) = True
            Button38.BackColor = Color.Gold

        Else
            antal_inverstyper_utgangsram(aktivtutgangssystem, 34) = False
            Button38.BackColor = Color.White
        End If

        Form2.Stopparedutgang()
        check_sekvenstyp()

    End Sub

    ''' <summary>
    ''' Toggles count 35 (index 35). Each branch changes the stored flag and the Gold or White
    ''' colour together, keeping them in step for this button.
    ''' </summary>
    Private Sub Button39_Click(sender As Object, e As EventArgs) Handles Button39.Click
        Dim utgsys As Byte


        For i As Byte = 1 To spelobjekt
            If utgangssystem(aktivtutgangssystem, i, 1) Or utgangssystem(aktivtutgangssystem, i, 2) Or utgangssystem(aktivtutgangssystem, i, 3) Then
                utgsys = 1
            End If
        Next


        If utgsys = 0 Then
            MsgBox("Det finns ingen utgångsram", vbExclamation, "Avsaknad av utgångsram")
            Exit Sub
        End If


        If antal_inverstyper_utgangsram(aktivtutgangssystem, 35) = False Then
            antal_inverstyper_utgangsram(aktivtutgangssystem, 35) = True
            Button39.BackColor = Color.Gold

        Else
            antal_inverstyper_utgangsram(aktivtutgangssystem, 35) = False
            Button39.BackColor = Color.White
        End If

        Form2.Stopparedutgang()
        check_sekvenstyp()

    End Sub

    ''' <summary>
    ''' Toggles count 36 (index 36). The handler works the same whether DomainUpDown1 is enabled or
    ''' not; the refresh decides that afterwards.
    ''' </summary>
    Private Sub Button40_Click(sender As Object, e As EventArgs) Handles Button40.Click
        Dim utgsys As Byte


        For i As Byte = 1 To spelobjekt
            If utgangssystem(aktivtutgangssystem, i, 1) Or utgangssystem(aktivtutgangssystem, i, 2) Or utgangssystem(aktivtutgangssystem, i, 3) Then
                utgsys = 1
            End If
        Next


        If utgsys = 0 Then
            MsgBox("Det finns ingen utgångsram", vbExclamation, "Avsaknad av utgångsram")
            Exit Sub
        End If


        If antal_inverstyper_utgangsram(aktivtutgangssystem, 36) = False Then
            antal_inverstyper_utgangsram(aktivtutgangssystem, 36) = True
            Button40.BackColor = Color.Gold

        Else
            antal_inverstyper_utgangsram(aktivtutgangssystem, 36) = False
            Button40.BackColor = Color.White
        End If

        Form2.Stopparedutgang()
        check_sekvenstyp()


    End Sub

    ''' <summary>
    ''' Toggles count 37 (index 37). The frame test reads columns 1 to 3 only; other columns of
    ''' utgangssystem are not considered.
    ''' </summary>
    Private Sub Button41_Click(sender As Object, e As EventArgs) Handles Button41.Click
        Dim utgsys As Byte


        For i As Byte = 1 To spelobjekt
            If utgangssystem(aktivtutgangssystem, i, 1) Or utgangssystem(aktivtutgangssystem, i, 2) Or utgangssystem(aktivtutgangssystem, i, 3) Then
                utgsys = 1
            End If
        Next


        If utgsys = 0 Then
            MsgBox("Det finns ingen utgångsram", vbExclamation, "Avsaknad av utgångsram")
            Exit Sub
        End If


        If antal_inverstyper_utgangsram(aktivtutgangssystem, 37) = False Then
            antal_inverstyper_utgangsram(aktivtutgangssystem, 37) = True
            Button41.BackColor = Color.Gold

        Else
            antal_inverstyper_utgangsram(aktivtutgangssystem, 37) = False
            Button41.BackColor = Color.White
        End If

        Form2.Stopparedutgang()
        check_sekvenstyp()

    End Sub

    ''' <summary>
    ''' Toggles count 38 (index 38). Switching it on while Grupp is chosen leaves NumericUpDown1
    ''' visible and keeps its group value.
    ''' </summary>
    Private Sub Button42_Click(sender As Object, e As EventArgs) Handles Button42.Click
        Dim utgsys As Byte


        For i As Byte = 1 To spelobjekt
            If utgangssystem(aktivtutgangssystem, i, 1) Or utgangssystem(aktivtutgangssystem, i, 2) Or utgangssystem(aktivtutgangssystem, i, 3) Then
                utgsys = 1
            End If
        Next


        If utgsys = 0 Then
            MsgBox("Det finns ingen utgångsram", vbExclamation, "Avsaknad av utgångsram")
            Exit Sub
        End If


        If antal_inverstyper_utgangsram(aktivtutgangssystem, 38) = False Then
            antal_inverstyper_utgangsram(aktivtutgangssystem, 38) = True
            Button42.BackColor = Color.Gold

        Else
            antal_inverstyper_utgangsram(aktivtutgangssystem, 38) = False
            Button42.BackColor = Color.White
        End If

        Form2.Stopparedutgang()
        check_sekvenstyp()

    End Sub

    ''' <summary>
    ''' Toggles count 39 (index 39). Button43 is on the fourth row, which holds counts 31 to 40 on
    ''' Button35 to Button44.
    ''' </summary>
    Private Sub Button43_Click(sender As Object, e As EventArgs) Handles Button43.Click
        Dim utgsys As Byte


        For i As Byte = 1 To spelobjekt
            If utgangssystem(aktivtutgangssystem, i, 1) Or utgangssystem(aktivtutgangssystem, i, 2) Or utgangssystem(aktivtutgangssystem, i, 3) Then
                utgsys = 1
            End If
        Next


        If utgsys = 0 Then
            MsgBox("Det finns ingen utgångsram", vbExclamation, "Avsaknad av utgångsram")
            Exit Sub
        End If


        If antal_inverstyper_utgangsram(aktivtutgangssystem, 39) = False Then
            antal_inverstyper_utgangsram(aktivtutgangssystem, 39) = True
            Button43.BackColor = Color.Gold

        Else
            antal_inverstyper_utgangsram(aktivtutgangssystem, 39) = False
            Button43.BackColor = Color.White
        End If

        Form2.Stopparedutgang()
        check_sekvenstyp()

    End Sub

    ''' <summary>
    ''' Toggles count 40 (index 40), the last button of the fourth row.
    ''' </summary>
    Private Sub Button44_Click(sender As Object, e As EventArgs) Handles Button44.Click
        Dim utgsys As Byte


        For i As Byte = 1 To spelobjekt
            If utgangssystem(aktivtutgangssystem, i, 1) Or utgangssystem(aktivtutgangssystem, i, 2) Or utgangssystem(aktivtutgangssystem, i, 3) Then
                utgsys = 1
            End If
        Next


        If utgsys = 0 Then
            MsgBox("Det finns ingen utgångsram", vbExclamation, "Avsaknad av utgångsram")
            Exit Sub
        End If


        If antal_inverstyper_utgangsram(aktivtutgangssystem, 40) = False Then
            antal_inverstyper_utgangsram(aktivtutgangssystem, 40) = True
            Button44.BackColor = Color.Gold

        Else
            antal_inverstyper_utgangsram(aktivtutgangssystem, 40) = False
            Button44.BackColor = Color.White
        End If

        Form2.Stopparedutgang()
        check_sekvenstyp()

    End Sub

    ''' <summary>
    ''' Toggles count 41 (index 41), the first button of the bottom row, which holds counts 41 to 50
    ''' on Button45 to Button54.
    ''' </summary>
    Private Sub Button45_Click(sender As Object, e As EventArgs) Handles Button45.Click
        Dim utgsys As Byte


        For i As Byte = 1 To spelobjekt
            If utgangssystem(aktivtutgangssystem, i, 1) Or utgangssystem(aktivtutgangssystem, i, 2) Or utgangssystem(aktivtutgangssystem, i, 3) Then
                utgsys = 1
            End If
        Next


        If utgsys = 0 Then
            MsgBox("Det finns ingen utgångsram", vbExclamation, "Avsaknad av utgångsram")
            Exit Sub
        End If


        If antal_inverstyper_utgangsram(aktivtutgangssystem, 41) = False Then
            antal_inverstyper_utgangsram(aktivtutgangssystem, 41) = True
            Button45.BackColor = Color.Gold

        Else
            antal_inverstyper_utgangsram(aktivtutgangssystem, 41) = False
            Button45.BackColor = Color.White
        End If

        Form2.Stopparedutgang()
        check_sekvenstyp()

    End Sub

    ''' <summary>
    ''' Toggles count 42 (index 42). The toggle reads and writes the same element, so repeated
    ''' clicks simply alternate it.
    ''' </summary>
    Private Sub Button46_Click(sender As Object, e As EventArgs) Handles Button46.Click
        Dim utgsys As Byte


        For i As Byte = 1 To spelobjekt
            If utgangssystem(aktivtutgangssystem, i, 1) Or utgangssystem(aktivtutgangssystem, i, 2) Or utgangssystem(aktivtutgangssystem, i, 3) Then
                utgsys = 1
            End If
        Next


        If utgsys = 0 Then
            MsgBox("Det finns ingen utgångsram", vbExclamation, "Avsaknad av utgångsram")
            Exit Sub
        End If


        If antal_inverstyper_utgangsram(aktivtutgangssystem, 42) = False Then
            antal_inverstyper_utgangsram(aktivtutgangssystem, 42) = True
            Button46.BackColor = Color.Gold

        Else
            antal_inverstyper_utgangsram(aktivtutgangssystem, 42) = False
            Button46.BackColor = Color.White
        End If

        Form2.Stopparedutgang()
        check_sekvenstyp()

    End Sub

    ''' <summary>
    ''' Toggles count 43 (index 43). The refresh runs after the toggle, so check_filter_ok sees the
    ''' new value of index 43.
    ''' </summary>
    Private Sub Button47_Click(sender As Object, e As EventArgs) Handles Button47.Click
        Dim utgsys As Byte


        For i As Byte = 1 To spelobjekt
            If utgangssystem(aktivtutgangssystem, i, 1) Or utgangssystem(aktivtutgangssystem, i, 2) Or utgangssystem(aktivtutgangssystem, i, 3) Then
                utgsys = 1
            End If
        Next


        If utgsys = 0 Then
            MsgBox("Det finns ingen utgångsram", vbExclamation, "Avsaknad av utgångsram")
            Exit Sub
        End If


        If antal_inverstyper_utgangsram(aktivtutgangssystem, 43) = False Then
            antal_inverstyper_utgangsram(aktivtutgangssystem, 43) = True
            Button47.BackColor = Color.Gold

        Else
            antal_inverstyper_utgangsram(aktivtutgangssystem, 43) = False
            Button47.BackColor = Color.White
        End If

        Form2.Stopparedutgang()
        check_sekvenstyp()

    End Sub

    ''' <summary>
    ''' Toggles count 44 (index 44). The handler does not check the list count or the text box; only
    ''' the frame test can refuse the click.
    ''' </summary>
    Private Sub Button48_Click(sender As Object, e As EventArgs) Handles Button48.Click
        Dim utgsys As Byte


        For i As Byte = 1 To spelobjekt
            If utgangssystem(aktivtutgangssystem, i, 1) Or utgangssystem(aktivtutgangssystem, i, 2) Or utgangssystem(aktivtutgangssystem, i, 3) Then
                utgsys = 1
            End If
        Next


        If utgsys = 0 Then
            MsgBox("Det finns ingen utgångsram", vbExclamation, "Avsaknad av utgångsram")
            Exit Sub
        End If


        If antal_inverstyper_utgangsram(aktivtutgangssystem, 44) = False Then
            antal_inverstyper_utgangsram(aktivtutgangssystem, 44) = True
            Button48.BackColor = Color.Gold

        Else
            antal_inverstyper_utgangsram(aktivtutgangssystem, 44) = False
            Button48.BackColor = Color.White
        End If

        Form2.Stopparedutgang()
        check_sekvenstyp()

    End Sub

    ''' <summary>
    ''' Toggles count 45 (index 45). Worked example: with flags 45 and 50 on and mode Aktiv,
    ''' switching 45 off keeps mode 1 because flag 50 is still set.
    ''' </summary>
    Private Sub Button49_Click(sender As Object, e As EventArgs) Handles Button49.Click
        Dim utgsys As Byte


        For i As Byte = 1 To spelobjekt
            If utgangssystem(aktivtutgangssystem, i, 1) Or utgangssystem(aktivtutgangssystem, i, 2) Or utgangssystem(aktivtutgangssystem, i, 3) Then
                utgsys = 1
            End If
        Next


        If utgsys = 0 Then
            MsgBox("Det finns ingen utgångsram", vbExclamation, "Avsaknad av utgångsram")
            Exit Sub
        End If


        If antal_inverstyper_utgangsram(aktivtutgangssystem, 45) = False Then
            antal_inverstyper_utgangsram(aktivtutgangssystem, 45) = True
            Button49.BackColor = Color.Gold

        Else
            antal_inverstyper_utgangsram(aktivtutgangssystem, 45) = False
            Button49.BackColor = Color.White
        End If

        Form2.Stopparedutgang()
        check_sekvenstyp()

    End Sub

    ''' <summary>
    ''' Toggles count 46 (index 46). PictureBox2_Click and check_inverstyper clear this index
    ''' together with all the others.
    ''' </summary>
    Private Sub Button50_Click(sender As Object, e As EventArgs) Handles Button50.Click
        Dim utgsys As Byte


        For i As Byte = 1 To spelobjekt
            If utgangssystem(aktivtutgangssystem, i, 1) Or utgangssystem(aktivtutgangssystem, i, 2) Or utgangssystem(aktivtutgangssystem, i, 3) Then
                utgsys = 1
            End If
        Next


        If utgsys = 0 Then
            MsgBox("Det finns ingen utgångsram", vbExclamation, "Avsaknad av utgångsram")
            Exit Sub
        End If


        If antal_inverstyper_utgangsram(aktivtutgangssystem, 46) = False Then
            antal_inverstyper_utgangsram(aktivtutgangssystem, 46) = True
            Button50.BackColor = Color.Gold

        Else
            antal_inverstyper_utgangsram(aktivtutgangssystem, 46) = False
            Button50.BackColor = Color.White
        End If

        Form2.Stopparedutgang()
        check_sekvenstyp()

    End Sub

    ''' <summary>
    ''' Toggles count 47 (index 47). Within this form, the colour written here is changed again only
    ''' by another click or by a picture-box reset that paints every count button White.
    ''' </summary>
    Private Sub Button51_Click(sender As Object, e As EventArgs) Handles Button51.Click

        Dim utgsys As Byte


        For i As Byte = 1 To spelobjekt
            If utgangssystem(aktivtutgangssystem, i, 1) Or utgangssystem(aktivtutgangssystem, i, 2) Or utgangssystem(aktivtutgangssystem, i, 3) Then
                utgsys = 1
            End If
        Next


        If utgsys = 0 Then
            MsgBox("Det finns ingen utgångsram", vbExclamation, "Avsaknad av utgångsram")
            Exit Sub
        End If


        If antal_inverstyper_utgangsram(aktivtutgangssystem, 47) = False Then
            antal_inverstyper_utgangsram(aktivtutgangssystem, 47) = True
            Button51.BackColor = Color.Gold

        Else
            antal_inverstyper_utgangsram(aktivtutgangssystem, 47) = False
            Button51.BackColor = Color.White
        End If

        Form2.Stopparedutgang()
        check_sekvenstyp()

    End Sub

    ''' <summary>
    ''' Toggles count 48 (index 48). The change takes effect for the active system at once; there is
    ''' no separate apply step on this form.
    ''' </summary>
    Private Sub Button52_Click(sender As Object, e As EventArgs) Handles Button52.Click

        Dim utgsys As Byte


        For i As Byte = 1 To spelobjekt
            If utgangssystem(aktivtutgangssystem, i, 1) Or utgangssystem(aktivtutgangssystem, i, 2) Or utgangssystem(aktivtutgangssystem, i, 3) Then
                utgsys = 1
            End If
        Next


        If utgsys = 0 Then
            MsgBox("Det finns ingen utgångsram", vbExclamation, "Avsaknad av utgångsram")
            Exit Sub
        End If


        If antal_inverstyper_utgangsram(aktivtutgangssystem, 48) = False Then
            antal_inverstyper_utgangsram(aktivtutgangssystem, 48) = True
            Button52.BackColor = Color.Gold

        Else
            antal_inverstyper_utgangsram(aktivtutgangssystem, 48) = False
            Button52.BackColor = Color.White
        End If

        Form2.Stopparedutgang()
        check_sekvenstyp()

    End Sub

    ''' <summary>
    ''' Toggles count 49 (index 49). Together with Button54 this covers the top of the 0 to 50 range
    ''' that check_filter_ok scans.
    ''' </summary>
    Private Sub Button53_Click(sender As Object, e As EventArgs) Handles Button53.Click

        Dim utgsys As Byte


        For i As Byte = 1 To spelobjekt
            If utgangssystem(aktivtutgangssystem, i, 1) Or utgangssystem(aktivtutgangssystem, i, 2) Or utgangssystem(aktivtutgangssystem, i, 3) Then
                utgsys = 1
            End If
        Next


        If utgsys = 0 Then
            MsgBox("Det finns ingen utgångsram", vbExclamation, "Avsaknad av utgångsram")
            Exit Sub
        End If


        If antal_inverstyper_utgangsram(aktivtutgangssystem, 49) = False Then
            antal_inverstyper_utgangsram(aktivtutgangssystem, 49) = True
            Button53.BackColor = Color.Gold

        Else
            antal_inverstyper_utgangsram(aktivtutgangssystem, 49) = False
            Button53.BackColor = Color.White
        End If

        Form2.Stopparedutgang()
        check_sekvenstyp()

    End Sub

    ''' <summary>
    ''' Toggles count 50 (index 50), the highest index; check_filter_ok, PictureBox2_Click and
    ''' check_inverstyper all loop up to this same 50.
    ''' </summary>
    Private Sub Button54_Click(sender As Object, e As EventArgs) Handles Button54.Click
        Dim utgsys As Byte


        For i As Byte = 1 To spelobjekt
            If utgangssystem(aktivtutgangssystem, i, 1) Or utgangssystem(aktivtutgangssystem, i, 2) Or utgangssystem(aktivtutgangssystem, i, 3) Then
                utgsys = 1
            End If
        Next


        If utgsys = 0 Then
            MsgBox("Det finns ingen utgångsram", vbExclamation, "Avsaknad av utgångsram")
            Exit Sub
        End If


        If antal_inverstyper_utgangsram(aktivtutgangssystem, 50) = False Then
            antal_inverstyper_utgangsram(aktivtutgangssystem, 50) = True
            Button54.BackColor = Color.Gold

        Else
            antal_inverstyper_utgangsram(aktivtutgangssystem, 50) = False
            Button54.BackColor = Color.White
        End If

        Form2.Stopparedutgang()
        check_sekvenstyp()

    End Sub

    ''' <summary>
    ''' Clears every sequence type after a Yes/No confirmation. The list and the text box are
    ''' emptied, slots 1 to 50 of inverstyper_utgangsram for the active system are blanked, and the
    ''' count is set to 0. The count flags, the filter mode and the button colours stay as they are,
    ''' and check_sekvenstyp is not run.
    ''' </summary>
    Private Sub Button2_Click(sender As Object, e As EventArgs) Handles Button2.Click

        If MsgBox("Vill du radera alla sekvenstyper", vbQuestion + vbYesNo, "Radera allt") = vbYes Then
            ListBox1.Items.Clear()
            TextBox1.Text = ""
            TextBox1.Focus()
            Form2.Stopparedutgang()

            ' All 50 slots are cleared, not just the listed ones, so no text from earlier entries
            ' remains for the active system.
            For B As Integer = 1 To 50
                inverstyper_utgangsram(aktivtutgangssystem, B) = ""
                antal_inverstyp_utgangsram(aktivtutgangssystem) = 0
            Next
        End If

    End Sub

    ''' <summary>
    ''' Deletes the selected sequence type after confirmation and repacks the stored slots so that
    ''' slot n again matches list item n-1.
    ''' </summary>
    Private Sub Button3_Click(sender As Object, e As EventArgs) Handles Button3.Click

        ' With nothing selected, SelectedIndex is -1 and reading Items(-1) raises an error;
        ' control jumps to feltyp, which ends the handler without a message or a refresh.
        On Error GoTo feltyp

        Dim markerad As String = ListBox1.SelectedIndex
        If MsgBox("Vill du radera " & ListBox1.Items(ListBox1.SelectedIndex) & " ?", vbQuestion + vbYesNo, "Radera allt") = vbYes Then
            ListBox1.Items.RemoveAt(ListBox1.SelectedIndex)
            TextBox1.Text = ""
            TextBox1.Focus()
            ' Worked example: with A, B and C listed and B selected, removal makes the count 2,
            ' and the loop writes slot 1 = A and slot 2 = C.
            antal_inverstyp_utgangsram(aktivtutgangssystem) = ListBox1.Items.Count

            For i = 1 To antal_inverstyp_utgangsram(aktivtutgangssystem)
                inverstyper_utgangsram(aktivtutgangssystem, i) = ListBox1.Items(i - 1)
            Next
            Form2.Stopparedutgang()
        End If
        ' These refresh calls run whether the answer was Yes or No; check_knappar_farg runs twice
        ' in all, because check_sekvenstyp already calls it.
        check_sekvenstyp()
        TextBox1.Focus()
        TextBox1.SelectAll()
        check_knappar_farg()

        Exit Sub

feltyp:

    End Sub

    ''' <summary>
    ''' Turns the selected filter text into the numeric mode kept in utgangsfilter slot 14. Inaktiv
    ''' gives 0 on Tomato, Aktiv gives 1 on Lime, and Grupp gives 2 on Cyan and also shows
    ''' NumericUpDown1 for the group value.
    ''' TextChanged is joined too: when code sets the text, Mono raises only TextChanged and Windows
    ''' raises both, each storing the same mode.
    ''' </summary>
    Private Sub DomainUpDown1_SelectedItemChanged(sender As Object, e As EventArgs) Handles DomainUpDown1.SelectedItemChanged, DomainUpDown1.TextChanged
        ' Tomato is set first, so it stays the colour unless Aktiv or Grupp replaces it.
        DomainUpDown1.BackColor = Color.Tomato

        If DomainUpDown1.Text = "Inaktiv" Then
            DomainUpDown1.BackColor = Color.Tomato
            utgangsfilter(aktivtutgangssystem, 14) = 0
        End If

        If DomainUpDown1.Text = "Aktiv" Then
            utgangsfilter(aktivtutgangssystem, 14) = 1
            DomainUpDown1.BackColor = Color.Lime
        End If

        ' Only this branch shows NumericUpDown1. Choosing Inaktiv or Aktiv hides it again, but its
        ' value and utgangsfilter_grupp stay as they were.
        If DomainUpDown1.Text = "Grupp" Then
            NumericUpDown1.Visible = True
            utgangsfilter(aktivtutgangssystem, 14) = 2
            DomainUpDown1.BackColor = Color.Cyan
        Else
            NumericUpDown1.Visible = False
        End If

        ' check_filter_ok runs before check_knappar_farg. If no count flag is set, the mode is
        ' forced back to 0 first, and Form18.Button15 is then painted from the corrected value.
        check_filter_ok()
        check_knappar_farg()

    End Sub

    ''' <summary>
    ''' Stores the group value for filter slot 14 of the active system; the designer limits
    ''' NumericUpDown1 to the range 0 to 30.
    ''' </summary>
    Private Sub NumericUpDown1_ValueChanged(sender As Object, e As EventArgs) Handles NumericUpDown1.ValueChanged
        utgangsfilter_grupp(aktivtutgangssystem, 14) = NumericUpDown1.Value
    End Sub

    ''' <summary>
    ''' Records the Standard choice as True in antal_inverstyper_utgangsram_typning for the active
    ''' system. CheckedChanged also fires when the button is unchecked, so the write is guarded by
    ''' Checked and only the newly checked button writes.
    ''' </summary>
    Private Sub RadioButton6_CheckedChanged(sender As Object, e As EventArgs) Handles RadioButton6.CheckedChanged

        If RadioButton6.Checked Then
            antal_inverstyper_utgangsram_typning(aktivtutgangssystem) = True
        End If


    End Sub

    ''' <summary>
    ''' The Komprimerad counterpart: it stores False when this button becomes checked. The designer
    ''' starts RadioButton6 checked and hides both radio buttons.
    ''' </summary>
    Private Sub RadioButton5_CheckedChanged(sender As Object, e As EventArgs) Handles RadioButton5.CheckedChanged
        If RadioButton5.Checked Then
            antal_inverstyper_utgangsram_typning(aktivtutgangssystem) = False
        End If

    End Sub

    ''' <summary>
    ''' Filters typing in the entry box and makes Enter act like the OK button. Backspace (8) and
    ''' Enter (13) pass through, as do 1, 2, x, X and *; every other key has its KeyChar overwritten
    ''' so it is not inserted as typed.
    ''' </summary>
    Private Sub TextBox1_KeyPress(sender As Object, e As KeyPressEventArgs) Handles TextBox1.KeyPress

        If Asc(e.KeyChar) <> 8 Then
            If Asc(e.KeyChar) <> 13 Then

                If e.KeyChar <> "1" Then
                    If e.KeyChar <> "2" Then
                        If e.KeyChar <> "x" Then
                            If e.KeyChar <> "X" Then
                                If e.KeyChar <> "2" Then
                                    If e.KeyChar <> "*" Then
                                        e.KeyChar = ""
                                    End If
                                End If
                            End If
                        End If
                    End If
                End If

            End If
        End If

        ' Enter runs the same three guards as Button1_Click, in the same order: full list, empty
        ' box, already listed.
        If Asc(e.KeyChar) = 13 Then

            If ListBox1.Items.Count > 49 Then
                MsgBox("Progammet kan hantera max 50 olika sekvenstyper för varje utgångssystem", vbExclamation, "Maxvärde nådd")
                Exit Sub
            End If

            If Len(TextBox1.Text) = 0 Then
                TextBox1.Focus()
                TextBox1.SelectAll()
                Exit Sub
            End If

            For x = 1 To ListBox1.Items.Count
                If ListBox1.Items(x - 1) = UCase(TextBox1.Text) Then
                    TextBox1.Focus()
                    TextBox1.SelectAll()
                    Exit Sub
                End If
            Next

            ListBox1.Items.Add(UCase(TextBox1.Text))
            antal_inverstyp_utgangsram(aktivtutgangssystem) = ListBox1.Items.Count
            ' The list gets the uppercase form while the slot receives the text as typed, so 1x2
            ' is listed as 1X2 but stored as 1x2.
            inverstyper_utgangsram(aktivtutgangssystem, ListBox1.Items.Count) = TextBox1.Text

            check_sekvenstyp()
            TextBox1.Focus()
            TextBox1.SelectAll()

            ' Here Stopparedutgang is called after the list and the slots have changed, whereas
            ' Button1_Click calls it before.
            Form2.Stopparedutgang()

        End If


    End Sub
    Private Sub TextBox1_KeyUp(sender As Object, e As KeyEventArgs) Handles TextBox1.KeyUp



    End Sub

    Private Sub TextBox1_TextChanged(sender As Object, e As EventArgs) Handles TextBox1.TextChanged


    End Sub

    ''' <summary>
    ''' Does not add to the list. It sets the count to the current list length and writes the box
    ''' text into the slot with that number; with three items listed, for example, the text
    ''' overwrites slot 3.
    ''' </summary>
    Private Sub Button65_Click(sender As Object, e As EventArgs)

        If ListBox1.Items.Count > 49 Then
            MsgBox("Progammet kan hantera max 50 olika sekvenstyper för varje utgångssystem", vbExclamation, "Maxvärde nådd")
            Exit Sub
        End If

        antal_inverstyp_utgangsram(aktivtutgangssystem) = ListBox1.Items.Count
        inverstyper_utgangsram(aktivtutgangssystem, ListBox1.Items.Count) = TextBox1.Text
        check_sekvenstyp()
        TextBox1.Focus()
        TextBox1.SelectAll()

    End Sub


    ''' <summary>
    ''' Saves the active system's sequence types to a .sekv1 text file using VB file number 1. The
    ''' first line holds the list count, and each following line holds one stored slot of
    ''' inverstyper_utgangsram, slot 1 first. Example: with 1X and 22 listed, the file contains 2,
    ''' 1X and 22 on three lines.
    ''' </summary>
    Private Sub Button105_Click(sender As Object, e As EventArgs) Handles Button105.Click

        ' File number 1 is closed first in case an earlier save or load left it open, since
        ' FileOpen on a number already in use raises an error.
        FileClose(1) ' Close file

        'Opens Save and Searches dialog
        On Error GoTo kikkorad

        Dim exePath1 As String
        ' The Filter folder under exePath is passed to DirCreate before the dialog is given it as
        ' the starting folder.
        exePath1 = exePath & ("\Filter")
        DirCreate(exePath1)
        SaveFileDialog1.InitialDirectory = exePath & ("\Filter")
        On Error GoTo kikkorad
        SaveFileDialog1.Filter = "Sekvenser(*.sekv1)|*.sekv1" ' Filen som är tillgänglig alla inställningar är sparade under med  egen fil extension
        SaveFileDialog1.FileName = exePath & ("\Filter")
        SaveFileDialog1.FilterIndex = 2
        SaveFileDialog1.RestoreDirectory = True

        ' A cancelled dialog writes nothing, but check_sekvenstyp still runs afterwards.
        If Not SaveFileDialog1.ShowDialog() = DialogResult.Cancel Then
            FileOpen(1, SaveFileDialog1.FileName, OpenMode.Output) ' Open File

            ' This header is what Button106_Click reads back as the number of lines to load.
            PrintLine(1, ListBox1.Items.Count)

            Dim utgXX As Byte

            ' The lines come from the stored slots, not from the list text, so the file holds
            ' whatever slots 1 to Count contain.
            For utgXX = 1 To ListBox1.Items.Count

                PrintLine(1, inverstyper_utgangsram(aktivtutgangssystem, utgXX))

            Next
            FileClose(1)

        End If

        check_sekvenstyp()
        Exit Sub

' On any error during setup or writing, the handler shows OpenFileDialog1 and then closes file
' number 1, which frees the number.
kikkorad:
        If OpenFileDialog1.ShowDialog() = DialogResult.Cancel Then
            OpenFileDialog1.Dispose()
        End If
        FileClose(1) ' Close file

    End Sub
    ''' <summary>
    ''' Loads a .sekv1 file written by Button105_Click and merges it into the active system's
    ''' sequence types. The first line is read as a count, and that many lines follow. Existing list
    ''' items are kept; each file line not already found in one of the listed slots is stored and
    ''' appended to the list in uppercase.
    ''' </summary>
    Private Sub Button106_Click(sender As Object, e As EventArgs) Handles Button106.Click

        FileClose(1) ' Close file

        On Error GoTo kikkorad

        Dim exePath1 As String
        exePath1 = exePath & ("\Filter")
        DirCreate(exePath1)
        OpenFileDialog1.InitialDirectory = exePath & ("\Filter")
        OpenFileDialog1.Filter = "Sekvenser(*.sekv1)|*.sekv1" ' Filen som är tillgänglig alla inställningar är sparade under med  egen fil extension
        OpenFileDialog1.FilterIndex = 2

        ' Cancel leaves the list, the slots and the count untouched; only the file number is
        ' closed afterwards.
        If Not OpenFileDialog1.ShowDialog() = DialogResult.Cancel Then
            FileOpen(1, OpenFileDialog1.FileName, OpenMode.Input) ' Open File
            Dim utgYY As Byte
            Dim antalfiltertyper As Byte
            ' The header is converted to Byte. A non-numeric header, one outside 0 to 255, or a
            ' file that ends before the stated number of lines raises an error that jumps to
            ' kikkorad.
            antalfiltertyper = LineInput(1)
            antal_inverstyp_utgangsram(aktivtutgangssystem) = antalfiltertyper
            ' A header of 0 skips the loop and leaves the list as it was.
            For utgYY = 1 To antalfiltertyper
                ' Checked before each line. Once 50 items are listed, the load stops with a
                ' message and closes the file, and the lines already added are kept and resynced
                ' below.
                If ListBox1.Items.Count > 49 Then
                    MsgBox("Progammet kan hantera max 50 olika filtertyper för grundramen", vbExclamation, "Maxvärde nådd")
                    FileClose(1) ' Stäng filen
                    Exit For
                End If

                Dim utgys As String = LineInput(1)
                Dim utgyt As Byte = 0
                ' The duplicate test compares the line exactly with slots 1 to the current list
                ' length, so it is case-sensitive and also catches lines added earlier in the same
                ' load.
                For x = 1 To ListBox1.Items.Count
                    If inverstyper_utgangsram(aktivtutgangssystem, x) = utgys Then
                        utgyt = 1
                    End If
                Next
                If utgyt = 0 Then
                    ' Worked example: loading a file of 2, 1X and 22 into an empty list stores
                    ' slot 1 = 1X and slot 2 = 22 and lists both.
                    inverstyper_utgangsram(aktivtutgangssystem, ListBox1.Items.Count + 1) = utgys
                    ListBox1.Items.Add(UCase(utgys))
                End If
            Next
            Form2.Stopparedutgang()

            ' check_sekvenstyp resets the count from the list length, replacing the header value
            ' stored above.
            check_sekvenstyp()
        End If
        ' Reached on both the loaded and the cancelled path, so file number 1 is released either
        ' way.
        FileClose(1)

        Exit Sub

kikkorad:
        If OpenFileDialog1.ShowDialog() = DialogResult.Cancel Then
            OpenFileDialog1.Dispose()
        End If
        ' Close file
        FileClose(1)

    End Sub

    ''' <summary>
    ''' Any click on the Standard option calls Form2.Stopparedutgang; recording the choice is left
    ''' to the CheckedChanged handler.
    ''' </summary>
    Private Sub RadioButton6_Click(sender As Object, e As EventArgs) Handles RadioButton6.Click
        Form2.Stopparedutgang()
    End Sub

    ''' <summary>
    ''' Any click on the Komprimerad option calls Form2.Stopparedutgang, whether or not the checked
    ''' state changes.
    ''' </summary>
    Private Sub RadioButton5_Click(sender As Object, e As EventArgs) Handles RadioButton5.Click
        Form2.Stopparedutgang()
    End Sub

    ''' <summary>
    ''' Any click on the filter selector calls Form2.Stopparedutgang, whether or not the selected
    ''' item changes.
    ''' </summary>
    Private Sub DomainUpDown1_Click(sender As Object, e As EventArgs) Handles DomainUpDown1.Click
        Form2.Stopparedutgang()
    End Sub

    ''' <summary>
    ''' Any click on the group value control calls Form2.Stopparedutgang, independent of the value
    ''' write in ValueChanged.
    ''' </summary>
    Private Sub NumericUpDown1_Click(sender As Object, e As EventArgs) Handles NumericUpDown1.Click
        Form2.Stopparedutgang()
    End Sub

    ''' <summary>
    ''' Resets the active system's count choices and sequence types. All 51 flags are cleared, the
    ''' list and the box are emptied, every count button is painted White, and check_inverstyper
    ''' then clears the rest of the state.
    ''' </summary>
    Private Sub PictureBox2_Click(sender As Object, e As EventArgs) Handles PictureBox2.Click

        For b = 0 To 50
            antal_inverstyper_utgangsram(aktivtutgangssystem, b) = False
        Next

        ' The list is emptied before check_inverstyper runs, which blanks all 50 stored texts and
        ' sets the count to 0.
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
        Form2.Stopparedutgang()
        check_inverstyper()

    End Sub
    ''' <summary>
    ''' Shared reset. It blanks inverstyper_utgangsram slots 1 to 50 of the active system, sets
    ''' filter slot 14 to 0, clears all 51 count flags of the active system and sets the count to
    ''' 0. The closing check_knappar_farg
    ''' then paints Form18.Button15 WhiteSmoke, and since no flag is set, check_filter_ok disables
    ''' the selector and shows Inaktiv.
    ''' </summary>
    Sub check_inverstyper()

        ' inv is a Single used as an array index; whole-number steps from 0 or 1 keep it exact
        ' when it is converted to an index.
        Dim inv As Single

        For inv = 1 To 50
            inverstyper_utgangsram(aktivtutgangssystem, inv) = ""
        Next

        utgangsfilter(aktivtutgangssystem, 14) = 0
        For inv = 0 To 50
            antal_inverstyper_utgangsram(aktivtutgangssystem, inv) = False
        Next

        antal_inverstyp_utgangsram(aktivtutgangssystem) = 0
        check_knappar_farg()

    End Sub

    ''' <summary>
    ''' Clears the active system's count flags 0 to 50, repaints all count buttons White and runs
    ''' check_inverstyper. The list is not emptied here, but check_inverstyper blanks all 50 stored
    ''' texts while the list still shows them, and it clears the count flags once more.
    ''' </summary>
    Private Sub PictureBox1_Click(sender As Object, e As EventArgs) Handles PictureBox1.Click
        Form2.Stopparedutgang()
        ' The flags the count buttons toggle; check_inverstyper clears them again below.
        For b = 0 To 50
            antal_inverstyper_utgangsram(aktivtutgangssystem, b) = False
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

        check_inverstyper()

    End Sub

    Private Sub Panel3_Paint(sender As Object, e As PaintEventArgs) Handles Panel3.Paint

    End Sub
End Class
