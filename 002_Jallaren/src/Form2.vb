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

    ''' <summary>
    ''' Lists the saved games in Form42 and shows it over the content area: one row per
    ''' spelfiler\*.txt, the file name in column 2 (Form42's CellClick cuts the ".txt" off again),
    ''' spelbolag, kupong and omgång from the file's lines 2, 1 and 3.
    ''' </summary>
    Public Sub Oppnaspelfilen()
        Form42.DataGridView1.Rows.Clear()
        DirCreate(exePath & "\spelfiler")
        Dim filer() As String = IO.Directory.GetFiles(exePath & "\spelfiler", "*.txt")
        Array.Sort(filer)
        For Each fil As String In filer
            Using las As New IO.StreamReader(fil)
                Dim kupong As String = las.ReadLine()
                Dim bolag As String = las.ReadLine()
                Dim omg As String = las.ReadLine()
                Form42.DataGridView1.Rows.Add(bolag, kupong, IO.Path.GetFileName(fil), omg)
            End Using
        Next
        Visa_i_arbetsytan(Form42, 0, 140)
    End Sub

    ''' <summary>
    ''' Writes the game to exePath\spelfiler\NAME.txt with one value per line, in exactly the order
    ''' Form42.Button2_Click reads it back (Booleans as True/False). NAME is asked for each time,
    ''' offering the one Form42 holds in TextBox1; an empty answer or Avbryt saves nothing. Form71
    ''' shows the save, and its Avbryt (avbryt) stops it and removes the unfinished file.
    ''' </summary>
    Public Sub Sparaspelfilen()
        Dim namn As String = InputBox("Namn på spelfilen:", "Spara spelfil", Form42.TextBox1.Text)
        If namn = "" Then Exit Sub
        Form42.TextBox1.Text = namn
        Dim fil As String = exePath & "\spelfiler\" & Form42.TextBox1.Text & ".txt"
        ' The reader takes the output systems 1 to antal_hittade_utgangsrader: the highest one in use.
        antal_hittade_utgangsrader = 0
        For s As Integer = 1 To 200
            For m As Integer = 1 To 14
                For k As Integer = 1 To 3
                    If utgangssystem(s, m, k) Then antal_hittade_utgangsrader = s
                Next
            Next
        Next
        avbryt = False
        Form71.ProgressBar1.Value = 0
        Form71.Top = 0
        Form71.Left = 0
        Form71.Show()
        Form71.BringToFront()
        FileClose(1)
        FileOpen(1, fil, OpenMode.Output)
        PrintLine(1, aktivkupongnamn)
        PrintLine(1, spelbolag)
        PrintLine(1, omgang)
        For s As Integer = 1 To 15
            PrintLine(1, matchstart(s))
            PrintLine(1, matchid(s))
            PrintLine(1, hemmalag(s))
            PrintLine(1, bortalag(s))
            PrintLine(1, spelobjekt)
            For k As Integer = 1 To 3
                PrintLine(1, SFT(s, k))
            Next
            For k As Integer = 1 To 3
                PrintLine(1, TTT(s, k))
            Next
            For k As Integer = 1 To 3
                PrintLine(1, Odds(s, k))
            Next
            For k As Integer = 1 To 3
                PrintLine(1, FAT(s, k))
            Next
        Next
        For s As Integer = 1 To 200
            PrintLine(1, filter(s))
        Next
        For s As Integer = 1 To 14
            For k As Integer = 1 To 3
                PrintLine(1, egentabell(s, k))
            Next
        Next
        For s As Integer = 1 To 14
            For k As Integer = 1 To 3
                PrintLine(1, grundram(s, k))
            Next
        Next
        PrintLine(1, antal_hittade_utgangsrader)
        For s As Integer = 1 To antal_hittade_utgangsrader
            For m As Integer = 1 To 14
                For k As Integer = 1 To 3
                    PrintLine(1, utgangssystem(s, m, k))
                Next
            Next
        Next
        For s As Integer = 1 To 14
            For v As Integer = 1 To 30
                For k As Integer = 1 To 3
                    PrintLine(1, egentabell_konvertering(s, k, v))
                Next
            Next
        Next
        For v As Integer = 1 To 30
            PrintLine(1, tabell_text_konvertering(v))
        Next
        If Sparsteg(10) Then GoTo Avbrutet
        ' The count flags of the base frame, each array from index 0 with the reader's bound.
        For Each lista As Boolean() In New Boolean()() {antalettor_grundram, antalkryss_grundram, antaltvaor_grundram, antal_ekt_grundram,
                antalettor_ifoljd_grundram, antalkryss_ifoljd_grundram, antaltvaor_ifoljd_grundram, antal_ekt_ifoljd_grundram,
                antalettor_lucka_grundram, antalkryss_lucka_grundram, antaltvaor_lucka_grundram, antal_ekt_lucka_grundram}
            Spara_flaggor(lista, 0, 14)
        Next
        Spara_flaggor(antalettor_singlar_grundram, 0, 7)
        Spara_flaggor(antalkryss_singlar_grundram, 0, 7)
        Spara_flaggor(antaltvaor_singlar_grundram, 0, 7)
        Spara_flaggor(antal_1x2_singlar_grundram, 0, 14)
        Spara_flaggor(antal_ekt_singlar_grundram, 0, 7)
        Spara_flaggor(antalettor_dubletter_grundram, 0, 5)
        Spara_flaggor(antalkryss_dubletter_grundram, 0, 5)
        Spara_flaggor(antaltvaor_dubletter_grundram, 0, 5)
        Spara_flaggor(antal_1x2_dubletter_grundram, 0, 7)
        Spara_flaggor(antal_ekt_dubletter_grundram, 0, 5)
        Spara_flaggor(antalettor_tripplar_grundram, 0, 3)
        Spara_flaggor(antalkryss_tripplar_grundram, 0, 3)
        Spara_flaggor(antaltvaor_tripplar_grundram, 0, 3)
        Spara_flaggor(antal_1x2_tripplar_grundram, 0, 4)
        Spara_flaggor(antal_ekt_tripplar_grundram, 0, 3)
        ' Filter types, sequences, inverse types and inverse sequences: the flags, the count, then
        ' exactly that many entries.
        Spara_flaggor(antal_filtertyper_grundram, 0, 50)
        PrintLine(1, antal_filtertyp_grundram)
        For s As Integer = 1 To antal_filtertyp_grundram
            PrintLine(1, filtertyp_grundram(s))
        Next
        Spara_flaggor(antal_sekvenser_grundram, 0, 100)
        PrintLine(1, antal_sekvens_grundram)
        For s As Integer = 1 To antal_sekvens_grundram
            PrintLine(1, sekvens_grundram(s))
        Next
        Spara_flaggor(antal_inverstyper_grundram, 0, 50)
        PrintLine(1, antal_inverstyp_grundram)
        For s As Integer = 1 To antal_inverstyp_grundram
            PrintLine(1, inverstyper_grundram(s))
        Next
        Spara_flaggor(antal_inverssekvenser_grundram, 0, 100)
        PrintLine(1, antal_inverssekvens_grundram)
        For s As Integer = 1 To antal_inverssekvens_grundram
            PrintLine(1, invers_sekvens_grundram(s))
        Next
        Spara_flaggor(antalettor_uppkomster, 0, 7)
        Spara_flaggor(antalkryss_uppkomster, 0, 7)
        Spara_flaggor(antaltvaor_uppkomster, 0, 7)
        Spara_flaggor(antal1x2_uppkomster, 0, 14)
        Spara_flaggor(antalekt_uppkomster, 0, 7)
        Spara_flaggor(antal_tkn2_grundram, 1, 9)
        Spara_flaggor(antal_tkn3_grundram, 1, 12)
        Spara_flaggor(antal_tkn4_grundram, 1, 11)
        For s As Integer = 0 To 14
            For j As Integer = 0 To 14
                For k As Integer = 0 To 14
                    PrintLine(1, sorterade_kombinationer_grundram(s, j, k))
                Next
            Next
        Next
        PrintLine(1, min_sft_poang)
        PrintLine(1, max_sft_poang)
        PrintLine(1, fat_min_fat_poang)
        PrintLine(1, fat_max_fat_poang)
        If Sparsteg(20) Then GoTo Avbrutet
        ' The eight point-sum and point-difference tables.
        For t As Integer = 1 To 8
            PrintLine(1, etabell_min_sft_poang_grundrgam(t))
            PrintLine(1, etabell_max_sft_poang_grundrgam(t))
            PrintLine(1, textbox_Etecken_poangsumma_grundram(t))
            For j As Integer = 1 To 14
                For k As Integer = 1 To 3
                    PrintLine(1, etabell_poang_aktivtabell(j, k, t))
                Next
            Next
        Next
        For t As Integer = 1 To 8
            PrintLine(1, etabell_min_sft_poangdiff_grundrgam(t))
            PrintLine(1, etabell_max_sft_poangdiff_grundrgam(t))
            PrintLine(1, textbox_poangdiff_grundram(t, 1))
            PrintLine(1, textbox_poangdiff_grundram(t, 2))
            For j As Integer = 1 To 14
                For k As Integer = 1 To 3
                    For d As Integer = 1 To 2
                        PrintLine(1, etabell_poangdiff_aktivtabell(j, k, t, d))
                    Next
                Next
            Next
        Next
        ' E-tecken, i följd and avstånd: per table the name, the counts 0 to 14 each with the table's
        ' three values for that match, then the 101 value flags.
        Spara_etabell(textbox_antal_Etecken_grundram, antal_Etecken_tal_grundram, antal_Etcken_tabell_grundram, antal_Etecken_grundram)
        Spara_etabell(textbox_Etecken_ifoljd_grundram, antal_Etecken_ifoljd_tal_grundram, antal_Etecken_ifoljd_tabell_grundram, antal_Etecken_ifoljd_grundram)
        Spara_etabell(textbox_Etecken_avstand_grundram, antal_Etecken_avstand_tal_grundram, antal_Etecken_avstand_tabell_grundram, antal_Etecken_avstand_grundram)
        If Sparsteg(30) Then GoTo Avbrutet
        ' Sequence types, sequences, inverse types and inverses: the flags, then per table its
        ' count and (only when above 0) all 50 or 100 entries, then the table values.
        Spara_esekvenser(antal_etabell_sekvenstyper_grundram, antal_etabell_sekvenstyp_grundram, esekvensetyp_etabell_grundram, antal_Etecken_sekvenstyp_tabell_grundram)
        Spara_esekvenser(antal_etabell_sekvenser_grundram, antal_etabell_sekvens_grundram, esekvenser_etabell_grundram, antal_Etecken_sekvenser_tabell_grundram)
        Spara_esekvenser(antal_etabell_inverstyper_grundram, antal_etabell_inverstyp_grundram, einversetyp_etabell_grundram, antal_Etecken_inverstyp_tabell_grundram)
        Spara_esekvenser(antal_etabell_inverser_grundram, antal_etabell_invers_grundram, einverser_etabell_grundram, antal_Etecken_inverser_tabell_grundram)
        Spara_etabell(textbox_Etecken_uppkomst_grundram, antal_Etecken_uppkomst_tal_grundram, antal_Etecken_uppkomst_tabell_grundram, antal_Etecken_uppkomst_grundram)
        If Sparsteg(40) Then GoTo Avbrutet
        ' The output-system filters, 200 x 200, then each system's forced and group lists.
        For s As Integer = 1 To 200
            For j As Integer = 1 To 200
                PrintLine(1, utgangsfilter(s, j))
            Next
        Next
        For s As Integer = 1 To 200
            PrintLine(1, antal_tvingat(s))
            PrintLine(1, antal_grupp(s))
            For j As Integer = 1 To antal_tvingat(s)
                PrintLine(1, aktivt_tvingatfilter(s, j))
            Next
            For j As Integer = 1 To antal_grupp(s)
                PrintLine(1, aktivt_gruppfilter(s, j))
            Next
        Next
        If Sparsteg(70) Then GoTo Avbrutet
        ' The six count blocks of the output systems; all but the first carry a typning line.
        For s As Integer = 1 To 200
            PrintLine(1, antalutips_utgangssystem_tecken(s, 1))
            PrintLine(1, antalutips_utgangssystem_tecken(s, 2))
            PrintLine(1, antalutips_utgangssystem_tecken(s, 3))
            PrintLine(1, utgangsfilter_grupp(s, 1))
            For j As Integer = 0 To 14
                PrintLine(1, antalutips_utgangssystem(s, j))
            Next
        Next
        Spara_utgangsblock(antalfoljder_utgangssystem_tecken, 2, antalfoljder_utgangssystem_typning, antalfoljder_utgangssystem)
        Spara_utgangsblock(antallucka_utgangssystem_tecken, 3, antallucka_utgangssystem_typning, antallucka_utgangssystem)
        Spara_utgangsblock(antal_serie_ettor_singlar_utgangssystem, 4, antal_serie_ettor_singlar_utgangssystem_typning, antal_serie_ettor_singlar_utgangssystem)
        Spara_utgangsblock(antaldubbletter_utgangssystem_tecken, 5, antaldubbletter_utgangssystem_typning, antaldubbletter_utgangssystem)
        Spara_utgangsblock(antaltripplar_utgangssystem_tecken, 6, antaltripplar_utgangssystem_typning, antaltripplar_utgangssystem)
        If Sparsteg(90) Then GoTo Avbrutet
        For t As Integer = 1 To 8
            PrintLine(1, textbox_Etecken_sekvenstyp_grundram(t))
            PrintLine(1, textbox_Etecken_sekvenser_grundram(t))
            PrintLine(1, textbox_inverstyp(t))
            PrintLine(1, textbox_inverser(t))
            PrintLine(1, textbox_antal_Etecken_grundram(t))
        Next
        FileClose(1)
        Sparsteg(100)
        Form71.Hide()
        Exit Sub
Avbrutet:
        FileClose(1)
        Kill(fil)
        Form71.Hide()
    End Sub

    ''' <summary>
    ''' Moves Form71's bar to procent and lets its Avbryt be clicked; True once avbryt is set.
    ''' </summary>
    Private Function Sparsteg(ByVal procent As Integer) As Boolean
        Form71.ProgressBar1.Value = procent
        My.Application.DoEvents()
        Return avbryt
    End Function

    Private Sub Spara_flaggor(ByVal lista() As Boolean, ByVal fran As Integer, ByVal till As Integer)
        For i As Integer = fran To till
            PrintLine(1, lista(i))
        Next
    End Sub

    ''' <summary>
    ''' One 162-line block per table t: the name, then for each count 0 to 14 its flag followed by
    ''' the table's three values for that match, then the flags of the values 0 to 100.
    ''' </summary>
    Private Sub Spara_etabell(ByVal namn() As String, ByVal tal(,) As Boolean, ByVal tabell(,,) As Byte, ByVal varden(,) As Boolean)
        For t As Integer = 1 To 8
            PrintLine(1, namn(t))
            For j As Integer = 0 To 14
                PrintLine(1, tal(j, t))
                For k As Integer = 1 To 3
                    PrintLine(1, tabell(j, k, t))
                Next
            Next
            For j As Integer = 0 To 100
                PrintLine(1, varden(j, t))
            Next
        Next
    End Sub

    ''' <summary>
    ''' The flags (0 to 50 or 0 to 100, table innermost), then per table the count and, only when
    ''' it is above 0, every entry of the table's list, then the table values (table innermost).
    ''' </summary>
    Private Sub Spara_esekvenser(ByVal flaggor(,) As Boolean, ByVal antal() As Byte, ByVal lista(,) As String, ByVal tabell(,,) As Byte)
        Dim storlek As Integer = UBound(flaggor, 1)
        For s As Integer = 0 To storlek
            For t As Integer = 1 To 8
                PrintLine(1, flaggor(s, t))
            Next
        Next
        For t As Integer = 1 To 8
            PrintLine(1, antal(t))
            If antal(t) > 0 Then
                For j As Integer = 1 To storlek
                    PrintLine(1, lista(j, t))
                Next
            End If
        Next
        For s As Integer = 1 To 14
            For k As Integer = 1 To 3
                For t As Integer = 1 To 8
                    PrintLine(1, tabell(s, k, t))
                Next
            Next
        Next
    End Sub

    ''' <summary>
    ''' One 200-row block of output-system counts: the three sign flags, the group value in column
    ''' kolumn of utgangsfilter_grupp, the typning flag and the counts 0 to 14.
    ''' </summary>
    Private Sub Spara_utgangsblock(ByVal tecken(,) As Boolean, ByVal kolumn As Integer, ByVal typning() As Boolean, ByVal antal(,) As Boolean)
        For s As Integer = 1 To 200
            PrintLine(1, tecken(s, 1))
            PrintLine(1, tecken(s, 2))
            PrintLine(1, tecken(s, 3))
            PrintLine(1, utgangsfilter_grupp(s, kolumn))
            PrintLine(1, typning(s))
            For j As Integer = 0 To 14
                PrintLine(1, antal(s, j))
            Next
        Next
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
        Stang_aktiva_formular()
        Oppnaspelfilen()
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

    ' Statistik: the historic draws, listed before the window opens.
    Private Sub Button8_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button8.Click
        Form80.Laddaomgangar()
        Visaformular(Form80, 347, 140)
    End Sub

    ' Export av spelsystem
    Private Sub Button9_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button9.Click
        Visaformular(Form30, 317, 140)
        ' The grid of file names follows the current reduction and coupon on every opening.
        Form30.laddainlas()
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
