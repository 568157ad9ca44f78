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
        Dolj_flaggade(Form3, Form5, Form8, Form9, Form10, Form11, Form12, Form13, Form14, Form15, Form16, _
                      Form17, Form19, Form20, Form21, Form22, Form23, Form24, Form25, Form26, Form27, Form28, _
                      Form29, Form30, Form31, Form32, Form33, Form34, Form35, Form36, Form37, Form39, Form40, _
                      Form41, Form42, Form43, Form44, Form45, Form46, Form47, Form48, Form49, Form50, Form51, _
                      Form52, Form53, Form54, Form55, Form56, Form57, Form58, Form59, Form60, Form61, Form62, _
                      Form63, Form64, Form65, Form66, Form68, Form69, Form70, Form73, Form74, Form76, Form77, _
                      Form78, Form80, Form81, Form82, Form89, Form90, Form91, Form92, Form93, Form94, Form95, _
                      Form96, Form97, Form98, Form99)
    End Sub

    ''' <summary>
    ''' Opens one screen in the content area: the sweep above, then the screen at the place Form3's
    ''' Laddaform routine gives it, flagged in aktivtformular so the next sweep hides it again.
    ''' </summary>
    Private Sub Visaformular(ByVal formular As Form, ByVal topp As Integer, ByVal vanster As Integer)
        Stang_aktiva_formular()
        Visa_i_arbetsytan(formular, topp, vanster)
    End Sub

    ' Kupongval: the coupon list is filled with the open draws before it is shown.
    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        Form3.laddakupongen()
        Visaformular(Form3, 0, 140)
    End Sub

    ' Öppna sparat spel
    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        Visaformular(Form42, 0, 140)
    End Sub

    ' Gruppfilter
    Private Sub Button3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button3.Click
        Visaformular(Form70, 0, 140)
    End Sub

    ' Mallar
    Private Sub Button4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button4.Click
        Visaformular(Form69, 347, 140)
    End Sub

    ' Egna mallar
    Private Sub Button5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button5.Click
        Visaformular(Form98, 0, 140)
    End Sub

    ' Reducering (filtreringspanelen)
    Private Sub Button6_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button6.Click
        Visaformular(Form17, 347, 140)
    End Sub

    ' Rättning: the draw's result is fetched and the rows the reduction left are counted against it.
    Private Sub Button7_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button7.Click
        Form31.Hamtaresultat()
        Form3.Laddaform31()
        Visaformular(Form31, 0, 140)
    End Sub

    ' Statistik
    Private Sub Button8_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button8.Click
        Visaformular(Form96, 0, 140)
    End Sub

    ' Export av spelsystem
    Private Sub Button9_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button9.Click
        Visaformular(Form30, 317, 140)
    End Sub

    ' Filterstatistik: Laddagrid copies the engine's statistics grids before the window opens.
    Private Sub Button10_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button10.Click
        Form89.Laddagrid()
        Visaformular(Form89, 0, 140)
    End Sub

    ' Teckenfördelning efter varje steg
    Private Sub Button11_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button11.Click
        Visaformular(Form90, 0, 140)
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
