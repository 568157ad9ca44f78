Partial Public Class Form40
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Toggles criterion slot 9 in antalutips_utgangssystem_kryss for the active base system.
    ''' Buttons 21, 20, 19, 18 and 17 handle slots 9, 10, 11, 12 and 13 in the same way, and all of
    ''' them are tied to filter slot 24, whose mode DomainUpDown3 shows.
    ''' </summary>
    Private Sub Button21_Click(sender As Object, e As EventArgs) Handles Button21.Click
        Dim i As Byte
        Dim iFinns As Byte
        ' Scans every game object for any of the three signs (indices 1 to 3) marked in the active
        ' base system. iFinns starts at 0 because VB zero-initialises locals, and becomes 1 on the
        ' first hit. If spelobjekt is 0, the loop body never runs and the guard below fires.
        For i = 1 To spelobjekt
            If utgangssystem(aktivtutgangssystem, i, 1) = True Or utgangssystem(aktivtutgangssystem, i, 2) = True Or utgangssystem(aktivtutgangssystem, i, 3) = True Then iFinns = 1
        Next
        ' With no sign marked anywhere, the handler warns and returns before touching any state.
        ' The criterion flag, the button colour and the reduction flag all stay as they were.
        If iFinns = 0 Then
            MsgBox("Det finns ingen utgångsram", vbExclamation, "Avsaknad av utgångsram")
            Exit Sub
        End If

        ' Each click flips the slot. For example, False becomes True with a Gold button, and the
        ' next click sets it back to False with a White button.
        If antalutips_utgangssystem_kryss(aktivtutgangssystem, 9) = False Then
            antalutips_utgangssystem_kryss(aktivtutgangssystem, 9) = True
            Button21.BackColor = Color.Gold
            ' The filter mode is changed only when slot 24 is 0 (off). An existing mode of 1
            ' (Aktiv) or 2 (Grupp) is left alone, so switching a criterion on never overrides a
            ' group setting.
            If utgangsfilter(aktivtutgangssystem, 24) = 0 Then DomainUpDown3.Text = "Aktiv"
        Else
            antalutips_utgangssystem_kryss(aktivtutgangssystem, 9) = False
            Button21.BackColor = Color.White
        End If
        ' These calls run after the array and the colour are updated, so anything they read
        ' already reflects the new toggle state.
        Form2.Stopparedutgang()
        check_knappar_farg3()
        ' The flag is cleared on both switch-on and switch-off, so any earlier reduction counts as
        ' stale after every toggle.
        utgangsramsreduceringklar = False
        ' Whitening Form2.Button6 is the visible counterpart of clearing
        ' utgangsramsreduceringklar. The two are always changed together in these handlers.
        Form2.Button6.BackColor = Color.White
    End Sub

    ''' <summary>
    ''' Same frame check and toggle as Button21, for kryss slot 10 and filter slot 24.
    ''' </summary>
    Private Sub Button20_Click(sender As Object, e As EventArgs) Handles Button20.Click
        Dim i As Byte
        Dim iFinns As Byte
        For i = 1 To spelobjekt
            If utgangssystem(aktivtutgangssystem, i, 1) = True Or utgangssystem(aktivtutgangssystem, i, 2) = True Or utgangssystem(aktivtutgangssystem, i, 3) = True Then iFinns = 1
        Next
        If iFinns = 0 Then
            MsgBox("Det finns ingen utgångsram", vbExclamation, "Avsaknad av utgångsram")
            Exit Sub
        End If

        ' Flips slot 10 of the active system only. Other base systems keep their own flags because
        ' the first index is aktivtutgangssystem.
        If antalutips_utgangssystem_kryss(aktivtutgangssystem, 10) = False Then
            antalutips_utgangssystem_kryss(aktivtutgangssystem, 10) = True
            Button20.BackColor = Color.Gold
            If utgangsfilter(aktivtutgangssystem, 24) = 0 Then DomainUpDown3.Text = "Aktiv"
        Else
            antalutips_utgangssystem_kryss(aktivtutgangssystem, 10) = False
            Button20.BackColor = Color.White
        End If
        Form2.Stopparedutgang()
        check_knappar_farg3()
        utgangsramsreduceringklar = False
        Form2.Button6.BackColor = Color.White
    End Sub

    ''' <summary>
    ''' Same frame check and toggle as Button21, for kryss slot 11 and filter slot 24.
    ''' </summary>
    Private Sub Button19_Click(sender As Object, e As EventArgs) Handles Button19.Click
        Dim i As Byte
        Dim iFinns As Byte
        For i = 1 To spelobjekt
            If utgangssystem(aktivtutgangssystem, i, 1) = True Or utgangssystem(aktivtutgangssystem, i, 2) = True Or utgangssystem(aktivtutgangssystem, i, 3) = True Then iFinns = 1
        Next
        If iFinns = 0 Then
            MsgBox("Det finns ingen utgångsram", vbExclamation, "Avsaknad av utgångsram")
            Exit Sub
        End If

        If antalutips_utgangssystem_kryss(aktivtutgangssystem, 11) = False Then
            antalutips_utgangssystem_kryss(aktivtutgangssystem, 11) = True
            Button19.BackColor = Color.Gold
            ' Switching the criterion on can also switch filter slot 24 from off to Aktiv.
            ' Switching it off never changes the filter mode back.
            If utgangsfilter(aktivtutgangssystem, 24) = 0 Then DomainUpDown3.Text = "Aktiv"
        Else
            antalutips_utgangssystem_kryss(aktivtutgangssystem, 11) = False
            Button19.BackColor = Color.White
        End If
        Form2.Stopparedutgang()
        check_knappar_farg3()
        utgangsramsreduceringklar = False
        Form2.Button6.BackColor = Color.White
    End Sub

    ''' <summary>
    ''' Same frame check and toggle as Button21, for kryss slot 12 and filter slot 24.
    ''' </summary>
    Private Sub Button18_Click(sender As Object, e As EventArgs) Handles Button18.Click
        Dim i As Byte
        Dim iFinns As Byte
        For i = 1 To spelobjekt
            If utgangssystem(aktivtutgangssystem, i, 1) = True Or utgangssystem(aktivtutgangssystem, i, 2) = True Or utgangssystem(aktivtutgangssystem, i, 3) = True Then iFinns = 1
        Next
        If iFinns = 0 Then
            MsgBox("Det finns ingen utgångsram", vbExclamation, "Avsaknad av utgångsram")
            Exit Sub
        End If

        If antalutips_utgangssystem_kryss(aktivtutgangssystem, 12) = False Then
            antalutips_utgangssystem_kryss(aktivtutgangssystem, 12) = True
            Button18.BackColor = Color.Gold
            If utgangsfilter(aktivtutgangssystem, 24) = 0 Then DomainUpDown3.Text = "Aktiv"
        Else
            antalutips_utgangssystem_kryss(aktivtutgangssystem, 12) = False
            Button18.BackColor = Color.White
        End If
        ' The stop call, the colour refresh and the reduction reset run in this order on every
        ' successful click, never on the early exit.
        Form2.Stopparedutgang()
        check_knappar_farg3()
        utgangsramsreduceringklar = False
        Form2.Button6.BackColor = Color.White
    End Sub

    ''' <summary>
    ''' Same frame check and toggle as Button21, for kryss slot 13, the last slot handled through
    ''' filter slot 24.
    ''' </summary>
    Private Sub Button17_Click(sender As Object, e As EventArgs) Handles Button17.Click
        Dim i As Byte
        Dim iFinns As Byte
        For i = 1 To spelobjekt
            If utgangssystem(aktivtutgangssystem, i, 1) = True Or utgangssystem(aktivtutgangssystem, i, 2) = True Or utgangssystem(aktivtutgangssystem, i, 3) = True Then iFinns = 1
        Next
        If iFinns = 0 Then
            MsgBox("Det finns ingen utgångsram", vbExclamation, "Avsaknad av utgångsram")
            Exit Sub
        End If

        If antalutips_utgangssystem_kryss(aktivtutgangssystem, 13) = False Then
            antalutips_utgangssystem_kryss(aktivtutgangssystem, 13) = True
            Button17.BackColor = Color.Gold
            If utgangsfilter(aktivtutgangssystem, 24) = 0 Then DomainUpDown3.Text = "Aktiv"
        Else
            antalutips_utgangssystem_kryss(aktivtutgangssystem, 13) = False
            Button17.BackColor = Color.White
        End If
        Form2.Stopparedutgang()
        ' check_knappar_farg3 pairs with filter slot 24. The handlers for slot 25 call
        ' check_knappar_farg4 instead.
        check_knappar_farg3()
        utgangsramsreduceringklar = False
        Form2.Button6.BackColor = Color.White
    End Sub


    ''' <summary>
    ''' Maps the text shown in DomainUpDown4 to filter slot 25 of the active system: "Inaktiv"
    ''' stores 0, "Aktiv" stores 1 and "Grupp" stores 2. Each mode gets its own background colour.
    ''' TextChanged is joined too: when code sets the text, Mono raises only TextChanged and Windows
    ''' raises both, each storing the same mode.
    ''' </summary>
    Private Sub DomainUpDown4_SelectedItemChanged(sender As Object, e As EventArgs) Handles DomainUpDown4.SelectedItemChanged, DomainUpDown4.TextChanged
        ' Tomato is set first as the default colour. Text that matches none of the three modes
        ' therefore leaves the control Tomato and keeps the slot's previous value.
        DomainUpDown4.BackColor = Color.Tomato
        If DomainUpDown4.Text = "Inaktiv" Then
            DomainUpDown4.BackColor = Color.Tomato
            utgangsfilter(aktivtutgangssystem, 25) = 0
        End If
        If DomainUpDown4.Text = "Aktiv" Then
            utgangsfilter(aktivtutgangssystem, 25) = 1
            DomainUpDown4.BackColor = Color.Lime
        End If

        ' This test is an If/Else, unlike the two above it. NumericUpDown4, which holds the group
        ' value, is therefore hidden for every text except "Grupp".
        If DomainUpDown4.Text = "Grupp" Then
            NumericUpDown4.Visible = True
            utgangsfilter(aktivtutgangssystem, 25) = 2
            DomainUpDown4.BackColor = Color.Cyan
        Else
            NumericUpDown4.Visible = False
        End If
        ' The colour refresh always runs, even when the text matched no mode.
        check_knappar_farg4()
        ' The stop call is skipped whenever knapptryck_u is True. Unlike the button handlers, this
        ' handler leaves utgangsramsreduceringklar and Form2.Button6 unchanged.
        If knapptryck_u = False Then Form2.Stopparedutgang()
    End Sub

    ''' <summary>
    ''' Stores the group value for filter slot 25. It uses the same second index as the mode in
    ''' utgangsfilter, so the two arrays line up slot by slot.
    ''' </summary>
    Private Sub NumericUpDown4_ValueChanged(sender As Object, e As EventArgs) Handles NumericUpDown4.ValueChanged
        ' CByte converts the Decimal value, so a value of 3 stores 3. A value outside 0 to 255
        ' would raise OverflowException. The value is written even when the mode is not "Grupp",
        ' and no stop call or reduction reset follows.
        utgangsfilter_grupp(aktivtutgangssystem, 25) = CByte(NumericUpDown4.Value)
    End Sub

    ''' <summary>
    ''' Stores the group value for filter slot 26. It mirrors NumericUpDown4, with the same CByte
    ''' range of 0 to 255.
    ''' </summary>
    Private Sub NumericUpDown5_ValueChanged(sender As Object, e As EventArgs) Handles NumericUpDown5.ValueChanged
        utgangsfilter_grupp(aktivtutgangssystem, 26) = CByte(NumericUpDown5.Value)
    End Sub

    ''' <summary>
    ''' Same mode mapping as DomainUpDown4, but for filter slot 26: 0 for "Inaktiv", 1 for "Aktiv"
    ''' and 2 for "Grupp". NumericUpDown5 is shown only in group mode.
    ''' TextChanged is joined too: when code sets the text, Mono raises only TextChanged and Windows
    ''' raises both, each storing the same mode.
    ''' </summary>
    Private Sub DomainUpDown5_SelectedItemChanged(sender As Object, e As EventArgs) Handles DomainUpDown5.SelectedItemChanged, DomainUpDown5.TextChanged
        DomainUpDown5.BackColor = Color.Tomato
        If DomainUpDown5.Text = "Inaktiv" Then
            DomainUpDown5.BackColor = Color.Tomato
            utgangsfilter(aktivtutgangssystem, 26) = 0
        End If
        If DomainUpDown5.Text = "Aktiv" Then
            utgangsfilter(aktivtutgangssystem, 26) = 1
            DomainUpDown5.BackColor = Color.Lime
        End If


        ' Only "Grupp" reveals NumericUpDown5. Any other text hides it, while the value stored in
        ' utgangsfilter_grupp slot 26 stays as it is.
        If DomainUpDown5.Text = "Grupp" Then
            NumericUpDown5.Visible = True
            utgangsfilter(aktivtutgangssystem, 26) = 2
            DomainUpDown5.BackColor = Color.Cyan
        Else
            NumericUpDown5.Visible = False
        End If
        ' check_knappar_farg5 pairs with slot 26, as check_knappar_farg4 pairs with slot 25.
        check_knappar_farg5()
        ' As with DomainUpDown4, the stop call is skipped while knapptryck_u is True.
        If knapptryck_u = False Then Form2.Stopparedutgang()
    End Sub

    ''' <summary>
    ''' Marks sign slot 1 of antalutips_utgangssystem_tecken_ekt for the active system. The slot is
    ''' first reset to False and set True only when the box is checked, so after each change it
    ''' always equals CheckBox15.Checked.
    ''' </summary>
    Private Sub CheckBox15_CheckedChanged(sender As Object, e As EventArgs) Handles CheckBox15.CheckedChanged
        antalutips_utgangssystem_tecken_ekt(aktivtutgangssystem, 1) = False
        ' Unlike the buttons, the checkboxes run no frame check, make no stop call and do not
        ' reset the reduction flag.
        If CheckBox15.Checked = True Then
            antalutips_utgangssystem_tecken_ekt(aktivtutgangssystem, 1) = True
            CheckBox15.BackColor = Color.Gold
        Else
            CheckBox15.BackColor = Color.AliceBlue
        End If
    End Sub

    ''' <summary>
    ''' Same pattern as CheckBox15, for sign slot 2. Gold marks a checked box and AliceBlue an
    ''' unchecked one.
    ''' </summary>
    Private Sub CheckBox14_CheckedChanged(sender As Object, e As EventArgs) Handles CheckBox14.CheckedChanged
        antalutips_utgangssystem_tecken_ekt(aktivtutgangssystem, 2) = False
        If CheckBox14.Checked = True Then
            antalutips_utgangssystem_tecken_ekt(aktivtutgangssystem, 2) = True
            CheckBox14.BackColor = Color.Gold
        Else
            CheckBox14.BackColor = Color.AliceBlue
        End If
    End Sub

    ''' <summary>
    ''' Same pattern as CheckBox15, for sign slot 3, the last of the three sign slots.
    ''' </summary>
    Private Sub CheckBox13_CheckedChanged(sender As Object, e As EventArgs) Handles CheckBox13.CheckedChanged
        antalutips_utgangssystem_tecken_ekt(aktivtutgangssystem, 3) = False
        If CheckBox13.Checked = True Then
            antalutips_utgangssystem_tecken_ekt(aktivtutgangssystem, 3) = True
            CheckBox13.BackColor = Color.Gold
        Else
            CheckBox13.BackColor = Color.AliceBlue
        End If
    End Sub

    ''' <summary>
    ''' Toggles slot 0 of antalutips_utgangssystem_tvaor for the active system. Buttons 45 down to
    ''' 35 handle slots 0 to 10, one slot per button, and all of them are tied to filter slot 25 and
    ''' DomainUpDown4.
    ''' </summary>
    Private Sub Button45_Click(sender As Object, e As EventArgs) Handles Button45.Click
        Dim i As Byte
        Dim iFinns As Byte
        ' Uses the same scan as the kryss handlers. At least one of signs 1 to 3 must be marked on
        ' some game object before any tvaor slot can change.
        For i = 1 To spelobjekt
            If utgangssystem(aktivtutgangssystem, i, 1) = True Or utgangssystem(aktivtutgangssystem, i, 2) = True Or utgangssystem(aktivtutgangssystem, i, 3) = True Then iFinns = 1
        Next
        If iFinns = 0 Then
            MsgBox("Det finns ingen utgångsram", vbExclamation, "Avsaknad av utgångsram")
            Exit Sub
        End If

        ' Slot 0 is included here, whereas the kryss handlers start at slot 9. For example, a
        ' first click stores True with Gold, and a second click stores False with White.
        If antalutips_utgangssystem_tvaor(aktivtutgangssystem, 0) = False Then
            antalutips_utgangssystem_tvaor(aktivtutgangssystem, 0) = True
            Button45.BackColor = Color.Gold
            ' Only an off filter (0) is raised to Aktiv. An existing Grupp mode keeps its group
            ' value in NumericUpDown4.
            If utgangsfilter(aktivtutgangssystem, 25) = 0 Then DomainUpDown4.Text = "Aktiv"
        Else
            antalutips_utgangssystem_tvaor(aktivtutgangssystem, 0) = False
            Button45.BackColor = Color.White
        End If
        Form2.Stopparedutgang()
        ' check_knappar_farg4 runs after the toggle, so it sees the new value of the slot.
        check_knappar_farg4()
        utgangsramsreduceringklar = False
        Form2.Button6.BackColor = Color.White
    End Sub

    ''' <summary>
    ''' Same frame check and toggle as Button45, for tvaor slot 1.
    ''' </summary>
    Private Sub Button44_Click(sender As Object, e As EventArgs) Handles Button44.Click
        Dim i As Byte
        Dim iFinns As Byte
        For i = 1 To spelobjekt
            If utgangssystem(aktivtutgangssystem, i, 1) = True Or utgangssystem(aktivtutgangssystem, i, 2) = True Or utgangssystem(aktivtutgangssystem, i, 3) = True Then iFinns = 1
        Next
        If iFinns = 0 Then
            MsgBox("Det finns ingen utgångsram", vbExclamation, "Avsaknad av utgångsram")
            Exit Sub
        End If

        If antalutips_utgangssystem_tvaor(aktivtutgangssystem, 1) = False Then
            antalutips_utgangssystem_tvaor(aktivtutgangssystem, 1) = True
            Button44.BackColor = Color.Gold
            ' Switching a slot on can activate filter slot 25. Switching it off never sets the
            ' filter back to Inaktiv, even when no slot remains on.
            If utgangsfilter(aktivtutgangssystem, 25) = 0 Then DomainUpDown4.Text = "Aktiv"
        Else
            antalutips_utgangssystem_tvaor(aktivtutgangssystem, 1) = False
            Button44.BackColor = Color.White
        End If
        Form2.Stopparedutgang()
        check_knappar_farg4()
        utgangsramsreduceringklar = False
        Form2.Button6.BackColor = Color.White
    End Sub

    ''' <summary>
    ''' Same frame check and toggle as Button45, for tvaor slot 2.
    ''' </summary>
    Private Sub Button43_Click(sender As Object, e As EventArgs) Handles Button43.Click
        Dim i As Byte
        Dim iFinns As Byte
        For i = 1 To spelobjekt
            If utgangssystem(aktivtutgangssystem, i, 1) = True Or utgangssystem(aktivtutgangssystem, i, 2) = True Or utgangssystem(aktivtutgangssystem, i, 3) = True Then iFinns = 1
        Next
        If iFinns = 0 Then
            MsgBox("Det finns ingen utgångsram", vbExclamation, "Avsaknad av utgångsram")
            Exit Sub
        End If

        If antalutips_utgangssystem_tvaor(aktivtutgangssystem, 2) = False Then
            antalutips_utgangssystem_tvaor(aktivtutgangssystem, 2) = True
            Button43.BackColor = Color.Gold
            If utgangsfilter(aktivtutgangssystem, 25) = 0 Then DomainUpDown4.Text = "Aktiv"
        Else
            antalutips_utgangssystem_tvaor(aktivtutgangssystem, 2) = False
            Button43.BackColor = Color.White
        End If
        Form2.Stopparedutgang()
        check_knappar_farg4()
        utgangsramsreduceringklar = False
        Form2.Button6.BackColor = Color.White
    End Sub

    ''' <summary>
    ''' Same frame check and toggle as Button45, for tvaor slot 3.
    ''' </summary>
    Private Sub Button42_Click(sender As Object, e As EventArgs) Handles Button42.Click
        Dim i As Byte
        Dim iFinns As Byte
        For i = 1 To spelobjekt
            If utgangssystem(aktivtutgangssystem, i, 1) = True Or utgangssystem(aktivtutgangssystem, i, 2) = True Or utgangssystem(aktivtutgangssystem, i, 3) = True Then iFinns = 1
        Next
        If iFinns = 0 Then
            MsgBox("Det finns ingen utgångsram", vbExclamation, "Avsaknad av utgångsram")
            Exit Sub
        End If

        If antalutips_utgangssystem_tvaor(aktivtutgangssystem, 3) = False Then
            antalutips_utgangssystem_tvaor(aktivtutgangssystem, 3) = True
            Button42.BackColor = Color.Gold
            If utgangsfilter(aktivtutgangssystem, 25) = 0 Then DomainUpDown4.Text = "Aktiv"
        Else
            antalutips_utgangssystem_tvaor(aktivtutgangssystem, 3) = False
            Button42.BackColor = Color.White
        End If
        ' These calls are reached only after the frame check passes. An empty frame therefore
        ' leaves the reduction state untouched.
        Form2.Stopparedutgang()
        check_knappar_farg4()
        utgangsramsreduceringklar = False
        Form2.Button6.BackColor = Color.White
    End Sub

    ''' <summary>
    ''' Same frame check and toggle as Button45, for tvaor slot 4.
    ''' </summary>
    Private Sub Button41_Click(sender As Object, e As EventArgs) Handles Button41.Click
        Dim i As Byte
        Dim iFinns As Byte
        For i = 1 To spelobjekt
            If utgangssystem(aktivtutgangssystem, i, 1) = True Or utgangssystem(aktivtutgangssystem, i, 2) = True Or utgangssystem(aktivtutgangssystem, i, 3) = True Then iFinns = 1
        Next
        If iFinns = 0 Then
            MsgBox("Det finns ingen utgångsram", vbExclamation, "Avsaknad av utgångsram")
            Exit Sub
        End If

        If antalutips_utgangssystem_tvaor(aktivtutgangssystem, 4) = False Then
            antalutips_utgangssystem_tvaor(aktivtutgangssystem, 4) = True
            Button41.BackColor = Color.Gold
            If utgangsfilter(aktivtutgangssystem, 25) = 0 Then DomainUpDown4.Text = "Aktiv"
        Else
            antalutips_utgangssystem_tvaor(aktivtutgangssystem, 4) = False
            Button41.BackColor = Color.White
        End If
        Form2.Stopparedutgang()
        check_knappar_farg4()
        utgangsramsreduceringklar = False
        Form2.Button6.BackColor = Color.White
    End Sub

    ''' <summary>
    ''' Same frame check and toggle as Button45, for tvaor slot 5.
    ''' </summary>
    Private Sub Button40_Click(sender As Object, e As EventArgs) Handles Button40.Click
        Dim i As Byte
        Dim iFinns As Byte
        For i = 1 To spelobjekt
            If utgangssystem(aktivtutgangssystem, i, 1) = True Or utgangssystem(aktivtutgangssystem, i, 2) = True Or utgangssystem(aktivtutgangssystem, i, 3) = True Then iFinns = 1
        Next
        If iFinns = 0 Then
            MsgBox("Det finns ingen utgångsram", vbExclamation, "Avsaknad av utgångsram")
            Exit Sub
        End If

        If antalutips_utgangssystem_tvaor(aktivtutgangssystem, 5) = False Then
            antalutips_utgangssystem_tvaor(aktivtutgangssystem, 5) = True
            Button40.BackColor = Color.Gold
            If utgangsfilter(aktivtutgangssystem, 25) = 0 Then DomainUpDown4.Text = "Aktiv"
        Else
            antalutips_utgangssystem_tvaor(aktivtutgangssystem, 5) = False
            Button40.BackColor = Color.White
        End If
        Form2.Stopparedutgang()
        check_knappar_farg4()
        utgangsramsreduceringklar = False
        Form2.Button6.BackColor = Color.White
    End Sub

    ''' <summary>
    ''' Same frame check and toggle as Button45, for tvaor slot 6.
    ''' </summary>
    Private Sub Button39_Click(sender As Object, e As EventArgs) Handles Button39.Click
        Dim i As Byte
        Dim iFinns As Byte
        For i = 1 To spelobjekt
            If utgangssystem(aktivtutgangssystem, i, 1) = True Or utgangssystem(aktivtutgangssystem, i, 2) = True Or utgangssystem(aktivtutgangssystem, i, 3) = True Then iFinns = 1
        Next
        If iFinns = 0 Then
            MsgBox("Det finns ingen utgångsram", vbExclamation, "Avsaknad av utgångsram")
            Exit Sub
        End If

        If antalutips_utgangssystem_tvaor(aktivtutgangssystem, 6) = False Then
            antalutips_utgangssystem_tvaor(aktivtutgangssystem, 6) = True
            Button39.BackColor = Color.Gold
            If utgangsfilter(aktivtutgangssystem, 25) = 0 Then DomainUpDown4.Text = "Aktiv"
        Else
            antalutips_utgangssystem_tvaor(aktivtutgangssystem, 6) = False
            Button39.BackColor = Color.White
        End If
        Form2.Stopparedutgang()
        check_knappar_farg4()
        utgangsramsreduceringklar = False
        Form2.Button6.BackColor = Color.White
    End Sub

    ''' <summary>
    ''' Same frame check and toggle as Button45, for tvaor slot 7.
    ''' </summary>
    Private Sub Button38_Click(sender As Object, e As EventArgs) Handles Button38.Click
        Dim i As Byte
        Dim iFinns As Byte
        For i = 1 To spelobjekt
            If utgangssystem(aktivtutgangssystem, i, 1) = True Or utgangssystem(aktivtutgangssystem, i, 2) = True Or utgangssystem(aktivtutgangssystem, i, 3) = True Then iFinns = 1
        Next
        If iFinns = 0 Then
            MsgBox("Det finns ingen utgångsram", vbExclamation, "Avsaknad av utgångsram")
            Exit Sub
        End If

        If antalutips_utgangssystem_tvaor(aktivtutgangssystem, 7) = False Then
            antalutips_utgangssystem_tvaor(aktivtutgangssystem, 7) = True
            Button38.BackColor = Color.Gold
            If utgangsfilter(aktivtutgangssystem, 25) = 0 Then DomainUpDown4.Text = "Aktiv"
        Else
            antalutips_utgangssystem_tvaor(aktivtutgangssystem, 7) = False
            Button38.BackColor = Color.White
        End If
        Form2.Stopparedutgang()
        check_knappar_farg4()
        utgangsramsreduceringklar = False
        Form2.Button6.BackColor = Color.White
    End Sub

    ''' <summary>
    ''' Same frame check and toggle as Button45, for tvaor slot 8.
    ''' </summary>
    Private Sub Button37_Click(sender As Object, e As EventArgs) Handles Button37.Click
        Dim i As Byte
        Dim iFinns As Byte
        For i = 1 To spelobjekt
            If utgangssystem(aktivtutgangssystem, i, 1) = True Or utgangssystem(aktivtutgangssystem, i, 2) = True Or utgangssystem(aktivtutgangssystem, i, 3) = True Then iFinns = 1
        Next
        If iFinns = 0 Then
            MsgBox("Det finns ingen utgångsram", vbExclamation, "Avsaknad av utgångsram")
            Exit Sub
        End If

        If antalutips_utgangssystem_tvaor(aktivtutgangssystem, 8) = False Then
            antalutips_utgangssystem_tvaor(aktivtutgangssystem, 8) = True
            Button37.BackColor = Color.Gold
            If utgangsfilter(aktivtutgangssystem, 25) = 0 Then DomainUpDown4.Text = "Aktiv"
        Else
            antalutips_utgangssystem_tvaor(aktivtutgangssystem, 8) = False
            Button37.BackColor = Color.White
        End If
        Form2.Stopparedutgang()
        check_knappar_farg4()
        utgangsramsreduceringklar = False
        Form2.Button6.BackColor = Color.White
    End Sub

    ''' <summary>
    ''' Same frame check and toggle as Button45, for tvaor slot 9.
    ''' </summary>
    Private Sub Button36_Click(sender As Object, e As EventArgs) Handles Button36.Click
        Dim i As Byte
        Dim iFinns As Byte
        For i = 1 To spelobjekt
            If utgangssystem(aktivtutgangssystem, i, 1) = True Or utgangssystem(aktivtutgangssystem, i, 2) = True Or utgangssystem(aktivtutgangssystem, i, 3) = True Then iFinns = 1
        Next
        If iFinns = 0 Then
            MsgBox("Det finns ingen utgångsram", vbExclamation, "Avsaknad av utgångsram")
            Exit Sub
        End If

        If antalutips_utgangssystem_tvaor(aktivtutgangssystem, 9) = False Then
            antalutips_utgangssystem_tvaor(aktivtutgangssystem, 9) = True
            Button36.BackColor = Color.Gold
            If utgangsfilter(aktivtutgangssystem, 25) = 0 Then DomainUpDown4.Text = "Aktiv"
        Else
            antalutips_utgangssystem_tvaor(aktivtutgangssystem, 9) = False
            Button36.BackColor = Color.White
        End If
        Form2.Stopparedutgang()
        check_knappar_farg4()
        utgangsramsreduceringklar = False
        Form2.Button6.BackColor = Color.White
    End Sub

    ''' <summary>
    ''' Same frame check and toggle as Button45, for tvaor slot 10, the highest slot these buttons
    ''' reach.
    ''' </summary>
    Private Sub Button35_Click(sender As Object, e As EventArgs) Handles Button35.Click
        Dim i As Byte
        Dim iFinns As Byte
        For i = 1 To spelobjekt
            If utgangssystem(aktivtutgangssystem, i, 1) = True Or utgangssystem(aktivtutgangssystem, i, 2) = True Or utgangssystem(aktivtutgangssystem, i, 3) = True Then iFinns = 1
        Next
        If iFinns = 0 Then
            MsgBox("Det finns ingen utgångsram", vbExclamation, "Avsaknad av utgångsram")
            Exit Sub
        End If

        If antalutips_utgangssystem_tvaor(aktivtutgangssystem, 10) = False Then
            antalutips_utgangssystem_tvaor(aktivtutgangssystem, 10) = True
            Button35.BackColor = Color.Gold
            If utgangsfilter(aktivtutgangssystem, 25) = 0 Then DomainUpDown4.Text = "Aktiv"
        Else
            antalutips_utgangssystem_tvaor(aktivtutgangssystem, 10) = False
            Button35.BackColor = Color.White
        End If
        Form2.Stopparedutgang()
        check_knappar_farg4()
        ' As in every toggle handler, the reduction flag is cleared whichever way the slot moved.
        ' Together with the white Form2.Button6, this shows that no finished reduction matches the
        ' new settings.
        utgangsramsreduceringklar = False
        Form2.Button6.BackColor = Color.White
    End Sub

    ''' <summary>
    ''' The tvåor row's Button34 to Button32 (counts 11 to 13) toggle as Button35 does, and the
    ''' 1/X/2 row's Button60 to Button46 (counts 0 to 14) the same way on antalutips_utgangssystem_ekt
    ''' with filter slot 26, DomainUpDown5 and check_knappar_farg5.
    ''' </summary>
    Private Sub Tvaor_Click(sender As Object, e As EventArgs) Handles Button34.Click, Button33.Click, Button32.Click
        If Not Vaxla_antal(sender, antalutips_utgangssystem_tvaor, 45, 25, DomainUpDown4) Then Exit Sub
        check_knappar_farg4()
        Utgangsfilter_andrat()
    End Sub

    Private Sub Ekt_Click(sender As Object, e As EventArgs) Handles Button60.Click, Button59.Click, Button58.Click, Button57.Click, Button56.Click, Button55.Click, Button54.Click, Button53.Click, Button52.Click, Button51.Click, Button50.Click, Button49.Click, Button48.Click, Button47.Click, Button46.Click
        If Not Vaxla_antal(sender, antalutips_utgangssystem_ekt, 60, 26, DomainUpDown5) Then Exit Sub
        check_knappar_farg5()
        Utgangsfilter_andrat()
    End Sub

    ''' <summary>
    ''' Toggles the count of knapp in tabell for the active system; the row's count 0 is on
    ''' Button(forsta) and count n on Button(forsta - n). Refused (False) without an output frame.
    ''' Turning a count on shows Aktiv on the row's selector when its slot is off.
    ''' </summary>
    Private Function Vaxla_antal(ByVal knapp As Button, ByVal tabell(,) As Boolean, ByVal forsta As Integer, ByVal slot As Integer, ByVal valjare As DomainUpDown) As Boolean
        If Not Finns_utgangsram() Then Return False
        Dim antal As Integer = forsta - CInt(Mid(knapp.Name, 7))
        tabell(aktivtutgangssystem, antal) = Not tabell(aktivtutgangssystem, antal)
        If tabell(aktivtutgangssystem, antal) Then
            knapp.BackColor = Color.Gold
            If utgangsfilter(aktivtutgangssystem, slot) = 0 Then valjare.Text = "Aktiv"
        Else
            knapp.BackColor = Color.White
        End If
        Return True
    End Function

    ''' <summary>
    ''' A click on NumericUpDown3, 4 or 5 stores its group in utgangsfilter_grupp slot 24, 25 or 26,
    ''' as NumericUpDown1's click does for slot 1.
    ''' </summary>
    Private Sub NumericUpDown_Click(sender As Object, e As EventArgs) Handles NumericUpDown3.Click, NumericUpDown4.Click, NumericUpDown5.Click
        Dim grupp As NumericUpDown = CType(sender, NumericUpDown)
        utgangsfilter_grupp(aktivtutgangssystem, 21 + CInt(Mid(grupp.Name, 14))) = grupp.Value
        knapptryck = False
        Form2.Stopparedutgang()
    End Sub

    ''' <summary>
    ''' The trash icon of a row (PictureBox1 to 5: utgångstips, ettor, kryss, tvåor, 1/X/2) clears
    ''' the row's counts for the active system and paints its buttons White; the row's check then
    ''' switches its selector to Inaktiv.
    ''' </summary>
    Private Sub PictureBox_Click(sender As Object, e As EventArgs) Handles PictureBox1.Click, PictureBox2.Click, PictureBox3.Click, PictureBox4.Click, PictureBox5.Click
        Dim rad As Integer = CInt(Mid(CType(sender, PictureBox).Name, 11))
        Dim tabeller()(,) As Boolean = {antalutips_utgangssystem, antalutips_utgangssystem_ettor, antalutips_utgangssystem_kryss, antalutips_utgangssystem_tvaor, antalutips_utgangssystem_ekt}
        Dim forsta As Integer = {75, 15, 30, 45, 60}(rad - 1)
        For antal As Integer = 0 To 14
            tabeller(rad - 1)(aktivtutgangssystem, antal) = False
            Controls.Find("Button" & (forsta - antal), True)(0).BackColor = Color.White
        Next
        Form2.Stopparedutgang()
        Select Case rad
            Case 1 : check_knappar_farg1()
            Case 2 : check_knappar_farg2()
            Case 3 : check_knappar_farg3()
            Case 4 : check_knappar_farg4()
            Case 5 : check_knappar_farg5()
        End Select
        utgangsramsreduceringklar = False
        Form2.Button6.BackColor = Color.White
    End Sub
End Class
