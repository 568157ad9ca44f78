' Opens Form80 through Form2's Statistik button after Form3.laddaform80 has loaded the draws. It
' then picks draw 2 of EUROPATIPSET and checks the grids against the databas text files, read
' directly with File.ReadAllLines. The coupon name is saved first and restored at the end. Form80
' is hidden and unmarked in aktivtformular, so later tests find the shared state as before.
Imports System.IO
Imports System.Windows.Forms
Imports Xunit
Imports Jallaren

' The historic results and payouts: "Statistik" on Form2 opens Form80 on the draws that
' Form3.laddaform80 read from databas\.
Public Class HistoricResultsTests

    <Fact>
    Public Sub A_draw_chosen_on_Form80_shows_the_files_result_signs()
        Dim mapp = AppDomain.CurrentDomain.BaseDirectory.TrimEnd("\"c, "/"c)
        Dim kupong = Module1.aktivkupongnamn
        Module1.exePath = mapp
        Module1.aktivkupongnamn = "EUROPATIPSET"
        Dim formular = Jallaren.My.MyProject.Forms
        formular.Form3.laddaform80()
        formular.Form2.Show()

        formular.Form2.Button8.PerformClick()

        Dim f80 = formular.Form80
        Assert.True(f80.Visible)
        Dim rad = f80.DataGridView1.Rows.Cast(Of DataGridViewRow)().First(Function(r) r.Cells(1).Value = "2")
        Assert.Equal("EUROPATIPSET", rad.Cells(0).Value)
        Dim m = GetType(DataGridView).GetMethod("OnCellClick", Reflection.BindingFlags.Instance Or Reflection.BindingFlags.NonPublic)
        ' OnCellClick is protected, so it is invoked by reflection. This raises CellClick on
        ' column 0 of the chosen row, as a mouse click would.
        m.Invoke(f80.DataGridView1, New Object() {New DataGridViewCellEventArgs(0, rad.Index)})

        ' The semicolon fields used are: 0 coupon, 1 draw, 3 match number, and 8 the sign expected
        ' in column 5 of DataGridView4, on row match − 1.
        Dim matcher = File.ReadAllLines(Path.Combine(mapp, "databas/Resultat_databas1.txt")).Select(Function(l) l.Split(";"c)).Where(Function(f) f(0) = "EUROPATIPSET" And f(1) = "2").ToArray()
        Assert.Equal(13, matcher.Length)
        For Each f In matcher
            ' A grid's new-row line shows no values: match 13 needs a row of its own.
            Assert.False(f80.DataGridView4.Rows(CInt(f(3)) - 1).IsNewRow)
            Assert.Equal(f(8), f80.DataGridView4.Rows(CInt(f(3)) - 1).Cells(5).Value)
        Next
        ' In the payout file, field 0 is the draw and field 2 the coupon. Field 5 is expected in
        ' the first row of DataGridView3.
        Dim utdelning = File.ReadAllLines(Path.Combine(mapp, "databas/UTDELNING1.txt")).Select(Function(l) l.Split(";"c)).First(Function(f) f(2) = "EUROPATIPSET" And f(0) = "2")
        Assert.Equal(utdelning(5), f80.DataGridView3.Rows(0).Cells(1).Value)

        f80.Hide()
        Module1.aktivtformular(80) = False
        Module1.aktivkupongnamn = kupong
    End Sub

End Class
