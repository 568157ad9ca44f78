Imports System.IO
Imports System.Windows.Forms
Imports Xunit
Imports Jallaren

' The start: the data files beside the program (databas\, statistik\, mallar\), Laddamall and
' the demo way in through LoginForm1 to Form1_Load. The build copies the folders beside the
' program and beside these tests.
Public Class StartDataTests

    Private Shared ReadOnly Mapp As String = AppDomain.CurrentDomain.BaseDirectory.TrimEnd("\"c, "/"c)

    Private Shared Function Rader(fil As String) As String()
        Return File.ReadAllLines(Path.Combine(Mapp, fil))
    End Function

    <Fact>
    Public Sub Demo_start_reaches_the_workspace_with_every_data_file_read()
        ' Form1_Load reads beside Application.StartupPath; under a test host that is the host's
        ' folder, so the data folders are put there as the build puts them beside the program.
        For Each del In {"databas", "statistik", "mallar"}
            Dim dit = Path.Combine(Windows.Forms.Application.StartupPath, del)
            Directory.CreateDirectory(dit)
            For Each fil In Directory.GetFiles(Path.Combine(Mapp, del))
                File.Copy(fil, Path.Combine(dit, Path.GetFileName(fil)), True)
            Next
        Next
        ' Earlier tests may have shown some of the forms: start from new ones, as the program does.
        Dim formular = Jallaren.My.MyProject.Forms
        For Each egenskap In formular.GetType().GetProperties()
            If GetType(Form).IsAssignableFrom(egenskap.PropertyType) Then egenskap.SetValue(formular, Nothing)
        Next
        Try
            Dim login = formular.LoginForm1
            login.Show()
            ' The shipped matriskoder.dat gives no remembered code, so the box is empty: the demo case.
            Assert.Equal("", login.UsernameTextBox.Text)

            ' OK with an empty box asks whether to open in demo mode; the test answers Yes. An error
            ' in Form1_Load would make Mono exit the application: caught here, it fails the test.
            Dim fel As Exception = Nothing
            Dim fanga As Threading.ThreadExceptionEventHandler = Sub(o, ev) fel = ev.Exception
            AddHandler Application.ThreadException, fanga
            Klicka_och_besvara(Sub() login.OK.PerformClick(), "Yes")
            RemoveHandler Application.ThreadException, fanga
            Assert.True(fel Is Nothing, If(fel Is Nothing, "", fel.ToString()))
            Assert.Equal("DEMO", formular.Form2.Label33.Text)
            Assert.Equal(Drawing.Color.Orange, formular.Form2.BackColor)

            Assert.Equal(Windows.Forms.Application.StartupPath, Module1.exePath)
            Assert.False(login.Visible)
            Assert.True(Jallaren.My.MyProject.Forms.Form2.Visible)
            Assert.True(Jallaren.My.MyProject.Forms.Form18.Visible)
            ' Form20's graph is drawn from the start, so a coupon fetch goes on past its graph check.
            Assert.NotEqual(0F, Module1.xstegvarde_graf_FT)

            ' Each probability file: the first block (ranks, CSng) and the second (payouts) line up.
            For Each spel In New Object() {
                    New Object() {"stryktipset", 84, Module1.rad_sannolikhetstryktipset, Module1.utdelning_sannolikhet_maxstryktipset, 1594323},
                    New Object() {"europatipset", 253, Module1.rad_sannolikheteuropatipset, Module1.utdelning_sannolikhet_maxeuropatipset, 1594323},
                    New Object() {"topptipset", 1212, Module1.rad_sannolikhettopptipset, Module1.utdelning_sannolikhet_maxtopptipset, 6561}}
                Dim fil = Rader("databas/sannolikheter" & spel(0) & ".txt")
                Dim n As Integer = spel(1)
                Assert.Equal(2 * n, fil.Length)
                For i = 1 To n
                    Assert.Equal(CSng(fil(i - 1)), spel(2)(i))
                    Assert.Equal(fil(n + i - 1), spel(3)(i))
                    ' Ranks ascend within 1 to 3^13 (3^8), payouts are positive: Form95 gets real ranges.
                    Assert.InRange(CSng(spel(2)(i)), 1.0F, CSng(spel(4)))
                    If i > 1 Then Assert.True(spel(2)(i) >= spel(2)(i - 1))
                    Assert.True(CLng(spel(3)(i)) > 0)
                Next
            Next

            ' laddaform80 has read the historic files, Laddamall the templates.
            Assert.Equal(Rader("databas/Resultat_databas1.txt")(0).Split(";"c)(4), Module1.statistik_stryktipset_hemmalag(1, 1))
            Assert.Equal(Rader("databas/UTDELNING1.txt")(0).Split(";"c)(5), Module1.statistik_utdelning_stryktipset(1, 1))
            Assert.Equal(9 * 14, Len(Module1.mall(4, 0, 3)))
        Finally
            ' The workspace is dropped without its closing questions (two MsgBoxes).
            Dim f1 = Jallaren.My.MyProject.Forms.Form1
            Dim fraga = GetType(Form1).GetMethod("Form1_FormClosing", Reflection.BindingFlags.Instance Or Reflection.BindingFlags.NonPublic)
            GetType(Form).GetEvent("FormClosing").RemoveEventHandler(f1, [Delegate].CreateDelegate(GetType(FormClosingEventHandler), f1, fraga))
            Jallaren.My.MyProject.Forms.Form1 = Nothing
        End Try
    End Sub

    <Fact>
    Public Sub Laddaform80_reads_every_historic_line_into_the_statistics()
        Dim kupong = Module1.aktivkupongnamn
        Module1.exePath = Mapp
        Module1.aktivkupongnamn = "STRYKTIPSET"
        Jallaren.My.MyProject.Forms.Form3.laddaform80()
        Module1.aktivkupongnamn = kupong

        Dim stryk = 0
        For Each rad In Rader("databas/Resultat_databas1.txt")
            Dim f = rad.Split(";"c)
            Dim nr = CInt(f(1)), m = CInt(f(3))
            If f(0) = "STRYKTIPSET" Then
                stryk += 1
                Assert.Equal(f(2), Module1.statistik_vecka_stryktipset(nr))
                Assert.Equal(f(5), Module1.statistik_stryktipset_bortalag(nr, m))
                Assert.Equal(f(6), Module1.statistik_stryktipset_hemmalag_mal(nr, m))
                Assert.Equal(f(8), Module1.statistik_rattrad_stryktipset(nr, m))
                Assert.Equal(f(11), Module1.statistik_ODDS_Stryktipset(nr, m, 3))
                Assert.Equal(f(12), Module1.statistik_SFT_stryktipset(nr, m, 1))
                Assert.Equal(f(17), Module1.statistik_STARTODDS_stryktipset(nr, m, 3))
            Else
                Assert.Equal("EUROPATIPSET", f(0))
                Assert.Equal(f(4), Module1.statistik_europatipset_hemmalag(nr, m))
                Assert.Equal(f(8), Module1.statistik_rattrad_europatipset(nr, m))
            End If
        Next
        For Each rad In Rader("databas/UTDELNING1.txt")
            Dim f = rad.Split(";"c)
            Dim nr = CInt(f(0))
            If f(2) = "STRYKTIPSET" Then
                Assert.Equal(f(4), Module1.statistik_omsattning_stryktipset(nr))
                Assert.Equal(f(6), Module1.statistik_utdelning_stryktipset(nr, 2))
                Assert.Equal(f(12), Module1.statistik_utdelning_stryktipset_antal(nr, 4))
            Else
                Assert.Equal(f(5), Module1.statistik_utdelning_europatipset(nr, 1))
            End If
        Next
        ' One counted draw per 13 Stryktipset lines, and the last one read is the latest.
        Assert.Equal(stryk / 13, Module1.statistik_antalet_kombinationer_grundram)
        Assert.Equal(CInt(stryk / 13), Module1.statistik_stryktipset_sista)
        ' Form80's match grid is numbered from "    1", one row per match.
        Assert.Equal("    1", Jallaren.My.MyProject.Forms.Form80.DataGridView4.Rows(0).Cells(0).Value)
        Assert.True(Jallaren.My.MyProject.Forms.Form80.DataGridView4.Rows.Count >= 13)
    End Sub

    <Fact>
    Public Sub Statistik_files_load_as_the_rows_to_filter()
        For Each fall In New Object() {New Object() {1, "europatipset", 13}, New Object() {2, "stryktipset", 13}, New Object() {3, "topptipset", 8}}
            Dim fil = Rader("statistik/" & fall(1) & "_statistik.txt")
            Assert.True(fil.Length > 0)
            For Each rad In fil
                Assert.Matches("^[123]{" & fall(2) & "}$", rad)
            Next
            Module1.exePath = Mapp
            Array.Clear(Module1.filter, 0, Module1.filter.Length)
            Module1.filtrera_statistiska_rader = fall(0)
            Jallaren.My.MyProject.Forms.Form17.Grundramsstart()
            Assert.Equal(fil(0), Module1.filtreradenkelrad(1))
            Assert.Equal(fil(fil.Length - 1), Module1.filtreradenkelrad(fil.Length))
        Next
    End Sub

    <Fact>
    Public Sub Laddamall_templates_keep_their_guarantee()
        Module1.exePath = Mapp
        Array.Clear(Module1.mall, 0, Module1.mall.Length)
        Laddamall()

        Dim antal = 0
        For h = 0 To 13
            For u = 0 To 13 - h
                For g = 1 To 3
                    Dim mallen As String = Module1.mall(h, u, g)
                    If Len(mallen) = 0 Then Continue For
                    antal += 1
                    Assert.Equal(0, Len(mallen) Mod 14)
                    Dim rader = Enumerable.Range(0, Len(mallen) \ 14).Select(Function(r) mallen.Substring(r * 14, 14)).ToArray()
                    For Each rad In rader
                        ' Full hedges 1/2/3, half hedges 1/2, the fixed places the sign 1.
                        Assert.Matches("^[123]{" & h & "}[12]{" & u & "}1{" & (14 - h - u) & "}$", rad)
                    Next
                    ' Every outcome of the full system (3^h * 2^u) is within 4 - g errors of a row,
                    ' so 10, 11 or 12 of 13 are always right.
                    Dim n = h + u, tillatna = 4 - g
                    Dim utfall(n - 1) As Integer
                    Do
                        Dim traff = rader.Any(Function(rad)
                                                  Dim fel = 0
                                                  For p = 0 To n - 1
                                                      If AscW(rad(p)) - 49 <> utfall(p) Then fel += 1
                                                  Next
                                                  Return fel <= tillatna
                                              End Function)
                        Assert.True(traff, "mall(" & h & "," & u & "," & g & ")")
                        Dim k = n - 1
                        Do While k >= 0
                            utfall(k) += 1
                            If utfall(k) < If(k < h, 3, 2) Then Exit Do
                            utfall(k) = 0
                            k -= 1
                        Loop
                        If k < 0 Then Exit Do
                    Loop
                Next
            Next
        Next
        Assert.True(antal > 200)
        ' A template not shipped (12 right over 13 full hedges needs 59049 rows) stays empty.
        Assert.Equal(0, Len(Module1.mall(13, 0, 3)))
    End Sub

    <Fact>
    Public Sub Form92_Ritagraf_draws_the_odds_products_of_the_active_system()
        Module1.spelobjekt = 13
        Module1.aktivtutgangssystem = 5
        For m = 1 To 13
            For k = 1 To 3
                Module1.utgangssystem(5, m, k) = (k = 1)
                Module1.Odds(m, k) = "1"
            Next
        Next
        Module1.utgangssystem(5, 1, 2) = True
        Module1.Odds(1, 1) = "2" : Module1.Odds(1, 2) = "3"
        Module1.utgangssystem(5, 2, 2) = True : Module1.utgangssystem(5, 2, 3) = True
        Module1.Odds(2, 2) = "4" : Module1.Odds(2, 3) = "5"

        Dim f92 = Jallaren.My.MyProject.Forms.Form92
        f92.Ritagraf()

        ' Rows {1, X} x {1, X, 2}: products 2, 8, 10, 3, 12, 15.
        Assert.Equal("6", f92.Label3.Text)
        Assert.Equal(Format(2.0F, "0.00"), f92.Label1.Text)
        Assert.Equal(Format(15.0F, "0.00"), f92.Label2.Text)
        Assert.Equal("Utgångssystem 5", f92.Label78.Text)
        Assert.NotNull(f92.PictureBox1.Image)
    End Sub

End Class
