''' <summary>
''' The menu and status pane in the left strip of the workspace. Its buttons open the screens of
''' the program in the content area, and its group boxes show how far the reduction has come:
''' GroupBox2 the base frame (ProgressBar1 steps through the 143 filter steps, Label9 the rows
''' left), GroupBox3 the output systems, GroupBox4 the groups, GroupBox5 the game file and
''' GroupBox6 the result. Form17 paints them during a run; Stoppared and Stopparedutgang wipe
''' them again when a filter changes, so a stale result never looks finished.
''' </summary>
Public Class Form2

    ''' <summary>
    ''' A base-frame filter or the coupon changed. Both reduction-done flags drop, the base stage
    ''' goes back to its idle look, and the output stages are reset through Stopparedutgang, since
    ''' their rows were built from the old base frame.
    ''' </summary>
    Public Sub Stoppared()
        grundramsreduceringklar = False
        GroupBox2.BackColor = Color.AliceBlue
        ProgressBar1.Value = 0
        Label9.Text = "-"
        Stopparedutgang()
    End Sub

    ''' <summary>
    ''' An output-system filter changed. Only the output result is stale: utgangsramsreduceringklar
    ''' drops, Button6 turns White and the output, group, game-file and result boxes are cleared.
    ''' The base frame (GroupBox2, Label9) keeps its result.
    ''' </summary>
    Public Sub Stopparedutgang()
        utgangsramsreduceringklar = False
        Button6.BackColor = Color.White
        GroupBox3.BackColor = Color.AliceBlue
        GroupBox4.BackColor = Color.AliceBlue
        GroupBox5.BackColor = Color.AliceBlue
        GroupBox6.BackColor = Color.AliceBlue
        ProgressBar2.Value = 0
        ProgressBar3.Value = 0
        ProgressBar4.Value = 0
        ProgressBar5.Value = 0
        Label19.Text = "-"
        Label29.Text = ""
        Label11.Text = ""
        Label13.Text = ""
        Label15.Text = ""
        Label17.Text = ""
        Label20.Text = ""
        Label22.Text = ""
        Label31.Text = "-"
    End Sub

    ''' <summary>
    ''' Clears every output system: the signs of all 250 systems, their finns_rad marks and, through
    ''' Form67.raderafilter, every filter setting stored for them. aktivtutgangssystem is walked
    ''' over the systems for raderafilter and then put back.
    ''' </summary>
    Public Sub Nollstallutgang()
        Dim sparat As Integer = aktivtutgangssystem
        For system As Integer = 1 To 250
            finns_rad(system) = False
            For match As Integer = 1 To 14
                For tecken As Integer = 1 To 3
                    utgangssystem(system, match, tecken) = False
                Next
            Next
            aktivtutgangssystem = system
            Form67.raderafilter()
        Next
        aktivtutgangssystem = sparat
    End Sub

    ''' <summary>
    ''' Reloads the output-system values into the panes: Form7's grid is rebuilt from utgangssystem
    ''' (Laddaform7 also makes system 1 the active one), then the system number, the filter buttons
    ''' on Form18 and the keypad's texts are shown again.
    ''' </summary>
    Public Sub Hamtavarden()
        Form3.Laddaform7()
        If aktivtspelobjekt < 1 Then aktivtspelobjekt = 1
        Form7.Visasystemnummer()
        Form7.Visa_utgangsfilter()
        Form67.Visatext()
    End Sub

    Public Sub Oppnaspelfilen()
        ' The game-file issue fills this in (reading a saved game).
    End Sub

    Public Sub Sparaspelfilen()
        ' The game-file issue fills this in (writing the game to a file).
    End Sub

    ''' <summary>
    ''' Hides every window flagged in aktivtformular, the way Form6's buttons sweep the content
    ''' area, and clears its flag. The fixed panes of the workspace (this menu, Form4, Form6, Form7,
    ''' Form18, the filter picker Form72), the keypad Form67 and the progress window Form71 are left
    ''' alone.
    ''' </summary>
    Private Sub Stang_aktiva_formular()
        If aktivtformular(3) Then Form3.Hide() : aktivtformular(3) = False
        If aktivtformular(5) Then Form5.Hide() : aktivtformular(5) = False
        If aktivtformular(8) Then Form8.Hide() : aktivtformular(8) = False
        If aktivtformular(9) Then Form9.Hide() : aktivtformular(9) = False
        If aktivtformular(10) Then Form10.Hide() : aktivtformular(10) = False
        If aktivtformular(11) Then Form11.Hide() : aktivtformular(11) = False
        If aktivtformular(12) Then Form12.Hide() : aktivtformular(12) = False
        If aktivtformular(13) Then Form13.Hide() : aktivtformular(13) = False
        If aktivtformular(14) Then Form14.Hide() : aktivtformular(14) = False
        If aktivtformular(15) Then Form15.Hide() : aktivtformular(15) = False
        If aktivtformular(16) Then Form16.Hide() : aktivtformular(16) = False
        If aktivtformular(17) Then Form17.Hide() : aktivtformular(17) = False
        If aktivtformular(19) Then Form19.Hide() : aktivtformular(19) = False
        If aktivtformular(20) Then Form20.Hide() : aktivtformular(20) = False
        If aktivtformular(21) Then Form21.Hide() : aktivtformular(21) = False
        If aktivtformular(22) Then Form22.Hide() : aktivtformular(22) = False
        If aktivtformular(23) Then Form23.Hide() : aktivtformular(23) = False
        If aktivtformular(24) Then Form24.Hide() : aktivtformular(24) = False
        If aktivtformular(25) Then Form25.Hide() : aktivtformular(25) = False
        If aktivtformular(26) Then Form26.Hide() : aktivtformular(26) = False
        If aktivtformular(27) Then Form27.Hide() : aktivtformular(27) = False
        If aktivtformular(28) Then Form28.Hide() : aktivtformular(28) = False
        If aktivtformular(29) Then Form29.Hide() : aktivtformular(29) = False
        If aktivtformular(30) Then Form30.Hide() : aktivtformular(30) = False
        If aktivtformular(31) Then Form31.Hide() : aktivtformular(31) = False
        If aktivtformular(32) Then Form32.Hide() : aktivtformular(32) = False
        If aktivtformular(33) Then Form33.Hide() : aktivtformular(33) = False
        If aktivtformular(34) Then Form34.Hide() : aktivtformular(34) = False
        If aktivtformular(35) Then Form35.Hide() : aktivtformular(35) = False
        If aktivtformular(36) Then Form36.Hide() : aktivtformular(36) = False
        If aktivtformular(37) Then Form37.Hide() : aktivtformular(37) = False
        If aktivtformular(39) Then Form39.Hide() : aktivtformular(39) = False
        If aktivtformular(40) Then Form40.Hide() : aktivtformular(40) = False
        If aktivtformular(41) Then Form41.Hide() : aktivtformular(41) = False
        If aktivtformular(42) Then Form42.Hide() : aktivtformular(42) = False
        If aktivtformular(43) Then Form43.Hide() : aktivtformular(43) = False
        If aktivtformular(44) Then Form44.Hide() : aktivtformular(44) = False
        If aktivtformular(45) Then Form45.Hide() : aktivtformular(45) = False
        If aktivtformular(46) Then Form46.Hide() : aktivtformular(46) = False
        If aktivtformular(47) Then Form47.Hide() : aktivtformular(47) = False
        If aktivtformular(48) Then Form48.Hide() : aktivtformular(48) = False
        If aktivtformular(49) Then Form49.Hide() : aktivtformular(49) = False
        If aktivtformular(50) Then Form50.Hide() : aktivtformular(50) = False
        If aktivtformular(51) Then Form51.Hide() : aktivtformular(51) = False
        If aktivtformular(52) Then Form52.Hide() : aktivtformular(52) = False
        If aktivtformular(53) Then Form53.Hide() : aktivtformular(53) = False
        If aktivtformular(54) Then Form54.Hide() : aktivtformular(54) = False
        If aktivtformular(55) Then Form55.Hide() : aktivtformular(55) = False
        If aktivtformular(56) Then Form56.Hide() : aktivtformular(56) = False
        If aktivtformular(57) Then Form57.Hide() : aktivtformular(57) = False
        If aktivtformular(58) Then Form58.Hide() : aktivtformular(58) = False
        If aktivtformular(59) Then Form59.Hide() : aktivtformular(59) = False
        If aktivtformular(60) Then Form60.Hide() : aktivtformular(60) = False
        If aktivtformular(61) Then Form61.Hide() : aktivtformular(61) = False
        If aktivtformular(62) Then Form62.Hide() : aktivtformular(62) = False
        If aktivtformular(63) Then Form63.Hide() : aktivtformular(63) = False
        If aktivtformular(64) Then Form64.Hide() : aktivtformular(64) = False
        If aktivtformular(65) Then Form65.Hide() : aktivtformular(65) = False
        If aktivtformular(66) Then Form66.Hide() : aktivtformular(66) = False
        If aktivtformular(68) Then Form68.Hide() : aktivtformular(68) = False
        If aktivtformular(69) Then Form69.Hide() : aktivtformular(69) = False
        If aktivtformular(70) Then Form70.Hide() : aktivtformular(70) = False
        If aktivtformular(73) Then Form73.Hide() : aktivtformular(73) = False
        If aktivtformular(74) Then Form74.Hide() : aktivtformular(74) = False
        If aktivtformular(76) Then Form76.Hide() : aktivtformular(76) = False
        If aktivtformular(77) Then Form77.Hide() : aktivtformular(77) = False
        If aktivtformular(78) Then Form78.Hide() : aktivtformular(78) = False
        If aktivtformular(80) Then Form80.Hide() : aktivtformular(80) = False
        If aktivtformular(81) Then Form81.Hide() : aktivtformular(81) = False
        If aktivtformular(82) Then Form82.Hide() : aktivtformular(82) = False
        If aktivtformular(89) Then Form89.Hide() : aktivtformular(89) = False
        If aktivtformular(90) Then Form90.Hide() : aktivtformular(90) = False
        If aktivtformular(91) Then Form91.Hide() : aktivtformular(91) = False
        If aktivtformular(92) Then Form92.Hide() : aktivtformular(92) = False
        If aktivtformular(93) Then Form93.Hide() : aktivtformular(93) = False
        If aktivtformular(94) Then Form94.Hide() : aktivtformular(94) = False
        If aktivtformular(95) Then Form95.Hide() : aktivtformular(95) = False
        If aktivtformular(96) Then Form96.Hide() : aktivtformular(96) = False
        If aktivtformular(97) Then Form97.Hide() : aktivtformular(97) = False
        If aktivtformular(98) Then Form98.Hide() : aktivtformular(98) = False
        If aktivtformular(99) Then Form99.Hide() : aktivtformular(99) = False
    End Sub

    ''' <summary>
    ''' Opens one screen in the content area: the sweep above, then the screen at the place Form3's
    ''' Laddaform routine gives it, flagged in aktivtformular so the next sweep hides it again.
    ''' </summary>
    Private Sub Visaformular(ByVal formular As Form, ByVal nummer As Integer, ByVal topp As Integer, ByVal vanster As Integer)
        Stang_aktiva_formular()
        ' As in Form6's handlers: the window becomes visible off to the side and is then put in
        ' place, so a form that picks its own first position still lands where it belongs.
        formular.Top = topp
        formular.Left = -5000
        formular.Show()
        formular.Top = topp
        formular.Left = vanster
        formular.BringToFront()
        aktivtformular(nummer) = True
    End Sub

    ' Kupongval
    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        Visaformular(Form3, 3, 0, 140)
    End Sub

    ' Öppna sparat spel
    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        Visaformular(Form42, 42, 0, 140)
    End Sub

    ' Gruppfilter
    Private Sub Button3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button3.Click
        Visaformular(Form70, 70, 0, 140)
    End Sub

    ' Mallar
    Private Sub Button4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button4.Click
        Visaformular(Form69, 69, 347, 140)
    End Sub

    ' Egna mallar
    Private Sub Button5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button5.Click
        Visaformular(Form98, 98, 0, 140)
    End Sub

    ' Reducering (filtreringspanelen)
    Private Sub Button6_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button6.Click
        Visaformular(Form17, 17, 347, 140)
    End Sub

    ' Rättning
    Private Sub Button7_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button7.Click
        Visaformular(Form31, 31, 0, 140)
    End Sub

    ' Statistik
    Private Sub Button8_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button8.Click
        Visaformular(Form96, 96, 0, 140)
    End Sub

    ' Export av spelsystem
    Private Sub Button9_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button9.Click
        Visaformular(Form30, 30, 317, 140)
    End Sub

    ' Filterstatistik: Laddagrid copies the engine's statistics grids before the window opens.
    Private Sub Button10_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button10.Click
        Form89.Laddagrid()
        Visaformular(Form89, 89, 0, 140)
    End Sub

    ' Teckenfördelning efter varje steg
    Private Sub Button11_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button11.Click
        Visaformular(Form90, 90, 0, 140)
    End Sub

    ''' <summary>
    ''' Back to the workspace: the sweep, then the panes at the places Form1_Load gives them, with
    ''' the same flags set.
    ''' </summary>
    Private Sub Button12_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button12.Click
        Stang_aktiva_formular()
        Form4.Top = 0
        Form4.Left = 140
        Form4.Show()
        Form5.Top = 347
        Form5.Left = 140
        Form5.Show()
        Form6.Top = 876
        Form6.Left = 140
        Form6.Show()
        Form7.Top = 0
        Form7.Left = 917
        Form7.Show()
        Form18.Top = 876
        Form18.Left = 917
        Form18.Show()
        Form72.Top = 347
        Form72.Left = 917
        Form72.Show()
        formular72 = True
        aktivtformular(4) = True
        aktivtformular(5) = True
        aktivtformular(6) = True
        aktivtformular(7) = True
        aktivtformular(18) = True
        aktivtformular(72) = True
    End Sub

End Class
