Partial Public Class Form42
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Form42's own text boxes; none of the loaders below touch them, because every method writes
    ''' to other forms through their default instances.
    ''' </summary>
    Friend WithEvents TextBox2 As TextBox

    ''' <summary>
    ''' Ladda_foljder_utgangsram and Ladda_utips_utgangsram differ only in which form's five colour
    ''' methods they call (Form41 here, Form40 below). Both end by clearing the shared
    ''' utgangsramsreduceringklar flag and setting Form2.Button6 to white, so the flag and that
    ''' button always change together.
    ''' </summary>
    Sub Ladda_foljder_utgangsram()
        Form41.Check_knappar_farg1()

        Form41.Check_knappar_farg2()

        Form41.Check_knappar_farg3()
        Form41.Check_knappar_farg4()

        Form41.Check_knappar_farg5()

        utgangsramsreduceringklar = False

        Form2.Button6.BackColor = Color.White

    End Sub

    Sub Ladda_utips_utgangsram()
        Form40.check_knappar_farg1()

        Form40.check_knappar_farg2()

        Form40.check_knappar_farg3()
        Form40.check_knappar_farg4()

        Form40.check_knappar_farg5()

        utgangsramsreduceringklar = False

        Form2.Button6.BackColor = Color.White

    End Sub


    ''' <summary>
    ''' Each Ladda_e_* method below sets its filter's module-level active-table index to 1 and shows
    ''' entry 1 of the stored table-name array in ComboBox1. It then labels the screen "Tabell A",
    ''' turns Button117 gold and calls the form's own refresh methods, so the refresh calls that
    ''' follow see table 1 as the active table.
    ''' </summary>
    Sub Ladda_e_uppkomst_grundram()

        ' Index 1 is the first table and matches the "Tabell A" label below; every stored array in
        ' these loaders is read from index 1, not 0.
        antal_Etecken_uppkomst_aktiv_tabell_grundram = 1

        Form39.ComboBox1.Text = textbox_Etecken_uppkomst_grundram(1)

        Form39.Label19.Text = "Tabell A"

        Form39.Button117.BackColor = Color.Gold
        Form39.check_antal_etecken_uppkomst_tabeller_grundram()

        Form39.visa_etabell_antal_tecken_grundram()

        Form39.check_antal_etecken_uppkomst_tal_grundram()


        Form39.check_antal_etecken_uppkomst_aktiv_tabell()



        Form39.check_etecken_uppkomst_grundram()
        ' Only this loader and Ladda_e_produktdiff_grundram end with the form's check_knappar_farg
        ' call; the other table loaders do not make one.
        Form39.check_knappar_farg()

    End Sub

    Sub Ladda_e_inverstyper_grundram()


        ' This refresh runs before antal_einverser_aktiv_tabell_grundram is set to 1, so it sees
        ' whichever index was active before loading. The same early call appears in the Form36 and
        ' Form33 loaders, while Form32 makes it after the reset.
        Form37.check_antal_einverstyper_aktiv_tabell()

        antal_einverser_aktiv_tabell_grundram = 1

        Form37.ComboBox1.Text = textbox_inverser(1)

        Form37.Label21.Text = "Tabell A"

        Form37.Button117.BackColor = Color.Gold


        Form37.visa_inverserna_etabell_visa()
        Form37.check_antal_einverstyper_tabeller_grundram()

        Form37.visa_etabell_einverstyper_grundram()

        Form37.check_e_tabell_filtertyp()
    End Sub

    ''' <summary>
    ''' Repeats Ladda_e_inverstyper_grundram step for step on Form36, but reads textbox_inverstyp
    ''' and sets antal_einverstyp_aktiv_tabell_grundram, so the two filters keep separate names and
    ''' indices.
    ''' </summary>
    Sub Ladda_e_inverstyp_grundram()


        Form36.check_antal_einverstyper_aktiv_tabell()

        antal_einverstyp_aktiv_tabell_grundram = 1

        Form36.ComboBox1.Text = textbox_inverstyp(1)

        Form36.Label21.Text = "Tabell A"

        Form36.Button117.BackColor = Color.Gold


        Form36.visa_inverserna_etabell_visa()
        Form36.check_antal_einverstyper_tabeller_grundram()

        Form36.visa_etabell_einverstyper_grundram()

        Form36.check_e_tabell_filtertyp()
    End Sub

    ''' <summary>
    ''' Same order as the inverse loaders, except that Button117 is coloured last, after
    ''' check_e_tabell_filtertyp.
    ''' </summary>
    Sub Ladda_e_sekvenser_grundram()


        Form33.check_antal_esekvenstyper_aktiv_tabell()


        antal_esekvenser_aktiv_tabell_grundram = 1

        Form33.ComboBox1.Text = textbox_Etecken_sekvenser_grundram(1)

        Form33.Label21.Text = "Tabell A"

        Form33.check_antal_esekvenstyper_tabeller_grundram()

        Form33.visa_etabell_esekvenstyper_grundram()

        Form33.visa_sekvenserna_etabell_visa()

        Form33.check_e_tabell_filtertyp()
        Form33.Button117.BackColor = Color.Gold

    End Sub


    ''' <summary>
    ''' Here check_antal_esekvenstyper_aktiv_tabell runs after the index reset and after the table
    ''' views are redrawn, unlike Ladda_e_sekvenser_grundram, where it runs first.
    ''' </summary>
    Sub Ladda_e_sekvenstyp_grundram()


        antal_esekvenstyp_aktiv_tabell_grundram = 1

        Form32.ComboBox1.Text = textbox_Etecken_sekvenstyp_grundram(1)

        Form32.Label21.Text = "Tabell A"

        Form32.check_antal_esekvenstyper_tabeller_grundram()

        Form32.visa_etabell_esekvenstyper_grundram()

        Form32.visa_sekvenserna_etabell_visa()
        Form32.check_antal_esekvenstyper_aktiv_tabell()
        Form32.check_e_tabell_filtertyp()
        Form32.Button117.BackColor = Color.Gold
    End Sub


    ''' <summary>
    ''' The Form29, Form22 and Form28 loaders share one order: table count, table view and number
    ''' check first, then the active-table check with the index already at 1, and Button117 coloured
    ''' at the very end.
    ''' </summary>
    Sub Ladda_e_tecken_avstand_grundram()

        antal_Etecken_avstand_aktiv_tabell_grundram = 1

        Form29.ComboBox1.Text = textbox_Etecken_avstand_grundram(1)

        Form29.Label19.Text = "Tabell A"
        Form29.check_antal_etecken_avstand_tabeller_grundram()

        Form29.visa_etabell_antal_tecken_grundram()

        Form29.check_antal_etecken_avstand_tal_grundram()
        Form29.check_antal_etecken_avstand_aktiv_tabell()

        Form29.Button117.BackColor = Color.Gold
    End Sub

    Sub Ladda_e_tecken_ifoljd_grundram()

        antal_Etecken_ifoljd_aktiv_tabell_grundram = 1

        Form22.ComboBox1.Text = textbox_Etecken_ifoljd_grundram(1)

        Form22.Label19.Text = "Tabell A"
        Form22.Check_antal_etecken_ifoljd_tabeller_grundram()

        Form22.Visa_etabell_antal_tecken_grundram()

        Form22.Check_antal_etecken_ifoljd_tal_grundram()
        Form22.Check_antal_etecken_ifoljd_aktiv_tabell()

        Form22.Button117.BackColor = Color.Gold
    End Sub

    Sub Ladda_e_tecken_grundram()

        antal_Etecken_aktiv_tabell_grundram = 1

        Form28.ComboBox1.Text = textbox_antal_Etecken_grundram(1)

        Form28.Label19.Text = "Tabell A"
        Form28.check_antal_etecken_tabeller_grundram()

        Form28.visa_etabell_antal_tecken_grundram()

        Form28.check_antal_Etecken_tal_grundram()
        Form28.check_antal_Etecken_aktiv_tabell()

        Form28.Button117.BackColor = Color.Gold
    End Sub

    ''' <summary>
    ''' Point-difference tables store two names per table: textbox_poangdiff_grundram(1, 1) fills
    ''' ComboBox1 and (1, 2) fills ComboBox2.
    ''' </summary>
    Sub Ladda_e_poangdiff_grundram()

        antal_poangdiff_aktiv_tabell_grundram = 1

        Form35.ComboBox1.Text = textbox_poangdiff_grundram(1, 1)

        Form35.ComboBox2.Text = textbox_poangdiff_grundram(1, 2)

        Form35.Check_tabell_visa()
        Form35.Ritagraf()

        ' Indexed by the counter just set to 1, so this reads
        ' etabell_max_sft_poangdiff_grundrgam(1). TextBox49 takes the maximum and TextBox48 the
        ' minimum, the same pairing used on Form34, Form77, Form20 and Form21.
        Form35.TextBox49.Text = etabell_max_sft_poangdiff_grundrgam(antal_poangdiff_aktiv_tabell_grundram)
        Form35.TextBox48.Text = etabell_min_sft_poangdiff_grundrgam(antal_poangdiff_aktiv_tabell_grundram)

        Form35.Label35.Text = "Tabell A"

        Form35.Visa_vita_tabellen()


        Form35.Button117.BackColor = Color.Gold
    End Sub


    Sub Ladda_e_produktdiff_grundram()

        antal_produkt_aktiv_tabell_grundram = 1

        Form77.ComboBox1.Text = textbox_produkt_grundram(1, 1)

        Form77.ComboBox2.Text = textbox_produkt_grundram(1, 2)

        Form77.check_tabell_visa()
        Form77.Ritagraf()

        ' The literal 1 equals the value antal_produkt_aktiv_tabell_grundram was given above, so
        ' this reads the same entry that indexing by the counter would.
        Form77.TextBox49.Text = etabell_max_sft_produkt_grundrgam(1)
        Form77.TextBox48.Text = etabell_min_sft_produkt_grundrgam(1)

        Form77.Label35.Text = "Tabell A"

        Form77.visa_vita_tabellen()


        Form77.Button117.BackColor = Color.Gold
        Form77.Check_knappar_farg()
    End Sub

    ''' <summary>
    ''' Point-sum tables carry one name per table, so only ComboBox1 is filled, unlike the two-name
    ''' difference loaders.
    ''' </summary>
    Sub Ladda_e_poangsumma_grundram()


        antal_poang_aktiv_tabell_grundram = 1

        Form34.ComboBox1.Text = textbox_Etecken_poangsumma_grundram(1)

        Form34.Check_tabell_visa()
        Form34.Ritagraf()

        ' Minimum is written before maximum here, the reverse of the other loaders; each box is
        ' set on its own, so the order does not change the result.
        Form34.TextBox48.Text = etabell_min_sft_poang_grundrgam(1)
        Form34.TextBox49.Text = etabell_max_sft_poang_grundrgam(1)

        Form34.Label35.Text = "Tabell A"

        Form34.Visa_vita_tabellen()

        Form34.Button117.BackColor = Color.Gold
    End Sub

    ''' <summary>
    ''' Copies the 14-row, three-column FAT array into TextBox1 to TextBox42 row by row. Cell (r, c)
    ''' goes to TextBox number 3 × (r − 1) + c, so FAT(5, 2) lands in TextBox 3 × 4 + 2 = 14 and
    ''' FAT(14, 3) in TextBox42.
    ''' </summary>
    Sub Ladda_fat_grundram()


        ' TextBox48 and TextBox49 are written with fat_min_fat_poang and fat_max_fat_poang both
        ' before and after the grid, so they finish holding those two values.
        Form21.TextBox48.Text = fat_min_fat_poang
        Form21.TextBox49.Text = fat_max_fat_poang

        Form21.TextBox1.Text = FAT(1, 1)
        Form21.TextBox2.Text = FAT(1, 2)
        Form21.TextBox3.Text = FAT(1, 3)


        Form21.TextBox4.Text = FAT(2, 1)
        Form21.TextBox5.Text = FAT(2, 2)
        Form21.TextBox6.Text = FAT(2, 3)

        Form21.TextBox7.Text = FAT(3, 1)
        Form21.TextBox8.Text = FAT(3, 2)
        Form21.TextBox9.Text = FAT(3, 3)

        Form21.TextBox10.Text = FAT(4, 1)
        Form21.TextBox11.Text = FAT(4, 2)
        Form21.TextBox12.Text = FAT(4, 3)

        Form21.TextBox13.Text = FAT(5, 1)
        Form21.TextBox14.Text = FAT(5, 2)
        Form21.TextBox15.Text = FAT(5, 3)

        Form21.TextBox16.Text = FAT(6, 1)
        Form21.TextBox17.Text = FAT(6, 2)
        Form21.TextBox18.Text = FAT(6, 3)

        Form21.TextBox19.Text = FAT(7, 1)
        Form21.TextBox20.Text = FAT(7, 2)
        Form21.TextBox21.Text = FAT(7, 3)

        Form21.TextBox22.Text = FAT(8, 1)
        Form21.TextBox23.Text = FAT(8, 2)
        Form21.TextBox24.Text = FAT(8, 3)

        Form21.TextBox25.Text = FAT(9, 1)
        Form21.TextBox26.Text = FAT(9, 2)
        Form21.TextBox27.Text = FAT(9, 3)

        Form21.TextBox28.Text = FAT(10, 1)
        Form21.TextBox29.Text = FAT(10, 2)
        Form21.TextBox30.Text = FAT(10, 3)

        Form21.TextBox31.Text = FAT(11, 1)
        Form21.TextBox32.Text = FAT(11, 2)
        Form21.TextBox33.Text = FAT(11, 3)

        Form21.TextBox34.Text = FAT(12, 1)
        Form21.TextBox35.Text = FAT(12, 2)
        Form21.TextBox36.Text = FAT(12, 3)

        Form21.TextBox37.Text = FAT(13, 1)
        Form21.TextBox38.Text = FAT(13, 2)
        Form21.TextBox39.Text = FAT(13, 3)

        Form21.TextBox40.Text = FAT(14, 1)
        Form21.TextBox41.Text = FAT(14, 2)
        Form21.TextBox42.Text = FAT(14, 3)

        Form21.TextBox48.Text = fat_min_fat_poang
        Form21.TextBox49.Text = fat_max_fat_poang
    End Sub

    ''' <summary>
    ''' Uses the same 14 × 3 layout as Ladda_fat_grundram, from SFT into Form20: SFT(r, c) goes to
    ''' TextBox 3 × (r − 1) + c, so SFT(9, 1) lands in TextBox25. The limits min_sft_poang and
    ''' max_sft_poang are written once, after the grid.
    ''' </summary>
    Sub Ladda_sft_grundram()


        Form20.TextBox1.Text = SFT(1, 1)
        Form20.TextBox2.Text = SFT(1, 2)
        Form20.TextBox3.Text = SFT(1, 3)


        Form20.TextBox4.Text = SFT(2, 1)
        Form20.TextBox5.Text = SFT(2, 2)
        Form20.TextBox6.Text = SFT(2, 3)

        Form20.TextBox7.Text = SFT(3, 1)
        Form20.TextBox8.Text = SFT(3, 2)
        Form20.TextBox9.Text = SFT(3, 3)

        Form20.TextBox10.Text = SFT(4, 1)
        Form20.TextBox11.Text = SFT(4, 2)
        Form20.TextBox12.Text = SFT(4, 3)

        Form20.TextBox13.Text = SFT(5, 1)
        Form20.TextBox14.Text = SFT(5, 2)
        Form20.TextBox15.Text = SFT(5, 3)

        Form20.TextBox16.Text = SFT(6, 1)
        Form20.TextBox17.Text = SFT(6, 2)
        Form20.TextBox18.Text = SFT(6, 3)

        Form20.TextBox19.Text = SFT(7, 1)
        Form20.TextBox20.Text = SFT(7, 2)
        Form20.TextBox21.Text = SFT(7, 3)

        Form20.TextBox22.Text = SFT(8, 1)
        Form20.TextBox23.Text = SFT(8, 2)
        Form20.TextBox24.Text = SFT(8, 3)

        Form20.TextBox25.Text = SFT(9, 1)
        Form20.TextBox26.Text = SFT(9, 2)
        Form20.TextBox27.Text = SFT(9, 3)

        Form20.TextBox28.Text = SFT(10, 1)
        Form20.TextBox29.Text = SFT(10, 2)
        Form20.TextBox30.Text = SFT(10, 3)

        Form20.TextBox31.Text = SFT(11, 1)
        Form20.TextBox32.Text = SFT(11, 2)
        Form20.TextBox33.Text = SFT(11, 3)

        Form20.TextBox34.Text = SFT(12, 1)
        Form20.TextBox35.Text = SFT(12, 2)
        Form20.TextBox36.Text = SFT(12, 3)

        Form20.TextBox37.Text = SFT(13, 1)
        Form20.TextBox38.Text = SFT(13, 2)
        Form20.TextBox39.Text = SFT(13, 3)

        Form20.TextBox40.Text = SFT(14, 1)
        Form20.TextBox41.Text = SFT(14, 2)
        Form20.TextBox42.Text = SFT(14, 3)

        Form20.TextBox48.Text = min_sft_poang
        Form20.TextBox49.Text = max_sft_poang
    End Sub

    ''' <summary>
    ''' Lists the splits in Form25 from the sorterade_kombinationer_grundram the file has restored.
    ''' </summary>
    Sub Ladda_kombinationer()
        Form3.Laddaform25()
    End Sub
End Class
