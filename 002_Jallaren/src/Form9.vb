''' <summary>
''' Count filter of the base frame (tecken i följd). Four rows of buttons 0 to 14 toggle the
''' shared Boolean arrays antalettor_ifoljd_grundram, antalkryss_ifoljd_grundram,
''' antaltvaor_ifoljd_grundram and antal_ekt_ifoljd_grundram: a chosen value is a run length
''' a row may have. A click flips one entry, paints its button Gold or White and reruns the row's
''' check routine, which sets filter(4), filter(5), filter(6) or filter(22) when any value in the
''' row is chosen; check_knappar_farg then paints Form6.Button2 and voids any earlier reduction.
''' The work is done in Antalknappar, shared with Form5.
''' </summary>
Public Class Form9

    Private Sub Form9_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Me.Top = 347
        Me.Left = 140
    End Sub

    ''' <summary>
    ''' Shows only the buttons whose value can occur for the current spelobjekt.
    ''' </summary>
    Sub skapaantalspelobjekt()
        Antalknappar.Visa_for_spelobjekt(Me)
    End Sub

#Region "SUBS"

    ''' <summary>
    ''' The four arrays of the rows, top row first.
    ''' </summary>
    Private Function Tabeller() As Boolean()()
        Return {antalettor_ifoljd_grundram, antalkryss_ifoljd_grundram, antaltvaor_ifoljd_grundram, antal_ekt_ifoljd_grundram}
    End Function

    ''' <summary>
    ''' Runs the check routine of row rad (1 to 4).
    ''' </summary>
    Private Sub Kontrollera(rad As Integer)
        Select Case rad
            Case 1 : check_antal_ettor_ifoljd_grundram()
            Case 2 : check_antal_kryss_ifoljd_grundram()
            Case 3 : check_antal_tvaor_ifoljd_grundram()
            Case 4 : check_antal_ekt_ifoljd_grundram()
        End Select
    End Sub

    ''' <summary>
    ''' Sets filter(4) when any entry of antalettor_ifoljd_grundram is chosen and clears it when none is.
    ''' </summary>
    Sub check_antal_ettor_ifoljd_grundram()
        filter(4) = Antalknappar.Nagot_valt(antalettor_ifoljd_grundram)
        check_knappar_farg()
    End Sub

    ''' <summary>
    ''' Sets filter(5) when any entry of antalkryss_ifoljd_grundram is chosen and clears it when none is.
    ''' </summary>
    Sub check_antal_kryss_ifoljd_grundram()
        filter(5) = Antalknappar.Nagot_valt(antalkryss_ifoljd_grundram)
        check_knappar_farg()
    End Sub

    ''' <summary>
    ''' Sets filter(6) when any entry of antaltvaor_ifoljd_grundram is chosen and clears it when none is.
    ''' </summary>
    Sub check_antal_tvaor_ifoljd_grundram()
        filter(6) = Antalknappar.Nagot_valt(antaltvaor_ifoljd_grundram)
        check_knappar_farg()
    End Sub

    ''' <summary>
    ''' Sets filter(22) when any entry of antal_ekt_ifoljd_grundram is chosen and clears it when none is.
    ''' </summary>
    Sub check_antal_ekt_ifoljd_grundram()
        filter(22) = Antalknappar.Nagot_valt(antal_ekt_ifoljd_grundram)
        check_knappar_farg()
    End Sub

    ''' <summary>
    ''' Form6.Button2 is Gold while any of the four flags of this screen is on, WhiteSmoke when none
    ''' is; any change voids earlier results (Antalknappar.Knappar_farg).
    ''' </summary>
    Sub check_knappar_farg()
        Antalknappar.Knappar_farg(Form6.Button2, filter(4) Or filter(5) Or filter(6) Or filter(22))
    End Sub

#End Region

    ''' <summary>
    ''' Any of the 60 value buttons: flips its entry and reruns its row's check routine.
    ''' </summary>
    Private Sub Antalknapp_Click(sender As Object, e As EventArgs) Handles _
            Button1.Click, Button2.Click, Button3.Click, Button4.Click, Button5.Click, Button6.Click, Button7.Click, Button8.Click,
            Button9.Click, Button10.Click, Button11.Click, Button12.Click, Button13.Click, Button14.Click, Button15.Click,
            Button16.Click, Button17.Click, Button18.Click, Button19.Click, Button20.Click, Button21.Click, Button22.Click, Button23.Click,
            Button24.Click, Button25.Click, Button26.Click, Button27.Click, Button28.Click, Button29.Click, Button30.Click,
            Button31.Click, Button32.Click, Button33.Click, Button34.Click, Button35.Click, Button36.Click, Button37.Click, Button38.Click,
            Button39.Click, Button40.Click, Button41.Click, Button42.Click, Button43.Click, Button44.Click, Button45.Click,
            Button46.Click, Button47.Click, Button48.Click, Button49.Click, Button50.Click, Button51.Click, Button52.Click, Button53.Click,
            Button54.Click, Button55.Click, Button56.Click, Button57.Click, Button58.Click, Button59.Click, Button60.Click
        Kontrollera(Antalknappar.Vaxla(sender, Tabeller()))
    End Sub

    ''' <summary>
    ''' PictureBox1 to 4 clear one row, PictureBox5 all four; each cleared row's check routine runs.
    ''' </summary>
    Private Sub Rensa_Click(sender As Object, e As EventArgs) Handles _
            PictureBox1.Click, PictureBox2.Click, PictureBox3.Click, PictureBox4.Click, PictureBox5.Click
        Antalknappar.Rensa_rader(Me, sender, Tabeller(), AddressOf Kontrollera)
    End Sub

End Class
