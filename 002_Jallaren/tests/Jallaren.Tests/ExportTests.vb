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

End Class
