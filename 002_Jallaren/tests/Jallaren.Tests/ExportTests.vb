Imports System.IO
Imports System.Windows.Forms
Imports Xunit
Imports Jallaren

' The export: a full reduction (Form17 "Fullständig", which ends in Spelfilstart), then "Exportera"
' (Form2) and "Skapa spelfil svenska spel" (Form30), whose file is read back.
Public Class ExportTests

    <Fact>
    Public Sub Reduced_rows_reach_the_export_file_through_Spelfilstart()
        Dim formular = Jallaren.My.MyProject.Forms
        Dim f30 = formular.Form30
        Dim sparad = Module1.exePath
        Module1.exePath = Path.Combine(Path.GetTempPath(), "jallaren-export-" & Guid.NewGuid().ToString("N"))
        Try
            ' Behind the demo lock, as licence tier 1 leaves the label; a fetched Stryktipset coupon.
            formular.Form5.Label5.Text = "Full version"
            Module1.aktivkupongnamn = "STRYKTIPSET"
            formular.Form2.Show()
            ' Form30 opened once before the reduction, so its grid holds the earlier row count.
            formular.Form2.Button9.PerformClick()

            ' Match 1 fully hedged, match 2 on 1 and X, match 3 on 1: 6 rows; exactly two 1s leaves
            ' 1X1, X11 and 211. No output-system or group filter is set.
            formular.Form3.Laddaform17()
            For Each a As Array In New Array() {Module1.filter, Module1.antalettor_grundram, Module1.grundram, Module1.utgangsfilter,
                                                Module1.utgangsfilter_grupp, Module1.flytande_gruppfilter, Module1.flytande_grupper_summa_aktiv}
                Array.Clear(a, 0, a.Length)
            Next
            Module1.grupper_summa_aktiv = 0
            Module1.grundram(1, 1) = True : Module1.grundram(1, 2) = True : Module1.grundram(1, 3) = True
            Module1.grundram(2, 1) = True : Module1.grundram(2, 2) = True
            Module1.grundram(3, 1) = True
            Module1.spelobjekt = 3
            Module1.filter(1) = True
            Module1.antalettor_grundram(2) = True
            ' The coupon load gives Form90 its rows (Laddaform19), which the full run writes to.
            formular.Form3.Laddaform19()
            formular.Form17.Show()
            formular.Form17.Button79.PerformClick()

            ' Exportera again: the grid now splits the 3 reduced rows, so the sum check passes.
            formular.Form2.Button9.PerformClick()
            f30.TextBox2.Text = "Test"
            Klicka_och_besvara(Sub() f30.Button2.PerformClick(), "Yes", "OK")

            Dim fil = Assert.Single(Directory.GetFiles(Path.Combine(Module1.exePath, "egnarader")))
            Assert.Equal("Stryktipset_Test_" & f30.DateTimePicker1.Value.ToShortDateString() & "_Filnr_ 1_Rader_3.txt", Path.GetFileName(fil))
            Assert.Equal({"STRYKTIPSET", "E,1,X,1", "E,X,1,1", "E,2,1,1"}, File.ReadAllLines(fil))
        Finally
            formular.Form5.Label5.Text = "DEMO"
            If Directory.Exists(Module1.exePath) Then Directory.Delete(Module1.exePath, True)
            Module1.exePath = sparad
        End Try
    End Sub

    ' Four reduced rows of three matches, exported by klick on a fetched coupon of that name into the
    ' given number of files; gives each written file's name and lines.
    Private Shared Function Exportera(kupong As String, filer As Integer, klick As Action(Of Form30)) As Dictionary(Of String, String())
        Dim formular = Jallaren.My.MyProject.Forms
        Dim f30 = formular.Form30
        Dim sparad = Module1.exePath
        Module1.exePath = Path.Combine(Path.GetTempPath(), "jallaren-export-" & Guid.NewGuid().ToString("N"))
        Try
            formular.Form5.Label5.Text = "Full version"
            Module1.aktivkupongnamn = kupong
            Module1.kupong_drawnr = 4521
            Module1.spelobjekt = 3
            Module1.antalreduceraderader = 4
            Module1.reduceradenkelrad(1) = "123" : Module1.reduceradenkelrad(2) = "111"
            Module1.reduceradenkelrad(3) = "222" : Module1.reduceradenkelrad(4) = "333"
            formular.Form2.Show()
            formular.Form2.Button9.PerformClick()
            f30.TextBox2.Text = "Test"
            f30.NumericUpDown1.Value = filer
            klick(f30)
            Return Directory.GetFiles(Path.Combine(Module1.exePath, "egnarader")).ToDictionary(Function(fil) Path.GetFileName(fil), Function(fil) File.ReadAllLines(fil))
        Finally
            f30.NumericUpDown1.Value = 1
            formular.Form5.Label5.Text = "DEMO"
            If Directory.Exists(Module1.exePath) Then Directory.Delete(Module1.exePath, True)
            Module1.exePath = sparad
        End Try
    End Function

    <Fact>
    Public Sub MGM_export_over_two_files_keeps_both_blocks()
        Dim datum = ""
        Dim filer = Exportera("MGM Tipset", 2, Sub(f30)
                                                   datum = f30.DateTimePicker1.Value.ToShortDateString()
                                                   Klicka_och_besvara(Sub() f30.Button1.PerformClick(), "Yes")
                                               End Sub)
        Assert.Equal({"MGMTest_" & datum & "_Filnr_1.txt", "MGMTest_" & datum & "_Filnr_2.txt"}, filer.Keys.OrderBy(Function(n) n))
        Assert.Equal({"4521", "E,1,X,2", "E,1,1,1"}, filer("MGMTest_" & datum & "_Filnr_1.txt"))
        Assert.Equal({"4521", "E,X,X,X", "E,2,2,2"}, filer("MGMTest_" & datum & "_Filnr_2.txt"))
    End Sub

    ' A coupon name read back from a game file (Form42), with no split of its own.
    <Fact>
    Public Sub VEIKKAUS_export_writes_its_file()
        Dim filer = Exportera("VEIKKAUS", 1, Sub(f30) Klicka_och_besvara(Sub() f30.Button2.PerformClick(), "Yes", "OK"))
        Dim fil = Assert.Single(filer)
        Assert.Equal("Test.txt", fil.Key)
        Assert.Equal({"1,X,2", "1,1,1", "X,X,X", "2,2,2"}, fil.Value)
    End Sub

    ' A short date with slashes, as en-US writes it, stays one file name.
    <Fact>
    Public Sub Export_dated_under_a_slash_culture_writes_its_file()
        Dim kultur = Threading.Thread.CurrentThread.CurrentCulture
        Threading.Thread.CurrentThread.CurrentCulture = New Globalization.CultureInfo("en-US")
        Try
            Dim datum = ""
            Dim filer = Exportera("STRYKTIPSET", 1, Sub(f30)
                                                        datum = f30.DateTimePicker1.Value.ToString("M-d-yyyy")
                                                        Klicka_och_besvara(Sub() f30.Button2.PerformClick(), "Yes", "OK")
                                                    End Sub)
            Assert.Equal("Stryktipset_Test_" & datum & "_Filnr_ 1_Rader_4.txt", Assert.Single(filer).Key)
        Finally
            Threading.Thread.CurrentThread.CurrentCulture = kultur
        End Try
    End Sub

End Class
