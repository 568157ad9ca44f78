Partial Public Class Form40
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Buttons come in runs of five (Button51–47, 36–32, 21–17, 6–2, 66–62), and
    ''' skapaantalspelobjekt shows or hides each run together. With 12 matches the fifth button of
    ''' each run is dropped.
    ''' </summary>
    Friend WithEvents Button46 As Button
    Friend WithEvents Button47 As Button
    Friend WithEvents Button48 As Button
    Friend WithEvents Button49 As Button
    Friend WithEvents Button50 As Button
    Friend WithEvents Button51 As Button
    Friend WithEvents Button52 As Button
    Friend WithEvents Button53 As Button
    Friend WithEvents Button54 As Button
    Friend WithEvents Button55 As Button
    Friend WithEvents Button56 As Button
    Friend WithEvents Button57 As Button
    Friend WithEvents Button58 As Button
    Friend WithEvents Button59 As Button
    Friend WithEvents Button60 As Button
    Friend WithEvents Label23 As Label
    Friend WithEvents PictureBox1 As PictureBox
    Friend WithEvents PictureBox2 As PictureBox
    Friend WithEvents PictureBox3 As PictureBox
    Friend WithEvents PictureBox4 As PictureBox
    Friend WithEvents PictureBox5 As PictureBox
    ''' <summary>
    ''' Each DomainUpDownN works with NumericUpDownN and one slot of utgangsfilter for the active
    ''' system. Selector 1 uses slot 1, 2 uses slot 23, 3 uses 24, 4 uses 25 and 5 uses 26, and
    ''' these are exactly the five slots kollautgangsfilter inspects.
    ''' </summary>
    Friend WithEvents DomainUpDown1 As DomainUpDown
    Friend WithEvents Button62 As Button
    Friend WithEvents Button63 As Button
    Friend WithEvents Button64 As Button
    Friend WithEvents Button65 As Button
    Friend WithEvents Button66 As Button
    ''' <summary>
    ''' Button75 down to Button71 toggle antalutips_utgangssystem indexes 0 to 4 of the active
    ''' system, and all five feed the enabling of selector 1.
    ''' </summary>
    Friend WithEvents Button71 As Button
    Friend WithEvents Button72 As Button
    Friend WithEvents Button73 As Button
    Friend WithEvents Button74 As Button
    Friend WithEvents Button75 As Button
    Friend WithEvents NumericUpDown1 As NumericUpDown
    Friend WithEvents NumericUpDown2 As NumericUpDown
    Friend WithEvents DomainUpDown2 As DomainUpDown
    Friend WithEvents Button1 As Button
    Friend WithEvents Button2 As Button
    Friend WithEvents Button3 As Button
    Friend WithEvents Button4 As Button
    Friend WithEvents Button5 As Button
    Friend WithEvents Button6 As Button

    ''' <summary>
    ''' Sets button visibility from spelobjekt. Only the values 13 and 12 are handled, so any other
    ''' value leaves every button as it was.
    ''' </summary>
    Sub skapaantalspelobjekt()


        ' With 13 matches every button in all five runs is shown.
        If spelobjekt = 13 Then
            Button51.Visible = True
            Button50.Visible = True
            Button49.Visible = True
            Button48.Visible = True
            Button47.Visible = True
            Button36.Visible = True
            Button35.Visible = True
            Button34.Visible = True
            Button33.Visible = True
            Button32.Visible = True
            Button21.Visible = True
            Button20.Visible = True
            Button19.Visible = True
            Button18.Visible = True
            Button17.Visible = True
            Button6.Visible = True
            Button5.Visible = True
            Button4.Visible = True
            Button3.Visible = True
            Button2.Visible = True
            Button66.Visible = True
            Button65.Visible = True
            Button64.Visible = True
            Button63.Visible = True
            Button62.Visible = True

        End If

        ' With 12 matches the first four buttons of each run stay visible and the fifth (Button47,
        ' 32, 17, 2, 62) is hidden.
        If spelobjekt = 12 Then
            Button51.Visible = True
            Button50.Visible = True
            Button49.Visible = True
            Button48.Visible = True
            Button47.Visible = False
            Button36.Visible = True
            Button35.Visible = True
            Button34.Visible = True
            Button33.Visible = True
            Button32.Visible = False
            Button21.Visible = True
            Button20.Visible = True
            Button19.Visible = True
            Button18.Visible = True
            Button17.Visible = False
            Button6.Visible = True
            Button5.Visible = True
            Button4.Visible = True
            Button3.Visible = True
            Button2.Visible = False
            Button66.Visible = True
            Button65.Visible = True
            Button64.Visible = True
            Button63.Visible = True
            Button62.Visible = False

        End If

    End Sub

    ''' <summary>
    ''' Enables selector 1 only when at least one count flag of the active system is set. Otherwise
    ''' it forces filter slot 1 to 0, and in both cases it ends by repainting Form18.Button1 through
    ''' kollautgangsfilter.
    ''' </summary>
    Public Sub check_knappar_farg1()
        ' WhiteSmoke is only an interim colour, because kollautgangsfilter at the end always
        ' replaces it with Gold or White.
        Form18.Button1.BackColor = Color.WhiteSmoke
        ' antal is used as a yes/no marker: it starts at 0 on every call and becomes 1 once any
        ' flag is found.
        Dim antal As Byte
        DomainUpDown1.Enabled = False

        ' The loop runs from index 0 through spelobjekt inclusive, so with 13 matches it checks 14
        ' flags.
        For n As Integer = 0 To spelobjekt
            If antalutips_utgangssystem(aktivtutgangssystem, n) = True Then
                antal = 1
            End If
        Next

        ' Example: with only index 2 set, antal becomes 1 and both controls are enabled. With no
        ' index set, the slot is zeroed even if the user had chosen Aktiv or Grupp.
        If antal = 1 Then
            DomainUpDown1.Enabled = True
            NumericUpDown1.Enabled = True
        Else
            DomainUpDown1.Enabled = False
            NumericUpDown1.Enabled = False
            DomainUpDown1.Text = "Inaktiv"
            utgangsfilter(aktivtutgangssystem, 1) = 0
        End If

        kollautgangsfilter()

    End Sub
    ''' <summary>
    ''' Form18.Button1 turns Gold if any of the five start-system filter slots (1, 23, 24, 25, 26)
    ''' is above zero, and White otherwise. For example, slot 24 holding 2 with the other four at 0
    ''' is enough for Gold.
    ''' </summary>
    Public Sub kollautgangsfilter()

        If utgangsfilter(aktivtutgangssystem, 1) > 0 Or utgangsfilter(aktivtutgangssystem, 23) > 0 Or utgangsfilter(aktivtutgangssystem, 24) > 0 Or utgangsfilter(aktivtutgangssystem, 25) > 0 Or utgangsfilter(aktivtutgangssystem, 26) > 0 Then
            Form18.Button1.BackColor = Color.Gold
        Else
            Form18.Button1.BackColor = Color.White
        End If

    End Sub
    ''' <summary>
    ''' Follows the same pattern as check_knappar_farg1, but reads antalutips_utgangssystem_ettor
    ''' and clears slot 23 when nothing is flagged.
    ''' </summary>
    Public Sub check_knappar_farg2()
        Form18.Button1.BackColor = Color.WhiteSmoke
        Dim antal2 As Byte = 0
        DomainUpDown2.Enabled = False

        'Kontrollera antalutips
        For n As Integer = 0 To spelobjekt
            If antalutips_utgangssystem_ettor(aktivtutgangssystem, n) = True Then
                antal2 = 1
            End If
        Next

        ' antal2 is explicitly initialised to 0, so the result depends only on the flags found in
        ' this scan.
        If antal2 = 1 Then
            DomainUpDown2.Enabled = True
            NumericUpDown2.Enabled = True
        Else
            DomainUpDown2.Enabled = False
            NumericUpDown2.Enabled = False
            DomainUpDown2.Text = "Inaktiv"
            utgangsfilter(aktivtutgangssystem, 23) = 0
        End If

        kollautgangsfilter()

    End Sub

    ''' <summary>
    ''' Follows the same pattern for antalutips_utgangssystem_kryss, clearing slot 24 when no flag
    ''' is set.
    ''' </summary>
    Public Sub check_knappar_farg3()
        Form18.Button1.BackColor = Color.WhiteSmoke
        Dim antal As Byte
        DomainUpDown3.Enabled = False

        For n As Integer = 0 To spelobjekt

            If antalutips_utgangssystem_kryss(aktivtutgangssystem, n) = True Then
                antal = 1
            End If
        Next

        If antal = 1 Then
            DomainUpDown3.Enabled = True
            NumericUpDown3.Enabled = True
        Else
            DomainUpDown3.Enabled = False
            NumericUpDown3.Enabled = False
            DomainUpDown3.Text = "Inaktiv"
            utgangsfilter(aktivtutgangssystem, 24) = 0
        End If

        kollautgangsfilter()

    End Sub
    ''' <summary>
    ''' Follows the same pattern for antalutips_utgangssystem_tvaor, clearing slot 25. It sets no
    ''' interim WhiteSmoke, so Form18.Button1 goes straight to the colour kollautgangsfilter picks.
    ''' </summary>
    Public Sub check_knappar_farg4()

        Dim antal As Byte

        DomainUpDown4.Enabled = False

        For n As Integer = 0 To spelobjekt

            If antalutips_utgangssystem_tvaor(aktivtutgangssystem, n) = True Then
                antal = 1
            End If
        Next

        If antal = 1 Then
            DomainUpDown4.Enabled = True 'Checkfilterna
            NumericUpDown4.Enabled = True
        Else
            DomainUpDown4.Enabled = False
            NumericUpDown4.Enabled = False
            DomainUpDown4.Text = "Inaktiv" 'Checkfilterna
            utgangsfilter(aktivtutgangssystem, 25) = 0
        End If

        kollautgangsfilter()

    End Sub
    ''' <summary>
    ''' Follows the same pattern for antalutips_utgangssystem_ekt, clearing slot 26 when nothing is
    ''' flagged.
    ''' </summary>
    Public Sub check_knappar_farg5()
        Form18.Button1.BackColor = Color.WhiteSmoke
        Dim antal As Byte = 0

        DomainUpDown5.Enabled = False

        For n As Integer = 0 To spelobjekt

            If antalutips_utgangssystem_ekt(aktivtutgangssystem, n) = True Then
                antal = 1
            End If
        Next

        If antal = 1 Then
            DomainUpDown5.Enabled = True 'Checkfilterna
            NumericUpDown5.Enabled = True
        Else
            DomainUpDown5.Enabled = False
            NumericUpDown5.Enabled = False
            DomainUpDown5.Text = "Inaktiv" 'Checkfilterna
            utgangsfilter(aktivtutgangssystem, 26) = 0
        End If

        kollautgangsfilter()

    End Sub
    ''' <summary>
    ''' Maps the selected text to filter slot 1: Inaktiv stores 0, Aktiv stores 1 and Grupp stores
    ''' 2, each with its own back colour.
    ''' TextChanged is joined too: when code sets the text, Mono raises only TextChanged and Windows
    ''' raises both, each storing the same mode.
    ''' </summary>
    Private Sub DomainUpDown1_SelectedItemChanged_1(sender As Object, e As EventArgs) Handles DomainUpDown1.SelectedItemChanged, DomainUpDown1.TextChanged

        ' Tomato is the starting colour, so any text other than the three known ones stays Tomato
        ' and leaves slot 1 untouched.
        DomainUpDown1.BackColor = Color.Tomato

        If DomainUpDown1.Text = "Inaktiv" Then
            DomainUpDown1.BackColor = Color.Tomato
            utgangsfilter(aktivtutgangssystem, 1) = 0
            NumericUpDown1.Visible = False

        End If
        If DomainUpDown1.Text = "Aktiv" Then
            utgangsfilter(aktivtutgangssystem, 1) = 1
            DomainUpDown1.BackColor = Color.Lime
            NumericUpDown1.Visible = False
        End If

        ' This If/Else has the last word on NumericUpDown1's visibility: the group value is only
        ' offered while Grupp is selected.
        If DomainUpDown1.Text = "Grupp" Then
            NumericUpDown1.Visible = True
            utgangsfilter(aktivtutgangssystem, 1) = 2
            DomainUpDown1.BackColor = Color.Cyan
        Else
            NumericUpDown1.Visible = False
        End If

        ' Form2.Stopparedutgang is called only while knapptryck_u is False. It runs once before
        ' and once after check_knappar_farg1, since that check can reset slot 1 to 0.
        If knapptryck_u = False Then
            Form2.Stopparedutgang()
        End If
        ' Example: choosing Aktiv while no count flag is set stores 1 above, then
        ' check_knappar_farg1 writes 0 back, disables the selector and shows Inaktiv.
        check_knappar_farg1()
        If knapptryck_u = False Then
            Form2.Stopparedutgang()
        End If


    End Sub

    ''' <summary>
    ''' A click stores the current group value into utgangsfilter_grupp slot 1, clears knapptryck
    ''' and runs Form2.Stopparedutgang.
    ''' </summary>
    Private Sub NumericUpDown1_Click(sender As Object, e As EventArgs) Handles NumericUpDown1.Click
        utgangsfilter_grupp(aktivtutgangssystem, 1) = NumericUpDown1.Value
        knapptryck = False
        Form2.Stopparedutgang()
    End Sub
    ''' <summary>
    ''' A value change only stores the group value for the active system; no Form2 call is made
    ''' here.
    ''' </summary>
    Private Sub NumericUpDown1_ValueChanged(sender As Object, e As EventArgs) Handles NumericUpDown1.ValueChanged
        utgangsfilter_grupp(aktivtutgangssystem, 1) = (NumericUpDown1.Value)
    End Sub

    ''' <summary>
    ''' Toggles count flag index 0 of the active system, but only after checking that the start
    ''' frame has at least one outcome marked.
    ''' </summary>
    Private Sub Button75_Click(sender As Object, e As EventArgs) Handles Button75.Click
        Dim radantal3 As Byte 'Kollar om systemet är tomt

        ' Rows run from 1 to spelobjekt, and each row has outcome columns 1 to 3. A single marked
        ' outcome in any row is enough to count as a frame.
        For raknare As Byte = 1 To spelobjekt

            If utgangssystem(aktivtutgangssystem, raknare, 1) Or utgangssystem(aktivtutgangssystem, raknare, 2) Or utgangssystem(aktivtutgangssystem, raknare, 3) = True Then
                radantal3 = 1
            End If

        Next
        ' With an empty frame the handler warns and exits before any flag, colour or Form2 state
        ' is touched.
        If radantal3 = 0 Then
            MsgBox("Det finns ingen utgångsram", vbExclamation, "Avsaknad av utgångsram")
            Exit Sub
        End If

        ' Turning the flag on also switches filter 1 to Aktiv when it was off (slot 1 = 0), so an
        ' existing Aktiv or Grupp choice is kept. Turning it off leaves the filter to
        ' check_knappar_farg1.
        If antalutips_utgangssystem(aktivtutgangssystem, 0) = False Then
            antalutips_utgangssystem(aktivtutgangssystem, 0) = True
            Button75.BackColor = Color.Gold
            If utgangsfilter(aktivtutgangssystem, 1) = 0 Then
                DomainUpDown1.Text = "Aktiv"
            End If


        Else
            antalutips_utgangssystem(aktivtutgangssystem, 0) = False
            Button75.BackColor = Color.White

        End If
        ' After the toggle, check_knappar_farg1 re-evaluates selector 1 and clears slot 1 if this
        ' was the last flag. The reduction-done flag is then reset and Form2.Button6 is painted
        ' White.
        Form2.Stopparedutgang()
        check_knappar_farg1()
        utgangsramsreduceringklar = False

        Form2.Button6.BackColor = Color.White

    End Sub

    ''' <summary>
    ''' Identical to Button75's handler, but toggles count flag index 1.
    ''' </summary>
    Private Sub Button74_Click(sender As Object, e As EventArgs) Handles Button74.Click

        Dim radantal3 As Byte 'Kollar om systemet är tomt

        For raknare As Byte = 1 To spelobjekt

            If utgangssystem(aktivtutgangssystem, raknare, 1) Or utgangssystem(aktivtutgangssystem, raknare, 2) Or utgangssystem(aktivtutgangssystem, raknare, 3) = True Then
                radantal3 = 1
            End If

        Next
        If radantal3 = 0 Then
            MsgBox("Det finns ingen utgångsram", vbExclamation, "Avsaknad av utgångsram")
            Exit Sub
        End If
        ' The Gold/White back colour of this button mirrors the flag value just stored.
        If antalutips_utgangssystem(aktivtutgangssystem, 1) = False Then
            antalutips_utgangssystem(aktivtutgangssystem, 1) = True
            Button74.BackColor = Color.Gold
            If utgangsfilter(aktivtutgangssystem, 1) = 0 Then
                DomainUpDown1.Text = "Aktiv"
            End If
        Else
            antalutips_utgangssystem(aktivtutgangssystem, 1) = False
            Button74.BackColor = Color.White

        End If

        Form2.Stopparedutgang()
        check_knappar_farg1()
        utgangsramsreduceringklar = False

        Form2.Button6.BackColor = Color.White

    End Sub

    ''' <summary>
    ''' Identical to Button75's handler, but toggles count flag index 2.
    ''' </summary>
    Private Sub Button73_Click(sender As Object, e As EventArgs) Handles Button73.Click

        Dim radantal3 As Byte 'Kollar om systemet är tomt

        For raknare As Byte = 1 To spelobjekt

            If utgangssystem(aktivtutgangssystem, raknare, 1) Or utgangssystem(aktivtutgangssystem, raknare, 2) Or utgangssystem(aktivtutgangssystem, raknare, 3) = True Then
                radantal3 = 1
            End If

        Next
        If radantal3 = 0 Then
            MsgBox("Det finns ingen utgångsram", vbExclamation, "Avsaknad av utgångsram")
            Exit Sub
        End If

        If antalutips_utgangssystem(aktivtutgangssystem, 2) = False Then
            antalutips_utgangssystem(aktivtutgangssystem, 2) = True
            Button73.BackColor = Color.Gold
            If utgangsfilter(aktivtutgangssystem, 1) = 0 Then
                DomainUpDown1.Text = "Aktiv"
            End If
        Else
            antalutips_utgangssystem(aktivtutgangssystem, 2) = False
            Button73.BackColor = Color.White

        End If

        Form2.Stopparedutgang()
        check_knappar_farg1()
        utgangsramsreduceringklar = False

        Form2.Button6.BackColor = Color.White

    End Sub

    ''' <summary>
    ''' Identical to Button75's handler, but toggles count flag index 3.
    ''' </summary>
    Private Sub Button72_Click(sender As Object, e As EventArgs) Handles Button72.Click

        Dim radantal3 As Byte 'Kollar om systemet är tomt

        For raknare As Byte = 1 To spelobjekt

            If utgangssystem(aktivtutgangssystem, raknare, 1) Or utgangssystem(aktivtutgangssystem, raknare, 2) Or utgangssystem(aktivtutgangssystem, raknare, 3) = True Then
                radantal3 = 1
            End If

        Next
        If radantal3 = 0 Then
            MsgBox("Det finns ingen utgångsram", vbExclamation, "Avsaknad av utgångsram")
            Exit Sub
        End If

        If antalutips_utgangssystem(aktivtutgangssystem, 3) = False Then
            antalutips_utgangssystem(aktivtutgangssystem, 3) = True
            Button72.BackColor = Color.Gold
            If utgangsfilter(aktivtutgangssystem, 1) = 0 Then
                DomainUpDown1.Text = "Aktiv"
            End If
        Else
            antalutips_utgangssystem(aktivtutgangssystem, 3) = False
            Button72.BackColor = Color.White

        End If
        Form2.Stopparedutgang()
        check_knappar_farg1()
        utgangsramsreduceringklar = False

        Form2.Button6.BackColor = Color.White

    End Sub

    ''' <summary>
    ''' Identical to Button75's handler, but toggles count flag index 4.
    ''' </summary>
    Private Sub Button71_Click(sender As Object, e As EventArgs) Handles Button71.Click

        Dim radantal3 As Byte 'Kollar om systemet är tomt

        For raknare As Byte = 1 To spelobjekt

            If utgangssystem(aktivtutgangssystem, raknare, 1) Or utgangssystem(aktivtutgangssystem, raknare, 2) Or utgangssystem(aktivtutgangssystem, raknare, 3) = True Then
                radantal3 = 1
            End If

        Next
        If radantal3 = 0 Then
            MsgBox("Det finns ingen utgångsram", vbExclamation, "Avsaknad av utgångsram")
            Exit Sub
        End If

        If antalutips_utgangssystem(aktivtutgangssystem, 4) = False Then
            antalutips_utgangssystem(aktivtutgangssystem, 4) = True
            Button71.BackColor = Color.Gold
            If utgangsfilter(aktivtutgangssystem, 1) = 0 Then
                DomainUpDown1.Text = "Aktiv"
            End If
        Else
            antalutips_utgangssystem(aktivtutgangssystem, 4) = False
            Button71.BackColor = Color.White

        End If
        ' The same follow-up as the other four handlers: refresh Form2, re-check selector 1, then
        ' mark the start-frame reduction as not done.
        Form2.Stopparedutgang()
        check_knappar_farg1()
        utgangsramsreduceringklar = False

        Form2.Button6.BackColor = Color.White
    End Sub


End Class
