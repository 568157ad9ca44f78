Imports Newtonsoft.Json
Imports System.Security.Permissions


Partial Public Class Form3
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Resets and relabels the criterion grids of the Form17 and Form89 default instances so that
    ''' both list the same filter criteria in the same row order. First Form17 is hidden and moved.
    ''' Then all three of its grids and Form89's grid are emptied, each main grid gets 141 blank
    ''' rows, and Form17's first two grids get fixed column widths. Column 0 of rows 0–139 in both
    ''' main grids then receives a criterion label, and every other cell stays empty here. Each
    ''' criterion's row number is fixed by this method, so inserting or reordering a label shifts
    ''' every row after it in both grids.
    ''' </summary>
    Sub Laddaform17()
        ' Form17 is left hidden when this method returns. Nothing here shows it again, so a caller
        ' that wants it visible has to call Show afterwards.
        Form17.Hide()
        ' Top 347 and Left 140 are pixel coordinates of the window's upper-left corner, in screen
        ' space for a top-level form. Unless the form's StartPosition is Manual, Windows Forms may
        ' place it elsewhere the first time it is shown.
        Form17.Top = 347
        Form17.Left = 140
        ' Clearing first makes the method repeatable. Without it, a second call would append
        ' another 141 rows below the old ones, and the labels written to rows 0–139 would land on
        ' the previous run's rows instead of a fresh grid.
        Form17.DataGridView1.Rows.Clear()
        ' Form89's grid is cleared together with Form17's so the two stay in step. Both receive
        ' the same row count and the same labels further down.
        Form89.DataGridView1.Rows.Clear()
        ' DataGridView2 and DataGridView3 are only emptied. No rows are added to them in this
        ' method, so both are empty when it returns.
        Form17.DataGridView2.Rows.Clear()
        Form17.DataGridView3.Rows.Clear()
        ' Setting ColumnCount to 6 adds or removes columns until exactly six exist. The width
        ' assignments on Columns(0) to Columns(5) below need that; an index past the last column
        ' would throw ArgumentOutOfRangeException.
        Form17.DataGridView1.ColumnCount = 6
        ' Rows.Add with an integer adds that many blank rows, here 141, giving indexes 0–140.
        ' Labels are written to 0–139 only, so row 140 stays without a label. Adding rows needs at
        ' least one column, which the ColumnCount line above guarantees for this grid.
        Form17.DataGridView1.Rows.Add(141)
        ' Form89's grid gets no ColumnCount in this method, so it must already have at least one
        ' column, or Rows.Add throws InvalidOperationException. Its row count matches Form17's, so
        ' every label index used below exists in both grids.
        Form89.DataGridView1.Rows.Add(141)
        ' The six widths of DataGridView1 sum to 712 pixels (213 + 113 + 91 + 113 + 91 + 91).
        ' Column 0 is the widest because it holds the criterion labels.
        Form17.DataGridView1.Columns(0).Width = 213
        Form17.DataGridView1.Columns(1).Width = 113
        Form17.DataGridView1.Columns(2).Width = 91
        Form17.DataGridView1.Columns(3).Width = 113
        Form17.DataGridView1.Columns(4).Width = 91
        Form17.DataGridView1.Columns(5).Width = 91
        ' DataGridView2's columns are not created here, so it must already have at least six
        ' columns, or the Columns(5) access throws ArgumentOutOfRangeException. Its widths total
        ' 640 pixels (213 + 63 + 4 × 91), and its first column gets the same 213 pixels as
        ' DataGridView1's label column.
        Form17.DataGridView2.Columns(0).Width = 213
        Form17.DataGridView2.Columns(1).Width = 63
        Form17.DataGridView2.Columns(2).Width = 91
        Form17.DataGridView2.Columns(3).Width = 91
        Form17.DataGridView2.Columns(4).Width = 91
        Form17.DataGridView2.Columns(5).Width = 91
        ' Rows 0–3 hold the plain sign counts: ones, crosses, twos and the combined 1/X/2 row.
        ' Every sign-based block below keeps ones, crosses and twos in that order at its start.
        Form17.DataGridView1.Rows(0).Cells(0).Value = "Antalet ettor"
        Form17.DataGridView1.Rows(1).Cells(0).Value = "Antalet kryss"
        Form17.DataGridView1.Rows(2).Cells(0).Value = "Antalet tvåor"
        Form17.DataGridView1.Rows(3).Cells(0).Value = "Antalet 1/X/2"
        ' Rows 4–7 (i följd) repeat the four-row pattern of rows 0–3. For the first three blocks
        ' the row is 4 × block + sign offset, so the first block starts at 0, this one at 4 and
        ' the next at 8.
        Form17.DataGridView1.Rows(4).Cells(0).Value = "Antalet ettor i följd"
        Form17.DataGridView1.Rows(5).Cells(0).Value = "Antalet kryss i följd"
        Form17.DataGridView1.Rows(6).Cells(0).Value = "Antalet tvåor i följd"
        Form17.DataGridView1.Rows(7).Cells(0).Value = "Antalet 1/X/2 i följd"
        ' Rows 8–11 are the third four-row block. Crosses in a gap, for example, is 4 × 2 + 1 = 9.
        Form17.DataGridView1.Rows(8).Cells(0).Value = "Antalet ettor i lucka"
        Form17.DataGridView1.Rows(9).Cells(0).Value = "Antalet kryss i lucka"
        Form17.DataGridView1.Rows(10).Cells(0).Value = "Antalet tvåor i lucka"
        Form17.DataGridView1.Rows(11).Cells(0).Value = "Antalet 1/X/2 i lucka"
        ' From here the blocks grow to five rows: after the three single signs comes a 1X2 row and
        ' then the 1/X/2 row. Singles span 12–16, doubles 17–21 and triples 22–26.
        Form17.DataGridView1.Rows(12).Cells(0).Value = "Antalet ettor singlar"
        Form17.DataGridView1.Rows(13).Cells(0).Value = "Antalet kryss singlar"
        Form17.DataGridView1.Rows(14).Cells(0).Value = "Antalet tvåor singlar"
        Form17.DataGridView1.Rows(15).Cells(0).Value = "Antalet 1X2 singlar"
        Form17.DataGridView1.Rows(16).Cells(0).Value = "Antalet 1/X/2 singlar"
        ' Doubles start at 17, five after the singles' 12. The 1X2 row of each five-row block sits
        ' at offset 3: singles 15, doubles 20, triples 25.
        Form17.DataGridView1.Rows(17).Cells(0).Value = "Antalet ettor dubletter"
        Form17.DataGridView1.Rows(18).Cells(0).Value = "Antalet kryss dubletter"
        Form17.DataGridView1.Rows(19).Cells(0).Value = "Antalet tvåor dubletter"
        Form17.DataGridView1.Rows(20).Cells(0).Value = "Antalet 1X2 dubletter"
        Form17.DataGridView1.Rows(21).Cells(0).Value = "Antalet 1/X/2 dubletter"
        ' Triples occupy 22–26, the last of the three consecutive five-row blocks, so the next
        ' label lands on 27.
        Form17.DataGridView1.Rows(22).Cells(0).Value = "Antalet ettor tripplar"
        Form17.DataGridView1.Rows(23).Cells(0).Value = "Antalet kryss tripplar"
        Form17.DataGridView1.Rows(24).Cells(0).Value = "Antalet tvåor tripplar"
        Form17.DataGridView1.Rows(25).Cells(0).Value = "Antalet 1X2 tripplar"
        Form17.DataGridView1.Rows(26).Cells(0).Value = "Antalet 1/X/2 tripplar"
        ' Rows 27–30 are two pairs and are not split by sign: sequence types and sequences, then
        ' the inverse pair, with the labels spelled as they appear here.
        Form17.DataGridView1.Rows(27).Cells(0).Value = "Antalet sekvenstyper"
        Form17.DataGridView1.Rows(28).Cells(0).Value = "Antalet sekvenser"
        Form17.DataGridView1.Rows(29).Cells(0).Value = "Antalet invesrtyper"
        Form17.DataGridView1.Rows(30).Cells(0).Value = "Antalet inverssekvenser"
        ' The occurrence block at 31–35 again follows the five-row sign order, ending with 1/X/2
        ' at 35.
        Form17.DataGridView1.Rows(31).Cells(0).Value = "Antalet ettor uppkomster"
        Form17.DataGridView1.Rows(32).Cells(0).Value = "Antalet kryss uppkomster"
        Form17.DataGridView1.Rows(33).Cells(0).Value = "Antalet tvåor uppkomster"
        Form17.DataGridView1.Rows(34).Cells(0).Value = "Antalet 1X2 uppkomster"
        Form17.DataGridView1.Rows(35).Cells(0).Value = "Antalet 1/X/2 uppkomster"
        ' Rows 36–39 hold the sign-combination criteria for 2, 3 and 4 signs, followed by the
        ' general combination row.
        Form17.DataGridView1.Rows(36).Cells(0).Value = "Tecken 2-kombinationer"
        Form17.DataGridView1.Rows(37).Cells(0).Value = "Tecken 3-kombinationer"
        Form17.DataGridView1.Rows(38).Cells(0).Value = "Tecken 4-kombinationer"
        Form17.DataGridView1.Rows(39).Cells(0).Value = "Teckenkombinationer"
        ' Rows 40 and 41 are single criteria. Row 41 is the last row before the grouped tables
        ' begin.
        Form17.DataGridView1.Rows(40).Cells(0).Value = "Spelarnas tips"
        Form17.DataGridView1.Rows(41).Cells(0).Value = "FAT filter"
        ' From row 42 the G criteria come in blocks of eight, one row per table A–H. A label's row
        ' is base + letter index with A = 0, so with base 42 table H is 42 + 7 = 49.
        Form17.DataGridView1.Rows(42).Cells(0).Value = "G-tecken tabell A"
        Form17.DataGridView1.Rows(43).Cells(0).Value = "G-tecken tabell B"
        Form17.DataGridView1.Rows(44).Cells(0).Value = "G-tecken tabell C"
        Form17.DataGridView1.Rows(45).Cells(0).Value = "G-tecken tabell D"
        Form17.DataGridView1.Rows(46).Cells(0).Value = "G-tecken tabell E"
        Form17.DataGridView1.Rows(47).Cells(0).Value = "G-tecken tabell F"
        Form17.DataGridView1.Rows(48).Cells(0).Value = "G-tecken tabell G"
        Form17.DataGridView1.Rows(49).Cells(0).Value = "G-tecken tabell H"
        ' This is the second eight-row block, with base 50 = 42 + 8. Each later block's base adds
        ' 8 again, so the base of block n (counting from 0) is 42 + 8 × n.
        Form17.DataGridView1.Rows(50).Cells(0).Value = "G-tecken iföljd tabell A"
        Form17.DataGridView1.Rows(51).Cells(0).Value = "G-tecken iföljd tabell B"
        Form17.DataGridView1.Rows(52).Cells(0).Value = "G-tecken iföljd tabell C"
        Form17.DataGridView1.Rows(53).Cells(0).Value = "G-tecken iföljd tabell D"
        Form17.DataGridView1.Rows(54).Cells(0).Value = "G-tecken iföljd tabell E"
        Form17.DataGridView1.Rows(55).Cells(0).Value = "G-tecken iföljd tabell F"
        Form17.DataGridView1.Rows(56).Cells(0).Value = "G-tecken iföljd tabell G"
        Form17.DataGridView1.Rows(57).Cells(0).Value = "G-tecken iföljd tabell H"
        ' The gap tables use base 58. Table D, for instance, is 58 + 3 = 61.
        Form17.DataGridView1.Rows(58).Cells(0).Value = "G-teckenlucka tabell A"
        Form17.DataGridView1.Rows(59).Cells(0).Value = "G-teckenlucka tabell B"
        Form17.DataGridView1.Rows(60).Cells(0).Value = "G-teckenlucka tabell C"
        Form17.DataGridView1.Rows(61).Cells(0).Value = "G-teckenlucka tabell D"
        Form17.DataGridView1.Rows(62).Cells(0).Value = "G-teckenlucka tabell E"
        Form17.DataGridView1.Rows(63).Cells(0).Value = "G-teckenlucka tabell F"
        Form17.DataGridView1.Rows(64).Cells(0).Value = "G-teckenlucka tabell G"
        Form17.DataGridView1.Rows(65).Cells(0).Value = "G-teckenlucka tabell H"
        ' The sequence-type tables start at 66, block n = 3.
        Form17.DataGridView1.Rows(66).Cells(0).Value = "G-sekvenstyp tabell A"
        Form17.DataGridView1.Rows(67).Cells(0).Value = "G-sekvenstyp tabell B"
        Form17.DataGridView1.Rows(68).Cells(0).Value = "G-sekvenstyp tabell C"
        Form17.DataGridView1.Rows(69).Cells(0).Value = "G-sekvenstyp tabell D"
        Form17.DataGridView1.Rows(70).Cells(0).Value = "G-sekvenstyp tabell E"
        Form17.DataGridView1.Rows(71).Cells(0).Value = "G-sekvenstyp tabell F"
        Form17.DataGridView1.Rows(72).Cells(0).Value = "G-sekvenstyp tabell G"
        Form17.DataGridView1.Rows(73).Cells(0).Value = "G-sekvenstyp tabell H"
        ' This block uses base 74, so G-sekvenser tabell C sits at 74 + 2 = 76.
        Form17.DataGridView1.Rows(74).Cells(0).Value = "G-sekvenser tabell A"
        Form17.DataGridView1.Rows(75).Cells(0).Value = "G-sekvenser tabell B"
        Form17.DataGridView1.Rows(76).Cells(0).Value = "G-sekvenser tabell C"
        Form17.DataGridView1.Rows(77).Cells(0).Value = "G-sekvenser tabell D"
        Form17.DataGridView1.Rows(78).Cells(0).Value = "G-sekvenser tabell E"
        Form17.DataGridView1.Rows(79).Cells(0).Value = "G-sekvenser tabell F"
        Form17.DataGridView1.Rows(80).Cells(0).Value = "G-sekvenser tabell G"
        Form17.DataGridView1.Rows(81).Cells(0).Value = "G-sekvenser tabell H"
        ' The point tables start at 82, the sixth eight-row block (42 + 5 × 8).
        Form17.DataGridView1.Rows(82).Cells(0).Value = "G-poängtabell A"
        Form17.DataGridView1.Rows(83).Cells(0).Value = "G-poängtabell B"
        Form17.DataGridView1.Rows(84).Cells(0).Value = "G-poängtabell C"
        Form17.DataGridView1.Rows(85).Cells(0).Value = "G-poängtabell D"
        Form17.DataGridView1.Rows(86).Cells(0).Value = "G-poängtabell E"
        Form17.DataGridView1.Rows(87).Cells(0).Value = "G-poängtabell F"
        Form17.DataGridView1.Rows(88).Cells(0).Value = "G-poängtabell G"
        Form17.DataGridView1.Rows(89).Cells(0).Value = "G-poängtabell H"
        ' The point-difference tables occupy 90–97, block n = 6.
        Form17.DataGridView1.Rows(90).Cells(0).Value = "G-poängdifferenstabell A"
        Form17.DataGridView1.Rows(91).Cells(0).Value = "G-poängdifferenstabell B"
        Form17.DataGridView1.Rows(92).Cells(0).Value = "G-poängdifferenstabell C"
        Form17.DataGridView1.Rows(93).Cells(0).Value = "G-poängdifferenstabell D"
        Form17.DataGridView1.Rows(94).Cells(0).Value = "G-poängdifferenstabell E"
        Form17.DataGridView1.Rows(95).Cells(0).Value = "G-poängdifferenstabell F"
        Form17.DataGridView1.Rows(96).Cells(0).Value = "G-poängdifferenstabell G"
        Form17.DataGridView1.Rows(97).Cells(0).Value = "G-poängdifferenstabell H"
        Form17.DataGridView1.Rows(90).Cells(0).Value = "G-poängdifferenstabell A"
        Form17.DataGridView1.Rows(91).Cells(0).Value = "G-poängdifferenstabell B"
        Form17.DataGridView1.Rows(92).Cells(0).Value = "G-poängdifferenstabell C"
        Form17.DataGridView1.Rows(93).Cells(0).Value = "G-poängdifferenstabell D"
        Form17.DataGridView1.Rows(94).Cells(0).Value = "G-poängdifferenstabell E"
        Form17.DataGridView1.Rows(95).Cells(0).Value = "G-poängdifferenstabell F"
        Form17.DataGridView1.Rows(96).Cells(0).Value = "G-poängdifferenstabell G"
        Form17.DataGridView1.Rows(97).Cells(0).Value = "G-poängdifferenstabell H"
        ' The inverse-type block is at 98–105, directly after 90–97, so the pattern base = 42 + 8
        ' × n continues unbroken with n = 7.
        Form17.DataGridView1.Rows(98).Cells(0).Value = "G-poänginverstyp A"
        Form17.DataGridView1.Rows(99).Cells(0).Value = "G-poänginverstyp B"
        Form17.DataGridView1.Rows(100).Cells(0).Value = "G-poänginverstyp C"
        Form17.DataGridView1.Rows(101).Cells(0).Value = "G-poänginverstyp D"
        Form17.DataGridView1.Rows(102).Cells(0).Value = "G-poänginverstyp E"
        Form17.DataGridView1.Rows(103).Cells(0).Value = "G-poänginverstyp F"
        Form17.DataGridView1.Rows(104).Cells(0).Value = "G-poänginverstyp G"
        Form17.DataGridView1.Rows(105).Cells(0).Value = "G-poänginverstyp H"
        ' This block uses base 106, n = 8, and ends with table H at 113.
        Form17.DataGridView1.Rows(106).Cells(0).Value = "G-poänginverser A"
        Form17.DataGridView1.Rows(107).Cells(0).Value = "G-poänginverser B"
        Form17.DataGridView1.Rows(108).Cells(0).Value = "G-poänginverser C"
        Form17.DataGridView1.Rows(109).Cells(0).Value = "G-poänginverser D"
        Form17.DataGridView1.Rows(110).Cells(0).Value = "G-poänginverser E"
        Form17.DataGridView1.Rows(111).Cells(0).Value = "G-poänginverser F"
        Form17.DataGridView1.Rows(112).Cells(0).Value = "G-poänginverser G"
        Form17.DataGridView1.Rows(113).Cells(0).Value = "G-poänginverser H"
        ' The per-table occurrence rows start at 114, n = 9.
        Form17.DataGridView1.Rows(114).Cells(0).Value = "G-poänguppkomster A"
        Form17.DataGridView1.Rows(115).Cells(0).Value = "G-poänguppkomster B"
        Form17.DataGridView1.Rows(116).Cells(0).Value = "G-poänguppkomster C"
        Form17.DataGridView1.Rows(117).Cells(0).Value = "G-poänguppkomster D"
        Form17.DataGridView1.Rows(118).Cells(0).Value = "G-poänguppkomster E"
        Form17.DataGridView1.Rows(119).Cells(0).Value = "G-poänguppkomster F"
        Form17.DataGridView1.Rows(120).Cells(0).Value = "G-poänguppkomster G"
        Form17.DataGridView1.Rows(121).Cells(0).Value = "G-poänguppkomster H"
        ' The total-occurrence rows use base 122, and table H ends at 129.
        Form17.DataGridView1.Rows(122).Cells(0).Value = "G-totala poänguppkomster A"
        Form17.DataGridView1.Rows(123).Cells(0).Value = "G-totala poänguppkomster B"
        Form17.DataGridView1.Rows(124).Cells(0).Value = "G-totala poänguppkomster C"
        Form17.DataGridView1.Rows(125).Cells(0).Value = "G-totala poänguppkomster D"
        Form17.DataGridView1.Rows(126).Cells(0).Value = "G-totala poänguppkomster E"
        Form17.DataGridView1.Rows(127).Cells(0).Value = "G-totala poänguppkomster F"
        Form17.DataGridView1.Rows(128).Cells(0).Value = "G-totala poänguppkomster G"
        Form17.DataGridView1.Rows(129).Cells(0).Value = "G-totala poänguppkomster H"
        ' The last eight-row block, 130–137, has base 42 + 11 × 8 = 130.
        Form17.DataGridView1.Rows(130).Cells(0).Value = "G-Produktreferens A"
        Form17.DataGridView1.Rows(131).Cells(0).Value = "G-Produktreferens B"
        Form17.DataGridView1.Rows(132).Cells(0).Value = "G-Produktreferens C"
        Form17.DataGridView1.Rows(133).Cells(0).Value = "G-Produktreferens D"
        Form17.DataGridView1.Rows(134).Cells(0).Value = "G-Produktreferens E"
        Form17.DataGridView1.Rows(135).Cells(0).Value = "G-Produktreferens F"
        Form17.DataGridView1.Rows(136).Cells(0).Value = "G-Produktreferens G"
        Form17.DataGridView1.Rows(137).Cells(0).Value = "G-Produktreferens H"
        ' Rows 138 and 139 close the list with two criteria that are not split by table. They are
        ' the last labelled rows, leaving row 140 blank.
        Form17.DataGridView1.Rows(138).Cells(0).Value = "G-Poängprodukt"
        Form17.DataGridView1.Rows(139).Cells(0).Value = "G-AI matrix"
        ' Form89's grid gets the same labels at the same indexes as Form17's, rows 0–139, so a
        ' criterion's row number means the same in both grids. A label changed or added in the
        ' Form17 list has to be changed here too, or the two grids stop matching row for row.
        Form89.DataGridView1.Rows(0).Cells(0).Value = "Antalet ettor"
        Form89.DataGridView1.Rows(1).Cells(0).Value = "Antalet kryss"
        Form89.DataGridView1.Rows(2).Cells(0).Value = "Antalet tvåor"
        Form89.DataGridView1.Rows(3).Cells(0).Value = "Antalet 1/X/2"
        Form89.DataGridView1.Rows(4).Cells(0).Value = "Antalet ettor i följd"
        Form89.DataGridView1.Rows(5).Cells(0).Value = "Antalet kryss i följd"
        Form89.DataGridView1.Rows(6).Cells(0).Value = "Antalet tvåor i följd"
        Form89.DataGridView1.Rows(7).Cells(0).Value = "Antalet 1/X/2 i följd"
        Form89.DataGridView1.Rows(8).Cells(0).Value = "Antalet ettor i lucka"
        Form89.DataGridView1.Rows(9).Cells(0).Value = "Antalet kryss i lucka"
        Form89.DataGridView1.Rows(10).Cells(0).Value = "Antalet tvåor i lucka"
        Form89.DataGridView1.Rows(11).Cells(0).Value = "Antalet 1/X/2 i lucka"
        Form89.DataGridView1.Rows(12).Cells(0).Value = "Antalet ettor singlar"
        Form89.DataGridView1.Rows(13).Cells(0).Value = "Antalet kryss singlar"
        Form89.DataGridView1.Rows(14).Cells(0).Value = "Antalet tvåor singlar"
        Form89.DataGridView1.Rows(15).Cells(0).Value = "Antalet 1X2 singlar"
        Form89.DataGridView1.Rows(16).Cells(0).Value = "Antalet 1/X/2 singlar"
        Form89.DataGridView1.Rows(17).Cells(0).Value = "Antalet ettor dubletter"
        Form89.DataGridView1.Rows(18).Cells(0).Value = "Antalet kryss dubletter"
        Form89.DataGridView1.Rows(19).Cells(0).Value = "Antalet tvåor dubletter"
        Form89.DataGridView1.Rows(20).Cells(0).Value = "Antalet 1X2 dubletter"
        Form89.DataGridView1.Rows(21).Cells(0).Value = "Antalet 1/X/2 dubletter"
        Form89.DataGridView1.Rows(22).Cells(0).Value = "Antalet ettor tripplar"
        Form89.DataGridView1.Rows(23).Cells(0).Value = "Antalet kryss tripplar"
        Form89.DataGridView1.Rows(24).Cells(0).Value = "Antalet tvåor tripplar"
        Form89.DataGridView1.Rows(25).Cells(0).Value = "Antalet 1X2 tripplar"
        Form89.DataGridView1.Rows(26).Cells(0).Value = "Antalet 1/X/2 tripplar"
        Form89.DataGridView1.Rows(27).Cells(0).Value = "Antalet sekvenstyper"
        Form89.DataGridView1.Rows(28).Cells(0).Value = "Antalet sekvenser"
        Form89.DataGridView1.Rows(29).Cells(0).Value = "Antalet invesrtyper"
        Form89.DataGridView1.Rows(30).Cells(0).Value = "Antalet inverssekvenser"
        Form89.DataGridView1.Rows(31).Cells(0).Value = "Antalet ettor uppkomster"
        Form89.DataGridView1.Rows(32).Cells(0).Value = "Antalet kryss uppkomster"
        Form89.DataGridView1.Rows(33).Cells(0).Value = "Antalet tvåor uppkomster"
        Form89.DataGridView1.Rows(34).Cells(0).Value = "Antalet 1X2 uppkomster"
        Form89.DataGridView1.Rows(35).Cells(0).Value = "Antalet 1/X/2 uppkomster"
        Form89.DataGridView1.Rows(36).Cells(0).Value = "Tecken 2-kombinationer"
        Form89.DataGridView1.Rows(37).Cells(0).Value = "Tecken 3-kombinationer"
        Form89.DataGridView1.Rows(38).Cells(0).Value = "Tecken 4-kombinationer"
        Form89.DataGridView1.Rows(39).Cells(0).Value = "Teckenkombinationer"
        Form89.DataGridView1.Rows(40).Cells(0).Value = "Spelarnas tips"
        Form89.DataGridView1.Rows(41).Cells(0).Value = "FAT filter"
        ' The same eight-row G blocks as in Form17 start here at row 42, with row = 42 + 8 × block
        ' + letter index.
        Form89.DataGridView1.Rows(42).Cells(0).Value = "G-tecken tabell A"
        Form89.DataGridView1.Rows(43).Cells(0).Value = "G-tecken tabell B"
        Form89.DataGridView1.Rows(44).Cells(0).Value = "G-tecken tabell C"
        Form89.DataGridView1.Rows(45).Cells(0).Value = "G-tecken tabell D"
        Form89.DataGridView1.Rows(46).Cells(0).Value = "G-tecken tabell E"
        Form89.DataGridView1.Rows(47).Cells(0).Value = "G-tecken tabell F"
        Form89.DataGridView1.Rows(48).Cells(0).Value = "G-tecken tabell G"
        Form89.DataGridView1.Rows(49).Cells(0).Value = "G-tecken tabell H"
        Form89.DataGridView1.Rows(50).Cells(0).Value = "G-tecken iföljd tabell A"
        Form89.DataGridView1.Rows(51).Cells(0).Value = "G-tecken iföljd tabell B"
        Form89.DataGridView1.Rows(52).Cells(0).Value = "G-tecken iföljd tabell C"
        Form89.DataGridView1.Rows(53).Cells(0).Value = "G-tecken iföljd tabell D"
        Form89.DataGridView1.Rows(54).Cells(0).Value = "G-tecken iföljd tabell E"
        Form89.DataGridView1.Rows(55).Cells(0).Value = "G-tecken iföljd tabell F"
        Form89.DataGridView1.Rows(56).Cells(0).Value = "G-tecken iföljd tabell G"
        Form89.DataGridView1.Rows(57).Cells(0).Value = "G-tecken iföljd tabell H"
        Form89.DataGridView1.Rows(58).Cells(0).Value = "G-teckenlucka tabell A"
        Form89.DataGridView1.Rows(59).Cells(0).Value = "G-teckenlucka tabell B"
        Form89.DataGridView1.Rows(60).Cells(0).Value = "G-teckenlucka tabell C"
        Form89.DataGridView1.Rows(61).Cells(0).Value = "G-teckenlucka tabell D"
        Form89.DataGridView1.Rows(62).Cells(0).Value = "G-teckenlucka tabell E"
        Form89.DataGridView1.Rows(63).Cells(0).Value = "G-teckenlucka tabell F"
        Form89.DataGridView1.Rows(64).Cells(0).Value = "G-teckenlucka tabell G"
        Form89.DataGridView1.Rows(65).Cells(0).Value = "G-teckenlucka tabell H"
        Form89.DataGridView1.Rows(66).Cells(0).Value = "G-sekvenstyp tabell A"
        Form89.DataGridView1.Rows(67).Cells(0).Value = "G-sekvenstyp tabell B"
        Form89.DataGridView1.Rows(68).Cells(0).Value = "G-sekvenstyp tabell C"
        Form89.DataGridView1.Rows(69).Cells(0).Value = "G-sekvenstyp tabell D"
        Form89.DataGridView1.Rows(70).Cells(0).Value = "G-sekvenstyp tabell E"
        Form89.DataGridView1.Rows(71).Cells(0).Value = "G-sekvenstyp tabell F"
        Form89.DataGridView1.Rows(72).Cells(0).Value = "G-sekvenstyp tabell G"
        Form89.DataGridView1.Rows(73).Cells(0).Value = "G-sekvenstyp tabell H"
        Form89.DataGridView1.Rows(74).Cells(0).Value = "G-sekvenser tabell A"
        Form89.DataGridView1.Rows(75).Cells(0).Value = "G-sekvenser tabell B"
        Form89.DataGridView1.Rows(76).Cells(0).Value = "G-sekvenser tabell C"
        Form89.DataGridView1.Rows(77).Cells(0).Value = "G-sekvenser tabell D"
        Form89.DataGridView1.Rows(78).Cells(0).Value = "G-sekvenser tabell E"
        Form89.DataGridView1.Rows(79).Cells(0).Value = "G-sekvenser tabell F"
        Form89.DataGridView1.Rows(80).Cells(0).Value = "G-sekvenser tabell G"
        Form89.DataGridView1.Rows(81).Cells(0).Value = "G-sekvenser tabell H"
        Form89.DataGridView1.Rows(82).Cells(0).Value = "G-poängtabell A"
        Form89.DataGridView1.Rows(83).Cells(0).Value = "G-poängtabell B"
        Form89.DataGridView1.Rows(84).Cells(0).Value = "G-poängtabell C"
        Form89.DataGridView1.Rows(85).Cells(0).Value = "G-poängtabell D"
        Form89.DataGridView1.Rows(86).Cells(0).Value = "G-poängtabell E"
        Form89.DataGridView1.Rows(87).Cells(0).Value = "G-poängtabell F"
        Form89.DataGridView1.Rows(88).Cells(0).Value = "G-poängtabell G"
        Form89.DataGridView1.Rows(89).Cells(0).Value = "G-poängtabell H"
        Form89.DataGridView1.Rows(90).Cells(0).Value = "G-poängdifferenstabell A"
        Form89.DataGridView1.Rows(91).Cells(0).Value = "G-poängdifferenstabell B"
        Form89.DataGridView1.Rows(92).Cells(0).Value = "G-poängdifferenstabell C"
        Form89.DataGridView1.Rows(93).Cells(0).Value = "G-poängdifferenstabell D"
        Form89.DataGridView1.Rows(94).Cells(0).Value = "G-poängdifferenstabell E"
        Form89.DataGridView1.Rows(95).Cells(0).Value = "G-poängdifferenstabell F"
        Form89.DataGridView1.Rows(96).Cells(0).Value = "G-poängdifferenstabell G"
        Form89.DataGridView1.Rows(97).Cells(0).Value = "G-poängdifferenstabell H"
        Form89.DataGridView1.Rows(90).Cells(0).Value = "G-poängdifferenstabell A"
        Form89.DataGridView1.Rows(91).Cells(0).Value = "G-poängdifferenstabell B"
        Form89.DataGridView1.Rows(92).Cells(0).Value = "G-poängdifferenstabell C"
        Form89.DataGridView1.Rows(93).Cells(0).Value = "G-poängdifferenstabell D"
        Form89.DataGridView1.Rows(94).Cells(0).Value = "G-poängdifferenstabell E"
        Form89.DataGridView1.Rows(95).Cells(0).Value = "G-poängdifferenstabell F"
        Form89.DataGridView1.Rows(96).Cells(0).Value = "G-poängdifferenstabell G"
        Form89.DataGridView1.Rows(97).Cells(0).Value = "G-poängdifferenstabell H"
        Form89.DataGridView1.Rows(98).Cells(0).Value = "G-poänginverstyp A"
        Form89.DataGridView1.Rows(99).Cells(0).Value = "G-poänginverstyp B"
        Form89.DataGridView1.Rows(100).Cells(0).Value = "G-poänginverstyp C"
        Form89.DataGridView1.Rows(101).Cells(0).Value = "G-poänginverstyp D"
        Form89.DataGridView1.Rows(102).Cells(0).Value = "G-poänginverstyp E"
        Form89.DataGridView1.Rows(103).Cells(0).Value = "G-poänginverstyp F"
        Form89.DataGridView1.Rows(104).Cells(0).Value = "G-poänginverstyp G"
        Form89.DataGridView1.Rows(105).Cells(0).Value = "G-poänginverstyp H"
        Form89.DataGridView1.Rows(106).Cells(0).Value = "G-poänginverser A"
        Form89.DataGridView1.Rows(107).Cells(0).Value = "G-poänginverser B"
        Form89.DataGridView1.Rows(108).Cells(0).Value = "G-poänginverser C"
        Form89.DataGridView1.Rows(109).Cells(0).Value = "G-poänginverser D"
        Form89.DataGridView1.Rows(110).Cells(0).Value = "G-poänginverser E"
        Form89.DataGridView1.Rows(111).Cells(0).Value = "G-poänginverser F"
        Form89.DataGridView1.Rows(112).Cells(0).Value = "G-poänginverser G"
        Form89.DataGridView1.Rows(113).Cells(0).Value = "G-poänginverser H"
        Form89.DataGridView1.Rows(114).Cells(0).Value = "G-poänguppkomster A"
        Form89.DataGridView1.Rows(115).Cells(0).Value = "G-poänguppkomster B"
        Form89.DataGridView1.Rows(116).Cells(0).Value = "G-poänguppkomster C"
        Form89.DataGridView1.Rows(117).Cells(0).Value = "G-poänguppkomster D"
        Form89.DataGridView1.Rows(118).Cells(0).Value = "G-poänguppkomster E"
        Form89.DataGridView1.Rows(119).Cells(0).Value = "G-poänguppkomster F"
        Form89.DataGridView1.Rows(120).Cells(0).Value = "G-poänguppkomster G"
        Form89.DataGridView1.Rows(121).Cells(0).Value = "G-poänguppkomster H"
        Form89.DataGridView1.Rows(122).Cells(0).Value = "G-totala poänguppkomster A"
        Form89.DataGridView1.Rows(123).Cells(0).Value = "G-totala poänguppkomster B"
        Form89.DataGridView1.Rows(124).Cells(0).Value = "G-totala poänguppkomster C"
        Form89.DataGridView1.Rows(125).Cells(0).Value = "G-totala poänguppkomster D"
        Form89.DataGridView1.Rows(126).Cells(0).Value = "G-totala poänguppkomster E"
        Form89.DataGridView1.Rows(127).Cells(0).Value = "G-totala poänguppkomster F"
        Form89.DataGridView1.Rows(128).Cells(0).Value = "G-totala poänguppkomster G"
        Form89.DataGridView1.Rows(129).Cells(0).Value = "G-totala poänguppkomster H"
        Form89.DataGridView1.Rows(130).Cells(0).Value = "G-Produktreferens A"
        Form89.DataGridView1.Rows(131).Cells(0).Value = "G-Produktreferens B"
        Form89.DataGridView1.Rows(132).Cells(0).Value = "G-Produktreferens C"
        Form89.DataGridView1.Rows(133).Cells(0).Value = "G-Produktreferens D"
        Form89.DataGridView1.Rows(134).Cells(0).Value = "G-Produktreferens E"
        Form89.DataGridView1.Rows(135).Cells(0).Value = "G-Produktreferens F"
        Form89.DataGridView1.Rows(136).Cells(0).Value = "G-Produktreferens G"
        Form89.DataGridView1.Rows(137).Cells(0).Value = "G-Produktreferens H"
        ' As in Form17's grid, these two single criteria end the labelled range at 139, and row
        ' 140 of Form89's grid stays without a label.
        Form89.DataGridView1.Rows(138).Cells(0).Value = "G-Poängprodukt"
        Form89.DataGridView1.Rows(139).Cells(0).Value = "G-AI matrix"

    End Sub


End Class
