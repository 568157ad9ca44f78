''' <summary>
''' Longest-run ("följder") filters of the active start system, the counterpart of Form40's count
''' filters. Five rows of count buttons (Button1-14, 15-28, 29-42, 43-56, 57-70 for run lengths 0
''' to 13) toggle antalfoljder_utgangssystem, antalfoljderettor_, antalfoljderkryss_,
''' antalfoljdertvaor_ and antalfoljderekt_utgangssystem (Gold on, White off). DomainUpDown1 to 5
''' set the rows' filter slots 2, 27, 28, 29 and 30 of utgangsfilter (Inaktiv 0, Aktiv 1,
''' Grupp 2, group number in NumericUpDown1 to 5), which the engine reads to run the filters.
''' </summary>
Public Class Form41

    ''' <summary>
    ''' utgangsfilter slot of each row.
    ''' </summary>
    Private ReadOnly filterplats() As Integer = {0, 2, 27, 28, 29, 30}

    Private Function Foljd(ByVal rad As Integer, ByVal n As Integer) As Boolean
        Select Case rad
            Case 1 : Return antalfoljder_utgangssystem(aktivtutgangssystem, n)
            Case 2 : Return antalfoljderettor_utgangssystem(aktivtutgangssystem, n)
            Case 3 : Return antalfoljderkryss_utgangssystem(aktivtutgangssystem, n)
            Case 4 : Return antalfoljdertvaor_utgangssystem(aktivtutgangssystem, n)
            Case Else : Return antalfoljderekt_utgangssystem(aktivtutgangssystem, n)
        End Select
    End Function

    Private Sub Satt_foljd(ByVal rad As Integer, ByVal n As Integer, ByVal varde As Boolean)
        Select Case rad
            Case 1 : antalfoljder_utgangssystem(aktivtutgangssystem, n) = varde
            Case 2 : antalfoljderettor_utgangssystem(aktivtutgangssystem, n) = varde
            Case 3 : antalfoljderkryss_utgangssystem(aktivtutgangssystem, n) = varde
            Case 4 : antalfoljdertvaor_utgangssystem(aktivtutgangssystem, n) = varde
            Case Else : antalfoljderekt_utgangssystem(aktivtutgangssystem, n) = varde
        End Select
    End Sub

    ''' <summary>
    ''' Shows row rad of the active system: its buttons Gold or White from the flags, and its
    ''' selector from the filter slot. The selector is enabled only while a flag is set; with none
    ''' set the slot is cleared. Ends with kollautgangsfilter.
    ''' </summary>
    Private Sub Check_rad(ByVal rad As Integer)
        Dim antal As Byte = 0
        Dim val As DomainUpDown = CType(Me.Controls("DomainUpDown" & rad), DomainUpDown)
        Dim grupp As NumericUpDown = CType(Me.Controls("NumericUpDown" & rad), NumericUpDown)
        For n As Integer = 0 To 13
            Dim knapp As Control = Me.Controls("Button" & ((rad - 1) * 14 + n + 1))
            If Foljd(rad, n) = True Then
                knapp.BackColor = Color.Gold
                If n <= spelobjekt Then antal = 1
            Else
                knapp.BackColor = Color.White
            End If
            knapp.Visible = (n <= spelobjekt)
        Next
        If antal = 1 Then
            val.Enabled = True
            grupp.Enabled = True
        Else
            val.Enabled = False
            grupp.Enabled = False
            utgangsfilter(aktivtutgangssystem, filterplats(rad)) = 0
        End If
        Visa_lage(rad)
        kollautgangsfilter()
    End Sub

    ''' <summary>
    ''' Sets selector rad from its filter slot without changing the slot.
    ''' </summary>
    Private Sub Visa_lage(ByVal rad As Integer)
        Dim val As DomainUpDown = CType(Me.Controls("DomainUpDown" & rad), DomainUpDown)
        Dim grupp As NumericUpDown = CType(Me.Controls("NumericUpDown" & rad), NumericUpDown)
        Select Case utgangsfilter(aktivtutgangssystem, filterplats(rad))
            Case 1
                val.Text = "Aktiv" : val.BackColor = Color.Lime : grupp.Visible = False
            Case 2
                val.Text = "Grupp" : val.BackColor = Color.Cyan : grupp.Visible = True
                grupp.Value = Math.Min(grupp.Maximum, utgangsfilter_grupp(aktivtutgangssystem, filterplats(rad)))
            Case Else
                val.Text = "Inaktiv" : val.BackColor = Color.Tomato : grupp.Visible = False
        End Select
    End Sub

    Public Sub Check_knappar_farg1()
        Check_rad(1)
    End Sub

    Public Sub Check_knappar_farg2()
        Check_rad(2)
    End Sub

    Public Sub Check_knappar_farg3()
        Check_rad(3)
    End Sub

    Public Sub Check_knappar_farg4()
        Check_rad(4)
    End Sub

    Public Sub Check_knappar_farg5()
        Check_rad(5)
    End Sub

    ''' <summary>
    ''' Form18.Button2 turns Gold while any of the five slots (2, 27, 28, 29, 30) is above zero.
    ''' </summary>
    Public Sub kollautgangsfilter()
        If utgangsfilter(aktivtutgangssystem, 2) > 0 Or utgangsfilter(aktivtutgangssystem, 27) > 0 Or utgangsfilter(aktivtutgangssystem, 28) > 0 Or utgangsfilter(aktivtutgangssystem, 29) > 0 Or utgangsfilter(aktivtutgangssystem, 30) > 0 Then
            Form18.Button2.BackColor = Color.Gold
        Else
            Form18.Button2.BackColor = Color.White
        End If
    End Sub

    ''' <summary>
    ''' Voids an earlier start-frame reduction.
    ''' </summary>
    Private Sub markera_ny_reducering()
        Form2.Stopparedutgang()
        utgangsramsreduceringklar = False
        Form2.Button6.BackColor = Color.White
    End Sub

    ''' <summary>
    ''' Toggles one run length of the active system: button b is row (b - 1) \ 14 + 1, length
    ''' (b - 1) Mod 14. Turning a length on makes an inactive row Aktiv. An empty start system is
    ''' refused.
    ''' </summary>
    Private Sub Foljd_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles _
            Button1.Click, Button2.Click, Button3.Click, Button4.Click, Button5.Click, Button6.Click, Button7.Click, Button8.Click, Button9.Click, Button10.Click, _
            Button11.Click, Button12.Click, Button13.Click, Button14.Click, Button15.Click, Button16.Click, Button17.Click, Button18.Click, Button19.Click, Button20.Click, _
            Button21.Click, Button22.Click, Button23.Click, Button24.Click, Button25.Click, Button26.Click, Button27.Click, Button28.Click, Button29.Click, Button30.Click, _
            Button31.Click, Button32.Click, Button33.Click, Button34.Click, Button35.Click, Button36.Click, Button37.Click, Button38.Click, Button39.Click, Button40.Click, _
            Button41.Click, Button42.Click, Button43.Click, Button44.Click, Button45.Click, Button46.Click, Button47.Click, Button48.Click, Button49.Click, Button50.Click, _
            Button51.Click, Button52.Click, Button53.Click, Button54.Click, Button55.Click, Button56.Click, Button57.Click, Button58.Click, Button59.Click, Button60.Click, _
            Button61.Click, Button62.Click, Button63.Click, Button64.Click, Button65.Click, Button66.Click, Button67.Click, Button68.Click, Button69.Click, Button70.Click
        Dim knapp As Button = CType(sender, Button)
        Dim b As Integer = CInt(Mid(knapp.Name, 7))
        Dim rad As Integer = (b - 1) \ 14 + 1
        Dim n As Integer = (b - 1) Mod 14
        Dim radantal As Byte = 0
        For raknare As Integer = 1 To spelobjekt
            If utgangssystem(aktivtutgangssystem, raknare, 1) Or utgangssystem(aktivtutgangssystem, raknare, 2) Or utgangssystem(aktivtutgangssystem, raknare, 3) Then radantal = 1
        Next
        If radantal = 0 Then
            MsgBox("Det finns ingen utgångsram", vbExclamation, "Avsaknad av utgångsram")
            Exit Sub
        End If
        If Foljd(rad, n) = False Then
            Satt_foljd(rad, n, True)
            If utgangsfilter(aktivtutgangssystem, filterplats(rad)) = 0 Then utgangsfilter(aktivtutgangssystem, filterplats(rad)) = 1
        Else
            Satt_foljd(rad, n, False)
        End If
        markera_ny_reducering()
        Check_rad(rad)
    End Sub

    ''' <summary>
    ''' Inaktiv stores 0, Aktiv 1 and Grupp 2 in the row's filter slot.
    ''' </summary>
    Private Sub Lage_SelectedItemChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles DomainUpDown1.SelectedItemChanged, DomainUpDown2.SelectedItemChanged, DomainUpDown3.SelectedItemChanged, DomainUpDown4.SelectedItemChanged, DomainUpDown5.SelectedItemChanged
        Dim val As DomainUpDown = CType(sender, DomainUpDown)
        Dim rad As Integer = CInt(Mid(val.Name, 13))
        Dim lage As Byte = utgangsfilter(aktivtutgangssystem, filterplats(rad))
        If val.Text = "Inaktiv" Then lage = 0
        If val.Text = "Aktiv" Then lage = 1
        If val.Text = "Grupp" Then lage = 2
        If lage = utgangsfilter(aktivtutgangssystem, filterplats(rad)) Then
            Visa_lage(rad)
            Exit Sub
        End If
        utgangsfilter(aktivtutgangssystem, filterplats(rad)) = lage
        If lage = 2 Then utgangsfilter_grupp(aktivtutgangssystem, filterplats(rad)) = CType(Me.Controls("NumericUpDown" & rad), NumericUpDown).Value
        If knapptryck_u = False Then markera_ny_reducering()
        Check_rad(rad)
    End Sub

    Private Sub Grupp_ValueChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles NumericUpDown1.ValueChanged, NumericUpDown2.ValueChanged, NumericUpDown3.ValueChanged, NumericUpDown4.ValueChanged, NumericUpDown5.ValueChanged
        Dim grupp As NumericUpDown = CType(sender, NumericUpDown)
        Dim rad As Integer = CInt(Mid(grupp.Name, 14))
        If utgangsfilter(aktivtutgangssystem, filterplats(rad)) = 2 Then
            utgangsfilter_grupp(aktivtutgangssystem, filterplats(rad)) = grupp.Value
            markera_ny_reducering()
        End If
    End Sub

End Class
