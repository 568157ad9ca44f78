' Tests that drive the base-frame panels through the program's default form instances and the
' shared Module1 arrays. Each test seeds the arrays it reads, then calls the method the program
' calls: a Form42 loader, a Form3 Laddaform method, or a panel's check method. It then asserts on
' Module1 filter flags, the panel's controls and the Form6 indicator buttons. All tests share
' Module1 and the default forms, so each one clears its arrays first instead of relying on test
' order. The list-merge test loads a temp file through the panel's own load button.
Imports Xunit
Imports Jallaren

''' <summary>
''' Base-frame panels Form20/21 (points), Form22/28/29/39 (E-tables), Form25 (sign combinations)
''' and Form27 (inverse sequences), and the file loads of the Form26 (inverse types) and Form12
''' (sequences) lists, reached the way the program reaches them.
''' </summary>
Public Class BasePanels1Tests

    <Fact>
    Public Sub GameFileLoaderSwitchesOnTheETablesWithAMarkedCount()
        ' Clears every table 1–8 and count 0–14, so the single flag set below is the only mark the
        ' loader can find.
        For t As Integer = 1 To 8
            For j As Integer = 0 To 14
                Module1.antal_Etecken_tal_grundram(j, t) = False
            Next
        Next
        ' Only table 2 has a marked count. After the load, filter 42 is expected on and filter 41
        ' off.
        Module1.antal_Etecken_tal_grundram(4, 2) = True
        ' The asserts expect this 17 in Form28's grid at row 2, cell 2.
        Module1.antal_Etcken_tabell_grundram(3, 2, 1) = 17
        Module1.spelobjekt = 13
        ' Set true here so the assert at the end can show that the load clears it.
        Module1.grundramsreduceringklar = True

        Jallaren.My.MyProject.Forms.Form42.Ladda_e_tecken_grundram()

        Dim f28 = Jallaren.My.MyProject.Forms.Form28
        Assert.False(Module1.filter(41))
        Assert.True(Module1.filter(42))
        ' The active table is expected back at 1, even though the marked count belongs to table 2.
        Assert.Equal(CByte(1), Module1.antal_Etecken_aktiv_tabell_grundram)
        Assert.Equal("17", CStr(f28.DataGridView1.Rows(2).Cells(2).Value))
        Assert.Equal(Color.Gold, Jallaren.My.MyProject.Forms.Form6.Button40.BackColor)
        Assert.False(Module1.grundramsreduceringklar)
    End Sub

    <Fact>
    Public Sub PointLimitsSwitchOnTheSftFilterAndRitagrafSetsTheGraphRange()
        ' Two matches; each SFT row below holds the distribution for signs 1, X and 2.
        Module1.spelobjekt = 2
        For m As Integer = 1 To 2
            For k As Integer = 1 To 3
                Module1.grundram(m, k) = False
            Next
        Next
        Module1.SFT(1, 1) = 10 : Module1.SFT(1, 2) = 20 : Module1.SFT(1, 3) = 30
        Module1.SFT(2, 1) = 5 : Module1.SFT(2, 2) = 1 : Module1.SFT(2, 3) = 2
        ' Only signs 1 and 3 of match 1 are marked; match 2 has no mark.
        Module1.grundram(1, 1) = True
        Module1.grundram(1, 3) = True
        Dim f20 = Jallaren.My.MyProject.Forms.Form20
        ' The typed limits 12 and 31 lie inside the 11–35 range of possible sums. check_sft_poang
        ' is expected to store them and switch on filter 49.
        f20.TextBox48.Text = "12"
        f20.TextBox49.Text = "31"

        f20.check_sft_poang()

        Assert.True(Module1.filter(49))
        Assert.Equal(12, Module1.min_sft_poang)
        Assert.Equal(31, Module1.max_sft_poang)
        ' Match 1 gives 10 or 30, match 2 (nothing marked) 5, 1 or 2: sums 11 to 35.
        Assert.Equal(11.0F, Module1.min_graf_FT)
        Assert.Equal(35.0F, Module1.max_graf_FT)
        ' Only checks that a graph step was computed; its value is not fixed by the test.
        Assert.NotEqual(0.0F, Module1.xstegvarde_graf_FT)
    End Sub

    <Fact>
    Public Sub Laddaform25SplitsTheCombinationsAndKeepsTheMarkedOnes()
        ' Every combination flag for two matches is cleared, then only (1,1,0) is marked.
        Module1.spelobjekt = 2
        For a As Integer = 0 To 2
            For b As Integer = 0 To 2
                For c As Integer = 0 To 2
                    Module1.sorterade_kombinationer_grundram(a, b, c) = False
                Next
            Next
        Next
        Module1.sorterade_kombinationer_grundram(1, 1, 0) = True

        Jallaren.My.MyProject.Forms.Form3.Laddaform25()

        Dim f25 = Jallaren.My.MyProject.Forms.Form25
        ' The two lists are expected to hold five entries and one; the marked combination is the
        ' one kept in ListBox2.
        Assert.Equal(5, f25.ListBox1.Items.Count)
        Assert.Equal(1, f25.ListBox2.Items.Count)
        Assert.True(Module1.filter(40))
        Assert.True(Module1.sorterade_kombinationer_grundram(1, 1, 0))
        ' An unmarked combination stays false, so Laddaform25 marks nothing beyond the chosen one.
        Assert.False(Module1.sorterade_kombinationer_grundram(2, 0, 0))
    End Sub

    <Fact>
    Public Sub GameFileLoaderRebuildsTheInverseSequencePanel()
        For i As Integer = 0 To 100
            Module1.antal_inverssekvenser_grundram(i) = False
        Next
        ' Marks count 2 and gives the list a single sequence, "1X", which ListBox1 should show.
        Module1.antal_inverssekvenser_grundram(2) = True
        Module1.invers_sekvens_grundram(1) = "1X"
        Module1.antal_inverssekvens_grundram = 1
        Dim f27 = Jallaren.My.MyProject.Forms.Form27
        ' Type 2 chosen on the panel, as an earlier test or run may have left it.
        f27.RadioButton2.Checked = True
        ' The loader is expected to reset both the panel and the module back to type 1: Button6
        ' gold, Button7 white, and the value 1.
        Module1.invers_grundram_filtreringstyp = 2

        Jallaren.My.MyProject.Forms.Form42.Ladda_antal_inverstyper_grundram()

        Assert.Equal(Color.Gold, f27.Button6.BackColor)
        Assert.Equal(Color.White, f27.Button7.BackColor)
        Assert.Equal(1, f27.ListBox1.Items.Count)
        Assert.True(Module1.filter(36))
        Assert.Equal(CByte(1), Module1.invers_grundram_filtreringstyp)
    End Sub

    ' A file loaded into a list that already holds rows (Form26, the inverse types; Form12, the
    ' sequences) adds its new rows after them and skips rows met again; with 50 rows listed it adds
    ' none, says so and gives the coupon pane back.
    <Fact>
    Public Sub TypeAndSequenceListsMergeALoadedFileAndStopAtFifty()
        Dim f26 = Jallaren.My.MyProject.Forms.Form26
        Dim f12 = Jallaren.My.MyProject.Forms.Form12
        ' Both lists run through one helper, each with its own load button, rebuild method and
        ' Module1 array.
        Ladda_in_i_lista(f26.ListBox1, f26.Button106, AddressOf f26.check_inverstyper, Module1.inverstyper_grundram)
        Ladda_in_i_lista(f12.ListBox1, f12.Button55, AddressOf f12.check_filtertyp, Module1.filtertyp_grundram)
    End Sub

    ''' <summary>
    ''' The helper fills lista, uses bygg to copy its rows into fack, loads a file with the ladda
    ''' button, then checks the merged rows in both places.
    ''' </summary>
    Private Shared Sub Ladda_in_i_lista(lista As ListBox, ladda As Button, bygg As Action, fack() As String)
        Dim fil = IO.Path.Combine(IO.Path.GetTempPath(), "lista.sekv1")
        Module1.exePath = IO.Path.GetTempPath().TrimEnd("/"c)
        lista.FindForm().Show()
        lista.Items.Clear()
        lista.Items.AddRange({"1X2", "XX", "2"})
        ' Copies the three preset rows into fack, so the merge starts from them and not from
        ' leftovers.
        bygg()
        ' The file holds "2" and "1X2", which are already listed, and one new row, "**". Only "**"
        ' is expected to be appended, giving four rows in their original order.
        IO.File.WriteAllLines(fil, {"2", "**", "1X2"})
        Klicka_och_ladda(ladda, fil)
        Assert.Equal({"1X2", "XX", "2", "**"}, lista.Items.Cast(Of String)().ToArray())
        ' fack is filled from index 1, so Skip(1) drops slot 0.
        Assert.Equal({"1X2", "XX", "2", "**"}, fack.Skip(1).Take(4).ToArray())

        lista.Items.Clear()
        ' Rows of one to fifty "1"s are all distinct, so the list is full without duplicates. The
        ' new "**" still must not be added.
        For i = 1 To 50
            lista.Items.Add(New String("1"c, i))
        Next
        bygg()
        Klicka_och_ladda(ladda, fil)
        Assert.Equal(50, lista.Items.Count)
        Assert.True(Jallaren.My.MyProject.Forms.Form4.Enabled)
    End Sub
End Class
