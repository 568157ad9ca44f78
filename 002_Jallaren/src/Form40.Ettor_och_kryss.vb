Partial Public Class Form40
    Inherits System.Windows.Forms.Form

    Friend WithEvents Button7 As Button
    Friend WithEvents Button8 As Button
    Friend WithEvents Button9 As Button

    ''' <summary>
    ''' Toggles antalutips_utgangssystem_ettor index 6 for the active system. The button colour
    ''' tracks the stored flag: gold when True and white when False. The sibling handlers down to
    ''' Button2_Click repeat these steps with indexes 7 to 13.
    ''' </summary>
    Private Sub Button9_Click(sender As Object, e As EventArgs) Handles Button9.Click
        Dim sökarea As Byte
        Dim finns As Byte

        ' The scan walks rows 1 to spelobjekt and does not stop at the first hit. A local Byte
        ' starts at 0, so finns becomes 1 only if some row has sign 1, 2 or 3 set. Or evaluates
        ' all three cells. If spelobjekt is 0, the body never runs. Example: spelobjekt 13 with
        ' only row 5 holding sign 2 ends with finns = 1.
        For sökarea = 1 To spelobjekt
            If utgangssystem(aktivtutgangssystem, sökarea, 1) Or utgangssystem(aktivtutgangssystem, sökarea, 2) Or utgangssystem(aktivtutgangssystem, sökarea, 3) Then
                finns = 1
            End If
        Next

        ' With no sign set anywhere, the handler warns and returns before any flag, colour or
        ' reduction state is touched. A click on an empty starting system is therefore a no-op
        ' apart from the message box.
        If finns = 0 Then
            MsgBox("Det finns ingen utgångsram", MsgBoxStyle.Exclamation, "Avsaknad av utgångsram")
            Exit Sub
        End If

        ' The flag is read and then written with the opposite value, so a second click restores
        ' the previous state and colour.
        If antalutips_utgangssystem_ettor(aktivtutgangssystem, 6) = False Then
            antalutips_utgangssystem_ettor(aktivtutgangssystem, 6) = True
            Button9.BackColor = Color.Gold
            ' Switching a count on moves filter slot 23 to "Aktiv" only when the slot is 0. A
            ' filter already at 1 or 2 keeps its mode, and switching a count off never changes the
            ' filter.
            If utgangsfilter(aktivtutgangssystem, 23) = 0 Then DomainUpDown2.Text = "Aktiv"
        Else
            antalutips_utgangssystem_ettor(aktivtutgangssystem, 6) = False
            Button9.BackColor = Color.White
        End If

        ' Both calls come after the flag and colour have changed. check_knappar_farg2 serves the
        ' slot-23 group, while the Button22 to Button30 group calls check_knappar_farg3.
        Call Form2.Stopparedutgang()
        Call check_knappar_farg2()

        ' This runs on every change that passed the guard, whether the count was switched on or
        ' off. Any earlier reduction is therefore marked unfinished once the allowed counts
        ' differ.
        utgangsramsreduceringklar = False
        Form2.Button6.BackColor = Color.White
    End Sub

    ''' <summary>
    ''' Same guard, toggle and reset order as Button9_Click, acting on
    ''' antalutips_utgangssystem_ettor index 7.
    ''' </summary>
    Private Sub Button8_Click(sender As Object, e As EventArgs) Handles Button8.Click
        Dim sökarea As Byte
        Dim finns As Byte

        For sökarea = 1 To spelobjekt
            If utgangssystem(aktivtutgangssystem, sökarea, 1) Or utgangssystem(aktivtutgangssystem, sökarea, 2) Or utgangssystem(aktivtutgangssystem, sökarea, 3) Then
                finns = 1
            End If
        Next

        ' Same early exit as above: with finns still 0, nothing below runs.
        If finns = 0 Then
            MsgBox("Det finns ingen utgångsram", MsgBoxStyle.Exclamation, "Avsaknad av utgångsram")
            Exit Sub
        End If

        ' Index 7 comes from 15 minus 8, following this group's mapping.
        If antalutips_utgangssystem_ettor(aktivtutgangssystem, 7) = False Then
            antalutips_utgangssystem_ettor(aktivtutgangssystem, 7) = True
            Button8.BackColor = Color.Gold
            ' Only an inactive slot 23 is auto-activated; "Grupp" survives the click.
            If utgangsfilter(aktivtutgangssystem, 23) = 0 Then DomainUpDown2.Text = "Aktiv"
        Else
            antalutips_utgangssystem_ettor(aktivtutgangssystem, 7) = False
            Button8.BackColor = Color.White
        End If

        Call Form2.Stopparedutgang()
        Call check_knappar_farg2()

        utgangsramsreduceringklar = False
        Form2.Button6.BackColor = Color.White
    End Sub

    ''' <summary>
    ''' Toggles antalutips_utgangssystem_ettor index 8 with the same guard and reset sequence.
    ''' </summary>
    Private Sub Button7_Click(sender As Object, e As EventArgs) Handles Button7.Click
        Dim sökarea As Byte
        Dim finns As Byte

        For sökarea = 1 To spelobjekt
            If utgangssystem(aktivtutgangssystem, sökarea, 1) Or utgangssystem(aktivtutgangssystem, sökarea, 2) Or utgangssystem(aktivtutgangssystem, sökarea, 3) Then
                finns = 1
            End If
        Next

        If finns = 0 Then
            MsgBox("Det finns ingen utgångsram", MsgBoxStyle.Exclamation, "Avsaknad av utgångsram")
            Exit Sub
        End If

        ' Example: if index 8 is False, this click sets it True and paints Button7 gold; the next
        ' click sets it False and paints it white.
        If antalutips_utgangssystem_ettor(aktivtutgangssystem, 8) = False Then
            antalutips_utgangssystem_ettor(aktivtutgangssystem, 8) = True
            Button7.BackColor = Color.Gold
            If utgangsfilter(aktivtutgangssystem, 23) = 0 Then DomainUpDown2.Text = "Aktiv"
        Else
            antalutips_utgangssystem_ettor(aktivtutgangssystem, 8) = False
            Button7.BackColor = Color.White
        End If

        Call Form2.Stopparedutgang()
        Call check_knappar_farg2()

        utgangsramsreduceringklar = False
        Form2.Button6.BackColor = Color.White
    End Sub

    ''' <summary>
    ''' Toggles antalutips_utgangssystem_ettor index 9. Button6 here is this form's own button; the
    ''' Form2.Button6 reset at the end is a separate control on Form2.
    ''' </summary>
    Private Sub Button6_Click(sender As Object, e As EventArgs) Handles Button6.Click
        Dim sökarea As Byte
        Dim finns As Byte

        For sökarea = 1 To spelobjekt
            If utgangssystem(aktivtutgangssystem, sökarea, 1) Or utgangssystem(aktivtutgangssystem, sökarea, 2) Or utgangssystem(aktivtutgangssystem, sökarea, 3) Then
                finns = 1
            End If
        Next

        If finns = 0 Then
            MsgBox("Det finns ingen utgångsram", MsgBoxStyle.Exclamation, "Avsaknad av utgångsram")
            Exit Sub
        End If

        If antalutips_utgangssystem_ettor(aktivtutgangssystem, 9) = False Then
            antalutips_utgangssystem_ettor(aktivtutgangssystem, 9) = True
            Button6.BackColor = Color.Gold
            ' Slot 23 is shared by every button in this group, so the first count switched on
            ' activates the filter for all of them.
            If utgangsfilter(aktivtutgangssystem, 23) = 0 Then DomainUpDown2.Text = "Aktiv"
        Else
            antalutips_utgangssystem_ettor(aktivtutgangssystem, 9) = False
            Button6.BackColor = Color.White
        End If

        Call Form2.Stopparedutgang()
        Call check_knappar_farg2()

        utgangsramsreduceringklar = False
        Form2.Button6.BackColor = Color.White
    End Sub

    ''' <summary>
    ''' Toggles antalutips_utgangssystem_ettor index 10 with the same guard and reset sequence.
    ''' </summary>
    Private Sub Button5_Click(sender As Object, e As EventArgs) Handles Button5.Click
        Dim sökarea As Byte
        Dim finns As Byte

        For sökarea = 1 To spelobjekt
            If utgangssystem(aktivtutgangssystem, sökarea, 1) Or utgangssystem(aktivtutgangssystem, sökarea, 2) Or utgangssystem(aktivtutgangssystem, sökarea, 3) Then
                finns = 1
            End If
        Next

        If finns = 0 Then
            MsgBox("Det finns ingen utgångsram", MsgBoxStyle.Exclamation, "Avsaknad av utgångsram")
            Exit Sub
        End If

        ' Index 10 comes from 15 minus 5.
        If antalutips_utgangssystem_ettor(aktivtutgangssystem, 10) = False Then
            antalutips_utgangssystem_ettor(aktivtutgangssystem, 10) = True
            Button5.BackColor = Color.Gold
            If utgangsfilter(aktivtutgangssystem, 23) = 0 Then DomainUpDown2.Text = "Aktiv"
        Else
            antalutips_utgangssystem_ettor(aktivtutgangssystem, 10) = False
            Button5.BackColor = Color.White
        End If

        Call Form2.Stopparedutgang()
        Call check_knappar_farg2()

        utgangsramsreduceringklar = False
        Form2.Button6.BackColor = Color.White
    End Sub

    ''' <summary>
    ''' Toggles antalutips_utgangssystem_ettor index 11 with the same guard and reset sequence.
    ''' </summary>
    Private Sub Button4_Click(sender As Object, e As EventArgs) Handles Button4.Click
        Dim sökarea As Byte
        Dim finns As Byte

        For sökarea = 1 To spelobjekt
            If utgangssystem(aktivtutgangssystem, sökarea, 1) Or utgangssystem(aktivtutgangssystem, sökarea, 2) Or utgangssystem(aktivtutgangssystem, sökarea, 3) Then
                finns = 1
            End If
        Next

        If finns = 0 Then
            MsgBox("Det finns ingen utgångsram", MsgBoxStyle.Exclamation, "Avsaknad av utgångsram")
            Exit Sub
        End If

        If antalutips_utgangssystem_ettor(aktivtutgangssystem, 11) = False Then
            antalutips_utgangssystem_ettor(aktivtutgangssystem, 11) = True
            Button4.BackColor = Color.Gold
            If utgangsfilter(aktivtutgangssystem, 23) = 0 Then DomainUpDown2.Text = "Aktiv"
        Else
            antalutips_utgangssystem_ettor(aktivtutgangssystem, 11) = False
            Button4.BackColor = Color.White
        End If

        ' The order matters: Stopparedutgang and the colour check run before
        ' utgangsramsreduceringklar is cleared.
        Call Form2.Stopparedutgang()
        Call check_knappar_farg2()

        utgangsramsreduceringklar = False
        Form2.Button6.BackColor = Color.White
    End Sub

    ''' <summary>
    ''' Toggles antalutips_utgangssystem_ettor index 12 with the same guard and reset sequence.
    ''' </summary>
    Private Sub Button3_Click(sender As Object, e As EventArgs) Handles Button3.Click
        Dim sökarea As Byte
        Dim finns As Byte

        For sökarea = 1 To spelobjekt
            If utgangssystem(aktivtutgangssystem, sökarea, 1) Or utgangssystem(aktivtutgangssystem, sökarea, 2) Or utgangssystem(aktivtutgangssystem, sökarea, 3) Then
                finns = 1
            End If
        Next

        If finns = 0 Then
            MsgBox("Det finns ingen utgångsram", MsgBoxStyle.Exclamation, "Avsaknad av utgångsram")
            Exit Sub
        End If

        If antalutips_utgangssystem_ettor(aktivtutgangssystem, 12) = False Then
            antalutips_utgangssystem_ettor(aktivtutgangssystem, 12) = True
            Button3.BackColor = Color.Gold
            If utgangsfilter(aktivtutgangssystem, 23) = 0 Then DomainUpDown2.Text = "Aktiv"
        Else
            antalutips_utgangssystem_ettor(aktivtutgangssystem, 12) = False
            Button3.BackColor = Color.White
        End If

        Call Form2.Stopparedutgang()
        Call check_knappar_farg2()

        utgangsramsreduceringklar = False
        Form2.Button6.BackColor = Color.White
    End Sub

    ''' <summary>
    ''' Toggles antalutips_utgangssystem_ettor index 13, the highest index in this group.
    ''' </summary>
    Private Sub Button2_Click(sender As Object, e As EventArgs) Handles Button2.Click
        Dim sökarea As Byte
        Dim finns As Byte

        For sökarea = 1 To spelobjekt
            If utgangssystem(aktivtutgangssystem, sökarea, 1) Or utgangssystem(aktivtutgangssystem, sökarea, 2) Or utgangssystem(aktivtutgangssystem, sökarea, 3) Then
                finns = 1
            End If
        Next

        If finns = 0 Then
            MsgBox("Det finns ingen utgångsram", MsgBoxStyle.Exclamation, "Avsaknad av utgångsram")
            Exit Sub
        End If

        If antalutips_utgangssystem_ettor(aktivtutgangssystem, 13) = False Then
            antalutips_utgangssystem_ettor(aktivtutgangssystem, 13) = True
            Button2.BackColor = Color.Gold
            ' Same auto-activation of slot 23, applied only when it is still 0.
            If utgangsfilter(aktivtutgangssystem, 23) = 0 Then DomainUpDown2.Text = "Aktiv"
        Else
            antalutips_utgangssystem_ettor(aktivtutgangssystem, 13) = False
            Button2.BackColor = Color.White
        End If

        Call Form2.Stopparedutgang()
        Call check_knappar_farg2()

        utgangsramsreduceringklar = False
        Form2.Button6.BackColor = Color.White
    End Sub

    ''' <summary>
    ''' Maps the selected label into utgangsfilter slot 24 for the active system, shows or hides
    ''' NumericUpDown3, and then refreshes this group's colours.
    ''' TextChanged is joined too: when code sets the text, Mono raises only TextChanged and Windows
    ''' raises both, each storing the same mode.
    ''' </summary>
    Private Sub DomainUpDown3_SelectedItemChanged(sender As Object, e As EventArgs) Handles DomainUpDown3.SelectedItemChanged, DomainUpDown3.TextChanged
        ' Tomato is set before the checks. Text matching none of the three labels therefore stays
        ' red and leaves slot 24 unchanged.
        DomainUpDown3.BackColor = Color.Tomato

        If DomainUpDown3.Text = "Inaktiv" Then
            DomainUpDown3.BackColor = Color.Tomato
            utgangsfilter(aktivtutgangssystem, 24) = 0
        End If
        If DomainUpDown3.Text = "Aktiv" Then
            utgangsfilter(aktivtutgangssystem, 24) = 1
            DomainUpDown3.BackColor = Color.Lime
        End If
        ' This If has its own Else, separate from the two checks above. NumericUpDown3 is hidden
        ' for "Inaktiv", "Aktiv" and any other text, and shown only for "Grupp".
        If DomainUpDown3.Text = "Grupp" Then
            NumericUpDown3.Visible = True
            utgangsfilter(aktivtutgangssystem, 24) = 2
            DomainUpDown3.BackColor = Color.Cyan
        Else
            NumericUpDown3.Visible = False
        End If

        ' Stopparedutgang runs here only while knapptryck_u is False; check_knappar_farg3 below
        ' runs either way.
        If knapptryck_u = False Then Call Form2.Stopparedutgang()

        Call check_knappar_farg3()
    End Sub

    ''' <summary>
    ''' Stores the group number for filter slot 24 of the active system each time the value changes,
    ''' independent of whether "Grupp" is selected.
    ''' </summary>
    Private Sub NumericUpDown3_ValueChanged(sender As Object, e As EventArgs) Handles NumericUpDown3.ValueChanged
        ' NumericUpDown.Value is a Decimal. CByte rounds a fraction half to even and throws
        ' OverflowException outside 0 to 255, so the control's range must fit in a Byte.
        utgangsfilter_grupp(aktivtutgangssystem, 24) = CByte(NumericUpDown3.Value)
    End Sub

    ''' <summary>
    ''' Toggles antalutips_utgangssystem_kryss index 0. It uses the same guard, toggle and reset
    ''' steps as the slot-23 group, but pairs with DomainUpDown3, filter slot 24 and
    ''' check_knappar_farg3.
    ''' </summary>
    Private Sub Button30_Click(sender As Object, e As EventArgs) Handles Button30.Click
        Dim sökarea As Byte
        Dim finns As Byte

        For sökarea = 1 To spelobjekt
            If utgangssystem(aktivtutgangssystem, sökarea, 1) Or utgangssystem(aktivtutgangssystem, sökarea, 2) Or utgangssystem(aktivtutgangssystem, sökarea, 3) Then
                finns = 1
            End If
        Next

        If finns = 0 Then
            MsgBox("Det finns ingen utgångsram", MsgBoxStyle.Exclamation, "Avsaknad av utgångsram")
            Exit Sub
        End If

        ' Index 0 comes from 30 minus 30; this group starts at index 0, unlike the other group,
        ' which starts at 6.
        If antalutips_utgangssystem_kryss(aktivtutgangssystem, 0) = False Then
            antalutips_utgangssystem_kryss(aktivtutgangssystem, 0) = True
            Button30.BackColor = Color.Gold
            ' Auto-activation applies only when slot 24 is 0, so a group setting chosen in
            ' DomainUpDown3 is kept.
            If utgangsfilter(aktivtutgangssystem, 24) = 0 Then DomainUpDown3.Text = "Aktiv"
        Else
            antalutips_utgangssystem_kryss(aktivtutgangssystem, 0) = False
            Button30.BackColor = Color.White
        End If

        Call Form2.Stopparedutgang()
        Call check_knappar_farg3()

        utgangsramsreduceringklar = False
        Form2.Button6.BackColor = Color.White
    End Sub

    ''' <summary>
    ''' Toggles antalutips_utgangssystem_kryss index 1 with the same guard and reset sequence.
    ''' </summary>
    Private Sub Button29_Click(sender As Object, e As EventArgs) Handles Button29.Click
        Dim sökarea As Byte
        Dim finns As Byte

        For sökarea = 1 To spelobjekt
            If utgangssystem(aktivtutgangssystem, sökarea, 1) Or utgangssystem(aktivtutgangssystem, sökarea, 2) Or utgangssystem(aktivtutgangssystem, sökarea, 3) Then
                finns = 1
            End If
        Next

        If finns = 0 Then
            MsgBox("Det finns ingen utgångsram", MsgBoxStyle.Exclamation, "Avsaknad av utgångsram")
            Exit Sub
        End If

        If antalutips_utgangssystem_kryss(aktivtutgangssystem, 1) = False Then
            antalutips_utgangssystem_kryss(aktivtutgangssystem, 1) = True
            Button29.BackColor = Color.Gold
            If utgangsfilter(aktivtutgangssystem, 24) = 0 Then DomainUpDown3.Text = "Aktiv"
        Else
            antalutips_utgangssystem_kryss(aktivtutgangssystem, 1) = False
            Button29.BackColor = Color.White
        End If

        Call Form2.Stopparedutgang()
        Call check_knappar_farg3()

        utgangsramsreduceringklar = False
        Form2.Button6.BackColor = Color.White
    End Sub

    ''' <summary>
    ''' Toggles antalutips_utgangssystem_kryss index 2 with the same guard and reset sequence.
    ''' </summary>
    Private Sub Button28_Click(sender As Object, e As EventArgs) Handles Button28.Click
        Dim sökarea As Byte
        Dim finns As Byte

        For sökarea = 1 To spelobjekt
            If utgangssystem(aktivtutgangssystem, sökarea, 1) Or utgangssystem(aktivtutgangssystem, sökarea, 2) Or utgangssystem(aktivtutgangssystem, sökarea, 3) Then
                finns = 1
            End If
        Next

        If finns = 0 Then
            MsgBox("Det finns ingen utgångsram", MsgBoxStyle.Exclamation, "Avsaknad av utgångsram")
            Exit Sub
        End If

        If antalutips_utgangssystem_kryss(aktivtutgangssystem, 2) = False Then
            antalutips_utgangssystem_kryss(aktivtutgangssystem, 2) = True
            Button28.BackColor = Color.Gold
            If utgangsfilter(aktivtutgangssystem, 24) = 0 Then DomainUpDown3.Text = "Aktiv"
        Else
            antalutips_utgangssystem_kryss(aktivtutgangssystem, 2) = False
            Button28.BackColor = Color.White
        End If

        Call Form2.Stopparedutgang()
        Call check_knappar_farg3()

        utgangsramsreduceringklar = False
        Form2.Button6.BackColor = Color.White
    End Sub

    ''' <summary>
    ''' Toggles antalutips_utgangssystem_kryss index 3 with the same guard and reset sequence.
    ''' </summary>
    Private Sub Button27_Click(sender As Object, e As EventArgs) Handles Button27.Click
        Dim sökarea As Byte
        Dim finns As Byte

        For sökarea = 1 To spelobjekt
            If utgangssystem(aktivtutgangssystem, sökarea, 1) Or utgangssystem(aktivtutgangssystem, sökarea, 2) Or utgangssystem(aktivtutgangssystem, sökarea, 3) Then
                finns = 1
            End If
        Next

        If finns = 0 Then
            MsgBox("Det finns ingen utgångsram", MsgBoxStyle.Exclamation, "Avsaknad av utgångsram")
            Exit Sub
        End If

        If antalutips_utgangssystem_kryss(aktivtutgangssystem, 3) = False Then
            antalutips_utgangssystem_kryss(aktivtutgangssystem, 3) = True
            Button27.BackColor = Color.Gold
            If utgangsfilter(aktivtutgangssystem, 24) = 0 Then DomainUpDown3.Text = "Aktiv"
        Else
            antalutips_utgangssystem_kryss(aktivtutgangssystem, 3) = False
            Button27.BackColor = Color.White
        End If

        Call Form2.Stopparedutgang()
        Call check_knappar_farg3()

        utgangsramsreduceringklar = False
        Form2.Button6.BackColor = Color.White
    End Sub

    ''' <summary>
    ''' Toggles antalutips_utgangssystem_kryss index 4 with the same guard and reset sequence.
    ''' </summary>
    Private Sub Button26_Click(sender As Object, e As EventArgs) Handles Button26.Click
        Dim sökarea As Byte
        Dim finns As Byte

        For sökarea = 1 To spelobjekt
            If utgangssystem(aktivtutgangssystem, sökarea, 1) Or utgangssystem(aktivtutgangssystem, sökarea, 2) Or utgangssystem(aktivtutgangssystem, sökarea, 3) Then
                finns = 1
            End If
        Next

        If finns = 0 Then
            MsgBox("Det finns ingen utgångsram", MsgBoxStyle.Exclamation, "Avsaknad av utgångsram")
            Exit Sub
        End If

        If antalutips_utgangssystem_kryss(aktivtutgangssystem, 4) = False Then
            antalutips_utgangssystem_kryss(aktivtutgangssystem, 4) = True
            Button26.BackColor = Color.Gold
            If utgangsfilter(aktivtutgangssystem, 24) = 0 Then DomainUpDown3.Text = "Aktiv"
        Else
            antalutips_utgangssystem_kryss(aktivtutgangssystem, 4) = False
            Button26.BackColor = Color.White
        End If

        Call Form2.Stopparedutgang()
        Call check_knappar_farg3()

        utgangsramsreduceringklar = False
        Form2.Button6.BackColor = Color.White
    End Sub

    ''' <summary>
    ''' Toggles antalutips_utgangssystem_kryss index 5 with the same guard and reset sequence.
    ''' </summary>
    Private Sub Button25_Click(sender As Object, e As EventArgs) Handles Button25.Click
        Dim sökarea As Byte
        Dim finns As Byte

        For sökarea = 1 To spelobjekt
            If utgangssystem(aktivtutgangssystem, sökarea, 1) Or utgangssystem(aktivtutgangssystem, sökarea, 2) Or utgangssystem(aktivtutgangssystem, sökarea, 3) Then
                finns = 1
            End If
        Next

        If finns = 0 Then
            MsgBox("Det finns ingen utgångsram", MsgBoxStyle.Exclamation, "Avsaknad av utgångsram")
            Exit Sub
        End If

        If antalutips_utgangssystem_kryss(aktivtutgangssystem, 5) = False Then
            antalutips_utgangssystem_kryss(aktivtutgangssystem, 5) = True
            Button25.BackColor = Color.Gold
            If utgangsfilter(aktivtutgangssystem, 24) = 0 Then DomainUpDown3.Text = "Aktiv"
        Else
            antalutips_utgangssystem_kryss(aktivtutgangssystem, 5) = False
            Button25.BackColor = Color.White
        End If

        Call Form2.Stopparedutgang()
        Call check_knappar_farg3()

        utgangsramsreduceringklar = False
        Form2.Button6.BackColor = Color.White
    End Sub

    ''' <summary>
    ''' Toggles antalutips_utgangssystem_kryss index 6 with the same guard and reset sequence.
    ''' </summary>
    Private Sub Button24_Click(sender As Object, e As EventArgs) Handles Button24.Click
        Dim sökarea As Byte
        Dim finns As Byte

        For sökarea = 1 To spelobjekt
            If utgangssystem(aktivtutgangssystem, sökarea, 1) Or utgangssystem(aktivtutgangssystem, sökarea, 2) Or utgangssystem(aktivtutgangssystem, sökarea, 3) Then
                finns = 1
            End If
        Next

        If finns = 0 Then
            MsgBox("Det finns ingen utgångsram", MsgBoxStyle.Exclamation, "Avsaknad av utgångsram")
            Exit Sub
        End If

        If antalutips_utgangssystem_kryss(aktivtutgangssystem, 6) = False Then
            antalutips_utgangssystem_kryss(aktivtutgangssystem, 6) = True
            Button24.BackColor = Color.Gold
            If utgangsfilter(aktivtutgangssystem, 24) = 0 Then DomainUpDown3.Text = "Aktiv"
        Else
            antalutips_utgangssystem_kryss(aktivtutgangssystem, 6) = False
            Button24.BackColor = Color.White
        End If

        Call Form2.Stopparedutgang()
        Call check_knappar_farg3()

        utgangsramsreduceringklar = False
        Form2.Button6.BackColor = Color.White
    End Sub

    ''' <summary>
    ''' Toggles antalutips_utgangssystem_kryss index 7 with the same guard and reset sequence.
    ''' </summary>
    Private Sub Button23_Click(sender As Object, e As EventArgs) Handles Button23.Click
        Dim sökarea As Byte
        Dim finns As Byte

        For sökarea = 1 To spelobjekt
            If utgangssystem(aktivtutgangssystem, sökarea, 1) Or utgangssystem(aktivtutgangssystem, sökarea, 2) Or utgangssystem(aktivtutgangssystem, sökarea, 3) Then
                finns = 1
            End If
        Next

        If finns = 0 Then
            MsgBox("Det finns ingen utgångsram", MsgBoxStyle.Exclamation, "Avsaknad av utgångsram")
            Exit Sub
        End If

        If antalutips_utgangssystem_kryss(aktivtutgangssystem, 7) = False Then
            antalutips_utgangssystem_kryss(aktivtutgangssystem, 7) = True
            Button23.BackColor = Color.Gold
            If utgangsfilter(aktivtutgangssystem, 24) = 0 Then DomainUpDown3.Text = "Aktiv"
        Else
            antalutips_utgangssystem_kryss(aktivtutgangssystem, 7) = False
            Button23.BackColor = Color.White
        End If

        Call Form2.Stopparedutgang()
        Call check_knappar_farg3()

        utgangsramsreduceringklar = False
        Form2.Button6.BackColor = Color.White
    End Sub

    ''' <summary>
    ''' Toggles antalutips_utgangssystem_kryss index 8, the highest index in this group (30 minus
    ''' 22).
    ''' </summary>
    Private Sub Button22_Click(sender As Object, e As EventArgs) Handles Button22.Click
        Dim sökarea As Byte
        Dim finns As Byte

        For sökarea = 1 To spelobjekt
            If utgangssystem(aktivtutgangssystem, sökarea, 1) Or utgangssystem(aktivtutgangssystem, sökarea, 2) Or utgangssystem(aktivtutgangssystem, sökarea, 3) Then
                finns = 1
            End If
        Next

        If finns = 0 Then
            MsgBox("Det finns ingen utgångsram", MsgBoxStyle.Exclamation, "Avsaknad av utgångsram")
            Exit Sub
        End If

        If antalutips_utgangssystem_kryss(aktivtutgangssystem, 8) = False Then
            antalutips_utgangssystem_kryss(aktivtutgangssystem, 8) = True
            Button22.BackColor = Color.Gold
            If utgangsfilter(aktivtutgangssystem, 24) = 0 Then DomainUpDown3.Text = "Aktiv"
        Else
            antalutips_utgangssystem_kryss(aktivtutgangssystem, 8) = False
            Button22.BackColor = Color.White
        End If

        Call Form2.Stopparedutgang()
        Call check_knappar_farg3()

        ' As in every toggle, the finished-reduction flag and Form2.Button6 are reset even when
        ' the count was switched off.
        utgangsramsreduceringklar = False
        Form2.Button6.BackColor = Color.White
    End Sub
End Class
