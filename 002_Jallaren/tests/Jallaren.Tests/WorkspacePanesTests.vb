' Drives the workspace panes by setting Module1's shared arrays and flags, calling a pane's public
' method or simulating a click, and then checking both the module state and the controls. Every
' test uses the program's default form instances and the same Module1 globals, so values carry
' from one test to the next. Most tests therefore begin with Kupong. Grids are filled by Form3's
' loaders before their cells are clicked. Button clicks that raise a question go through
' Klicka_och_besvara, which is passed the reply.
Imports System.Drawing
Imports System.Windows.Forms
Imports Xunit
Imports Jallaren

' The workspace panes: the menu and status pane Form2, the coupon grid Form4, the output-system
' grid Form7 and the output-filter menu Form18, driven through the program's default instances.
Public Class WorkspacePanesTests

    ''' <summary>
    ''' Builds a coupon of matcher games. All 14 rows get team names and a base frame where only
    ''' sign 1 is set, whatever matcher is.
    ''' </summary>
    Private Shared Sub Kupong(matcher As Byte)
        Module1.spelobjekt = matcher
        For i = 1 To 14
            Module1.hemmalag(i) = "Hemma" & i
            Module1.bortalag(i) = "Borta" & i
            For s = 1 To 3
                Module1.grundram(i, s) = (s = 1)
            Next
        Next
        ' Every output system and filter is cleared, not just the active one, because earlier
        ' tests may have set any index.
        Array.Clear(Module1.utgangssystem, 0, Module1.utgangssystem.Length)
        Array.Clear(Module1.utgangsfilter, 0, Module1.utgangsfilter.Length)
    End Sub

    ' Raises the grid's CellClick event as a mouse click on the cell would.
    Private Shared Sub Klicka(grid As DataGridView, kolumn As Integer, rad As Integer)
        ' OnCellClick is not public, so reflection with the Instance and NonPublic flags is needed
        ' to reach it.
        Dim m = GetType(DataGridView).GetMethod("OnCellClick", Reflection.BindingFlags.Instance Or Reflection.BindingFlags.NonPublic)
        m.Invoke(grid, New Object() {New DataGridViewCellEventArgs(kolumn, rad)})
    End Sub

    <Fact>
    Public Sub Form4_sign_cell_click_toggles_grundram_and_marks_the_reduction_stale()
        Kupong(13)
        ' The grid is loaded after Kupong so that it reflects the reset coupon.
        Jallaren.My.MyProject.Forms.Form3.LADDAFORM4()
        Dim f4 = Jallaren.My.MyProject.Forms.Form4
        ' Both done flags are raised first, so the test can see the click clear them.
        Module1.grundramsreduceringklar = True
        Module1.utgangsramsreduceringklar = True

        ' Column 3, row 0 is the X sign of match 1, which is grundram(1, 2).
        Klicka(f4.DataGridView1, 3, 0)

        Assert.True(Module1.grundram(1, 2))
        Assert.Equal(" X", f4.DataGridView1.Rows(0).Cells(3).Value)
        Assert.Equal("1", Jallaren.My.MyProject.Forms.Form2.Label5.Text)
        Assert.False(Module1.grundramsreduceringklar)
        Assert.False(Module1.utgangsramsreduceringklar)

        ' A second click on the same cell switches the sign back off and blanks the cell.
        Klicka(f4.DataGridView1, 3, 0)
        Assert.False(Module1.grundram(1, 2))
        Assert.Equal("", f4.DataGridView1.Rows(0).Cells(3).Value)

        ' A click on a team cell changes nothing.
        Klicka(f4.DataGridView1, 0, 0)
        ' Sign 1, set by Kupong, is untouched, so column 0 is not treated as a sign column.
        Assert.True(Module1.grundram(1, 1))
        Assert.False(Module1.grundram(1, 2))
    End Sub

    <Fact>
    Public Sub Form2_Stoppared_clears_both_done_flags_and_the_status_boxes()
        Dim f2 = Jallaren.My.MyProject.Forms.Form2
        Module1.grundramsreduceringklar = True
        Module1.utgangsramsreduceringklar = True
        ' Each control is moved away from its reset state, so every assertion below shows a
        ' change.
        f2.ProgressBar1.Value = 143
        f2.GroupBox2.BackColor = Color.LightGreen
        f2.GroupBox6.BackColor = Color.LightGreen
        f2.Button6.BackColor = Color.GreenYellow
        f2.Label9.Text = "729"
        f2.Label31.Text = "12"

        f2.Stoppared()

        Assert.False(Module1.grundramsreduceringklar)
        Assert.False(Module1.utgangsramsreduceringklar)
        Assert.Equal(0, f2.ProgressBar1.Value)
        Assert.Equal(Color.AliceBlue, f2.GroupBox2.BackColor)
        Assert.Equal(Color.AliceBlue, f2.GroupBox6.BackColor)
        Assert.Equal(Color.White, f2.Button6.BackColor)
        Assert.Equal("-", f2.Label9.Text)
        Assert.Equal("-", f2.Label31.Text)
    End Sub

    <Fact>
    Public Sub Form2_Stopparedutgang_keeps_the_base_frame_result()
        Dim f2 = Jallaren.My.MyProject.Forms.Form2
        Module1.grundramsreduceringklar = True
        Module1.utgangsramsreduceringklar = True
        f2.GroupBox2.BackColor = Color.LightGreen
        f2.GroupBox3.BackColor = Color.LightGreen
        f2.Label9.Text = "729"
        f2.Label29.Text = "100"

        f2.Stopparedutgang()

        ' Unlike Stoppared, only the output-frame side resets. The base-frame flag, GroupBox2 and
        ' Label9 keep their values, while GroupBox3 and Label29 are reset.
        Assert.True(Module1.grundramsreduceringklar)
        Assert.False(Module1.utgangsramsreduceringklar)
        Assert.Equal(Color.LightGreen, f2.GroupBox2.BackColor)
        Assert.Equal("729", f2.Label9.Text)
        Assert.Equal(Color.AliceBlue, f2.GroupBox3.BackColor)
        Assert.Equal("", f2.Label29.Text)
    End Sub

    <Fact>
    Public Sub Form2_Nollstallutgang_clears_every_output_system_and_its_filters()
        Kupong(13)
        Module1.utgangssystem(5, 1, 1) = True
        ' System 250, match 13, sign 3 shows that the clear reaches high indexes, not just the
        ' active system.
        Module1.utgangssystem(250, 13, 3) = True
        Module1.finns_rad(5) = True
        Module1.utgangsfilter(5, 10) = 1
        Module1.antaluppkomster_utgangssystem(5, 3) = True
        Module1.aktivtutgangssystem = 7

        Jallaren.My.MyProject.Forms.Form2.Nollstallutgang()

        Assert.False(Module1.utgangssystem(5, 1, 1))
        Assert.False(Module1.utgangssystem(250, 13, 3))
        Assert.False(Module1.finns_rad(5))
        Assert.Equal(0, CInt(Module1.utgangsfilter(5, 10)))
        Assert.False(Module1.antaluppkomster_utgangssystem(5, 3))
        ' The active system number survives the reset.
        Assert.Equal(7, Module1.aktivtutgangssystem)
    End Sub

    <Fact>
    Public Sub Form67_delete_system_and_filters_switches_the_U_row_series_counts_off()
        Kupong(13)
        Jallaren.My.MyProject.Forms.Form3.Laddaform7()
        Module1.aktivtutgangssystem = 5
        Module1.aktivtspelobjekt = 1
        Module1.utgangssystem(5, 1, 1) = True
        Module1.antal_serie_1x2_uradfyrlingar_utgangssystem(5, 1) = True
        ' Only count 1 of the fours series is set, yet all three series are checked below for
        ' counts 0 to 2.
        Module1.utgangsfilter(5, 98) = 1
        Dim f67 = Jallaren.My.MyProject.Forms.Form67
        f67.Show()

        ' Button30 asks for confirmation, and the delete only goes ahead on the Yes reply.
        Klicka_och_besvara(Sub() f67.Button30.PerformClick(), "Yes")

        Assert.False(Module1.utgangssystem(5, 1, 1))
        Assert.Equal(0, CInt(Module1.utgangsfilter(5, 98)))
        For antal = 0 To 2
            Assert.False(Module1.antal_serie_1x2_uradfyrlingar_utgangssystem(5, antal))
            Assert.False(Module1.antal_serie_1x2_uradfemlingar_utgangssystem(5, antal))
            Assert.False(Module1.antal_serie_1x2_uradsexlingar_utgangssystem(5, antal))
        Next
        ' The shared default instance is hidden again for later tests.
        f67.Hide()
    End Sub

    <Fact>
    Public Sub Form2_Hamtavarden_rebuilds_the_output_grid_from_utgangssystem()
        Kupong(13)
        Module1.utgangssystem(2, 1, 1) = True
        Module1.utgangssystem(2, 1, 2) = True
        Module1.utgangsfilter(1, 10) = 1

        Jallaren.My.MyProject.Forms.Form2.Hamtavarden()

        Dim f7 = Jallaren.My.MyProject.Forms.Form7
        ' Rows are matches and column c holds system c − 1. So system 2's signs 1 and X for match
        ' 1 appear as "1X" in row 0, column 3.
        Assert.Equal(13, f7.DataGridView1.RowCount)
        Assert.Equal("1X", f7.DataGridView1.Rows(0).Cells(3).Value)
        Assert.Equal("Utgångssystem nr: 1", f7.Label1.Text)
        ' Filter 10 of system 1 is expected to colour Form18's Button7, since the grid is shown
        ' for system 1.
        Assert.Equal(Color.Gold, Jallaren.My.MyProject.Forms.Form18.Button7.BackColor)
    End Sub

    <Fact>
    Public Sub Form18_button_opens_its_panel_and_closes_the_previous_one()
        Kupong(13)
        Dim f18 = Jallaren.My.MyProject.Forms.Form18
        f18.Show()

        f18.Button7.PerformClick()
        Dim f49 = Jallaren.My.MyProject.Forms.Form49
        Assert.True(f49.Visible)
        Assert.True(Module1.aktivtformular(49))
        Assert.Equal(917, f49.Left)
        Assert.Equal(347, f49.Top)

        ' Opening Form51 through Button17 hides Form49 and clears its aktivtformular flag.
        f18.Button17.PerformClick()
        Assert.True(Jallaren.My.MyProject.Forms.Form51.Visible)
        Assert.False(f49.Visible)
        Assert.False(Module1.aktivtformular(49))
    End Sub

    <Fact>
    Public Sub Form2_button_opens_its_screen_after_hiding_the_flagged_ones()
        Dim f2 = Jallaren.My.MyProject.Forms.Form2
        f2.Show()
        Dim f49 = Jallaren.My.MyProject.Forms.Form49
        f49.Show()
        ' The aktivtformular flag, not visibility alone, is what marks Form49 to be hidden.
        Module1.aktivtformular(49) = True

        f2.Button11.PerformClick()

        Dim f90 = Jallaren.My.MyProject.Forms.Form90
        Assert.True(f90.Visible)
        Assert.True(Module1.aktivtformular(90))
        Assert.Equal(140, f90.Left)
        Assert.False(f49.Visible)
        Assert.False(Module1.aktivtformular(49))
        ' Form90 is hidden and its flag cleared by hand, so later tests start without it.
        f90.Hide()
        Module1.aktivtformular(90) = False
    End Sub

    <Fact>
    Public Sub Form7_Visasystemnummer_shows_the_active_system()
        Module1.aktivtutgangssystem = 5
        Dim f7 = Jallaren.My.MyProject.Forms.Form7
        f7.Visasystemnummer()
        Assert.Equal("Utgångssystem nr: 5", f7.Label1.Text)
    End Sub

    <Fact>
    Public Sub Form7_Visa_utgangsfilter_colours_the_families_the_system_uses()
        Kupong(13)
        Module1.aktivtutgangssystem = 5
        Module1.utgangsfilter(5, 25) = 1
        Module1.utgangsfilter(5, 90) = 2
        ' Filter 10 belongs to system 6, not the active system 5, so Button7 stays white. Filter
        ' 90 holding 2 colours Button39 just as 1 colours Button1.
        Module1.utgangsfilter(6, 10) = 1

        Jallaren.My.MyProject.Forms.Form7.Visa_utgangsfilter()

        Dim f18 = Jallaren.My.MyProject.Forms.Form18
        Assert.Equal(Color.Gold, f18.Button1.BackColor)
        Assert.Equal(Color.Gold, f18.Button39.BackColor)
        Assert.Equal(Color.White, f18.Button7.BackColor)
    End Sub

    <Fact>
    Public Sub Form7_VISAREMOTEN_marks_the_keypad_cursor_and_restores_the_old_cell()
        Kupong(13)
        Jallaren.My.MyProject.Forms.Form3.Laddaform7()
        Dim f7 = Jallaren.My.MyProject.Forms.Form7
        Module1.aktivtutgangssystem = 3
        Module1.aktivtspelobjekt = 2
        ' System 3, match 2 maps to row 1, column 4, using the same mapping of column minus one
        ' and row plus one.
        f7.VISAREMOTEN()
        Assert.Equal(Color.Gold, f7.DataGridView1.Rows(1).Cells(4).Style.BackColor)

        Module1.aktivtspelobjekt = 4
        ' Moving to match 4 turns the old cell Beige and marks row 3, column 4 gold.
        f7.VISAREMOTEN()
        Assert.Equal(Color.Beige, f7.DataGridView1.Rows(1).Cells(4).Style.BackColor)
        Assert.Equal(Color.Gold, f7.DataGridView1.Rows(3).Cells(4).Style.BackColor)
    End Sub

    <Fact>
    Public Sub Form7_cell_click_moves_the_keypad_cursor()
        Kupong(13)
        Jallaren.My.MyProject.Forms.Form3.Laddaform7()
        Dim f7 = Jallaren.My.MyProject.Forms.Form7

        ' Column 6, row 2 maps back to system 5 and match 3, and the label follows the new system.
        Klicka(f7.DataGridView1, 6, 2)

        Assert.Equal(5, Module1.aktivtutgangssystem)
        Assert.Equal(3, Module1.aktivtspelobjekt)
        Assert.Equal("Utgångssystem nr: 5", f7.Label1.Text)
    End Sub

End Class
