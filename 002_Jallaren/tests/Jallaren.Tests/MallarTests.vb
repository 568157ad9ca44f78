Imports Xunit
Imports Jallaren

' Templates (Form69): a mathematical template chosen by size and hedges is built into its rows.
Public Class MallarTests

    <Fact>
    Public Sub Template_size_and_hedges_build_the_template_rows()
        Module1.exePath = AppDomain.CurrentDomain.BaseDirectory.TrimEnd("\"c, "/"c)
        Laddamall()
        Module1.spelobjekt = 13
        Module1.rader_mall_fil = 0
        Dim f69 = Jallaren.My.MyProject.Forms.Form69
        f69.NumericUpDown1.Value = 3
        f69.NumericUpDown2.Value = 6
        ' Under Mono the page bar's new Maximum used to move its value to 0 here (page from row -39).
        f69.ComboBox1.SelectedIndex = f69.ComboBox1.Items.IndexOf("  12")

        Dim mallen As String = Module1.mall(3, 6, 3)
        Assert.Equal(CStr(Len(mallen) / 14), f69.Label6.Text)
        Assert.Equal(CStr(Len(mallen) / 14), f69.Label54.Text)
        Dim visas = {"", "1", "  X", "     2"}
        For m = 1 To 13
            Assert.Equal(visas(Val(Mid(mallen, m, 1))), f69.DataGridView1.Rows(m - 1).Cells(1).Value)
        Next
    End Sub

    <Fact>
    Public Sub Template_times_file_rows_above_32000_builds_no_rows_instead_of_throwing()
        Module1.exePath = AppDomain.CurrentDomain.BaseDirectory.TrimEnd("\"c, "/"c)
        Laddamall()
        Module1.spelobjekt = 13
        Dim f69 = Jallaren.My.MyProject.Forms.Form69
        f69.NumericUpDown1.Value = 3
        f69.NumericUpDown2.Value = 6
        f69.ComboBox1.SelectedIndex = -1
        f69.Label10.Text = "1"
        f69.Label13.Text = "1"
        Module1.rader_mall_fil = 200
        For f = 1 To 200 : Module1.radnummer_mall_fil(f) = "12" : Next
        Try
            ' 215 template rows times 200 file rows are 43000 bets, more than radnummer_mall holds.
            f69.ComboBox1.SelectedIndex = f69.ComboBox1.Items.IndexOf("  12")

            Assert.Equal("43000", f69.Label54.Text)
        Finally
            Module1.rader_mall_fil = 0
            f69.Label10.Text = ""
            f69.Label13.Text = ""
            f69.ComboBox1.SelectedIndex = -1
        End Try
    End Sub

End Class
