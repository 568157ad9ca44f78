Partial Class Form3
    Inherits System.Windows.Forms.Form

#Region "Load"
    ''' <summary>
    ''' Only moves Form71 to the top-left corner of the screen, because Top and Left are screen
    ''' coordinates for a top-level form. It does not show the form.
    ''' </summary>
    Sub Laddaform71()
        Form71.Top = 0
        Form71.Left = 0
    End Sub
    ''' <summary>
    ''' Builds the empty statistics grid on Form72: 96 labelled rows and 250 numbered data columns.
    ''' It then places the form, shows it and marks it as open.
    ''' </summary>
    Sub Laddaform72()
        Form72.DataGridView1.Rows.Clear()
        ' Rows.Clear followed by Rows.Add(96) gives rows 0 to 95 on every call, so repeated calls
        ' do not stack rows. The label writes below stop at index 95, so any new label needs this
        ' count raised, or Rows(96) throws.
        Form72.DataGridView1.Rows.Add(96)
        ' 251 columns means column 0 holds the row labels and columns 1 to 250 hold data, as the
        ' loop below shows.
        Form72.DataGridView1.ColumnCount = 251
        Form72.DataGridView1.Columns(0).Width = 140
        ' Rows 0 to 13 label sign measures: counts of each sign, sequences of each sign and sign
        ' gaps.
        Form72.DataGridView1.Rows(0).Cells(0).Value = "Tecken"
        Form72.DataGridView1.Rows(1).Cells(0).Value = "Tecken ettor"
        Form72.DataGridView1.Rows(2).Cells(0).Value = "Tecken kryss"
        Form72.DataGridView1.Rows(3).Cells(0).Value = "Tecken tvåor"
        Form72.DataGridView1.Rows(4).Cells(0).Value = "Tecken 1/X/2"
        Form72.DataGridView1.Rows(5).Cells(0).Value = "Antal följder"
        Form72.DataGridView1.Rows(6).Cells(0).Value = "Ettor i följd"
        Form72.DataGridView1.Rows(7).Cells(0).Value = "Kryss i följd"
        Form72.DataGridView1.Rows(8).Cells(0).Value = "Tvåor i följd"
        Form72.DataGridView1.Rows(9).Cells(0).Value = "Antal följder 1/X/2"
        Form72.DataGridView1.Rows(10).Cells(0).Value = "Teckenluckor"
        Form72.DataGridView1.Rows(11).Cells(0).Value = "Teckenlucka ettor"
        Form72.DataGridView1.Rows(12).Cells(0).Value = "Teckenlucka kryss"
        Form72.DataGridView1.Rows(13).Cells(0).Value = "Teckenlucka tvåor"

        ' Rows 14 to 26 are thirteen series labels, running from singles up to thirteen-of-a-kind.
        ' Rows 27 to 39 below repeat the same thirteen steps for the Urad series.
        Form72.DataGridView1.Rows(14).Cells(0).Value = "Serie 1x2 singlar"
        Form72.DataGridView1.Rows(15).Cells(0).Value = "Serie 1x2  dubbletter"
        Form72.DataGridView1.Rows(16).Cells(0).Value = "Serie 1x2  tripplar"
        Form72.DataGridView1.Rows(17).Cells(0).Value = "Serie 1x2  fyrlingar"
        Form72.DataGridView1.Rows(18).Cells(0).Value = "Serie 1x2  femlingar"
        Form72.DataGridView1.Rows(19).Cells(0).Value = "Serie 1x2  sexlingar"
        Form72.DataGridView1.Rows(20).Cells(0).Value = "Serie 1x2  sjulingar"
        Form72.DataGridView1.Rows(21).Cells(0).Value = "Serie 1x2  åttlingar"
        Form72.DataGridView1.Rows(22).Cells(0).Value = "Serie 1x2  niolingar"
        Form72.DataGridView1.Rows(23).Cells(0).Value = "Serie 1x2  tiolingar"
        Form72.DataGridView1.Rows(24).Cells(0).Value = "Serie 1x2  elvingar"
        Form72.DataGridView1.Rows(25).Cells(0).Value = "Serie 1x2  tolvingar"
        Form72.DataGridView1.Rows(26).Cells(0).Value = "Serie 1x2  trettlingar"

        ' Same thirteen-step pattern as rows 14 to 26, offset by 13, so row 27 + k pairs with row
        ' 14 + k.
        Form72.DataGridView1.Rows(27).Cells(0).Value = "Serie Urad singlar"
        Form72.DataGridView1.Rows(28).Cells(0).Value = "Serie Urad dubbletter"
        Form72.DataGridView1.Rows(29).Cells(0).Value = "Serie Urad tripplar"
        Form72.DataGridView1.Rows(30).Cells(0).Value = "Serie Urad fyrlingar"
        Form72.DataGridView1.Rows(31).Cells(0).Value = "Serie Urad femlingar"
        Form72.DataGridView1.Rows(32).Cells(0).Value = "Serie Urad sexlingar"
        Form72.DataGridView1.Rows(33).Cells(0).Value = "Serie Urad sjulingar"
        Form72.DataGridView1.Rows(34).Cells(0).Value = "Serie Urad åttlingar"
        Form72.DataGridView1.Rows(35).Cells(0).Value = "Serie Urad niolingar"
        Form72.DataGridView1.Rows(36).Cells(0).Value = "Serie Urad tiolingar"
        Form72.DataGridView1.Rows(37).Cells(0).Value = "Serie Urad elvingar"
        Form72.DataGridView1.Rows(38).Cells(0).Value = "Serie Urad tolvingar"
        Form72.DataGridView1.Rows(39).Cells(0).Value = "Serie Urad trettlingar"

        ' Rows 40 to 51 cover rising or falling runs of one to twelve steps, one row per step
        ' count.
        Form72.DataGridView1.Rows(40).Cells(0).Value = "Stigande/fallande ett steg"
        Form72.DataGridView1.Rows(41).Cells(0).Value = "Stigande/fallande två steg"
        Form72.DataGridView1.Rows(42).Cells(0).Value = "Stigande/fallande tre steg"
        Form72.DataGridView1.Rows(43).Cells(0).Value = "Stigande/fallande fyra steg"
        Form72.DataGridView1.Rows(44).Cells(0).Value = "Stigande/fallande fem steg"
        Form72.DataGridView1.Rows(45).Cells(0).Value = "Stigande/fallande sex steg"
        Form72.DataGridView1.Rows(46).Cells(0).Value = "Stigande/fallande sju steg"
        Form72.DataGridView1.Rows(47).Cells(0).Value = "Stigande/fallande åtta steg"
        Form72.DataGridView1.Rows(48).Cells(0).Value = "Stigande/fallande nio steg"
        Form72.DataGridView1.Rows(49).Cells(0).Value = "Stigande/fallande tio steg"
        Form72.DataGridView1.Rows(50).Cells(0).Value = "Stigande/fallande elva steg"
        Form72.DataGridView1.Rows(51).Cells(0).Value = "Stigande/fallande tolv steg"

        ' Rows 52 to 61 are single measures: 2-, 3- and 4-sign groups, occurrences, combinations,
        ' sequence and inverse types, and the sign-fiff row.
        Form72.DataGridView1.Rows(52).Cells(0).Value = "2-tkn"
        Form72.DataGridView1.Rows(53).Cells(0).Value = "3-tkn"
        Form72.DataGridView1.Rows(54).Cells(0).Value = "4-tkn"
        Form72.DataGridView1.Rows(55).Cells(0).Value = "Uppkomster"
        Form72.DataGridView1.Rows(56).Cells(0).Value = "Kombinationer"
        Form72.DataGridView1.Rows(57).Cells(0).Value = "Sekvenstyp"
        Form72.DataGridView1.Rows(58).Cells(0).Value = "Sekvenser"

        Form72.DataGridView1.Rows(59).Cells(0).Value = "Inverstyp"
        Form72.DataGridView1.Rows(60).Cells(0).Value = "Inverser"
        Form72.DataGridView1.Rows(61).Cells(0).Value = "Teckenfiff"

        ' Rows 62 to 95 carry the E- prefix. Rows 62 to 66 are single measures. Rows 67 to 79 and
        ' rows 80 to 92 are two more thirteen-step series blocks in the same order as rows 14 to
        ' 26.
        Form72.DataGridView1.Rows(62).Cells(0).Value = "E-antal tecken"
        Form72.DataGridView1.Rows(63).Cells(0).Value = "E-teckenföljd"
        Form72.DataGridView1.Rows(64).Cells(0).Value = "E-poängsumma"
        Form72.DataGridView1.Rows(65).Cells(0).Value = "E-differens"
        Form72.DataGridView1.Rows(66).Cells(0).Value = "E-Sekvenstyp"
        Form72.DataGridView1.Rows(67).Cells(0).Value = "E-Serie tabell singlar"
        Form72.DataGridView1.Rows(68).Cells(0).Value = "E-Serie tabell dubbletter"
        Form72.DataGridView1.Rows(69).Cells(0).Value = "E-Serie tabell tripplar"
        Form72.DataGridView1.Rows(70).Cells(0).Value = "E-Serie tabell fyrlingar"
        Form72.DataGridView1.Rows(71).Cells(0).Value = "E-Serie tabell femlingar"
        Form72.DataGridView1.Rows(72).Cells(0).Value = "E-Serie tabell sexlingar"
        Form72.DataGridView1.Rows(73).Cells(0).Value = "E-Serie tabell sjulingar"
        Form72.DataGridView1.Rows(74).Cells(0).Value = "E-Serie tabell åttlingar"
        Form72.DataGridView1.Rows(75).Cells(0).Value = "E-Serie tabell niolingar"
        Form72.DataGridView1.Rows(76).Cells(0).Value = "E-Serie tabell tiolingar"
        Form72.DataGridView1.Rows(77).Cells(0).Value = "E-Serie tabell elvingar"
        Form72.DataGridView1.Rows(78).Cells(0).Value = "E-Serie tabell tolvingar"
        Form72.DataGridView1.Rows(79).Cells(0).Value = "E-Serie tabell trettlingar"
        Form72.DataGridView1.Rows(80).Cells(0).Value = "E-Serie FAT-tabell singlar"
        Form72.DataGridView1.Rows(81).Cells(0).Value = "E-Serie FAT-tabell dubbletter"
        Form72.DataGridView1.Rows(82).Cells(0).Value = "E-Serie FAT-tabell tripplar"
        Form72.DataGridView1.Rows(83).Cells(0).Value = "E-Serie FAT-tabell fyrlingar"
        Form72.DataGridView1.Rows(84).Cells(0).Value = "E-Serie FAT-tabell femlingar"
        Form72.DataGridView1.Rows(85).Cells(0).Value = "E-Serie FAT-tabell sexlingar"
        Form72.DataGridView1.Rows(86).Cells(0).Value = "E-Serie FAT-tabell sjulingar"
        Form72.DataGridView1.Rows(87).Cells(0).Value = "E-Serie FAT-tabell åttlingar"
        Form72.DataGridView1.Rows(88).Cells(0).Value = "E-Serie FAT-tabell niolingar"
        Form72.DataGridView1.Rows(89).Cells(0).Value = "E-Serie FAT-tabell tiolingar"
        Form72.DataGridView1.Rows(90).Cells(0).Value = "E-Serie FAT-tabell elvingar"
        Form72.DataGridView1.Rows(91).Cells(0).Value = "E-Serie FAT-tabell tolvingar"
        Form72.DataGridView1.Rows(92).Cells(0).Value = "E-Serie FAT-tabell trettlingar"

        ' The last three rows, 93 to 95, hold the odds product measures; row 95 is the highest
        ' index that Rows.Add(96) allows.
        Form72.DataGridView1.Rows(93).Cells(0).Value = "E-Produkt Startodds"
        Form72.DataGridView1.Rows(94).Cells(0).Value = "E-Produkt Odds"
        Form72.DataGridView1.Rows(95).Cells(0).Value = "E-Odds/startoods antal"

        ' Column 0 keeps the width of 140 set above, and every data column gets 35. HeaderText is
        ' a String, so i is converted implicitly; column 7 is headed "7".
        For i = 1 To 250
            Form72.DataGridView1.Columns(i).Width = 35

            ' Each header shows the column's own index, so header numbers and column indexes
            ' always match.
            Form72.DataGridView1.Columns(i).HeaderText = i
        Next
        ' Form72 shares the Top of 347 used for Form73, Form74, Form77 and Form78. Its Left of 917
        ' places it to the right of those forms, which all use Left 140.
        Form72.Top = 347
        Form72.Left = 917
        Form72.Show()
        ' Both open-flags are set only after Show succeeds. In this file, only this method sets
        ' them.
        formular72 = True
        aktivtformular(72) = True
    End Sub
    ''' <summary>
    ''' Copies the 13 by 3 SFT table into TextBox1 to TextBox39 in row-major order: box number =
    ''' (row − 1) × 3 + column. For example, SFT(5, 2) goes to (5 − 1) × 3 + 2 = 14, that is
    ''' TextBox14. The method also loads the totals and winner range, and syncs the points product
    ''' filter.
    ''' </summary>
    Sub Laddaform73()
        ' Each assignment converts the SFT element to text implicitly, so the boxes show its
        ' default string form.
        Form73.TextBox1.Text = SFT(1, 1)
        Form73.TextBox2.Text = SFT(1, 2)
        Form73.TextBox3.Text = SFT(1, 3)

        Form73.TextBox4.Text = SFT(2, 1)
        Form73.TextBox5.Text = SFT(2, 2)
        Form73.TextBox6.Text = SFT(2, 3)

        Form73.TextBox7.Text = SFT(3, 1)
        Form73.TextBox8.Text = SFT(3, 2)
        Form73.TextBox9.Text = SFT(3, 3)

        Form73.TextBox10.Text = SFT(4, 1)
        Form73.TextBox11.Text = SFT(4, 2)
        Form73.TextBox12.Text = SFT(4, 3)

        Form73.TextBox13.Text = SFT(5, 1)
        Form73.TextBox14.Text = SFT(5, 2)
        Form73.TextBox15.Text = SFT(5, 3)

        Form73.TextBox16.Text = SFT(6, 1)
        Form73.TextBox17.Text = SFT(6, 2)
        Form73.TextBox18.Text = SFT(6, 3)

        Form73.TextBox19.Text = SFT(7, 1)
        Form73.TextBox20.Text = SFT(7, 2)
        Form73.TextBox21.Text = SFT(7, 3)

        Form73.TextBox22.Text = SFT(8, 1)
        Form73.TextBox23.Text = SFT(8, 2)
        Form73.TextBox24.Text = SFT(8, 3)

        Form73.TextBox25.Text = SFT(9, 1)
        Form73.TextBox26.Text = SFT(9, 2)
        Form73.TextBox27.Text = SFT(9, 3)


        Form73.TextBox28.Text = SFT(10, 1)
        Form73.TextBox29.Text = SFT(10, 2)
        Form73.TextBox30.Text = SFT(10, 3)

        Form73.TextBox31.Text = SFT(11, 1)
        Form73.TextBox32.Text = SFT(11, 2)
        Form73.TextBox33.Text = SFT(11, 3)

        Form73.TextBox34.Text = SFT(12, 1)
        Form73.TextBox35.Text = SFT(12, 2)
        Form73.TextBox36.Text = SFT(12, 3)

        Form73.TextBox37.Text = SFT(13, 1)
        Form73.TextBox38.Text = SFT(13, 2)
        Form73.TextBox39.Text = SFT(13, 3)
        ' The window is placed between the two groups of assignments. This has no effect on them,
        ' because none of the other steps depend on its position.
        Form73.Top = 347
        Form73.Left = 140

        ' Only TextBox41, TextBox42 and TextBox45 receive stored values here, and they are not
        ' filled in numeric order.
        Form73.TextBox41.Text = extrapangar
        Form73.TextBox45.Text = omsattning
        Form73.TextBox42.Text = totalvinst
        ' NumericUpDown.Value throws ArgumentOutOfRangeException when the value lies outside the
        ' control's Minimum and Maximum. A stored antalvinnare_min or antalvinnare_max outside
        ' that range therefore stops this method before the filter sync below runs.
        Form73.NumericUpDown3.Value = antalvinnare_min
        Form73.NumericUpDown4.Value = antalvinnare_max
        ' filter(140) is set to match aktiveradpoangprodukt on both branches, and both indicator
        ' buttons are recoloured to match. After this call the flag, the filter slot and the two
        ' button colours always agree.
        If aktiveradpoangprodukt = True Then
            filter(140) = True
            Form6.Button19.BackColor = Color.Gold
            Button1.BackColor = Color.Gold
        Else
            filter(140) = False
            Form6.Button19.BackColor = Color.White
            Button1.BackColor = Color.White
        End If

    End Sub
    ''' <summary>
    ''' Only positions Form74 at the shared 347 by 140 spot. It does not show the form.
    ''' </summary>
    Sub Laddaform74()
        Form74.Top = 347
        Form74.Left = 140
    End Sub
    ''' <summary>
    ''' Resets antal_produkt_aktiv_tabell_grundram to 1 on every call, before placing Form77 at the
    ''' shared 347 by 140 spot.
    ''' </summary>
    Sub Laddaform77()
        antal_produkt_aktiv_tabell_grundram = 1
        Form77.Top = 347
        Form77.Left = 140
    End Sub

    ''' <summary>
    ''' Only positions Form78 at the same 347 by 140 spot as Form73, Form74 and Form77. Any of these
    ''' forms shown together will overlap.
    ''' </summary>
    Sub Laddaform78()
        Form78.Top = 347
        Form78.Left = 140
    End Sub
#End Region
End Class
