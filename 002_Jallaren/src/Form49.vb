''' <summary>
''' Form49 edits the outcome-count settings of the starting system chosen by aktivtutgangssystem.
''' Every handler reads and writes shared arrays indexed by that system, so changing the active
''' system changes which row all the controls edit. Slot 10 of utgangsfilter and utgangsfilter_grupp
''' holds this form's filter mode and group number. Index N of antaluppkomster_utgangssystem holds
''' whether count N is allowed.
''' </summary>
Public Class Form49
    ''' <summary>
    ''' Shows Button1 through Button15 (labelled counts 0 to 14) and then hides every button whose
    ''' count is above spelobjekt. Buttons 1 to 7 (counts 0 to 6) are never hidden here. Example:
    ''' with spelobjekt = 12, Button15 and Button14 (counts 14 and 13) are hidden and Button13
    ''' (count 12) stays visible.
    ''' </summary>
    Sub skapaantalspelobjekt()
        Button1.Visible = True
        Button2.Visible = True
        Button3.Visible = True
        Button4.Visible = True
        Button5.Visible = True
        Button6.Visible = True
        Button7.Visible = True
        Button8.Visible = True
        Button9.Visible = True
        Button10.Visible = True
        Button11.Visible = True
        Button12.Visible = True
        Button13.Visible = True
        Button14.Visible = True
        Button15.Visible = True
        ' Each test hides one button independently of the others, so their order does not matter;
        ' together they hide every count from spelobjekt + 1 up to 14.
        If spelobjekt < 14 Then
            Button15.Visible = False
        End If
        If spelobjekt < 13 Then
            Button14.Visible = False
        End If
        If spelobjekt < 12 Then
            Button13.Visible = False
        End If
        If spelobjekt < 11 Then
            Button12.Visible = False
        End If
        If spelobjekt < 10 Then
            Button11.Visible = False
        End If
        If spelobjekt < 9 Then
            Button10.Visible = False
        End If
        If spelobjekt < 8 Then
            Button9.Visible = False
        End If
        If spelobjekt < 7 Then
            Button8.Visible = False
        End If
    End Sub
    Private Sub Form49_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

    End Sub
    ''' <summary>
    ''' Refreshes the filter state, then colours Form18.Button7 gold when this form's filter is in
    ''' use and WhiteSmoke when it is not.
    ''' </summary>
    Public Sub check_knappar_farg()
        Dim tom As Byte

        ' This runs first because check_filter_ok may reset slot 10 to 0 when no count is
        ' selected. The colour test below then sees the filter already switched off.
        check_filter_ok()

        ' Any value above 0 counts as in use, so Aktiv (stored as 1) and Grupp (stored as 2) both
        ' turn the outside button gold.
        If utgangsfilter(aktivtutgangssystem, 10) > 0 Then
            tom = 1
        End If

        If tom = 1 Then
            Form18.Button7.BackColor = Color.Gold
        Else
            Form18.Button7.BackColor = Color.WhiteSmoke
        End If

    End Sub
    ''' <summary>
    ''' Enables the mode selector and the group spinner only while at least one count is selected
    ''' for the active system; otherwise it switches the filter off.
    ''' </summary>
    Sub check_filter_ok()
        DomainUpDown1.Enabled = False
        Dim antalfalt As Byte
        ' Scans counts 0 through spelobjekt inclusive. antalfalt starts at 0 and becomes 1 at the
        ' first selected count, so a single selected count is enough. Flags for counts above
        ' spelobjekt are not looked at.
        For i As Integer = 0 To spelobjekt
            If antaluppkomster_utgangssystem(aktivtutgangssystem, i) = True Then
                antalfalt = 1
            End If
        Next
        If antalfalt = 1 Then
            DomainUpDown1.Enabled = True
            NumericUpDown1.Enabled = True
        Else
            ' With nothing selected, the mode is forced back to Inaktiv and the stored filter code
            ' to 0. Deselecting the last count therefore also turns the filter off.
            DomainUpDown1.Enabled = False
            NumericUpDown1.Enabled = False
            DomainUpDown1.Text = "Inaktiv"
            utgangsfilter(aktivtutgangssystem, 10) = 0
        End If
    End Sub
    ''' <summary>
    ''' Turns the chosen mode into the code stored in slot 10 (Inaktiv 0, Aktiv 1, Grupp 2) and
    ''' gives each mode its own colour.
    ''' TextChanged is joined too: when code sets the text, Mono raises only TextChanged and Windows
    ''' raises both, each storing the same mode.
    ''' </summary>
    Private Sub DomainUpDown1_SelectedItemChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles DomainUpDown1.SelectedItemChanged, DomainUpDown1.TextChanged
        ' Tomato is set first as the default, so the colour from a previous mode never remains.
        ' The Aktiv and Grupp branches override it.
        DomainUpDown1.BackColor = Color.Tomato
        If DomainUpDown1.Text = "Inaktiv" Then
            DomainUpDown1.BackColor = Color.Tomato
            utgangsfilter(aktivtutgangssystem, 10) = 0
        End If
        If DomainUpDown1.Text = "Aktiv" Then
            utgangsfilter(aktivtutgangssystem, 10) = 1
            DomainUpDown1.BackColor = Color.Lime
        End If
        ' Only Grupp shows the group spinner. Any other mode hides it again in the Else branch.
        If DomainUpDown1.Text = "Grupp" Then
            NumericUpDown1.Visible = True
            ' When this system has no group number stored, the spinner is reset to 0. Otherwise
            ' the spinner keeps the value it already shows; it is not reloaded from
            ' utgangsfilter_grupp here.
            If utgangsfilter_grupp(aktivtutgangssystem, 10) = 0 Then
                NumericUpDown1.Value = 0
            End If
            utgangsfilter(aktivtutgangssystem, 10) = 2
            DomainUpDown1.BackColor = Color.Cyan
        Else
            NumericUpDown1.Visible = False
        End If
        ' Rechecks whether any count is selected. If none is, the mode just chosen is overridden
        ' back to Inaktiv and 0. After that the outside indicator colour is updated.
        check_filter_ok()
        check_knappar_farg()
    End Sub
    ''' <summary>
    ''' Toggles count 0 for the active system. Every count button follows the same sequence. It
    ''' refuses when the starting frame is empty, flips the flag and the button colour, and switches
    ''' the filter to Aktiv when a count is turned on. It then refreshes the colours and marks the
    ''' reduction as needing a rerun.
    ''' </summary>
    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        Dim ok As Byte


        ' The frame counts as present when any row from 1 to spelobjekt has at least one of its
        ' three outcome cells set in utgangssystem. With spelobjekt = 0 the loop never runs, ok
        ' stays 0 and the warning appears.
        For i As Byte = 1 To spelobjekt
            If utgangssystem(aktivtutgangssystem, i, 1) = True Or utgangssystem(aktivtutgangssystem, i, 2) = True Or utgangssystem(aktivtutgangssystem, i, 3) = True Then
                ok = 1
            End If
        Next
        ' Leaving here changes nothing: the flag, the colours and the rerun marker all stay as
        ' they were.
        If ok = 0 Then
            MsgBox("Det finns ingen utgångsram", MsgBoxStyle.Exclamation, "Avsaknad av utgångsram")
            Exit Sub
        End If

        If antaluppkomster_utgangssystem(aktivtutgangssystem, 0) = False Then
            antaluppkomster_utgangssystem(aktivtutgangssystem, 0) = True
            Button1.BackColor = Color.Gold

            ' An existing Grupp mode is kept, so turning on another count does not discard the
            ' group setting. Inaktiv or Aktiv becomes Aktiv.
            If DomainUpDown1.Text <> "Grupp" Then
                DomainUpDown1.Text = "Aktiv"
            End If


        Else
            ' Turning a count off never touches the mode text. If it was the last selected count,
            ' check_filter_ok, called inside check_knappar_farg, resets the mode to Inaktiv.
            antaluppkomster_utgangssystem(aktivtutgangssystem, 0) = False
            Button1.BackColor = Color.White

        End If
        check_knappar_farg()
        ' Clearing this flag, whitening Form2.Button6 and calling Form2.Stopparedutgang tell the
        ' rest of the program that the earlier reduction no longer matches these settings.
        utgangsramsreduceringklar = False
        Form2.Button6.BackColor = Color.White

        Form2.Stopparedutgang()
    End Sub


    ''' <summary>
    ''' Count 1 uses index 1. In every handler the index is the button number minus one, so Button2
    ''' maps to index 1.
    ''' </summary>
    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        Dim ok As Byte


        For i As Byte = 1 To spelobjekt
            If utgangssystem(aktivtutgangssystem, i, 1) = True Or utgangssystem(aktivtutgangssystem, i, 2) = True Or utgangssystem(aktivtutgangssystem, i, 3) = True Then
                ok = 1
            End If
        Next
        If ok = 0 Then
            MsgBox("Det finns ingen utgångsram", MsgBoxStyle.Exclamation, "Avsaknad av utgångsram")
            Exit Sub
        End If
        ' The flag flips on each accepted click: off to on colours the button Gold, on to off
        ' colours it White.
        If antaluppkomster_utgangssystem(aktivtutgangssystem, 1) = False Then
            antaluppkomster_utgangssystem(aktivtutgangssystem, 1) = True
            Button2.BackColor = Color.Gold
            If DomainUpDown1.Text <> "Grupp" Then
                DomainUpDown1.Text = "Aktiv"
            End If


        Else
            antaluppkomster_utgangssystem(aktivtutgangssystem, 1) = False
            Button2.BackColor = Color.White

        End If
        check_knappar_farg()
        utgangsramsreduceringklar = False


        Form2.Stopparedutgang()
    End Sub


    ''' <summary>
    ''' Count 2, index 2. The frame check and toggle are the same as in the count 0 handler.
    ''' </summary>
    Private Sub Button3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button3.Click
        Dim ok As Byte


        For i As Byte = 1 To spelobjekt
            If utgangssystem(aktivtutgangssystem, i, 1) = True Or utgangssystem(aktivtutgangssystem, i, 2) = True Or utgangssystem(aktivtutgangssystem, i, 3) = True Then
                ok = 1
            End If
        Next
        If ok = 0 Then
            MsgBox("Det finns ingen utgångsram", MsgBoxStyle.Exclamation, "Avsaknad av utgångsram")
            Exit Sub
        End If
        If antaluppkomster_utgangssystem(aktivtutgangssystem, 2) = False Then
            antaluppkomster_utgangssystem(aktivtutgangssystem, 2) = True
            Button3.BackColor = Color.Gold
            If DomainUpDown1.Text <> "Grupp" Then
                DomainUpDown1.Text = "Aktiv"
            End If


        Else
            antaluppkomster_utgangssystem(aktivtutgangssystem, 2) = False
            Button3.BackColor = Color.White

        End If
        check_knappar_farg()
        utgangsramsreduceringklar = False
        Form2.Button6.BackColor = Color.White

        Form2.Stopparedutgang()
    End Sub


    ''' <summary>
    ''' Count 3, index 3. Its button is always visible, because skapaantalspelobjekt only hides
    ''' counts 7 and up.
    ''' </summary>
    Private Sub Button4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button4.Click
        Dim ok As Byte


        For i As Byte = 1 To spelobjekt
            If utgangssystem(aktivtutgangssystem, i, 1) = True Or utgangssystem(aktivtutgangssystem, i, 2) = True Or utgangssystem(aktivtutgangssystem, i, 3) = True Then
                ok = 1
            End If
        Next
        If ok = 0 Then
            MsgBox("Det finns ingen utgångsram", MsgBoxStyle.Exclamation, "Avsaknad av utgångsram")
            Exit Sub
        End If
        If antaluppkomster_utgangssystem(aktivtutgangssystem, 3) = False Then
            antaluppkomster_utgangssystem(aktivtutgangssystem, 3) = True
            Button4.BackColor = Color.Gold
            If DomainUpDown1.Text <> "Grupp" Then
                DomainUpDown1.Text = "Aktiv"
            End If


        Else
            antaluppkomster_utgangssystem(aktivtutgangssystem, 3) = False
            Button4.BackColor = Color.White

        End If
        check_knappar_farg()
        utgangsramsreduceringklar = False
        Form2.Button6.BackColor = Color.White

        Form2.Stopparedutgang()
    End Sub


    ''' <summary>
    ''' Count 4, index 4. A click on an empty frame shows the warning and leaves index 4 unchanged.
    ''' </summary>
    Private Sub Button5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button5.Click
        Dim ok As Byte


        For i As Byte = 1 To spelobjekt
            If utgangssystem(aktivtutgangssystem, i, 1) = True Or utgangssystem(aktivtutgangssystem, i, 2) = True Or utgangssystem(aktivtutgangssystem, i, 3) = True Then
                ok = 1
            End If
        Next
        If ok = 0 Then
            MsgBox("Det finns ingen utgångsram", MsgBoxStyle.Exclamation, "Avsaknad av utgångsram")
            Exit Sub
        End If
        If antaluppkomster_utgangssystem(aktivtutgangssystem, 4) = False Then
            antaluppkomster_utgangssystem(aktivtutgangssystem, 4) = True
            Button5.BackColor = Color.Gold
            If DomainUpDown1.Text <> "Grupp" Then
                DomainUpDown1.Text = "Aktiv"
            End If


        Else
            antaluppkomster_utgangssystem(aktivtutgangssystem, 4) = False
            Button5.BackColor = Color.White

        End If
        check_knappar_farg()
        utgangsramsreduceringklar = False
        Form2.Button6.BackColor = Color.White

        Form2.Stopparedutgang()
    End Sub


    ''' <summary>
    ''' Count 5, index 5. Turning it on while the mode is Inaktiv sets the mode text to Aktiv before
    ''' the colours are refreshed.
    ''' </summary>
    Private Sub Button6_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button6.Click
        Dim ok As Byte


        For i As Byte = 1 To spelobjekt
            If utgangssystem(aktivtutgangssystem, i, 1) = True Or utgangssystem(aktivtutgangssystem, i, 2) = True Or utgangssystem(aktivtutgangssystem, i, 3) = True Then
                ok = 1
            End If
        Next
        If ok = 0 Then
            MsgBox("Det finns ingen utgångsram", MsgBoxStyle.Exclamation, "Avsaknad av utgångsram")
            Exit Sub
        End If
        If antaluppkomster_utgangssystem(aktivtutgangssystem, 5) = False Then
            antaluppkomster_utgangssystem(aktivtutgangssystem, 5) = True
            Button6.BackColor = Color.Gold
            If DomainUpDown1.Text <> "Grupp" Then
                DomainUpDown1.Text = "Aktiv"
            End If

        Else
            antaluppkomster_utgangssystem(aktivtutgangssystem, 5) = False
            Button6.BackColor = Color.White

        End If
        check_knappar_farg()
        utgangsramsreduceringklar = False
        Form2.Button6.BackColor = Color.White

        Form2.Stopparedutgang()
    End Sub

    ''' <summary>
    ''' Count 6, index 6. This is the highest count whose button skapaantalspelobjekt never hides.
    ''' </summary>
    Private Sub Button7_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button7.Click
        Dim ok As Byte


        For i As Byte = 1 To spelobjekt
            If utgangssystem(aktivtutgangssystem, i, 1) = True Or utgangssystem(aktivtutgangssystem, i, 2) = True Or utgangssystem(aktivtutgangssystem, i, 3) = True Then
                ok = 1
            End If
        Next
        If ok = 0 Then
            MsgBox("Det finns ingen utgångsram", MsgBoxStyle.Exclamation, "Avsaknad av utgångsram")
            Exit Sub
        End If
        If antaluppkomster_utgangssystem(aktivtutgangssystem, 6) = False Then
            antaluppkomster_utgangssystem(aktivtutgangssystem, 6) = True
            Button7.BackColor = Color.Gold
            If DomainUpDown1.Text <> "Grupp" Then
                DomainUpDown1.Text = "Aktiv"
            End If
        Else
            antaluppkomster_utgangssystem(aktivtutgangssystem, 6) = False
            Button7.BackColor = Color.White

        End If
        check_knappar_farg()
        utgangsramsreduceringklar = False
        Form2.Button6.BackColor = Color.White

        Form2.Stopparedutgang()
    End Sub


    ''' <summary>
    ''' Count 7, index 7. skapaantalspelobjekt hides this button when spelobjekt is below 7, so it
    ''' can only be clicked for systems with at least seven objects.
    ''' </summary>
    Private Sub Button8_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button8.Click
        Dim ok As Byte


        For i As Byte = 1 To spelobjekt
            If utgangssystem(aktivtutgangssystem, i, 1) = True Or utgangssystem(aktivtutgangssystem, i, 2) = True Or utgangssystem(aktivtutgangssystem, i, 3) = True Then
                ok = 1
            End If
        Next
        If ok = 0 Then
            MsgBox("Det finns ingen utgångsram", MsgBoxStyle.Exclamation, "Avsaknad av utgångsram")
            Exit Sub
        End If
        If antaluppkomster_utgangssystem(aktivtutgangssystem, 7) = False Then
            antaluppkomster_utgangssystem(aktivtutgangssystem, 7) = True
            Button8.BackColor = Color.Gold
            If DomainUpDown1.Text <> "Grupp" Then
                DomainUpDown1.Text = "Aktiv"
            End If


        Else
            antaluppkomster_utgangssystem(aktivtutgangssystem, 7) = False
            Button8.BackColor = Color.White

        End If
        check_knappar_farg()
        utgangsramsreduceringklar = False
        Form2.Button6.BackColor = Color.White

        Form2.Stopparedutgang()
    End Sub

    ''' <summary>
    ''' Count 8, index 8. It is hidden when spelobjekt is below 8. For example, with spelobjekt = 7
    ''' only counts 0 to 7 can be clicked.
    ''' </summary>
    Private Sub Button9_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button9.Click
        Dim ok As Byte
        For i As Byte = 1 To spelobjekt
            If utgangssystem(aktivtutgangssystem, i, 1) = True Or utgangssystem(aktivtutgangssystem, i, 2) = True Or utgangssystem(aktivtutgangssystem, i, 3) = True Then
                ok = 1
            End If
        Next
        If ok = 0 Then
            MsgBox("Det finns ingen utgångsram", MsgBoxStyle.Exclamation, "Avsaknad av utgångsram")
            Exit Sub
        End If
        If antaluppkomster_utgangssystem(aktivtutgangssystem, 8) = False Then
            antaluppkomster_utgangssystem(aktivtutgangssystem, 8) = True
            Button9.BackColor = Color.Gold
            If DomainUpDown1.Text <> "Grupp" Then
                DomainUpDown1.Text = "Aktiv"
            End If


        Else
            antaluppkomster_utgangssystem(aktivtutgangssystem, 8) = False
            Button9.BackColor = Color.White

        End If
        check_knappar_farg()
        utgangsramsreduceringklar = False
        Form2.Button6.BackColor = Color.White

        Form2.Stopparedutgang()
    End Sub

    ''' <summary>
    ''' Count 9, index 9. It is visible only when spelobjekt is 9 or more.
    ''' </summary>
    Private Sub Button10_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button10.Click
        Dim ok As Byte


        For i As Byte = 1 To spelobjekt
            If utgangssystem(aktivtutgangssystem, i, 1) = True Or utgangssystem(aktivtutgangssystem, i, 2) = True Or utgangssystem(aktivtutgangssystem, i, 3) = True Then
                ok = 1
            End If
        Next
        If ok = 0 Then
            MsgBox("Det finns ingen utgångsram", MsgBoxStyle.Exclamation, "Avsaknad av utgångsram")
            Exit Sub
        End If
        If antaluppkomster_utgangssystem(aktivtutgangssystem, 9) = False Then
            antaluppkomster_utgangssystem(aktivtutgangssystem, 9) = True
            Button10.BackColor = Color.Gold
            If DomainUpDown1.Text <> "Grupp" Then
                DomainUpDown1.Text = "Aktiv"
            End If


        Else
            antaluppkomster_utgangssystem(aktivtutgangssystem, 9) = False
            Button10.BackColor = Color.White

        End If
        check_knappar_farg()
        utgangsramsreduceringklar = False
        Form2.Button6.BackColor = Color.White

        Form2.Stopparedutgang()
    End Sub


    ''' <summary>
    ''' Count 10 uses index 10 of antaluppkomster_utgangssystem. This is a separate array from slot
    ''' 10 of utgangsfilter, which holds the filter mode.
    ''' </summary>
    Private Sub Button11_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button11.Click
        Dim ok As Byte


        For i As Byte = 1 To spelobjekt
            If utgangssystem(aktivtutgangssystem, i, 1) = True Or utgangssystem(aktivtutgangssystem, i, 2) = True Or utgangssystem(aktivtutgangssystem, i, 3) = True Then
                ok = 1
            End If
        Next
        If ok = 0 Then
            MsgBox("Det finns ingen utgångsram", MsgBoxStyle.Exclamation, "Avsaknad av utgångsram")
            Exit Sub
        End If

        If antaluppkomster_utgangssystem(aktivtutgangssystem, 10) = False Then
            antaluppkomster_utgangssystem(aktivtutgangssystem, 10) = True
            Button11.BackColor = Color.Gold
            If DomainUpDown1.Text <> "Grupp" Then
                DomainUpDown1.Text = "Aktiv"
            End If


        Else
            antaluppkomster_utgangssystem(aktivtutgangssystem, 10) = False
            Button11.BackColor = Color.White

        End If
        check_knappar_farg()
        utgangsramsreduceringklar = False
        Form2.Button6.BackColor = Color.White


        Form2.Stopparedutgang()
    End Sub


    ''' <summary>
    ''' Count 11, index 11. It is visible only when spelobjekt is 11 or more.
    ''' </summary>
    Private Sub Button12_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button12.Click
        Dim ok As Byte


        For i As Byte = 1 To spelobjekt
            If utgangssystem(aktivtutgangssystem, i, 1) = True Or utgangssystem(aktivtutgangssystem, i, 2) = True Or utgangssystem(aktivtutgangssystem, i, 3) = True Then
                ok = 1
            End If
        Next
        If ok = 0 Then
            MsgBox("Det finns ingen utgångsram", MsgBoxStyle.Exclamation, "Avsaknad av utgångsram")
            Exit Sub
        End If

        If antaluppkomster_utgangssystem(aktivtutgangssystem, 11) = False Then
            antaluppkomster_utgangssystem(aktivtutgangssystem, 11) = True
            Button12.BackColor = Color.Gold
            If DomainUpDown1.Text <> "Grupp" Then
                DomainUpDown1.Text = "Aktiv"
            End If


        Else
            antaluppkomster_utgangssystem(aktivtutgangssystem, 11) = False
            Button12.BackColor = Color.White

        End If
        check_knappar_farg()
        utgangsramsreduceringklar = False
        Form2.Button6.BackColor = Color.White

        Form2.Stopparedutgang()
    End Sub


    ''' <summary>
    ''' Count 12, index 12. It is visible only when spelobjekt is 12 or more.
    ''' </summary>
    Private Sub Button13_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button13.Click
        Dim ok As Byte


        For i As Byte = 1 To spelobjekt
            If utgangssystem(aktivtutgangssystem, i, 1) = True Or utgangssystem(aktivtutgangssystem, i, 2) = True Or utgangssystem(aktivtutgangssystem, i, 3) = True Then
                ok = 1
            End If
        Next
        If ok = 0 Then
            MsgBox("Det finns ingen utgångsram", MsgBoxStyle.Exclamation, "Avsaknad av utgångsram")
            Exit Sub
        End If
        If antaluppkomster_utgangssystem(aktivtutgangssystem, 12) = False Then
            antaluppkomster_utgangssystem(aktivtutgangssystem, 12) = True
            Button13.BackColor = Color.Gold
            If DomainUpDown1.Text <> "Grupp" Then
                DomainUpDown1.Text = "Aktiv"
            End If


        Else
            antaluppkomster_utgangssystem(aktivtutgangssystem, 12) = False
            Button13.BackColor = Color.White

        End If
        check_knappar_farg()
        utgangsramsreduceringklar = False
        Form2.Button6.BackColor = Color.White

        Form2.Stopparedutgang()
    End Sub


    ''' <summary>
    ''' Count 13, index 13. It is visible only when spelobjekt is 13 or more.
    ''' </summary>
    Private Sub Button14_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button14.Click
        Dim ok As Byte

        For i As Byte = 1 To spelobjekt
            If utgangssystem(aktivtutgangssystem, i, 1) = True Or utgangssystem(aktivtutgangssystem, i, 2) = True Or utgangssystem(aktivtutgangssystem, i, 3) = True Then
                ok = 1
            End If
        Next
        If ok = 0 Then
            MsgBox("Det finns ingen utgångsram", MsgBoxStyle.Exclamation, "Avsaknad av utgångsram")
            Exit Sub
        End If
        If antaluppkomster_utgangssystem(aktivtutgangssystem, 13) = False Then
            antaluppkomster_utgangssystem(aktivtutgangssystem, 13) = True
            Button14.BackColor = Color.Gold
            If DomainUpDown1.Text <> "Grupp" Then
                DomainUpDown1.Text = "Aktiv"
            End If
        Else
            antaluppkomster_utgangssystem(aktivtutgangssystem, 13) = False
            Button14.BackColor = Color.White

        End If
        check_knappar_farg()
        utgangsramsreduceringklar = False
        Form2.Button6.BackColor = Color.White

        Form2.Stopparedutgang()
    End Sub


    ''' <summary>
    ''' Toggles index 14 for count 14, whose button is shown only when spelobjekt is at least 14. It
    ''' then refreshes the colours and clears the done flag and the Form2.Button6 colour.
    ''' </summary>
    Private Sub Button15_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button15.Click
        Dim ok As Byte

        For i As Byte = 1 To spelobjekt
            If utgangssystem(aktivtutgangssystem, i, 1) = True Or utgangssystem(aktivtutgangssystem, i, 2) = True Or utgangssystem(aktivtutgangssystem, i, 3) = True Then
                ok = 1
            End If
        Next
        If ok = 0 Then
            MsgBox("Det finns ingen utgångsram", MsgBoxStyle.Exclamation, "Avsaknad av utgångsram")
            Exit Sub
        End If
        If antaluppkomster_utgangssystem(aktivtutgangssystem, 14) = False Then
            antaluppkomster_utgangssystem(aktivtutgangssystem, 14) = True
            Button15.BackColor = Color.Gold

            If DomainUpDown1.Text <> "Grupp" Then
                DomainUpDown1.Text = "Aktiv"
            End If
        Else
            antaluppkomster_utgangssystem(aktivtutgangssystem, 14) = False
            Button15.BackColor = Color.White

        End If
        check_knappar_farg()
        utgangsramsreduceringklar = False
        Form2.Button6.BackColor = Color.White

        Form2.Stopparedutgang()
    End Sub

    ''' <summary>
    ''' Standard stores False in antaluppkomster_utgangssystem_typning for the active system.
    ''' CheckedChanged fires on both buttons when the selection moves, so the Checked test lets only
    ''' the newly chosen button write.
    ''' </summary>
    Private Sub RadioButton1_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButton1.CheckedChanged
        If RadioButton1.Checked = True Then
            antaluppkomster_utgangssystem_typning(aktivtutgangssystem) = False
        End If
    End Sub

    ''' <summary>
    ''' Komprimerad stores True. Together with RadioButton1, exactly one of the pair writes on each
    ''' switch.
    ''' </summary>
    Private Sub RadioButton2_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButton2.CheckedChanged
        If RadioButton2.Checked = True Then
            antaluppkomster_utgangssystem_typning(aktivtutgangssystem) = True
        End If
    End Sub

    ''' <summary>
    ''' Stores the group number for Grupp mode in slot 10 of utgangsfilter_grupp. The designer sets
    ''' Maximum to 30 and the default Minimum is 0, so the value always fits CByte.
    ''' </summary>
    Private Sub NumericUpDown1_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles NumericUpDown1.ValueChanged
        utgangsfilter_grupp(aktivtutgangssystem, 10) = CByte(NumericUpDown1.Value)
    End Sub

    ''' <summary>
    ''' Copies the first sign box (labelled 1 in the designer) into index 1 of
    ''' antaluppkomster_utgangssystem_tecken. The box is coloured Gold when checked and AliceBlue
    ''' when not; the designer creates it hidden.
    ''' </summary>
    Private Sub CheckBox1_CheckedChanged_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBox1.CheckedChanged
        If CheckBox1.Checked = True Then
            antaluppkomster_utgangssystem_tecken(aktivtutgangssystem, 1) = True
        End If
        If CheckBox1.Checked = False Then

            antaluppkomster_utgangssystem_tecken(aktivtutgangssystem, 1) = False

        End If
        If CheckBox1.Checked = True Then
            CheckBox1.BackColor = Color.Gold
        Else
            CheckBox1.BackColor = Color.AliceBlue
        End If
    End Sub

    ''' <summary>
    ''' Same mapping for index 2, the box labelled X.
    ''' </summary>
    Private Sub CheckBox2_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBox2.CheckedChanged
        If CheckBox2.Checked = True Then
            antaluppkomster_utgangssystem_tecken(aktivtutgangssystem, 2) = True
        End If
        If CheckBox2.Checked = False Then
            antaluppkomster_utgangssystem_tecken(aktivtutgangssystem, 2) = False
        End If
        If CheckBox2.Checked = True Then
            CheckBox2.BackColor = Color.Gold
        Else
            CheckBox2.BackColor = Color.AliceBlue
        End If
    End Sub

    ''' <summary>
    ''' Same mapping for index 3, the box labelled 2.
    ''' </summary>
    Private Sub CheckBox3_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBox3.CheckedChanged
        If CheckBox3.Checked = True Then
            antaluppkomster_utgangssystem_tecken(aktivtutgangssystem, 3) = True
        End If
        If CheckBox3.Checked = False Then
            antaluppkomster_utgangssystem_tecken(aktivtutgangssystem, 3) = False
        End If
        If CheckBox3.Checked = True Then
            CheckBox3.BackColor = Color.Gold
        Else
            CheckBox3.BackColor = Color.AliceBlue

        End If
    End Sub


    Private Sub Button30_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button30.Click

    End Sub
End Class
