' Drives the output-filter panels and the base-frame product-table forms by clicking their
' buttons, setting their controls or calling their check routines. Each test then reads the
' Module1 arrays and the highlight colours on Form18, Form6 and the panel itself. All this state
' is global: Utgangssystem resets output system 5 and its slots before most tests, Produkttabeller
' builds two small tables, and each test sets any other entries it reads. Message boxes and file
' dialogs are answered through the timers of Klicka_och_besvara and Klicka_och_ladda.
Imports System.Drawing
Imports Xunit
Imports Jallaren

' Output-filter panels (Form44-78) and the base-frame product tables (Form77, Form73), driven
' through the program's default instances as Form18, Form42 and Form6 use them.
Public Class OutputPanelsTests

    ' Output system 5 gets signs 1 on matches 1-3 and X on matches 2-3 (13-match coupon).
    Private Shared Sub Utgangssystem()
        ' Thirteen matches with system 5 active. grundram is opened to all three signs on matches
        ' 1 to 14, so no sign is missing from the base frame.
        Module1.spelobjekt = 13
        Module1.aktivtutgangssystem = 5
        For m = 1 To 14
            For k = 1 To 3
                Module1.utgangssystem(5, m, k) = False
                Module1.grundram(m, k) = True
            Next
        Next
        Module1.utgangssystem(5, 1, 1) = True
        Module1.utgangssystem(5, 2, 1) = True : Module1.utgangssystem(5, 2, 2) = True
        Module1.utgangssystem(5, 3, 1) = True : Module1.utgangssystem(5, 3, 2) = True
        ' Slots 0 to 250 of system 5, and their groups, are zeroed. Otherwise a slot switched on
        ' by an earlier test could make a later assert pass.
        For s = 0 To 250
            Module1.utgangsfilter(5, s) = 0
            Module1.utgangsfilter_grupp(5, s) = 0
        Next
    End Sub

    <Fact>
    Public Sub Form78_count_button_allows_count_switches_slot_on_and_lights_Form18()
        Utgangssystem()
        ' All counts start off, so the single click below turns count 3 on from nothing.
        For n = 0 To 14 : Module1.antal_serie_1x2_singlar_utgangssystem(5, n) = False : Next
        Dim f = Jallaren.My.MyProject.Forms.Form78
        f.Show()
        ' Set True here so that the False check after the click shows the click marked the output
        ' reduction stale.
        Module1.utgangsramsreduceringklar = True

        f.Button4.PerformClick() ' section 1 (singlar), count 3

        Assert.True(Module1.antal_serie_1x2_singlar_utgangssystem(5, 3))
        Assert.Equal(1, CInt(Module1.utgangsfilter(5, 82)))
        Assert.Equal(Color.Gold, f.Button4.BackColor)
        Assert.Equal(Color.Gold, Jallaren.My.MyProject.Forms.Form18.Button39.BackColor)
        Assert.False(Module1.utgangsramsreduceringklar)

        f.Button4.PerformClick() ' the last count off switches the slot off again

        Assert.False(Module1.antal_serie_1x2_singlar_utgangssystem(5, 3))
        Assert.Equal(0, CInt(Module1.utgangsfilter(5, 82)))
        Assert.Equal(Color.White, Jallaren.My.MyProject.Forms.Form18.Button39.BackColor)
    End Sub

    <Fact>
    Public Sub Form48_DomainUpDown_mode_change_reaches_utgangsfilter_and_group()
        Utgangssystem()
        For n = 0 To 14 : Module1.antal3tkn_utgangssystem(5, n) = False : Next
        ' Count 2 is allowed, so the panel accepts a mode. The next test shows that the same
        ' change is refused when no count is allowed.
        Module1.antal3tkn_utgangssystem(5, 2) = True
        Dim f = Jallaren.My.MyProject.Forms.Form48
        f.Show()
        f.Check_knappar_farg()
        f.NumericUpDown2.Value = 4
        ' Index 0 is set first, so the move to index 2 is a real change and its handler runs.
        f.DomainUpDown2.SelectedIndex = 0

        f.DomainUpDown2.SelectedIndex = 2 ' Grupp

        ' The slot takes the chosen index, 2 for Grupp, and the group number comes from
        ' NumericUpDown2.
        Assert.Equal(2, CInt(Module1.utgangsfilter(5, 8)))
        Assert.Equal(4, CInt(Module1.utgangsfilter_grupp(5, 8)))
        Assert.True(f.NumericUpDown2.Visible)
        Assert.Equal(Color.Gold, Jallaren.My.MyProject.Forms.Form18.Button8.BackColor)
    End Sub

    <Fact>
    Public Sub Form48_mode_is_refused_without_any_allowed_count()
        Utgangssystem()
        For n = 0 To 14 : Module1.antal2tkn_utgangssystem(5, n) = False : Next
        Dim f = Jallaren.My.MyProject.Forms.Form48
        f.Show()
        f.Check_knappar_farg()

        ' No count of this section is allowed, so the choice is not stored: slot 7 stays 0 and the
        ' control becomes disabled.
        f.DomainUpDown1.SelectedIndex = 1 ' Aktiv

        Assert.Equal(0, CInt(Module1.utgangsfilter(5, 7)))
        Assert.False(f.DomainUpDown1.Enabled)
    End Sub

    <Fact>
    Public Sub Form68_Check_knappar_farg_shows_stored_system()
        Utgangssystem()
        For k = 1 To 14
            For n = 0 To 14 : Module1.e_tecken_stigandeval(5, k, n) = False : Next
        Next
        Module1.e_tecken_stigandeval(5, 2, 1) = True  ' two steps, one run
        Module1.utgangsfilter(5, 110) = 1
        Module1.stigande(5, 2) = True
        ' stigande_utgangsram is indexed by system, sign and match, so this sets the value 7 for
        ' sign 2 at match 4. The check is expected to show it in TextBox12.
        Module1.stigande_utgangsram(5, 3, 4) = "7"
        Dim f = Jallaren.My.MyProject.Forms.Form68
        f.Show()

        f.Check_knappar_farg()

        Assert.Equal(Color.Gold, f.Button68.BackColor) ' section 2 starts at Button67 (count 0)
        Assert.Equal(Color.White, f.Button67.BackColor)
        Assert.Equal("Aktiv", f.DomainUpDown3.Text)
        Assert.True(f.CheckBox2.Checked)
        Assert.Equal("7", f.TextBox12.Text)
        Assert.True(Module1.finns_rad(5))
        Assert.Equal(Color.Gold, Jallaren.My.MyProject.Forms.Form18.Button61.BackColor)
    End Sub

    <Fact>
    Public Sub Form68_Check_knappar_farg_switches_off_a_step_without_counts()
        Utgangssystem()
        For n = 0 To 14 : Module1.e_tecken_stigandeval(5, 1, n) = False : Next
        ' Step 1 has no allowed count, yet slot 109 is on. The check must switch the slot off and
        ' show Inaktiv.
        Module1.utgangsfilter(5, 109) = 2
        Dim f = Jallaren.My.MyProject.Forms.Form68
        f.Show()

        f.Check_knappar_farg()

        Assert.Equal(0, CInt(Module1.utgangsfilter(5, 109)))
        Assert.Equal("Inaktiv", f.DomainUpDown2.Text)
    End Sub

    <Fact>
    Public Sub Form50_visakombinationerna_lists_distributions_and_choice_reaches_engine_state()
        Utgangssystem()
        ' All 15 × 15 × 15 distribution flags of system 5 are cleared, then only 3-0-0 is marked
        ' as chosen.
        For a = 0 To 14
            For b = 0 To 14
                For c = 0 To 14
                    Module1.sorterade_kombinationer_utgangssystem(5, a, b, c) = False
                Next
            Next
        Next
        Module1.sorterade_kombinationer_utgangssystem(5, 3, 0, 0) = True
        Dim f = Jallaren.My.MyProject.Forms.Form50
        f.Show()

        f.visakombinationerna()

        ' 3 matches hold a 1, 2 an X, none a 2: a <= 3, b <= 2, a + b <= 3 gives 9 distributions,
        ' one of them already chosen.
        Assert.Equal(8, f.ListBox1.Items.Count)
        Assert.Equal(1, f.ListBox2.Items.Count)
        Assert.Contains("03  -  00  -  00", CStr(f.ListBox2.Items(0)))

        ' List entries are two-digit counts of 1, X and 2 in this spacing. Picking 01-02-00 and
        ' clicking Button1 must mark that distribution and switch on slot 11.
        f.ListBox1.SelectedIndex = f.ListBox1.Items.IndexOf("  01  -  02  -  00")
        f.Button1.PerformClick()

        Assert.True(Module1.sorterade_kombinationer_utgangssystem(5, 1, 2, 0))
        Assert.Equal(1, CInt(Module1.utgangsfilter(5, 11)))
        Assert.Equal(Color.Gold, Jallaren.My.MyProject.Forms.Form18.Button4.BackColor)
    End Sub

    ' Table 1 numerator {2, 4, 8} over denominator {1, 2, 2} on match 1 and {3, 3, 3} over
    ' {3, 1, 1} on match 2: ratios 2, 2, 4 and 1, 3, 3.
    Private Shared Sub Produkttabeller(f As Form77)
        ' Two matches with every sign in the base frame. The combo box names pick table 1 as the
        ' numerator and table 2 as the denominator.
        Module1.spelobjekt = 2
        For m = 1 To 14
            For k = 1 To 3
                Module1.grundram(m, k) = True
            Next
        Next
        Module1.tabell_text_konvertering(1) = "Taljartabell"
        Module1.tabell_text_konvertering(2) = "Namnartabell"
        Dim t() As Integer = {0, 2, 4, 8}, n() As Integer = {0, 1, 2, 2}
        For k = 1 To 3
            Module1.egentabell_konvertering(1, k, 1) = t(k) : Module1.egentabell_konvertering(1, k, 2) = n(k)
            Module1.egentabell_konvertering(2, k, 1) = 3 : Module1.egentabell_konvertering(2, k, 2) = If(k = 1, 3, 1)
        Next
        Module1.antal_produkt_aktiv_tabell_grundram = 1
        f.ComboBox1.Text = "Taljartabell"
        f.ComboBox2.Text = "Namnartabell"
    End Sub

    <Fact>
    Public Sub Form77_Ritagraf_sets_graph_globals_from_the_product_table()
        Dim f = Jallaren.My.MyProject.Forms.Form77
        f.Show()
        Produkttabeller(f)

        f.check_tabell_visa()
        f.Ritagraf()

        Assert.Equal(4.0F, Module1.etabell_produkt_aktivtabell(1, 2, 1, 1))
        Assert.Equal(2.0F, Module1.etabell_produkt_aktivtabell(1, 3, 1, 2))
        Assert.Equal(200.0F, Module1.min_graf_FT)   ' 2 * 1 * 100
        Assert.Equal(1200.0F, Module1.max_graf_FT)  ' 4 * 3 * 100
        Assert.Equal(4.0F, Module1.ytalet_graf_FT)
        Assert.Equal(2.0F, Module1.xtalet_graf_FT)
        Assert.Equal(f.PictureBox1.Width / 2.0F, Module1.xstegvarde_graf_FT)
        Assert.NotNull(f.PictureBox1.Image)
    End Sub

    <Fact>
    Public Sub Form77_Ritagraf_keeps_to_the_signs_of_the_base_frame()
        Dim f = Jallaren.My.MyProject.Forms.Form77
        f.Show()
        Produkttabeller(f)
        Module1.grundram(1, 3) = False ' match 1 without 2: ratios 2, 2

        f.check_tabell_visa()
        f.Ritagraf()

        Assert.Equal(600.0F, Module1.max_graf_FT)   ' 2 * 3 * 100
    End Sub

    <Fact>
    Public Sub Form77_Check_knappar_farg_colours_tables_and_Form6_button()
        Dim f = Jallaren.My.MyProject.Forms.Form77
        ' Filters 123 to 130 are cleared, so filter 125 is the only one on.
        For i = 123 To 130 : Module1.filter(i) = False : Next
        Module1.filter(125) = True ' table C
        Module1.antal_produkt_aktiv_tabell_grundram = 1

        ' With one active product table and filter 125 on, the check is expected to colour the
        ' three table buttons and light Form6's Button30. Once the filter is off again, Button30
        ' returns to White.
        f.Check_knappar_farg()

        Assert.Equal(Color.Gold, f.Button117.BackColor)
        Assert.Equal(Color.Lime, f.Button119.BackColor)
        Assert.Equal(Color.White, f.Button118.BackColor)
        Assert.Equal(Color.Gold, Jallaren.My.MyProject.Forms.Form6.Button30.BackColor)

        Module1.filter(125) = False
        f.Check_knappar_farg()

        Assert.Equal(Color.White, Jallaren.My.MyProject.Forms.Form6.Button30.BackColor)
    End Sub

    <Fact>
    Public Sub Form73_Button1_toggles_filter_140_and_winner_range_reaches_globals()
        Dim f = Jallaren.My.MyProject.Forms.Form73
        f.Show()
        ' Both flags start False, so the first Button1 click is seen turning them on and the
        ' second click is seen turning filter 140 off.
        Module1.aktiveradpoangprodukt = False
        Module1.filter(140) = False

        f.Button1.PerformClick()
        f.NumericUpDown3.Value = 20
        f.NumericUpDown4.Value = 80
        ' The turnover text keeps its trailing " kr:" and is still expected to reach omsattning as
        ' 1500000.
        f.TextBox45.Text = "1500000 kr:"

        Assert.True(Module1.filter(140))
        Assert.True(Module1.aktiveradpoangprodukt)
        Assert.Equal(Color.Gold, Jallaren.My.MyProject.Forms.Form6.Button19.BackColor)
        Assert.Equal(20, Module1.antalvinnare_min)
        Assert.Equal(80, Module1.antalvinnare_max)
        Assert.Equal(1500000.0, Module1.omsattning)

        f.Button1.PerformClick()

        Assert.False(Module1.filter(140))
    End Sub

    <Fact>
    Public Sub Form54_clear_all_answered_No_keeps_the_stored_types()
        Utgangssystem()
        Dim f = Jallaren.My.MyProject.Forms.Form54
        f.Show()
        f.ListBox1.Items.Clear() : f.ListBox1.Items.Add("1X2")
        ' check_sekvenstyp stores the one-item list as system 5's inverse types before the clear
        ' is tried.
        f.check_sekvenstyp()

        ' Button2 asks before clearing. Answering No must keep both the list and Module1's stored
        ' copy.
        Klicka_och_besvara(Sub() f.Button2.PerformClick(), "No")

        Assert.Equal(1, f.ListBox1.Items.Count)
        Assert.Equal(1, CInt(Module1.antal_inverser_utgangsram(5)))
        Assert.Equal("1X2", Module1.inverser_utgangsram(5, 1))
    End Sub

    <Fact>
    Public Sub Form52_to_Form54_reset_pictures_leave_the_base_frame_data_alone()
        Utgangssystem()
        ' Base-frame sequence data is set here so the reset clicks on the three output panels can
        ' be seen to leave it untouched.
        Module1.sekvens_grundram(1) = "X2" : Module1.inverstyper_grundram(1) = "1X"
        Module1.antal_inverstyper_grundram(3) = True : Module1.antal_inverssekvenser_grundram(3) = True
        Dim f52 = Jallaren.My.MyProject.Forms.Form52
        f52.ListBox1.Items.Clear() : f52.ListBox1.Items.Add("11")
        For Each f As Form In {f52, Jallaren.My.MyProject.Forms.Form53, Jallaren.My.MyProject.Forms.Form54}
            f.Show()
            For Each bild In {"PictureBox1_Click", "PictureBox2_Click"}
                ' The picture handlers are non-public, so each one is invoked by reflection with
                ' the form as the sender.
                f.GetType().GetMethod(bild, Reflection.BindingFlags.Instance Or Reflection.BindingFlags.NonPublic).Invoke(f, New Object() {f, EventArgs.Empty})
            Next
        Next

        Assert.Equal("X2", Module1.sekvens_grundram(1))
        Assert.Equal("1X", Module1.inverstyper_grundram(1))
        Assert.True(Module1.antal_inverstyper_grundram(3))
        Assert.True(Module1.antal_inverssekvenser_grundram(3))
    End Sub

    <Fact>
    Public Sub Form52_add_refuses_the_51st_sequence()
        Utgangssystem()
        Dim f = Jallaren.My.MyProject.Forms.Form52
        f.Show()
        f.ListBox1.Items.Clear()
        ' Fifty sequences of 1 to 50 ones fill the list, and check_sekvenstyp records the count of
        ' 50.
        For n = 1 To 50 : f.ListBox1.Items.Add(New String("1"c, n)) : Next
        f.check_sekvenstyp()
        f.TextBox1.Text = "2"

        ' Adding a 51st sequence shows a message, answered OK, and leaves both the list and the
        ' count at 50.
        Klicka_och_besvara(Sub() f.Button1.PerformClick(), "OK")

        Assert.Equal(50, f.ListBox1.Items.Count)
        Assert.Equal(50, CInt(Module1.antal_sekvenstyp_utgangsram(5)))
    End Sub

    <Fact>
    Public Sub Form52_and_Form54_loads_that_fill_the_list_store_the_list_count()
        Utgangssystem()
        Dim fil = IO.Path.Combine(IO.Path.GetTempPath(), "Form54test.sekv1")
        ' The first line is a count, just as Form13's saved file starts with one, followed by two
        ' sequences. With 49 already listed, only one of them fits.
        IO.File.WriteAllLines(fil, {"2", "2", "22"})
        Module1.exePath = IO.Path.GetTempPath().TrimEnd("/"c)
        Dim f52 = Jallaren.My.MyProject.Forms.Form52, f54 = Jallaren.My.MyProject.Forms.Form54
        f52.Show() : f52.ListBox1.Items.Clear()
        f54.Show() : f54.ListBox1.Items.Clear()
        For n = 1 To 49
            f52.ListBox1.Items.Add(New String("1"c, n)) : f54.ListBox1.Items.Add(New String("1"c, n))
        Next
        f52.check_sekvenstyp() : f54.check_sekvenstyp()

        Klicka_och_ladda(f52.Button106, fil) ' the second line meets the limit of 50
        Klicka_och_ladda(f54.Button106, fil)

        ' Both counts stop at 50, on Form52 and on Form54 alike.
        Assert.Equal(50, CInt(Module1.antal_sekvenstyp_utgangsram(5)))
        Assert.Equal(50, CInt(Module1.antal_inverser_utgangsram(5)))
    End Sub
End Class
