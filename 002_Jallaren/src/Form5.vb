''' <summary>
''' Count filter of the base frame (antal tecken). Four rows of buttons 0 to 14 toggle the
''' shared Boolean arrays antalettor_grundram, antalkryss_grundram,
''' antaltvaor_grundram and antal_ekt_grundram: a chosen value is a count
''' a row may have. A click flips one entry, paints its button Gold or White and reruns the row's
''' check routine, which sets filter(1), filter(2), filter(3) or filter(21) when any value in the
''' row is chosen; check_knappar_farg then paints Form6.Button1 and voids any earlier reduction.
''' </summary>
Public Class Form5

    Private Sub Form5_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Me.Top = 347
        Me.Left = 140
    End Sub

    ''' <summary>
    ''' Shows only the buttons whose value can occur for the current spelobjekt: all buttons are
    ''' made visible, then the four buttons of each value above spelobjekt (from 7 up) are hidden.
    ''' </summary>
    Sub Skapaantalspelobjekt()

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

        Button30.Visible = True
        Button29.Visible = True
        Button28.Visible = True
        Button27.Visible = True
        Button26.Visible = True
        Button25.Visible = True
        Button24.Visible = True
        Button23.Visible = True
        Button22.Visible = True
        Button21.Visible = True
        Button20.Visible = True
        Button19.Visible = True
        Button18.Visible = True
        Button17.Visible = True
        Button16.Visible = True

        Button45.Visible = True
        Button44.Visible = True
        Button43.Visible = True
        Button42.Visible = True
        Button41.Visible = True
        Button40.Visible = True
        Button39.Visible = True
        Button38.Visible = True
        Button37.Visible = True
        Button36.Visible = True
        Button35.Visible = True
        Button34.Visible = True
        Button33.Visible = True
        Button32.Visible = True
        Button31.Visible = True

        Button60.Visible = True
        Button59.Visible = True
        Button58.Visible = True
        Button57.Visible = True
        Button56.Visible = True
        Button55.Visible = True
        Button54.Visible = True
        Button53.Visible = True
        Button52.Visible = True
        Button51.Visible = True
        Button50.Visible = True
        Button49.Visible = True
        Button48.Visible = True
        Button47.Visible = True
        Button46.Visible = True

        If spelobjekt < 14 Then
            Button15.Visible = False
            Button16.Visible = False
            Button31.Visible = False
            Button46.Visible = False
        End If
        If spelobjekt < 13 Then
            Button14.Visible = False
            Button17.Visible = False
            Button32.Visible = False
            Button47.Visible = False
        End If
        If spelobjekt < 12 Then
            Button13.Visible = False
            Button18.Visible = False
            Button33.Visible = False
            Button48.Visible = False
        End If
        If spelobjekt < 11 Then
            Button12.Visible = False
            Button19.Visible = False
            Button34.Visible = False
            Button49.Visible = False
        End If
        If spelobjekt < 10 Then
            Button11.Visible = False
            Button20.Visible = False
            Button35.Visible = False
            Button50.Visible = False
        End If
        If spelobjekt < 9 Then
            Button10.Visible = False
            Button21.Visible = False
            Button36.Visible = False
            Button51.Visible = False
        End If
        If spelobjekt < 8 Then
            Button9.Visible = False
            Button22.Visible = False
            Button37.Visible = False
            Button52.Visible = False
        End If
        If spelobjekt < 7 Then
            Button8.Visible = False
            Button23.Visible = False
            Button38.Visible = False
            Button53.Visible = False
        End If
    End Sub

#Region "SUBS"

    ''' <summary>
    ''' Sets filter(1) when any entry of antalettor_grundram is chosen and clears it when none is.
    ''' </summary>
    Sub Check_antal_ettor_grundram()
        filter(1) = False
        For i = 0 To 14
            If antalettor_grundram(i) = True Then
                filter(1) = True
            End If
        Next
        check_knappar_farg()
    End Sub

    ''' <summary>
    ''' Sets filter(2) when any entry of antalkryss_grundram is chosen and clears it when none is.
    ''' </summary>
    Sub Check_antal_kryss_grundram()
        filter(2) = False
        For i = 0 To 14
            If antalkryss_grundram(i) = True Then
                filter(2) = True
            End If
        Next
        check_knappar_farg()
    End Sub

    ''' <summary>
    ''' Sets filter(3) when any entry of antaltvaor_grundram is chosen and clears it when none is.
    ''' </summary>
    Sub check_antal_tvaor_grundram()
        filter(3) = False
        For i = 0 To 14
            If antaltvaor_grundram(i) = True Then
                filter(3) = True
            End If
        Next
        check_knappar_farg()
    End Sub

    ''' <summary>
    ''' Sets filter(21) when any entry of antal_ekt_grundram is chosen and clears it when none is.
    ''' </summary>
    Sub Check_antal_ekt_grundram()
        filter(21) = False
        For i = 0 To 14
            If antal_ekt_grundram(i) = True Then
                filter(21) = True
            End If
        Next
        check_knappar_farg()
    End Sub

    ''' <summary>
    ''' Form6.Button1 is Gold while any of the four flags of this screen is on, WhiteSmoke when none
    ''' is. Any change voids earlier results: both reduction-done flags are cleared, Form2.Button6
    ''' goes back to White and Form2.Stoppared is called.
    ''' </summary>
    Sub check_knappar_farg()
        If filter(1) Or filter(2) Or filter(3) Or filter(21) Then
            Form6.Button1.BackColor = Color.Gold
        Else
            Form6.Button1.BackColor = Color.WhiteSmoke
        End If
        grundramsreduceringklar = False
        utgangsramsreduceringklar = False
        Form2.Button6.BackColor = Color.White
        Form2.Stoppared()
    End Sub

#End Region

#Region "BUTTONS"

    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click
        If antalettor_grundram(0) = False Then
            antalettor_grundram(0) = True
            Button1.BackColor = Color.Gold
        Else
            antalettor_grundram(0) = False
            Button1.BackColor = Color.White
        End If
        Check_antal_ettor_grundram()
    End Sub

    Private Sub Button2_Click(sender As Object, e As EventArgs) Handles Button2.Click
        If antalettor_grundram(1) = False Then
            antalettor_grundram(1) = True
            Button2.BackColor = Color.Gold
        Else
            antalettor_grundram(1) = False
            Button2.BackColor = Color.White
        End If
        Check_antal_ettor_grundram()
    End Sub

    Private Sub Button3_Click(sender As Object, e As EventArgs) Handles Button3.Click
        If antalettor_grundram(2) = False Then
            antalettor_grundram(2) = True
            Button3.BackColor = Color.Gold
        Else
            antalettor_grundram(2) = False
            Button3.BackColor = Color.White
        End If
        Check_antal_ettor_grundram()
    End Sub

    Private Sub Button4_Click(sender As Object, e As EventArgs) Handles Button4.Click
        If antalettor_grundram(3) = False Then
            antalettor_grundram(3) = True
            Button4.BackColor = Color.Gold
        Else
            antalettor_grundram(3) = False
            Button4.BackColor = Color.White
        End If
        Check_antal_ettor_grundram()
    End Sub

    Private Sub Button5_Click(sender As Object, e As EventArgs) Handles Button5.Click
        If antalettor_grundram(4) = False Then
            antalettor_grundram(4) = True
            Button5.BackColor = Color.Gold
        Else
            antalettor_grundram(4) = False
            Button5.BackColor = Color.White
        End If
        Check_antal_ettor_grundram()
    End Sub

    Private Sub Button6_Click(sender As Object, e As EventArgs) Handles Button6.Click
        If antalettor_grundram(5) = False Then
            antalettor_grundram(5) = True
            Button6.BackColor = Color.Gold
        Else
            antalettor_grundram(5) = False
            Button6.BackColor = Color.White
        End If
        Check_antal_ettor_grundram()
    End Sub

    Private Sub Button7_Click(sender As Object, e As EventArgs) Handles Button7.Click
        If antalettor_grundram(6) = False Then
            antalettor_grundram(6) = True
            Button7.BackColor = Color.Gold
        Else
            antalettor_grundram(6) = False
            Button7.BackColor = Color.White
        End If
        Check_antal_ettor_grundram()
    End Sub

    Private Sub Button8_Click(sender As Object, e As EventArgs) Handles Button8.Click
        If antalettor_grundram(7) = False Then
            antalettor_grundram(7) = True
            Button8.BackColor = Color.Gold
        Else
            antalettor_grundram(7) = False
            Button8.BackColor = Color.White
        End If
        Check_antal_ettor_grundram()
    End Sub

    Private Sub Button9_Click(sender As Object, e As EventArgs) Handles Button9.Click
        If antalettor_grundram(8) = False Then
            antalettor_grundram(8) = True
            Button9.BackColor = Color.Gold
        Else
            antalettor_grundram(8) = False
            Button9.BackColor = Color.White
        End If
        Check_antal_ettor_grundram()
    End Sub

    Private Sub Button10_Click(sender As Object, e As EventArgs) Handles Button10.Click
        If antalettor_grundram(9) = False Then
            antalettor_grundram(9) = True
            Button10.BackColor = Color.Gold
        Else
            antalettor_grundram(9) = False
            Button10.BackColor = Color.White
        End If
        Check_antal_ettor_grundram()
    End Sub

    Private Sub Button11_Click(sender As Object, e As EventArgs) Handles Button11.Click
        If antalettor_grundram(10) = False Then
            antalettor_grundram(10) = True
            Button11.BackColor = Color.Gold
        Else
            antalettor_grundram(10) = False
            Button11.BackColor = Color.White
        End If
        Check_antal_ettor_grundram()
    End Sub

    Private Sub Button12_Click(sender As Object, e As EventArgs) Handles Button12.Click
        If antalettor_grundram(11) = False Then
            antalettor_grundram(11) = True
            Button12.BackColor = Color.Gold
        Else
            antalettor_grundram(11) = False
            Button12.BackColor = Color.White
        End If
        Check_antal_ettor_grundram()
    End Sub

    Private Sub Button13_Click(sender As Object, e As EventArgs) Handles Button13.Click
        If antalettor_grundram(12) = False Then
            antalettor_grundram(12) = True
            Button13.BackColor = Color.Gold
        Else
            antalettor_grundram(12) = False
            Button13.BackColor = Color.White
        End If
        Check_antal_ettor_grundram()
    End Sub

    Private Sub Button14_Click(sender As Object, e As EventArgs) Handles Button14.Click
        If antalettor_grundram(13) = False Then
            antalettor_grundram(13) = True
            Button14.BackColor = Color.Gold
        Else
            antalettor_grundram(13) = False
            Button14.BackColor = Color.White
        End If
        Check_antal_ettor_grundram()
    End Sub

    Private Sub Button15_Click(sender As Object, e As EventArgs) Handles Button15.Click
        If antalettor_grundram(14) = False Then
            antalettor_grundram(14) = True
            Button15.BackColor = Color.Gold
        Else
            antalettor_grundram(14) = False
            Button15.BackColor = Color.White
        End If
        Check_antal_ettor_grundram()
    End Sub

    Private Sub Button30_Click(sender As Object, e As EventArgs) Handles Button30.Click
        If antalkryss_grundram(0) = False Then
            antalkryss_grundram(0) = True
            Button30.BackColor = Color.Gold
        Else
            antalkryss_grundram(0) = False
            Button30.BackColor = Color.White
        End If
        Check_antal_kryss_grundram()
    End Sub

    Private Sub Button29_Click(sender As Object, e As EventArgs) Handles Button29.Click
        If antalkryss_grundram(1) = False Then
            antalkryss_grundram(1) = True
            Button29.BackColor = Color.Gold
        Else
            antalkryss_grundram(1) = False
            Button29.BackColor = Color.White
        End If
        Check_antal_kryss_grundram()
    End Sub

    Private Sub Button28_Click(sender As Object, e As EventArgs) Handles Button28.Click
        If antalkryss_grundram(2) = False Then
            antalkryss_grundram(2) = True
            Button28.BackColor = Color.Gold
        Else
            antalkryss_grundram(2) = False
            Button28.BackColor = Color.White
        End If
        Check_antal_kryss_grundram()
    End Sub

    Private Sub Button27_Click(sender As Object, e As EventArgs) Handles Button27.Click
        If antalkryss_grundram(3) = False Then
            antalkryss_grundram(3) = True
            Button27.BackColor = Color.Gold
        Else
            antalkryss_grundram(3) = False
            Button27.BackColor = Color.White
        End If
        Check_antal_kryss_grundram()
    End Sub

    Private Sub Button26_Click(sender As Object, e As EventArgs) Handles Button26.Click
        If antalkryss_grundram(4) = False Then
            antalkryss_grundram(4) = True
            Button26.BackColor = Color.Gold
        Else
            antalkryss_grundram(4) = False
            Button26.BackColor = Color.White
        End If
        Check_antal_kryss_grundram()
    End Sub

    Private Sub Button25_Click(sender As Object, e As EventArgs) Handles Button25.Click
        If antalkryss_grundram(5) = False Then
            antalkryss_grundram(5) = True
            Button25.BackColor = Color.Gold
        Else
            antalkryss_grundram(5) = False
            Button25.BackColor = Color.White
        End If
        Check_antal_kryss_grundram()
    End Sub

    Private Sub Button24_Click(sender As Object, e As EventArgs) Handles Button24.Click
        If antalkryss_grundram(6) = False Then
            antalkryss_grundram(6) = True
            Button24.BackColor = Color.Gold
        Else
            antalkryss_grundram(6) = False
            Button24.BackColor = Color.White
        End If
        Check_antal_kryss_grundram()
    End Sub

    Private Sub Button23_Click(sender As Object, e As EventArgs) Handles Button23.Click
        If antalkryss_grundram(7) = False Then
            antalkryss_grundram(7) = True
            Button23.BackColor = Color.Gold
        Else
            antalkryss_grundram(7) = False
            Button23.BackColor = Color.White
        End If
        Check_antal_kryss_grundram()
    End Sub

    Private Sub Button22_Click(sender As Object, e As EventArgs) Handles Button22.Click
        If antalkryss_grundram(8) = False Then
            antalkryss_grundram(8) = True
            Button22.BackColor = Color.Gold
        Else
            antalkryss_grundram(8) = False
            Button22.BackColor = Color.White
        End If
        Check_antal_kryss_grundram()
    End Sub

    Private Sub Button21_Click(sender As Object, e As EventArgs) Handles Button21.Click
        If antalkryss_grundram(9) = False Then
            antalkryss_grundram(9) = True
            Button21.BackColor = Color.Gold
        Else
            antalkryss_grundram(9) = False
            Button21.BackColor = Color.White
        End If
        Check_antal_kryss_grundram()
    End Sub

    Private Sub Button20_Click(sender As Object, e As EventArgs) Handles Button20.Click
        If antalkryss_grundram(10) = False Then
            antalkryss_grundram(10) = True
            Button20.BackColor = Color.Gold
        Else
            antalkryss_grundram(10) = False
            Button20.BackColor = Color.White
        End If
        Check_antal_kryss_grundram()
    End Sub

    Private Sub Button19_Click(sender As Object, e As EventArgs) Handles Button19.Click
        If antalkryss_grundram(11) = False Then
            antalkryss_grundram(11) = True
            Button19.BackColor = Color.Gold
        Else
            antalkryss_grundram(11) = False
            Button19.BackColor = Color.White
        End If
        Check_antal_kryss_grundram()
    End Sub

    Private Sub Button18_Click(sender As Object, e As EventArgs) Handles Button18.Click
        If antalkryss_grundram(12) = False Then
            antalkryss_grundram(12) = True
            Button18.BackColor = Color.Gold
        Else
            antalkryss_grundram(12) = False
            Button18.BackColor = Color.White
        End If
        Check_antal_kryss_grundram()
    End Sub

    Private Sub Button17_Click(sender As Object, e As EventArgs) Handles Button17.Click
        If antalkryss_grundram(13) = False Then
            antalkryss_grundram(13) = True
            Button17.BackColor = Color.Gold
        Else
            antalkryss_grundram(13) = False
            Button17.BackColor = Color.White
        End If
        Check_antal_kryss_grundram()
    End Sub

    Private Sub Button16_Click(sender As Object, e As EventArgs) Handles Button16.Click
        If antalkryss_grundram(14) = False Then
            antalkryss_grundram(14) = True
            Button16.BackColor = Color.Gold
        Else
            antalkryss_grundram(14) = False
            Button16.BackColor = Color.White
        End If
        Check_antal_kryss_grundram()
    End Sub

    Private Sub Button45_Click(sender As Object, e As EventArgs) Handles Button45.Click
        If antaltvaor_grundram(0) = False Then
            antaltvaor_grundram(0) = True
            Button45.BackColor = Color.Gold
        Else
            antaltvaor_grundram(0) = False
            Button45.BackColor = Color.White
        End If
        check_antal_tvaor_grundram()
    End Sub

    Private Sub Button44_Click(sender As Object, e As EventArgs) Handles Button44.Click
        If antaltvaor_grundram(1) = False Then
            antaltvaor_grundram(1) = True
            Button44.BackColor = Color.Gold
        Else
            antaltvaor_grundram(1) = False
            Button44.BackColor = Color.White
        End If
        check_antal_tvaor_grundram()
    End Sub

    Private Sub Button43_Click(sender As Object, e As EventArgs) Handles Button43.Click
        If antaltvaor_grundram(2) = False Then
            antaltvaor_grundram(2) = True
            Button43.BackColor = Color.Gold
        Else
            antaltvaor_grundram(2) = False
            Button43.BackColor = Color.White
        End If
        check_antal_tvaor_grundram()
    End Sub

    Private Sub Button42_Click(sender As Object, e As EventArgs) Handles Button42.Click
        If antaltvaor_grundram(3) = False Then
            antaltvaor_grundram(3) = True
            Button42.BackColor = Color.Gold
        Else
            antaltvaor_grundram(3) = False
            Button42.BackColor = Color.White
        End If
        check_antal_tvaor_grundram()
    End Sub

    Private Sub Button41_Click(sender As Object, e As EventArgs) Handles Button41.Click
        If antaltvaor_grundram(4) = False Then
            antaltvaor_grundram(4) = True
            Button41.BackColor = Color.Gold
        Else
            antaltvaor_grundram(4) = False
            Button41.BackColor = Color.White
        End If
        check_antal_tvaor_grundram()
    End Sub

    Private Sub Button40_Click(sender As Object, e As EventArgs) Handles Button40.Click
        If antaltvaor_grundram(5) = False Then
            antaltvaor_grundram(5) = True
            Button40.BackColor = Color.Gold
        Else
            antaltvaor_grundram(5) = False
            Button40.BackColor = Color.White
        End If
        check_antal_tvaor_grundram()
    End Sub

    Private Sub Button39_Click(sender As Object, e As EventArgs) Handles Button39.Click
        If antaltvaor_grundram(6) = False Then
            antaltvaor_grundram(6) = True
            Button39.BackColor = Color.Gold
        Else
            antaltvaor_grundram(6) = False
            Button39.BackColor = Color.White
        End If
        check_antal_tvaor_grundram()
    End Sub

    Private Sub Button38_Click(sender As Object, e As EventArgs) Handles Button38.Click
        If antaltvaor_grundram(7) = False Then
            antaltvaor_grundram(7) = True
            Button38.BackColor = Color.Gold
        Else
            antaltvaor_grundram(7) = False
            Button38.BackColor = Color.White
        End If
        check_antal_tvaor_grundram()
    End Sub

    Private Sub Button37_Click(sender As Object, e As EventArgs) Handles Button37.Click
        If antaltvaor_grundram(8) = False Then
            antaltvaor_grundram(8) = True
            Button37.BackColor = Color.Gold
        Else
            antaltvaor_grundram(8) = False
            Button37.BackColor = Color.White
        End If
        check_antal_tvaor_grundram()
    End Sub

    Private Sub Button36_Click(sender As Object, e As EventArgs) Handles Button36.Click
        If antaltvaor_grundram(9) = False Then
            antaltvaor_grundram(9) = True
            Button36.BackColor = Color.Gold
        Else
            antaltvaor_grundram(9) = False
            Button36.BackColor = Color.White
        End If
        check_antal_tvaor_grundram()
    End Sub

    Private Sub Button35_Click(sender As Object, e As EventArgs) Handles Button35.Click
        If antaltvaor_grundram(10) = False Then
            antaltvaor_grundram(10) = True
            Button35.BackColor = Color.Gold
        Else
            antaltvaor_grundram(10) = False
            Button35.BackColor = Color.White
        End If
        check_antal_tvaor_grundram()
    End Sub

    Private Sub Button34_Click(sender As Object, e As EventArgs) Handles Button34.Click
        If antaltvaor_grundram(11) = False Then
            antaltvaor_grundram(11) = True
            Button34.BackColor = Color.Gold
        Else
            antaltvaor_grundram(11) = False
            Button34.BackColor = Color.White
        End If
        check_antal_tvaor_grundram()
    End Sub

    Private Sub Button33_Click(sender As Object, e As EventArgs) Handles Button33.Click
        If antaltvaor_grundram(12) = False Then
            antaltvaor_grundram(12) = True
            Button33.BackColor = Color.Gold
        Else
            antaltvaor_grundram(12) = False
            Button33.BackColor = Color.White
        End If
        check_antal_tvaor_grundram()
    End Sub

    Private Sub Button32_Click(sender As Object, e As EventArgs) Handles Button32.Click
        If antaltvaor_grundram(13) = False Then
            antaltvaor_grundram(13) = True
            Button32.BackColor = Color.Gold
        Else
            antaltvaor_grundram(13) = False
            Button32.BackColor = Color.White
        End If
        check_antal_tvaor_grundram()
    End Sub

    Private Sub Button31_Click(sender As Object, e As EventArgs) Handles Button31.Click
        If antaltvaor_grundram(14) = False Then
            antaltvaor_grundram(14) = True
            Button31.BackColor = Color.Gold
        Else
            antaltvaor_grundram(14) = False
            Button31.BackColor = Color.White
        End If
        check_antal_tvaor_grundram()
    End Sub

    Private Sub Button60_Click(sender As Object, e As EventArgs) Handles Button60.Click
        If antal_ekt_grundram(0) = False Then
            antal_ekt_grundram(0) = True
            Button60.BackColor = Color.Gold
        Else
            antal_ekt_grundram(0) = False
            Button60.BackColor = Color.White
        End If
        Check_antal_ekt_grundram()
    End Sub

    Private Sub Button59_Click(sender As Object, e As EventArgs) Handles Button59.Click
        If antal_ekt_grundram(1) = False Then
            antal_ekt_grundram(1) = True
            Button59.BackColor = Color.Gold
        Else
            antal_ekt_grundram(1) = False
            Button59.BackColor = Color.White
        End If
        Check_antal_ekt_grundram()
    End Sub

    Private Sub Button58_Click(sender As Object, e As EventArgs) Handles Button58.Click
        If antal_ekt_grundram(2) = False Then
            antal_ekt_grundram(2) = True
            Button58.BackColor = Color.Gold
        Else
            antal_ekt_grundram(2) = False
            Button58.BackColor = Color.White
        End If
        Check_antal_ekt_grundram()
    End Sub

    Private Sub Button57_Click(sender As Object, e As EventArgs) Handles Button57.Click
        If antal_ekt_grundram(3) = False Then
            antal_ekt_grundram(3) = True
            Button57.BackColor = Color.Gold
        Else
            antal_ekt_grundram(3) = False
            Button57.BackColor = Color.White
        End If
        Check_antal_ekt_grundram()
    End Sub

    Private Sub Button56_Click(sender As Object, e As EventArgs) Handles Button56.Click
        If antal_ekt_grundram(4) = False Then
            antal_ekt_grundram(4) = True
            Button56.BackColor = Color.Gold
        Else
            antal_ekt_grundram(4) = False
            Button56.BackColor = Color.White
        End If
        Check_antal_ekt_grundram()
    End Sub

    Private Sub Button55_Click(sender As Object, e As EventArgs) Handles Button55.Click
        If antal_ekt_grundram(5) = False Then
            antal_ekt_grundram(5) = True
            Button55.BackColor = Color.Gold
        Else
            antal_ekt_grundram(5) = False
            Button55.BackColor = Color.White
        End If
        Check_antal_ekt_grundram()
    End Sub

    Private Sub Button54_Click(sender As Object, e As EventArgs) Handles Button54.Click
        If antal_ekt_grundram(6) = False Then
            antal_ekt_grundram(6) = True
            Button54.BackColor = Color.Gold
        Else
            antal_ekt_grundram(6) = False
            Button54.BackColor = Color.White
        End If
        Check_antal_ekt_grundram()
    End Sub

    Private Sub Button53_Click(sender As Object, e As EventArgs) Handles Button53.Click
        If antal_ekt_grundram(7) = False Then
            antal_ekt_grundram(7) = True
            Button53.BackColor = Color.Gold
        Else
            antal_ekt_grundram(7) = False
            Button53.BackColor = Color.White
        End If
        Check_antal_ekt_grundram()
    End Sub

    Private Sub Button52_Click(sender As Object, e As EventArgs) Handles Button52.Click
        If antal_ekt_grundram(8) = False Then
            antal_ekt_grundram(8) = True
            Button52.BackColor = Color.Gold
        Else
            antal_ekt_grundram(8) = False
            Button52.BackColor = Color.White
        End If
        Check_antal_ekt_grundram()
    End Sub

    Private Sub Button51_Click(sender As Object, e As EventArgs) Handles Button51.Click
        If antal_ekt_grundram(9) = False Then
            antal_ekt_grundram(9) = True
            Button51.BackColor = Color.Gold
        Else
            antal_ekt_grundram(9) = False
            Button51.BackColor = Color.White
        End If
        Check_antal_ekt_grundram()
    End Sub

    Private Sub Button50_Click(sender As Object, e As EventArgs) Handles Button50.Click
        If antal_ekt_grundram(10) = False Then
            antal_ekt_grundram(10) = True
            Button50.BackColor = Color.Gold
        Else
            antal_ekt_grundram(10) = False
            Button50.BackColor = Color.White
        End If
        Check_antal_ekt_grundram()
    End Sub

    Private Sub Button49_Click(sender As Object, e As EventArgs) Handles Button49.Click
        If antal_ekt_grundram(11) = False Then
            antal_ekt_grundram(11) = True
            Button49.BackColor = Color.Gold
        Else
            antal_ekt_grundram(11) = False
            Button49.BackColor = Color.White
        End If
        Check_antal_ekt_grundram()
    End Sub

    Private Sub Button48_Click(sender As Object, e As EventArgs) Handles Button48.Click
        If antal_ekt_grundram(12) = False Then
            antal_ekt_grundram(12) = True
            Button48.BackColor = Color.Gold
        Else
            antal_ekt_grundram(12) = False
            Button48.BackColor = Color.White
        End If
        Check_antal_ekt_grundram()
    End Sub

    Private Sub Button47_Click(sender As Object, e As EventArgs) Handles Button47.Click
        If antal_ekt_grundram(13) = False Then
            antal_ekt_grundram(13) = True
            Button47.BackColor = Color.Gold
        Else
            antal_ekt_grundram(13) = False
            Button47.BackColor = Color.White
        End If
        Check_antal_ekt_grundram()
    End Sub

    Private Sub Button46_Click(sender As Object, e As EventArgs) Handles Button46.Click
        If antal_ekt_grundram(14) = False Then
            antal_ekt_grundram(14) = True
            Button46.BackColor = Color.Gold
        Else
            antal_ekt_grundram(14) = False
            Button46.BackColor = Color.White
        End If
        Check_antal_ekt_grundram()
    End Sub

#End Region

#Region "RENSA ALLT"

    ''' <summary>
    ''' Clears row 1: every entry of antalettor_grundram is set to False and its buttons go White.
    ''' </summary>
    Private Sub PictureBox1_Click(sender As Object, e As EventArgs) Handles PictureBox1.Click
        For i = 0 To 14
            antalettor_grundram(i) = False
        Next
        Button1.BackColor = Color.White
        Button2.BackColor = Color.White
        Button3.BackColor = Color.White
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
        Check_antal_ettor_grundram()
    End Sub

    ''' <summary>
    ''' Clears row 2: every entry of antalkryss_grundram is set to False and its buttons go White.
    ''' </summary>
    Private Sub PictureBox2_Click(sender As Object, e As EventArgs) Handles PictureBox2.Click
        For i = 0 To 14
            antalkryss_grundram(i) = False
        Next
        Button30.BackColor = Color.White
        Button29.BackColor = Color.White
        Button28.BackColor = Color.White
        Button27.BackColor = Color.White
        Button26.BackColor = Color.White
        Button25.BackColor = Color.White
        Button24.BackColor = Color.White
        Button23.BackColor = Color.White
        Button22.BackColor = Color.White
        Button21.BackColor = Color.White
        Button20.BackColor = Color.White
        Button19.BackColor = Color.White
        Button18.BackColor = Color.White
        Button17.BackColor = Color.White
        Button16.BackColor = Color.White
        Check_antal_kryss_grundram()
    End Sub

    ''' <summary>
    ''' Clears row 3: every entry of antaltvaor_grundram is set to False and its buttons go White.
    ''' </summary>
    Private Sub PictureBox3_Click(sender As Object, e As EventArgs) Handles PictureBox3.Click
        For i = 0 To 14
            antaltvaor_grundram(i) = False
        Next
        Button45.BackColor = Color.White
        Button44.BackColor = Color.White
        Button43.BackColor = Color.White
        Button42.BackColor = Color.White
        Button41.BackColor = Color.White
        Button40.BackColor = Color.White
        Button39.BackColor = Color.White
        Button38.BackColor = Color.White
        Button37.BackColor = Color.White
        Button36.BackColor = Color.White
        Button35.BackColor = Color.White
        Button34.BackColor = Color.White
        Button33.BackColor = Color.White
        Button32.BackColor = Color.White
        Button31.BackColor = Color.White
        check_antal_tvaor_grundram()
    End Sub

    ''' <summary>
    ''' Clears row 4: every entry of antal_ekt_grundram is set to False and its buttons go White.
    ''' </summary>
    Private Sub PictureBox4_Click(sender As Object, e As EventArgs) Handles PictureBox4.Click
        For i = 0 To 14
            antal_ekt_grundram(i) = False
        Next
        Button60.BackColor = Color.White
        Button59.BackColor = Color.White
        Button58.BackColor = Color.White
        Button57.BackColor = Color.White
        Button56.BackColor = Color.White
        Button55.BackColor = Color.White
        Button54.BackColor = Color.White
        Button53.BackColor = Color.White
        Button52.BackColor = Color.White
        Button51.BackColor = Color.White
        Button50.BackColor = Color.White
        Button49.BackColor = Color.White
        Button48.BackColor = Color.White
        Button47.BackColor = Color.White
        Button46.BackColor = Color.White
        Check_antal_ekt_grundram()
    End Sub

    ''' <summary>
    ''' Clears all four rows: every array entry is set to False, every button goes White, and
    ''' each row's check routine runs once.
    ''' </summary>
    Private Sub PictureBox5_Click(sender As Object, e As EventArgs) Handles PictureBox5.Click
        For i = 0 To 14
            antalettor_grundram(i) = False
            antalkryss_grundram(i) = False
            antaltvaor_grundram(i) = False
            antal_ekt_grundram(i) = False
        Next
        Button1.BackColor = Color.White
        Button2.BackColor = Color.White
        Button3.BackColor = Color.White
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
        Check_antal_ettor_grundram()
        Button30.BackColor = Color.White
        Button29.BackColor = Color.White
        Button28.BackColor = Color.White
        Button27.BackColor = Color.White
        Button26.BackColor = Color.White
        Button25.BackColor = Color.White
        Button24.BackColor = Color.White
        Button23.BackColor = Color.White
        Button22.BackColor = Color.White
        Button21.BackColor = Color.White
        Button20.BackColor = Color.White
        Button19.BackColor = Color.White
        Button18.BackColor = Color.White
        Button17.BackColor = Color.White
        Button16.BackColor = Color.White
        Check_antal_kryss_grundram()
        Button45.BackColor = Color.White
        Button44.BackColor = Color.White
        Button43.BackColor = Color.White
        Button42.BackColor = Color.White
        Button41.BackColor = Color.White
        Button40.BackColor = Color.White
        Button39.BackColor = Color.White
        Button38.BackColor = Color.White
        Button37.BackColor = Color.White
        Button36.BackColor = Color.White
        Button35.BackColor = Color.White
        Button34.BackColor = Color.White
        Button33.BackColor = Color.White
        Button32.BackColor = Color.White
        Button31.BackColor = Color.White
        check_antal_tvaor_grundram()
        Button60.BackColor = Color.White
        Button59.BackColor = Color.White
        Button58.BackColor = Color.White
        Button57.BackColor = Color.White
        Button56.BackColor = Color.White
        Button55.BackColor = Color.White
        Button54.BackColor = Color.White
        Button53.BackColor = Color.White
        Button52.BackColor = Color.White
        Button51.BackColor = Color.White
        Button50.BackColor = Color.White
        Button49.BackColor = Color.White
        Button48.BackColor = Color.White
        Button47.BackColor = Color.White
        Button46.BackColor = Color.White
        Check_antal_ekt_grundram()
    End Sub

#End Region

End Class
