Imports Xunit
Imports Jallaren

' Form40's count rows (Utgångssystem - Antal tecken) driven by their own buttons, then the output
' stage of the reduction engine (Form17.Utgangsstart) on a few base rows; Form13's sequence files.
Public Class OutputFilterRowsTests

    ' Output system 5 marks the signs in tecken (1, 2, 3 = 1, X, 2) on every match of the rows the
    ' base stage left (signs coded 1/2/3).
    Private Shared Function Form40medrader(tecken As String, ParamArray rader() As String) As Form40
        Array.Clear(Module1.utgangsfilter, 0, Module1.utgangsfilter.Length)
        Module1.spelobjekt = rader(0).Length
        Module1.aktivtutgangssystem = 5
        Module1.avbryt = False
        For m = 1 To 14
            For k = 1 To 3
                Module1.utgangssystem(5, m, k) = m <= rader(0).Length AndAlso tecken.Contains(CStr(k))
            Next
        Next
        For i = 1 To rader.Length
            Module1.filtreradenkelrad(i) = rader(i - 1)
        Next
        Module1.antalet_kombinationer_grundram = rader.Length
        Module1.antalet_kombinationer_grundram_fast = rader.Length
        Dim f = Jallaren.My.MyProject.Forms.Form40
        f.Show()
        f.DomainUpDown2.Text = "Inaktiv"
        f.DomainUpDown5.Text = "Inaktiv"
        Return f
    End Function

    Private Shared Function Utgangsrader() As String()
        Return Enumerable.Range(1, CInt(Module1.antalet_kombinationer_utgangsram)).Select(Function(i) Module1.filtreradenkelrad_usystem(i)).ToArray()
    End Function

    <Fact>
    Public Sub Form40_ettor_count_buttons_alone_filter_the_output_stage()
        For k = 0 To 14 : Module1.antalutips_utgangssystem_ettor(5, k) = False : Next
        Dim f = Form40medrader("123", "111", "112", "122", "131", "222", "313", "211")

        f.Button13.PerformClick() ' two 1s
        f.Button12.PerformClick() ' three 1s
        Jallaren.My.MyProject.Forms.Form17.Utgangsstart()

        ' By hand: 111 (three), 112, 131 and 211 (two) stay; 122 and 313 (one) and 222 (none) go.
        Assert.Equal(1, CInt(Module1.utgangsfilter(5, 23)))
        Assert.Equal({"111", "112", "131", "211"}, Utgangsrader())
    End Sub

    <Fact>
    Public Sub Form40_1X2_row_buttons_keep_rows_with_five_or_six_of_a_marked_sign()
        For k = 0 To 14 : Module1.antalutips_utgangssystem_ekt(5, k) = False : Next
        ' Signs 1 and X are marked on all six matches, sign 2 on none.
        Dim f = Form40medrader("12", "111113", "222223", "333333", "111122", "111111", "123123", "333331")

        f.Button55.PerformClick() ' 5
        f.Button54.PerformClick() ' 6
        Jallaren.My.MyProject.Forms.Form17.Utgangsstart()

        ' By hand: five 1s, five Xs and six 1s stay; 333331 has five 2s, but 2 is not marked.
        Assert.Equal(Drawing.Color.Gold, f.Button54.BackColor)
        Assert.Equal(1, CInt(Module1.utgangsfilter(5, 26)))
        Assert.Equal({"111113", "222223", "111111"}, Utgangsrader())
    End Sub

    ' Rising-run filter slot (119: exactly 11 steps, 120: exactly 12) of system 5 on 13-match rows,
    ' allowing one such run; sign 1 at match m is worth m, X 50 and 2 is worth 0.
    Private Shared Function Stigande_utgang(slot As Integer, steg As Integer, ParamArray rader() As String) As String()
        Array.Clear(Module1.utgangsfilter, 0, Module1.utgangsfilter.Length)
        Module1.utgangsfilter(5, slot) = 1
        Module1.spelobjekt = 13
        Module1.avbryt = False
        Module1.finns_rad(5) = True
        Module1.stigande(5, steg) = True
        For m = 1 To 13
            For k = 1 To 3 : Module1.utgangssystem(5, m, k) = True : Next
            Module1.stigande_utgangsram(5, 1, m) = CStr(m)
            Module1.stigande_utgangsram(5, 2, m) = "50"
            Module1.stigande_utgangsram(5, 3, m) = "0"
        Next
        For k = 0 To 14 : Module1.e_tecken_stigandeval(5, steg, k) = (k = 1) : Next
        For i = 1 To rader.Length : Module1.filtreradenkelrad(i) = rader(i - 1) : Next
        Module1.antalet_kombinationer_grundram = rader.Length
        Module1.antalet_kombinationer_grundram_fast = rader.Length
        Jallaren.My.MyProject.Forms.Form17.Utgangsstart()
        Return Utgangsrader()
    End Function

    <Fact>
    Public Sub Twelve_step_filter_does_not_take_an_eleven_step_run_that_breaks()
        ' 1..13 rises 12 steps; 1..12 then 0 rises only 11.
        Assert.Equal({"1111111111111"}, Stigande_utgang(120, 12, "1111111111111", "1111111111113"))
    End Sub

    <Fact>
    Public Sub Eleven_step_filter_counts_a_run_that_reaches_the_last_match()
        ' 50, 2..13 ends in an 11-step run; 1..12 then 0 breaks after 11; 1..13 is 12 steps.
        Assert.Equal({"2111111111111", "1111111111113"}, Stigande_utgang(119, 11, "2111111111111", "1111111111113", "1111111111111"))
    End Sub

    <Fact>
    Public Sub Group_run_per_sign_filter_ends_a_run_at_a_missed_match()
        Array.Clear(Module1.utgangsfilter, 0, Module1.utgangsfilter.Length)
        Array.Clear(Module1.utgangsfilter_grupp, 0, Module1.utgangsfilter_grupp.Length)
        Array.Clear(Module1.flytande_gruppfilter, 0, Module1.flytande_gruppfilter.Length)
        Array.Clear(Module1.flytande_grupper_summa_aktiv, 0, Module1.flytande_grupper_summa_aktiv.Length)
        Module1.grupper_summa_aktiv = 0
        Module1.avbryt = False
        Module1.spelobjekt = 3
        ' Type 30 in group 1 of system 5, which marks only sign 1; a longest run of 2 is allowed.
        Module1.utgangsfilter(5, 30) = 2 : Module1.utgangsfilter_grupp(5, 30) = 1
        Module1.grupp_min(1) = 1 : Module1.grupp_max(1) = 1
        For m = 1 To 3
            For k = 1 To 3 : Module1.utgangssystem(5, m, k) = (k = 1) : Next
        Next
        For k = 0 To 14 : Module1.antalfoljderekt_utgangssystem(5, k) = (k = 2) : Next
        Dim rader() As String = {"111", "121", "112"}
        For i = 1 To rader.Length : Module1.filtreradenkelrad_usystem(i) = rader(i - 1) : Next
        Module1.antalet_kombinationer_utgangsram = rader.Length

        Jallaren.My.MyProject.Forms.Form17.Gruppstart()

        ' 111 runs three 1s; in 121 the X misses match 2, leaving two runs of one; 112 runs two.
        Assert.Equal({"112"}, Utgangsrader())
    End Sub

    <Fact>
    Public Sub Form13_sequence_list_saved_cleared_and_loaded_back_is_the_same()
        Dim fil = IO.Path.Combine(IO.Path.GetTempPath(), "Form13test.sekv1")
        IO.File.Delete(fil)
        Module1.exePath = IO.Path.GetTempPath().TrimEnd("/"c)
        Dim f = Jallaren.My.MyProject.Forms.Form13
        f.Show()
        f.ListBox1.Items.Clear()
        For Each sekvens In {"1X2", "XX", "2"}
            f.TextBox1.Text = sekvens
            f.Button1.PerformClick()
        Next

        Klicka_och_svara(f.Button105, fil)
        f.ListBox1.Items.Clear()
        f.check_sekvens()
        Klicka_och_svara(f.Button106, fil)

        Assert.Equal({"3", "1X2", "XX", "2"}, IO.File.ReadAllLines(fil).Select(Function(r) r.Trim()).ToArray())
        Assert.Equal({"1X2", "XX", "2"}, f.ListBox1.Items.Cast(Of String)().ToArray())
        Assert.Equal("XX", Module1.sekvens_grundram(2))
        Assert.Equal(3, CInt(Module1.antal_sekvens_grundram))
    End Sub

    ' Clicks knapp and answers the file dialog it opens (Mono's own dialog form) with fil.
    Private Shared Sub Klicka_och_svara(knapp As Button, fil As String)
        Using svara As New Timer With {.Interval = 200}
            AddHandler svara.Tick, Sub() Svara_dialogen(fil)
            svara.Start()
            knapp.PerformClick()
        End Using
    End Sub

    Private Shared Sub Svara_dialogen(fil As String)
        For Each ruta As Form In Application.OpenForms
            If ruta.GetType().Name <> "DialogForm" Then Continue For
            Dim delar = Kontroller(ruta).ToList()
            delar.OfType(Of ComboBox)().First(Function(c) c.GetType() Is GetType(ComboBox) AndAlso c.DropDownStyle = ComboBoxStyle.DropDown).Text = fil
            delar.OfType(Of Button)().First(Function(b) b.Text = "Save" OrElse b.Text = "Open").PerformClick()
            Return
        Next
    End Sub

    Private Shared Iterator Function Kontroller(c As Control) As IEnumerable(Of Control)
        For Each k As Control In c.Controls
            Yield k
            For Each u In Kontroller(k)
                Yield u
            Next
        Next
    End Function
End Class
