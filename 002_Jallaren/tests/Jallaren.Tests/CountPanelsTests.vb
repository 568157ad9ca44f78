' Tests for the base-frame count panels Form5 and Form9, the base-system editor Form16, and Form19
' as loaded by Form3, all through the program's default instances. Rensa clears the count arrays
' and the filters these panels switch. Kupong builds a coupon of the given size with known teams
' and FAT values and only sign 1 marked. The tests then click buttons or call the load methods and
' check Module1 flags, filter indices and the Form6 indicator colours.
Imports System.Drawing
Imports Xunit
Imports Jallaren

' Count panels of the base frame (Form5, Form9) and the base-system editor (Form16), driven
' through the program's default instances as Form6 and Form3 use them.
Public Class CountPanelsTests

    ''' <summary>
    ''' Clears counts 0–14 in all five count arrays and filters 1, 2, 3, 21 and 22, which these
    ''' panels switch.
    ''' </summary>
    Private Shared Sub Rensa()
        For i = 0 To 14
            Module1.antalettor_grundram(i) = False
            Module1.antalkryss_grundram(i) = False
            Module1.antaltvaor_grundram(i) = False
            Module1.antal_ekt_grundram(i) = False
            Module1.antal_ekt_ifoljd_grundram(i) = False
        Next
        For Each n In {1, 2, 3, 21, 22}
            Module1.filter(n) = False
        Next
    End Sub

    ''' <summary>
    ''' Match i gets teams "Hemma"+i and "Borta"+i, FAT values 1, 2 and 3, and only sign 1 marked.
    ''' </summary>
    Private Shared Sub Kupong(matcher As Byte)
        Module1.spelobjekt = matcher
        For i = 1 To matcher
            Module1.hemmalag(i) = "Hemma" & i
            Module1.bortalag(i) = "Borta" & i
            Module1.FAT(i, 1) = 1 : Module1.FAT(i, 2) = 2 : Module1.FAT(i, 3) = 3
            Module1.grundram(i, 1) = True : Module1.grundram(i, 2) = False : Module1.grundram(i, 3) = False
        Next
    End Sub

    <Fact>
    Public Sub Form5_count_button_sets_array_filter_indicator_and_voids_reduction()
        Rensa()
        Kupong(13)
        Dim f = Jallaren.My.MyProject.Forms.Form5
        f.Show()
        ' The panel is laid out for 13 matches before the click.
        f.Skapaantalspelobjekt()
        Module1.grundramsreduceringklar = True

        ' The asserts tie Button3 to count 2 of the 1s. The first click marks it, switches on
        ' filter 1, turns Form6 Button1 gold and voids any finished reduction; the second click
        ' reverses the mark.
        f.Button3.PerformClick()

        Assert.True(Module1.antalettor_grundram(2))
        Assert.True(Module1.filter(1))
        Assert.Equal(Color.Gold, f.Button3.BackColor)
        Assert.Equal(Color.Gold, Jallaren.My.MyProject.Forms.Form6.Button1.BackColor)
        Assert.False(Module1.grundramsreduceringklar)

        f.Button3.PerformClick()

        Assert.False(Module1.antalettor_grundram(2))
        Assert.False(Module1.filter(1))
        Assert.Equal(Color.WhiteSmoke, Jallaren.My.MyProject.Forms.Form6.Button1.BackColor)
    End Sub

    <Fact>
    Public Sub Form5_Skapaantalspelobjekt_hides_counts_above_spelobjekt()
        Dim f = Jallaren.My.MyProject.Forms.Form5
        f.Show()
        ' With eight matches, buttons for counts above eight must be hidden in every sign group.
        Module1.spelobjekt = 8
        f.Skapaantalspelobjekt()
        Assert.True(f.Button9.Visible)    ' eight 1s
        Assert.False(f.Button10.Visible)  ' nine 1s
        Assert.False(f.Button21.Visible)  ' nine Xs
        Assert.False(f.Button51.Visible)  ' nine of a sign

        ' With 13 matches, the buttons show counts up to 13, so Button14 is visible and Button15
        ' is hidden.
        Module1.spelobjekt = 13
        f.Skapaantalspelobjekt()
        Assert.True(f.Button14.Visible)
        Assert.False(f.Button15.Visible)
    End Sub

    <Fact>
    Public Sub Form9_in_a_row_button_drives_filter22_and_Form6_Button2()
        Rensa()
        Kupong(13)
        Dim f = Jallaren.My.MyProject.Forms.Form9
        f.Show()
        f.skapaantalspelobjekt()

        ' Button58 marks count 2 of signs in a row only, so filter 22 goes on while the plain
        ' count and filter 21 stay off.
        f.Button58.PerformClick()

        Assert.True(Module1.antal_ekt_ifoljd_grundram(2))
        Assert.False(Module1.antal_ekt_grundram(2))
        Assert.True(Module1.filter(22))
        Assert.False(Module1.filter(21))
        Assert.Equal(Color.Gold, Jallaren.My.MyProject.Forms.Form6.Button2.BackColor)

        f.Button58.PerformClick()
        Assert.False(Module1.filter(22))
        Assert.Equal(Color.WhiteSmoke, Jallaren.My.MyProject.Forms.Form6.Button2.BackColor)
    End Sub

    <Fact>
    Public Sub Form16_hamtakupongdata_and_skapakupongerna_fill_the_grids_from_the_coupon()
        Kupong(3)
        ' Match 2 is marked X and 2 but not 1, with distribution 47 on sign 2. The grid is
        ' expected to show an empty cell for 1, " X" and 47.
        Module1.grundram(2, 1) = False : Module1.grundram(2, 2) = True : Module1.grundram(2, 3) = True
        Module1.SFT(2, 3) = 47
        Dim f = Jallaren.My.MyProject.Forms.Form16

        f.hämtakupongdata()
        f.skapakupongerna()

        Assert.Equal(3, f.DataGridView1.Rows.Count)
        Assert.Equal("Hemma1", f.DataGridView1.Rows(0).Cells(0).Value)
        Assert.Equal("", f.DataGridView1.Rows(1).Cells(2).Value)
        Assert.Equal(" X", f.DataGridView1.Rows(1).Cells(3).Value)
        Assert.Equal(47, CInt(f.DataGridView1.Rows(1).Cells(8).Value))
        Assert.Equal(3, CInt(f.DataGridView1.Rows(2).Cells(20).Value))
        ' Each of the three other grids is expected to hold the same three matches, with signs
        ' written with a leading space.
        For Each g In {f.DataGridView2, f.DataGridView3, f.DataGridView4}
            Assert.Equal(3, g.Rows.Count)
            Assert.Equal("Borta3", g.Rows(2).Cells(1).Value)
            Assert.Equal(" 2", g.Rows(1).Cells(4).Value)
            Assert.Equal(" 1", g.Rows(0).Cells(2).Value)
        Next
    End Sub

    <Fact>
    Public Sub Form16_laddagrundramsfilter_loads_the_count_filters_into_their_panels()
        Rensa()
        Kupong(13)
        ' Count 4 of the Xs is marked and Form5 Button26 is reset to white. The load is expected
        ' to turn Button26 gold, switch on filter 2 only, and light Form6 Button1, which also lit
        ' up for filter 1 above.
        Module1.antalkryss_grundram(4) = True
        Jallaren.My.MyProject.Forms.Form5.Button26.BackColor = Color.White

        Jallaren.My.MyProject.Forms.Form16.laddagrundramsfilter()

        Assert.Equal(Color.Gold, Jallaren.My.MyProject.Forms.Form5.Button26.BackColor)
        Assert.True(Module1.filter(2))
        Assert.False(Module1.filter(1))
        Assert.Equal(Color.Gold, Jallaren.My.MyProject.Forms.Form6.Button1.BackColor)
    End Sub

    <Fact>
    Public Sub Form19_takes_the_own_table_from_Form3_Laddaform19()
        Kupong(13)
        ' The own-table value 27 at (5, 3) is expected in Form19's grid at row 4, cell 24.
        Module1.reduceradegentabell(5, 3) = 27
        Jallaren.My.MyProject.Forms.Form3.Laddaform19()

        Dim f = Jallaren.My.MyProject.Forms.Form19
        Assert.Equal(13, f.DataGridView1.Rows.Count)
        Assert.Equal(27, CInt(f.DataGridView1.Rows(4).Cells(24).Value))
        Assert.Equal("Hemma13", f.DataGridView5.Rows(12).Cells(0).Value)
        Assert.Equal("    11", f.DataGridView3.Columns(2).HeaderText)
    End Sub

End Class
