' Tests for the base-frame E-table sequence and inverse panels, the point-sum and point-difference
' tables, the result check, and the start-system run panel, each driven through the program's
' default instances. Every test seeds Module1, calls a Form42 loader, a Form3 Laddaform method, a
' panel check method or a button click, then asserts on Module1 flags and values, the panel's
' controls and the Form6 or Form18 indicator buttons. Tom_grundram gives tests a clean coupon of a
' chosen size, so marks left by earlier tests cannot change point sums.
Imports System.Drawing
Imports Xunit
Imports Jallaren

''' <summary>
''' Base-frame panels Form32/33/36/37 (E-table sequences and inverses), Form34/35 (point tables),
''' Form31 (result check) and the start-system panel Form41 (longest runs), reached the way the
''' program reaches them.
''' </summary>
Public Class BasePanels2Tests

    ''' <summary>
    ''' Sets the match count and clears all three sign marks for matches 1–14, whatever the count,
    ''' since earlier tests may have marked any of them.
    ''' </summary>
    Private Shared Sub Tom_grundram(matcher As Byte)
        Module1.spelobjekt = matcher
        For i = 1 To 14
            For k = 1 To 3
                Module1.grundram(i, k) = False
            Next
        Next
    End Sub

    <Fact>
    Public Sub GameFileLoaderShowsSequenceTypeTableAAndSwitchesOnOnlyTablesWithACount()
        Tom_grundram(13)
        ' Clears counts 0–50 in all eight tables, so only table 1's count 2 below is marked.
        For t = 1 To 8
            For n = 0 To 50
                Module1.antal_etabell_sekvenstyper_grundram(n, t) = False
            Next
        Next
        ' With only table 1 marked, filter 67 is expected on and filter 68 off.
        Module1.antal_etabell_sekvenstyper_grundram(2, 1) = True
        ' Table 1 gets two sequence patterns, which Form32's ListBox1 should list as two items.
        Module1.antal_etabell_sekvenstyp_grundram(1) = 2
        Module1.esekvensetyp_etabell_grundram(1, 1) = "-0-1-"
        Module1.esekvensetyp_etabell_grundram(2, 1) = "-2-2-"
        ' The asserts expect this 7 in Form32's grid at row 3, cell 1.
        Module1.antal_Etecken_sekvenstyp_tabell_grundram(4, 2, 1) = 7
        ' Set true so the assert can show that the load clears it.
        Module1.grundramsreduceringklar = True

        Jallaren.My.MyProject.Forms.Form42.Ladda_e_sekvenstyp_grundram()

        Dim f = Jallaren.My.MyProject.Forms.Form32
        Assert.True(Module1.filter(67))
        Assert.False(Module1.filter(68))
        Assert.Equal(2, f.ListBox1.Items.Count)
        Assert.Equal("-2-2-", Module1.esekvensetyp_etabell_grundram(2, 1))
        Assert.Equal(7, CInt(f.DataGridView1.Rows(3).Cells(1).Value))
        Assert.Equal(Color.Gold, f.Button6.BackColor)
        Assert.Equal(Color.White, f.Button7.BackColor)
        Assert.Equal(Color.Gold, Jallaren.My.MyProject.Forms.Form6.Button32.BackColor)
        Assert.False(Module1.grundramsreduceringklar)
    End Sub

    <Fact>
    Public Sub SequenceCountButtonTogglesTheActiveTablesCountAndFilter()
        ' Table 3 is active. The asserts tie Button104 to count 100 of that table.
        Module1.antal_esekvenser_aktiv_tabell_grundram = 3
        For n = 0 To 100
            Module1.antal_etabell_sekvenser_grundram(n, 3) = False
        Next
        Module1.filter(77) = False
        Dim f = Jallaren.My.MyProject.Forms.Form33
        f.Show()

        ' The first click is expected to mark count 100, switch on filter 77 and turn both buttons
        ' gold. The second click undoes each of these.
        f.Button104.PerformClick()

        Assert.True(Module1.antal_etabell_sekvenser_grundram(100, 3))
        Assert.True(Module1.filter(77))
        Assert.Equal(Color.Gold, f.Button104.BackColor)
        Assert.Equal(Color.Gold, Jallaren.My.MyProject.Forms.Form6.Button33.BackColor)

        f.Button104.PerformClick()
        Assert.False(Module1.antal_etabell_sekvenser_grundram(100, 3))
        Assert.False(Module1.filter(77))
        Assert.Equal(Color.White, f.Button104.BackColor)
        ' Hidden again because the form is a shared default instance that later tests reuse.
        f.Hide()
    End Sub

    <Fact>
    Public Sub InverseTypePatternsAreCopiedIntoTheActiveTable()
        Module1.antal_einverstyp_aktiv_tabell_grundram = 2
        ' Slot 3 holds an old entry. The list has only two patterns, so check_e_tabell_filtertyp
        ' must store count 2, copy them to slots 1 and 2, and blank slot 3.
        Module1.einversetyp_etabell_grundram(3, 2) = "gammal"
        Dim f = Jallaren.My.MyProject.Forms.Form36
        f.ListBox1.Items.Clear()
        f.ListBox1.Items.Add("-1-0-")
        f.ListBox1.Items.Add("-3-")

        f.check_e_tabell_filtertyp()

        Assert.Equal(CByte(2), Module1.antal_etabell_inverstyp_grundram(2))
        Assert.Equal("-1-0-", Module1.einversetyp_etabell_grundram(1, 2))
        Assert.Equal("-3-", Module1.einversetyp_etabell_grundram(2, 2))
        Assert.Equal("", Module1.einversetyp_etabell_grundram(3, 2))
    End Sub

    <Fact>
    Public Sub InverseLoaderChecksAllEightTablesAndSkapaantalspelobjektHidesAbsentMatches()
        For t = 1 To 8
            For n = 0 To 100
                Module1.antal_etabell_inverser_grundram(n, t) = False
            Next
        Next
        ' Only table 8 has a mark. Filter 107 is preset on and must end off, while 114 must end
        ' on, so the loader checks all eight tables.
        Module1.antal_etabell_inverser_grundram(0, 8) = True
        Module1.filter(107) = True
        ' With eight matches, skapaantalspelobjekt is expected to keep grid row 7 visible and hide
        ' row 8.
        Module1.spelobjekt = 8

        Jallaren.My.MyProject.Forms.Form42.Ladda_e_inverstyper_grundram()
        Dim f = Jallaren.My.MyProject.Forms.Form37
        f.skapaantalspelobjekt()

        Assert.False(Module1.filter(107))
        Assert.True(Module1.filter(114))
        Assert.Equal(CByte(1), Module1.antal_einverser_aktiv_tabell_grundram)
        Assert.Equal("Tabell A", f.Label21.Text)
        Assert.True(f.DataGridView1.Rows(7).Visible)
        Assert.False(f.DataGridView1.Rows(8).Visible)
        Assert.Equal(Color.Gold, Jallaren.My.MyProject.Forms.Form6.Button26.BackColor)
    End Sub

    <Fact>
    Public Sub PointSumLimitsSwitchOnTheTableFilterAndRitagrafShowsThePossibleRange()
        Tom_grundram(2)
        ' Match 1 scores 4 or 9 and match 2 scores 3. The possible sums are 4+3=7 and 9+3=12,
        ' which gives the label "7 - 12".
        Module1.grundram(1, 1) = True : Module1.grundram(1, 3) = True
        Module1.grundram(2, 2) = True
        Module1.etabell_poang_aktivtabell(1, 1, 1) = 4
        Module1.etabell_poang_aktivtabell(1, 3, 1) = 9
        Module1.etabell_poang_aktivtabell(2, 2, 1) = 3
        ' Zero limits and filter 83 off, so the check visibly stores 8 and 11 and switches the
        ' filter on.
        Module1.etabell_min_sft_poang_grundrgam(1) = 0
        Module1.etabell_max_sft_poang_grundrgam(1) = 0
        Module1.filter(83) = False
        ' The panel is loaded before the limits are typed into its boxes.
        Jallaren.My.MyProject.Forms.Form42.Ladda_e_poangsumma_grundram()
        Dim f = Jallaren.My.MyProject.Forms.Form34
        f.TextBox48.Text = "8"
        f.TextBox49.Text = "11"
        Module1.grundramsreduceringklar = True

        f.check_granser_aktiv_tabell()

        Assert.True(Module1.filter(83))
        Assert.Equal(8, Module1.etabell_min_sft_poang_grundrgam(1))
        Assert.Equal(11, Module1.etabell_max_sft_poang_grundrgam(1))
        Assert.Equal("Möjliga värden: 7 - 12", f.Label38.Text)
        Assert.Equal(Color.Gold, f.Label62.BackColor)
        Assert.Equal(Color.Gold, Jallaren.My.MyProject.Forms.Form6.Button20.BackColor)
        Assert.False(Module1.grundramsreduceringklar)
    End Sub

    <Fact>
    Public Sub PointDifferenceWithoutLimitsStoresDashAndSwitchesTheTableOff()
        ' Table 3 is active with filter 93 on. An empty minimum is enough to count as no limits:
        ' both bounds become "-" and the filter switches off.
        Module1.antal_poangdiff_aktiv_tabell_grundram = 3
        Module1.filter(93) = True
        Dim f = Jallaren.My.MyProject.Forms.Form35
        f.TextBox48.Text = ""
        f.TextBox49.Text = "5"

        f.check_granser_aktiv_tabell()

        Assert.False(Module1.filter(93))
        Assert.Equal("-", Module1.etabell_min_sft_poangdiff_grundrgam(3))
        Assert.Equal("-", Module1.etabell_max_sft_poangdiff_grundrgam(3))
        Assert.Equal(Color.WhiteSmoke, f.Label60.BackColor)
    End Sub

    <Fact>
    Public Sub Laddaform31CountsTheHitsOfEveryReducedRowAgainstTheResult()
        Tom_grundram(8)
        For i = 1 To 8
            Module1.rattresultat(i, 1) = "1" : Module1.rattresultat(i, 2) = "0"   ' home win: "1"
        Next
        ' The results are goal pairs; the comments mark the sign each one gives.
        Module1.rattresultat(2, 1) = "2" : Module1.rattresultat(2, 2) = "2"       ' draw: "2"
        Module1.rattresultat(3, 1) = "0" : Module1.rattresultat(3, 2) = "3"       ' away win: "3"
        Module1.rattresultat(8, 1) = "" : Module1.rattresultat(8, 2) = ""         ' not played
        Module1.filtreraderader_kopia(1) = "12311111"   ' 7 right (match 8 has no result)
        Module1.filtreraderader_kopia(2) = "12311113"   ' 7 right
        Module1.filtreraderader_kopia(3) = "32111111"   ' 5 right
        Module1.filtreraderader_kopia(4) = "31222222"   ' 0 right
        Module1.antalfiltreraderader_kopia = 4

        ' Laddaform31 builds the correct row "12311110", where the unplayed match 8 gives "0" so
        ' no row can score it. It then tallies each row's hits; the Label18 to Label26 texts hold
        ' the counts for 8 down to 0 right.
        Jallaren.My.MyProject.Forms.Form3.Laddaform31()

        Dim f = Jallaren.My.MyProject.Forms.Form31
        Assert.Equal("12311110", Module1.ratta_rattrad)
        Assert.Equal("8 Rätt   0", f.Label18.Text)
        Assert.Equal("7 Rätt   2", f.Label19.Text)
        Assert.Equal("5 Rätt   1", f.Label21.Text)
        Assert.Equal("0 Rätt   1", f.Label26.Text)
        Assert.Equal("X", f.DataGridView1.Rows(1).Cells(26).Value)
    End Sub

    <Fact>
    Public Sub FoljderLoaderKeepsRowsWithARunLengthAndClearsTheOthers()
        ' Start system 4 with 13 matches. Only the Xs run of length 3 is marked.
        Module1.aktivtutgangssystem = 4
        Module1.spelobjekt = 13
        For n = 0 To 14
            Module1.antalfoljder_utgangssystem(4, n) = False
            Module1.antalfoljderkryss_utgangssystem(4, n) = False
        Next
        Module1.antalfoljderkryss_utgangssystem(4, 3) = True
        ' Both filter slots are preset. Slot 2 is expected cleared to 0 and slot 28 kept at 2,
        ' with DomainUpDown3 enabled and DomainUpDown1 disabled.
        Module1.utgangsfilter(4, 2) = 1
        Module1.utgangsfilter(4, 28) = 2

        Jallaren.My.MyProject.Forms.Form42.Ladda_foljder_utgangsram()

        Dim f = Jallaren.My.MyProject.Forms.Form41
        Assert.Equal(CByte(0), Module1.utgangsfilter(4, 2))
        Assert.Equal(CByte(2), Module1.utgangsfilter(4, 28))
        Assert.Equal(Color.Gold, f.Button32.BackColor)
        Assert.True(f.DomainUpDown3.Enabled)
        Assert.False(f.DomainUpDown1.Enabled)
        Assert.Equal(Color.Gold, Jallaren.My.MyProject.Forms.Form18.Button2.BackColor)
    End Sub

End Class
