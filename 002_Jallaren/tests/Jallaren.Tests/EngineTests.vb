Imports Xunit
Imports Jallaren

' The reduction engine of Form17: the base stage (Grundramsstart), the group stage (Gruppstart) and
' the E-table sequence and points-inverse base filters, run on the program's default instances
' with the Module1 state set directly.
Public Class EngineTests

    Private Shared Function F17() As Form17
        Return Jallaren.My.MyProject.Forms.Form17
    End Function

    ' Base rows are "signs" & the 4s the generator pads to 14 positions.
    Private Shared Function Rad(tecken As String) As String
        Return tecken & New String("4"c, 14 - tecken.Length)
    End Function

    Private Shared Sub Basrader(ParamArray rader() As String)
        For i = 1 To rader.Length
            Module1.filtreradenkelrad(i) = Rad(rader(i - 1))
        Next
        Module1.antalet_kombinationer_grundram = rader.Length
        Module1.antalet_kombinationer_grundram_fast = rader.Length
    End Sub

    ' Two filters of starting system 5: type 23 (exactly two 1s) and type 24 (exactly one X).
    Private Shared Sub Tvagruppfilter(gruppA As Byte, gruppB As Byte)
        Array.Clear(Module1.utgangsfilter, 0, Module1.utgangsfilter.Length)
        Array.Clear(Module1.utgangsfilter_grupp, 0, Module1.utgangsfilter_grupp.Length)
        Array.Clear(Module1.flytande_gruppfilter, 0, Module1.flytande_gruppfilter.Length)
        Array.Clear(Module1.flytande_grupper_summa_aktiv, 0, Module1.flytande_grupper_summa_aktiv.Length)
        Module1.grupper_summa_aktiv = 0
        Module1.avbryt = False
        Module1.spelobjekt = 3
        Module1.utgangsfilter(5, 23) = 2 : Module1.utgangsfilter_grupp(5, 23) = gruppA
        Module1.utgangsfilter(5, 24) = 2 : Module1.utgangsfilter_grupp(5, 24) = gruppB
        For i = 1 To 3
            For s = 1 To 3
                Module1.utgangssystem(5, i, s) = True
            Next
        Next
        For k = 0 To 14
            Module1.antalutips_utgangssystem_ettor(5, k) = (k = 2)
            Module1.antalutips_utgangssystem_kryss(5, k) = (k = 1)
        Next
        Dim rader() As String = {"113", "112", "123", "333", "122"}
        For i = 1 To rader.Length
            Module1.filtreradenkelrad_usystem(i) = rader(i - 1)
        Next
        Module1.antalet_kombinationer_utgangsram = rader.Length
        Module1.antalet_kombinationer_grundram = rader.Length
        Module1.antalet_kombinationer_grundram_fast = rader.Length
    End Sub

    <Fact>
    Public Sub BaseStageWithACountFilterKeepsTheHandCountedRows()
        Jallaren.My.MyProject.Forms.Form3.Laddaform17()
        Array.Clear(Module1.filter, 0, Module1.filter.Length)
        Array.Clear(Module1.antalettor_grundram, 0, Module1.antalettor_grundram.Length)
        Array.Clear(Module1.grundram, 0, Module1.grundram.Length)
        ' Match 1 fully hedged, match 2 on 1 and X, match 3 on 1: 3 * 2 * 1 = 6 rows. Exactly two
        ' 1s leaves 1X1, X11 and 211 (coded 121, 211, 311).
        Module1.grundram(1, 1) = True : Module1.grundram(1, 2) = True : Module1.grundram(1, 3) = True
        Module1.grundram(2, 1) = True : Module1.grundram(2, 2) = True
        Module1.grundram(3, 1) = True
        Module1.spelobjekt = 3
        Module1.filter(1) = True
        Module1.antalettor_grundram(2) = True
        Module1.filtrera_statistiska_rader = 0
        Module1.avbryt = False

        F17().Grundramsstart()

        Assert.Equal(6.0F, Module1.antalet_kombinationer_grundram_fast)
        Assert.Equal(3.0F, Module1.antalet_kombinationer_grundram)
        Assert.Equal({Rad("121"), Rad("211"), Rad("311")}, {Module1.filtreradenkelrad_usystem(1), Module1.filtreradenkelrad_usystem(2), Module1.filtreradenkelrad_usystem(3)})
        Assert.Equal("3", CStr(F17().DataGridView1.Rows(0).Cells(1).Value))
        Assert.Equal("3", Jallaren.My.MyProject.Forms.Form2.Label9.Text)
        Assert.True(Module1.grundramsreduceringklar)
    End Sub

    <Fact>
    Public Sub GroupStageKeepsRowsWhoseGroupCountIsWithinMinMax()
        Tvagruppfilter(1, 1)
        ' Exactly one of the two filters of group 1: 113 (two 1s) and 123 (one X) stay, 112 meets
        ' both, 333 and 122 meet none.
        Module1.grupp_min(1) = 1
        Module1.grupp_max(1) = 1

        F17().Gruppstart()

        Assert.Equal(2.0F, Module1.antalet_kombinationer_utgangsram)
        Assert.Equal("113", Module1.filtreradenkelrad_usystem(1))
        Assert.Equal("123", Module1.filtreradenkelrad_usystem(2))
        Assert.Equal("1", CStr(F17().DataGridView3.Rows(0).Cells(0).Value))
        Assert.Equal("3", CStr(F17().DataGridView3.Rows(0).Cells(3).Value))
        Assert.Equal("100%", F17().Label9.Text)
        Assert.True(Module1.utgangsramsreduceringklar)
    End Sub

    <Fact>
    Public Sub FloatingBlockKeepsRowsMeetingBetweenMinAndMaxOfItsGroups()
        ' Groups 1 and 2 each need their one filter met (1..1); the floating block 1 holding both
        ' needs exactly one of them. The groups are not tested on their own, so 123 survives
        ' although it fails group 1.
        Tvagruppfilter(1, 2)
        Module1.grupp_min(1) = 1 : Module1.grupp_max(1) = 1
        Module1.grupp_min(2) = 1 : Module1.grupp_max(2) = 1
        Module1.flytande_gruppfilter(1, 1) = True
        Module1.flytande_gruppfilter(1, 2) = True
        Module1.flytande_filter_min(1) = 1
        Module1.flytande_filter_max(1) = 1

        F17().Gruppstart()

        Assert.Equal(2.0F, Module1.antalet_kombinationer_utgangsram)
        Assert.Equal("123", Module1.filtreradenkelrad_usystem(2))
        Assert.Equal(0, F17().DataGridView3.RowCount)
        Assert.Equal("Flytande grupper nr:1", CStr(F17().DataGridView5.Rows(0).Cells(0).Value))
    End Sub

    <Fact>
    Public Sub ETableSequenceFilterSumsEveryOccurrenceOfThePatterns()
        Jallaren.My.MyProject.Forms.Form3.Laddaform17()
        Module1.spelobjekt = 5
        For m = 1 To 5
            Module1.antal_Etecken_sekvenser_tabell_grundram(m, 1, 1) = 1
            Module1.antal_Etecken_sekvenser_tabell_grundram(m, 2, 1) = 0
            Module1.antal_Etecken_sekvenser_tabell_grundram(m, 3, 1) = 0
        Next
        Module1.antal_etabell_sekvens_grundram(1) = 2
        Module1.esekvenser_etabell_grundram(1, 1) = "1-0"
        Module1.esekvenser_etabell_grundram(2, 1) = "0-1"
        For k = 0 To 100
            Module1.antal_etabell_sekvenser_grundram(k, 1) = (k = 4)
        Next
        ' 12121 gives -1-0-1-0-1-: "1-0" twice and "0-1" twice, total 4. 12111 totals 2, 11111 0,
        ' 11112 1, and 21212 4 like the first.
        Basrader("12121", "12111", "11111", "21212", "11112")

        F17().Filtrera_etecken_sekvenser_tal_grundram_a()

        Assert.Equal(2.0F, Module1.antalet_kombinationer_grundram)
        Assert.Equal(Rad("12121"), Module1.filtreradenkelrad(1))
        Assert.Equal(Rad("21212"), Module1.filtreradenkelrad(2))
        Assert.Equal("2", CStr(F17().DataGridView1.Rows(74).Cells(1).Value))
    End Sub

    <Fact>
    Public Sub PointsInverseFilterAddsTheMirrorOccurrencesOfEachTwoWayPattern()
        Jallaren.My.MyProject.Forms.Form3.Laddaform17()
        Module1.spelobjekt = 5
        For m = 1 To 5
            For s = 1 To 3
                Module1.antal_Etecken_inverser_tabell_grundram(m, s, 2) = CByte(s)
            Next
        Next
        Module1.antal_etabell_invers_grundram(2) = 1
        Module1.einverser_etabell_grundram(1, 2) = "1-2"
        For k = 0 To 100
            Module1.antal_etabell_inverser_grundram(k, 2) = (k = 2)
        Next
        ' 12121 reads -1-2-1-2-1: "1-2" is there and its mirror "2-1" twice, total 2. 12111 has the
        ' mirror once, 12222 never, 11111 not the pattern; 21212 has it twice.
        Basrader("12121", "12111", "11111", "12222", "21212")

        F17().Filtrera_etecken_poang_inverser_b()

        Assert.Equal(2.0F, Module1.antalet_kombinationer_grundram)
        Assert.Equal(Rad("12121"), Module1.filtreradenkelrad(1))
        Assert.Equal(Rad("21212"), Module1.filtreradenkelrad(2))
        Assert.Equal("2", CStr(F17().DataGridView1.Rows(107).Cells(1).Value))
    End Sub

    <Fact>
    Public Sub ABaseFilterPassLeavesTheRowsHandedToTheExportAlone()
        ' The rows of the last reduction, as Spelfilstart hands them to Form30's export.
        Module1.filtreradenkelrad_usystem(1) = "111"
        Module1.filtreradenkelrad_usystem(2) = "222"
        Module1.antalet_kombinationer_utgangsram = 2
        F17().Spelfilstart()
        ' A new base-frame pass: the table-5 inverse-type filter with no patterns keeps all rows.
        Jallaren.My.MyProject.Forms.Form3.Laddaform17()
        Module1.spelobjekt = 3
        Module1.antal_etabell_inverstyp_grundram(5) = 0
        Module1.antal_etabell_inverstyper_grundram(0, 5) = True
        Basrader("121", "212", "333")

        F17().Filtrera_etecken_poang_inverstyp_e()

        Assert.Equal(3.0F, Module1.antalet_kombinationer_grundram)
        Assert.Equal({"111", "222"}, {Module1.reduceradenkelrad(1), Module1.reduceradenkelrad(2)})
    End Sub

    ' Single output-stage filter routines on the rows left by earlier filters (signs coded
    ' 1/2/3), each with one output system of its own as the filter.
    Private Shared Sub Utgangsrader(ParamArray rader() As String)
        Jallaren.My.MyProject.Forms.Form3.Laddaform17()
        Module1.antalfilter = 0
        Module1.testade_utgangsrader = 0
        Module1.totalt_antal_utgangsfilter = 1
        Module1.spelobjekt = CByte(rader(0).Length)
        For i = 1 To rader.Length
            Module1.filtreradenkelrad_usystem(i) = rader(i - 1)
        Next
        Module1.antalet_kombinationer_utgangsram = rader.Length
        Module1.antalet_kombinationer_grundram_fast = rader.Length
    End Sub

    Private Shared Function Kvar() As String()
        Return Enumerable.Range(1, CInt(Module1.antalet_kombinationer_utgangsram)).Select(Function(i) Module1.filtreradenkelrad_usystem(i)).ToArray()
    End Function

    ' System f ranks sign 1 on matches 1 to 9 as 1, 2, 3, ... and wants exactly one run of
    ' seven rises.
    Private Shared Sub Sjustegsfilter(f As Integer)
        Array.Clear(Module1.utgangssystem, 0, Module1.utgangssystem.Length)
        For k = 1 To 9
            Module1.utgangssystem(f, k, 1) = True
            Module1.stigande_utgangsram(f, 1, k) = CStr(k)
        Next
        Module1.finns_rad(f) = True
        Module1.stigande(f, 7) = True
        For n = 0 To 14
            Module1.e_tecken_stigandeval(f, 7, n) = (n = 1)
        Next
    End Sub

    <Fact>
    Public Sub SevenStepFilterAfterARejectedFilterStillFilters()
        ' 111111112: seven rises, closed by the unranked X; 111111111 rises eight times.
        Utgangsrader("111111112", "111111111")
        Sjustegsfilter(202)
        Module1.finns_rad(201) = False
        Module1.antal_tvingat(115) = 2
        Module1.aktivt_tvingatfilter(115, 1) = 201
        Module1.aktivt_tvingatfilter(115, 2) = 202

        F17().Kontrollera_antal_stigande_sjulingar()

        Assert.Equal({"111111112"}, Kvar())
        Assert.Equal("202", CStr(F17().DataGridView2.Rows(0).Cells(1).Value))
    End Sub

    <Fact>
    Public Sub SevenStepRunEndingAtTheLastMatchIsCounted()
        ' 11111111 rises seven times up to the last match; 11111112 only six.
        Utgangsrader("11111111", "11111112")
        Sjustegsfilter(202)
        Module1.antal_tvingat(115) = 1
        Module1.aktivt_tvingatfilter(115, 1) = 202

        F17().Kontrollera_antal_stigande_sjulingar()

        Assert.Equal({"11111111"}, Kvar())
    End Sub

    <Fact>
    Public Sub IsolatedRiseFilterCountsMatchOneAndIgnoresUnrankedMatches()
        ' Sign 1 ranked 2, 1, 2 on matches 1-3, X ranked 3 on match 2; keep one isolated rise.
        Utgangsrader("111", "113", "121")
        Array.Clear(Module1.utgangssystem, 0, Module1.utgangssystem.Length)
        For k = 1 To 3
            Module1.utgangssystem(203, k, 1) = True
        Next
        Module1.stigande_utgangsram(203, 1, 1) = "2"
        Module1.stigande_utgangsram(203, 1, 2) = "1"
        Module1.stigande_utgangsram(203, 1, 3) = "2"
        Module1.utgangssystem(203, 2, 2) = True
        Module1.stigande_utgangsram(203, 2, 2) = "3"
        For n = 0 To 14
            Module1.e_tecken_stigandeval(203, 0, n) = (n = 1)
        Next
        Module1.antal_tvingat(108) = 1
        Module1.aktivt_tvingatfilter(108, 1) = 203

        F17().Kontrollera_antal_stigande_nollor()

        ' 111 rises 1-2 on matches 2-3; 113 has no rank on match 3, so no rise; 121 rises on
        ' matches 1-2 only.
        Assert.Equal({"111", "121"}, Kvar())
    End Sub

    <Fact>
    Public Sub ThirteenSeriesFilterFindsAFullRow()
        Utgangsrader("1111111111111", "1111111111112")
        Array.Clear(Module1.utgangssystem, 0, Module1.utgangssystem.Length)
        For k = 1 To 13
            Module1.utgangssystem(204, k, 1) = True
        Next
        Module1.antal_serie_1x2_uradtrettlingar_utgangssystem(204, 0) = False
        Module1.antal_serie_1x2_uradtrettlingar_utgangssystem(204, 1) = True
        Module1.antal_tvingat(107) = 1
        Module1.aktivt_tvingatfilter(107, 1) = 204

        F17().Kontrollera_trettlingar_serie_1x2_urad()

        Assert.Equal({"1111111111111"}, Kvar())
    End Sub

    <Fact>
    Public Sub RunsOf1X2FilterTestsTheRowsLeftByEarlierFilters()
        ' The base rows are in another order than the rows earlier output filters left.
        Utgangsrader("111", "123")
        Module1.filtreradenkelrad(1) = "123"
        Module1.filtreradenkelrad(2) = "111"
        Array.Clear(Module1.utgangssystem, 0, Module1.utgangssystem.Length)
        For k = 1 To 3
            For s = 1 To 3
                Module1.utgangssystem(205, k, s) = True
            Next
        Next
        For n = 0 To 14
            Module1.antalfoljderekt_utgangssystem(205, n) = (n = 3)
        Next
        Module1.antal_tvingat(30) = 1
        Module1.aktivt_tvingatfilter(30, 1) = 205

        F17().Kontrollera_antalutgangsfilter_foljderekt_aktiva()

        Assert.Equal({"111"}, Kvar())
    End Sub

    <Fact>
    Public Sub TypeInverseLayerTwoPadsLikeTheOtherLayers()
        Jallaren.My.MyProject.Forms.Form3.Laddaform17()
        Module1.spelobjekt = 3
        For m = 1 To 3
            For s = 1 To 3
                Module1.antal_Etecken_inverstyp_tabell_grundram(m, s, 2) = CByte(s)
            Next
        Next
        ' Five dashes: the rows read ----1-1-1--- and ----1-2-3---, four dashes at most.
        Module1.antal_etabell_inverstyp_grundram(2) = 1
        Module1.einversetyp_etabell_grundram(1, 2) = "-----"
        For k = 0 To 50
            Module1.antal_etabell_inverstyper_grundram(k, 2) = (k = 0)
        Next
        Basrader("111", "123")

        F17().Filtrera_etecken_poang_inverstyp_b()

        Assert.Equal(2.0F, Module1.antalet_kombinationer_grundram)
        Assert.Equal("2", CStr(F17().DataGridView1.Rows(99).Cells(1).Value))
    End Sub

    <Fact>
    Public Sub RunButtonGivesForm90TheBaseFrameGridRows()
        Jallaren.My.MyProject.Forms.Form3.Laddaform17()
        Array.Clear(Module1.filter, 0, Module1.filter.Length)
        Array.Clear(Module1.grundram, 0, Module1.grundram.Length)
        Array.Clear(Module1.utgangsfilter, 0, Module1.utgangsfilter.Length)
        Array.Clear(Module1.utgangsfilter_grupp, 0, Module1.utgangsfilter_grupp.Length)
        Module1.grundram(1, 1) = True : Module1.grundram(2, 2) = True : Module1.grundram(3, 3) = True
        Module1.spelobjekt = 3
        Dim f90 = Jallaren.My.MyProject.Forms.Form90
        f90.DataGridView2.Rows.Clear()
        F17().Show()

        F17().Button79.PerformClick()

        ' The single row 1X2: match 1 is all 1s.
        Assert.Equal(3, f90.DataGridView2.RowCount)
        Assert.Equal("1", CStr(f90.DataGridView2.Rows(0).Cells(6).Value))
    End Sub

    <Fact>
    Public Sub PairFilterShowsTheSameFixedTotalShareInForm89AsInItsOwnGrid()
        Jallaren.My.MyProject.Forms.Form3.Laddaform17()
        Array.Clear(Module1.antaltvaor_dubletter_grundram, 0, Module1.antaltvaor_dubletter_grundram.Length)
        Module1.antaltvaor_dubletter_grundram(1) = True
        ' Only 133 holds a lone pair of 3s: 1 of 4 rows kept, 25 % of the fixed total.
        Basrader("133", "111", "333", "121")

        F17().Filtrera_antal_tvaor_dubletter_grundram()

        Assert.Equal("25", CStr(F17().DataGridView1.Rows(19).Cells(5).Value))
        Assert.Equal("25", CStr(Jallaren.My.MyProject.Forms.Form89.DataGridView1.Rows(19).Cells(5).Value))
    End Sub

    <Fact>
    Public Sub StatisticsRunMeasuresColumnFiveAgainstTheRowsItLoaded()
        Jallaren.My.MyProject.Forms.Form3.Laddaform17()
        Array.Clear(Module1.filter, 0, Module1.filter.Length)
        For k = 0 To 14
            Module1.antalettor_grundram(k) = True
        Next
        Module1.filter(1) = True
        Module1.avbryt = False
        ' An earlier frame run left its own total.
        Module1.antalet_kombinationer_grundram_fast = 7
        Dim sparad = Module1.exePath
        Module1.exePath = AppDomain.CurrentDomain.BaseDirectory.TrimEnd("\"c, "/"c)
        Module1.filtrera_statistiska_rader = 2
        Try
            F17().Grundramsstart()
        Finally
            Module1.exePath = sparad
            Module1.filtrera_statistiska_rader = 0
        End Try

        ' Every statistics row is kept: all of the loaded total.
        Dim rader = IO.File.ReadAllLines(IO.Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "statistik", "stryktipset_statistik.txt")).Length
        Assert.Equal(CSng(rader), Module1.antalet_kombinationer_grundram_fast)
        Assert.Equal("100", CStr(F17().DataGridView1.Rows(0).Cells(5).Value))
    End Sub

End Class
