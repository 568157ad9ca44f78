Imports System.Math
Imports Newtonsoft.Json
Imports System.Drawing.Printing
Imports System.Drawing.Drawing2D

Partial Public Class Form17
    Inherits System.Windows.Forms.Form


    ''' <summary>
    ''' Narrows the current rows in filtreradenkelrad_usystem through up to four floating group
    ''' blocks, run one after another. Each cell of utgangsfilter equal to 2 is first indexed by its
    ''' group number into the Hittat tables, keeping its source row and filter type. Then, for each
    ''' row, every group flagged for the block runs the check routine chosen by each indexed
    ''' filter's type, and the passes are summed. A row survives when that sum lies within the
    ''' block's min and max. Survivors are packed to the front, and antalet_kombinationer_utgangsram
    ''' shrinks to their count, so each block sees only what the previous one kept.
    ''' </summary>
    Sub summagruppstartflytanade()
        ' Puts the high-resolution timer reading into the shared starttiden before any work
        ' starts. Nothing later in this method reads it, so the stored value marks when the whole
        ' four-block pass began.
        starttiden = HiResTimer_GetElapsedTime()

        Dim antal_grupper(30) As Single
        Dim rader_efter_filter(250) As Byte
        Dim filtreradenkelrad(30) As Single


        ' Running total, per row, of passing group filters across all groups flagged in the
        ' current block. It restarts at 0 for every row and is compared with that block's
        ' inclusive min and max. A Single holds these small whole-number sums exactly.
        Dim hjalp1 As Single

        ' Gate for each block. It becomes True only when the block has at least one flagged group
        ' and its flytande_grupper_summa_aktiv entry equals 1. While it stays False the block is
        ' skipped: the row set and its count are left as they are, and no result row is filled in
        ' for that block.
        Dim hittatflytande As Boolean

        ' Row index for blocks 3 and 4. A Single represents every whole number exactly only up to
        ' 16,777,216, so row counts beyond that would no longer step by exactly one.
        Dim j As Single
        ' Row index for blocks 1 and 2, used to read filtreradenkelrad_usystem. The same
        ' exact-whole-number range as for j applies, and each array access converts the Single to
        ' an integer index.
        Dim i As Single

        ' Number of rows kept so far in the running block, which is also the write slot for
        ' packing survivors to the front of filtreradenkelrad_usystem. It never exceeds the row
        ' index being read, so packing in place never overwrites a row that has not yet been
        ' tested.
        Dim antal_summarader_hittade As Single
        hittatflytande = False

        ' Shows the position marker beside the first block before its work begins. Its Top is
        ' moved to 499, 548 and 599 as each block finishes, so the marker's height tracks which
        ' block is next.
        Me.PictureBox1.Visible = True
        Me.PictureBox1.Top = 450


        'TESTAR FLYTANDE GRUPPSPÄRR 1 + 2 + 3 + 4

        '*******************************************************************
        'TESTAR GRUPPSPÄRR 1
        '*******************************************************************
        For i = 1 To antalet_kombinationer_grundram
            'Om detta buggar så kan man prova byta ut(filtreradenkelrad(i)) mot

            filtreradenkelrad_usystem(i) = filtreradenkelrad_usystem(i)
        Next

        ' Clears the group index before it is rebuilt: every group's count and every (group, slot)
        ' pair of source row and filter type, for indices 1 to 250. The rebuild only appends, by
        ' incrementing the existing counts, so without this clearing the entries from an earlier
        ' call would stay in place and be tested again.
        For b = 1 To 250
            For a = 1 To 250
                ' The count for group a is zeroed once for every value of b. The repetition leaves
                ' the same result as zeroing it once: every count from 1 to 250 is 0 before the
                ' scan below.
                Hittat_antal_gruppfilter(a) = 0
                Hittat_gruppfilter_utgangsrad(a, b) = 0
                Hittat_gruppfilter_filtertyp(a, b) = 0
            Next
        Next
        ' Grand total of group-marked cells across every group, accumulated during the rebuild.
        ' The blocks themselves use only the per-group counts in Hittat_antal_gruppfilter when
        ' deciding what to test.
        totalt_antal_gruppfilter = 0

        ' Zeroed here so the block 1 progress text below starts counting from the first row tested
        ' rather than from any earlier value.
        testade_grupprader = 0
        ' Label20 is block 1's progress label. Red marks it as running. After the block it is set
        ' to LightGreen with the text 100%, whether or not the block actually ran.
        Label20.BackColor = Color.Red

        'Hittat_antal_gruppfilter lagrar antalet hittade gruppfilter för denna utgångsrad
        'på raden b (högst 250 gruppfilter stöds), Här lagras den utgångsrad som gruppfiltret hittats på
        'Hittat_gruppfilter_filtertyp lagrar den grupptyp som hittats

        '1     = grupp_tkn()
        '2     = utgångsfiltret vill att talet ska stå i nummerföljd
        '3     = gruppfiltret vill att det ska finnas lucka minst en gång i utgångsfiltret
        '7     = grupp_tecken_2tkn()
        '8     = grupp_tecken_3tkn()
        '9     = grupp_tecken_4tkn()

        For c = 1 To 250
            ' Scans the full 250 by 250 utgangsfilter grid. Column c is the filter type and row a
            ' is the source row. Because c is the outer loop, the entries inside any one group end
            ' up ordered by filter type first, then by source row within a type.
            For a = 1 To 250
                ' Only the value 2 marks a cell as a group filter; every other value is ignored
                ' here. Example: utgangsfilter(7, 11) = 2 with utgangsfilter_grupp(7, 11) = 3
                ' raises group 3's count from 0 to 1 and records source row 7 and type 11 in slot
                ' 1.
                If utgangsfilter(a, c) = 2 Then
                    ' Incrementing first makes the new count equal to the 1-based slot number that
                    ' the next two lines write into. The reset loop above clears 250 slots per
                    ' group, which matches the stated maximum of 250 group filters.
                    Hittat_antal_gruppfilter(utgangsfilter_grupp(a, c)) += 1
                    ' The group number taken from utgangsfilter_grupp is the first index, so it
                    ' has to lie within the table bounds. A filter filed under a group above 30 is
                    ' indexed, but the block loops only visit groups 1 to 30.
                    Hittat_gruppfilter_utgangsrad(utgangsfilter_grupp(a, c), Hittat_antal_gruppfilter(utgangsfilter_grupp(a, c))) = a  'a=utgångsrad c=utgfiltertypen 2 för grupp
                    ' The stored type is the grid column c. The dispatch below compares this
                    ' number against 1 to 3, 7 to 34, 82 to 151 and 165 to choose which check
                    ' routine a slot runs.
                    Hittat_gruppfilter_filtertyp(utgangsfilter_grupp(a, c), Hittat_antal_gruppfilter(utgangsfilter_grupp(a, c))) = c
                    ' Counts every marked cell once, so after the scan it equals the sum of
                    ' Hittat_antal_gruppfilter over all groups 1 to 250.
                    totalt_antal_gruppfilter += 1
                End If
            Next
        Next

        ' Zeroes Form2's progress bar. The loops below report their progress through the block
        ' labels instead, updating the label text on every row.
        Form2.ProgressBar3.Value = 0
        ' The maximum is taken from the row count as it stands before block 1. This is the same
        ' count the block 1 loop will run over.
        Form2.ProgressBar3.Maximum = antalet_kombinationer_utgangsram
        testade_grupprader = 0

        For b = 1 To 30
            If flytande_gruppfilter(1, b) = True Then hittatflytande = True
        Next

        '*******************************************************************
        'KONTROLLERAR FLYTANDE GRUPP 1
        '*******************************************************************
        testade_grupprader = 0
        hittatflytande = False
        testade_grupprader = 0
        ' Block 1 is enabled when any of its 30 group flags is set and
        ' flytande_grupper_summa_aktiv(1) equals 1. Example: if only flytande_gruppfilter(1, 4) is
        ' True and the switch is 1, the gate opens; with the switch at 0, nothing in block 1 runs
        ' even though a flag is set.
        For b = 1 To 30 'testar flytande gruppsparrar på rad 1
            If flytande_gruppfilter(1, b) And flytande_grupper_summa_aktiv(1) = 1 Then hittatflytande = True
        Next

        ' Starting at zero makes the first survivor of block 1 land in slot 1, and makes the kept
        ' count start from nothing.
        antal_summarader_hittade = 0

        ' The result row, the packing and the shrinking of the row count all happen only inside
        ' this gate. A disabled block leaves the row set exactly as the previous step left it.
        If hittatflytande Then


            ' Tests each current row once, from slot 1 up to the row count as it stands when the
            ' loop starts. A VB For loop evaluates its upper bound once, so the reassignment of
            ' antalet_kombinationer_utgangsram after the loop cannot affect this pass.
            For i = 1 To antalet_kombinationer_utgangsram
                ' The total has to restart at zero for each row. Otherwise the passes of earlier
                ' rows would accumulate and decide whether later rows are kept.
                hjalp1 = 0

                ' Counts tested rows only for the progress text. Because it was zeroed before the
                ' block, it equals i throughout the loop.
                testade_grupprader += 1
                ' Lets the window process pending messages once per row. The labels then repaint
                ' during the long scan, and any handler that changes avbryt can run before the
                ' next checks.
                My.Application.DoEvents()
                Label20.BackColor = Color.Red
                ' Progress is truncated to a whole percentage. Example: after 37 of 200 rows, 100
                ' * 37 / 200 = 18.5 and Int gives 18, so the label reads Testade 18 %. Inside this
                ' loop the row count is at least 1, so the division has a nonzero divisor.
                Label20.Text = "Testade  " & Int(100 * testade_grupprader / antalet_kombinationer_utgangsram) & " %"

                ' Only group numbers 1 to 30 take part in a floating block, although the index
                ' built above can hold filters for groups up to 250.
                For ax = 1 To 30
                    ' flytande_gruppfilter(1, ax) selects which groups count toward block 1. A
                    ' group without the flag contributes nothing to hjalp1, however many filters
                    ' it holds.
                    If flytande_gruppfilter(1, ax) Then 'och denna flytande grupp är markerad för aktivt
                        ' grupp_true is the shared result flag that is read after each check call.
                        ' It is cleared here once per flagged group, before that group's slots are
                        ' tried.
                        grupp_true = 0
                        ' sanna_grupp(ax) counts how many of this group's filters the current row
                        ' passes. Zeroing it for each row and group keeps counts left by an
                        ' earlier row or block out of the sum.
                        sanna_grupp(ax) = 0
                        ' A flagged group with no indexed filters adds nothing. If every flagged
                        ' group is empty, a row's total is 0, and the row is kept only when the
                        ' block's minimum is 0 or less.
                        If Hittat_antal_gruppfilter(ax) > 0 Then
                            ' Walks the group's slots in the order the index stored them: type
                            ' first, then source row. Each slot is tested on its own and adds at
                            ' most one to sanna_grupp(ax), so a group's count never exceeds its
                            ' number of slots.
                            For b = 1 To Hittat_antal_gruppfilter(ax) 'finns det filter på retativa rad?
                                ' The check routines take no arguments. This line and the next two
                                ' set the shared fields to the current row's value, the slot's
                                ' source row and the slot's type, which are the per-filter values
                                ' assigned before any check runs.
                                aktiv_enkelrad_grupp = filtreradenkelrad_usystem(i) 'lagrar vilken utgångsrad som testas
                                ' The source row recorded during indexing, meaning the
                                ' utgangsfilter row where this group filter's cell holds the value
                                ' 2.
                                aktivgrupprad = Hittat_gruppfilter_utgangsrad(ax, b)
                                ' The filter type, which is the utgangsfilter column of the cell.
                                ' It is the same value the If tests below compare against.
                                aktivfiltergrupptyp = Hittat_gruppfilter_filtertyp(ax, b)

                                'Kontrollerar att grupptyp 1= Tal i grupper i utgångsfiltren är uppfyllda
                                If Hittat_gruppfilter_filtertyp(ax, b) = 1 Then
                                    ' Type 1 runs Kontrollera_grupp_tkn. In this branch, as in
                                    ' every branch below, a result flag of exactly 1 adds one
                                    ' pass, and any other value adds nothing.
                                    Kontrollera_grupp_tkn()         ' Tal-i-grupper
                                    If grupp_true = 1 Then sanna_grupp(ax) += 1

                                End If
                                ' The abort flag is tested after a possible check. GoTo slut
                                ' leaves all the loops at once and skips this block's result row,
                                ' the shrinking of the row count and every later block.
                                If avbryt Then GoTo slut

                                ' Each type value has its own If instead of a Select Case. A slot
                                ' holds a single type, so at most one branch runs for each slot,
                                ' and the order of the If tests only decides where the abort tests
                                ' fall between them.
                                If Hittat_gruppfilter_filtertyp(ax, b) = 2 Then
                                    Kontrollera_grupp_tecken_i_foljd()  ' Tecken-i-följd
                                    If grupp_true = 1 Then sanna_grupp(ax) += 1
                                End If

                                If avbryt Then GoTo slut
                                ' Types 1, 2 and 3 are the lowest values handled. No branch exists
                                ' for 4, 5 or 6, so a slot stored with one of those types never
                                ' adds a pass.
                                If Hittat_gruppfilter_filtertyp(ax, b) = 3 Then
                                    Kontrollera_grupp_tecken_lucka()  ' Tecken-lucka
                                    If grupp_true = 1 Then sanna_grupp(ax) += 1
                                End If

                                If avbryt Then GoTo slut
                                ' Types 82 to 94 are a consecutive run, each value mapped to its
                                ' own 1x2 routine. The stored column number alone decides which of
                                ' them runs.
                                If Hittat_gruppfilter_filtertyp(ax, b) = 82 Then
                                    Kontrollera_grupp_singlar_1x2()  ' 1x2
                                    If grupp_true = 1 Then sanna_grupp(ax) += 1
                                End If

                                If avbryt Then GoTo slut
                                ' In the 82 to 122 range an abort test precedes every branch, so a
                                ' cancel is noticed no later than one check after it is raised.
                                If Hittat_gruppfilter_filtertyp(ax, b) = 83 Then
                                    Kontrollera_grupp_dubbletter_1x2()  ' 1x2
                                    If grupp_true = 1 Then sanna_grupp(ax) += 1
                                End If

                                If avbryt Then GoTo slut
                                If Hittat_gruppfilter_filtertyp(ax, b) = 84 Then
                                    Kontrollera_grupp_tripplar_1x2()  ' 1x2
                                    If grupp_true = 1 Then sanna_grupp(ax) += 1
                                End If

                                If avbryt Then GoTo slut
                                If Hittat_gruppfilter_filtertyp(ax, b) = 85 Then
                                    Kontrollera_grupp_fyrlingar_1x2()  ' 1x2
                                    If grupp_true = 1 Then sanna_grupp(ax) += 1
                                End If

                                If avbryt Then GoTo slut
                                If Hittat_gruppfilter_filtertyp(ax, b) = 86 Then
                                    Kontrollera_grupp_femlingar_1x2()  ' 1x2
                                    If grupp_true = 1 Then sanna_grupp(ax) += 1
                                End If

                                If avbryt Then GoTo slut
                                If Hittat_gruppfilter_filtertyp(ax, b) = 87 Then
                                    Kontrollera_grupp_sexlingar_1x2()  ' 1x2
                                    If grupp_true = 1 Then sanna_grupp(ax) += 1
                                End If

                                If avbryt Then GoTo slut
                                If Hittat_gruppfilter_filtertyp(ax, b) = 88 Then
                                    Kontrollera_grupp_sjulingar_1x2()  ' 1x2
                                    If grupp_true = 1 Then sanna_grupp(ax) += 1
                                End If

                                If avbryt Then GoTo slut
                                If Hittat_gruppfilter_filtertyp(ax, b) = 89 Then
                                    Kontrollera_grupp_attlingar_1x2()  ' 1x2
                                    If grupp_true = 1 Then sanna_grupp(ax) += 1
                                End If

                                If avbryt Then GoTo slut
                                If Hittat_gruppfilter_filtertyp(ax, b) = 90 Then
                                    Kontrollera_grupp_niolingar_1x2()  ' 1x2
                                    If grupp_true = 1 Then sanna_grupp(ax) += 1
                                End If

                                If avbryt Then GoTo slut
                                If Hittat_gruppfilter_filtertyp(ax, b) = 91 Then
                                    Kontrollera_grupp_tiolingar_1x2()  ' 1x2
                                    If grupp_true = 1 Then sanna_grupp(ax) += 1
                                End If

                                If avbryt Then GoTo slut
                                If Hittat_gruppfilter_filtertyp(ax, b) = 92 Then
                                    Kontrollera_grupp_elvingar_1x2()  ' 1x2
                                    If grupp_true = 1 Then sanna_grupp(ax) += 1
                                End If

                                If avbryt Then GoTo slut
                                If Hittat_gruppfilter_filtertyp(ax, b) = 93 Then
                                    Kontrollera_grupp_tolvingar_1x2()  ' 1x2
                                    If grupp_true = 1 Then sanna_grupp(ax) += 1
                                End If

                                If avbryt Then GoTo slut
                                If Hittat_gruppfilter_filtertyp(ax, b) = 94 Then
                                    Kontrollera_grupp_trettlingar_1x2()  ' 1x2
                                    If grupp_true = 1 Then sanna_grupp(ax) += 1
                                End If

                                If avbryt Then GoTo slut
                                ' Types 95 to 107 follow the run 82 to 94 with the _urad routines:
                                ' thirteen values mapped one to one in the same order.
                                If Hittat_gruppfilter_filtertyp(ax, b) = 95 Then
                                    Kontrollera_grupp_singlar_1x2_urad()  ' 1x2 urad
                                    If grupp_true = 1 Then sanna_grupp(ax) += 1
                                End If

                                If avbryt Then GoTo slut
                                ' The _urad branches take part in the same count as every other
                                ' type. A pass here adds to sanna_grupp(ax) exactly as a pass of a
                                ' plain 1x2 check would.
                                If Hittat_gruppfilter_filtertyp(ax, b) = 96 Then
                                    Kontrollera_grupp_dubbletter_1x2_urad()  ' 1x2 urad
                                    If grupp_true = 1 Then sanna_grupp(ax) += 1
                                End If

                                If avbryt Then GoTo slut
                                If Hittat_gruppfilter_filtertyp(ax, b) = 97 Then
                                    Kontrollera_grupp_tripplar_1x2_urad()  ' 1x2 urad
                                    If grupp_true = 1 Then sanna_grupp(ax) += 1
                                End If

                                If avbryt Then GoTo slut
                                If Hittat_gruppfilter_filtertyp(ax, b) = 98 Then
                                    Kontrollera_grupp_fyrlingar_1x2_urad()  ' 1x2
                                    If grupp_true = 1 Then sanna_grupp(ax) += 1
                                End If

                                If avbryt Then GoTo slut
                                If Hittat_gruppfilter_filtertyp(ax, b) = 99 Then
                                    Kontrollera_grupp_femlingar_1x2_urad()  ' 1x2
                                    If grupp_true = 1 Then sanna_grupp(ax) += 1
                                End If

                                If avbryt Then GoTo slut
                                If Hittat_gruppfilter_filtertyp(ax, b) = 100 Then
                                    Kontrollera_grupp_sexlingar_1x2_urad()  ' 1x2 urad
                                    If grupp_true = 1 Then sanna_grupp(ax) += 1
                                End If

                                If avbryt Then GoTo slut
                                If Hittat_gruppfilter_filtertyp(ax, b) = 101 Then
                                    Kontrollera_grupp_sjulingar_1x2_urad()  ' 1x2 urad
                                    If grupp_true = 1 Then sanna_grupp(ax) += 1
                                End If

                                If avbryt Then GoTo slut
                                If Hittat_gruppfilter_filtertyp(ax, b) = 102 Then
                                    Kontrollera_grupp_attlingar_1x2_urad()  ' 1x2 urad
                                    If grupp_true = 1 Then sanna_grupp(ax) += 1
                                End If

                                If avbryt Then GoTo slut
                                If Hittat_gruppfilter_filtertyp(ax, b) = 103 Then
                                    Kontrollera_grupp_niolingar_1x2_urad()  ' 1x2 urad
                                    If grupp_true = 1 Then sanna_grupp(ax) += 1
                                End If

                                If avbryt Then GoTo slut
                                If Hittat_gruppfilter_filtertyp(ax, b) = 104 Then
                                    Kontrollera_grupp_tiolingar_1x2_urad()  ' 1x2 urad
                                    If grupp_true = 1 Then sanna_grupp(ax) += 1
                                End If

                                If avbryt Then GoTo slut
                                If Hittat_gruppfilter_filtertyp(ax, b) = 105 Then
                                    Kontrollera_grupp_elvingar_1x2_urad()  ' 1x2 urad
                                    If grupp_true = 1 Then sanna_grupp(ax) += 1
                                End If

                                If avbryt Then GoTo slut
                                If Hittat_gruppfilter_filtertyp(ax, b) = 106 Then
                                    Kontrollera_grupp_tolvingar_1x2_urad()  ' 1x2 urad
                                    If grupp_true = 1 Then sanna_grupp(ax) += 1
                                End If

                                If avbryt Then GoTo slut
                                If Hittat_gruppfilter_filtertyp(ax, b) = 107 Then
                                    Kontrollera_grupp_trettlingar_1x2_urad()  ' 1x2 urad
                                    If grupp_true = 1 Then sanna_grupp(ax) += 1
                                End If

                                If avbryt Then GoTo slut
                                ' No branch exists for type 108, so a group filter stored with
                                ' that type never counts. The run 109 to 120 maps to the stigande
                                ' routines.
                                If Hittat_gruppfilter_filtertyp(ax, b) = 109 Then
                                    Kontrollera_grupp_stigande_singlar()
                                    If grupp_true = 1 Then sanna_grupp(ax) += 1
                                End If

                                If avbryt Then GoTo slut
                                ' Together the stigande branches cover twelve consecutive types,
                                ' 109 to 120, each calling the routine for its own value.
                                If Hittat_gruppfilter_filtertyp(ax, b) = 110 Then
                                    Kontrollera_grupp_stigande_dubletter()
                                    If grupp_true = 1 Then sanna_grupp(ax) += 1
                                End If

                                If avbryt Then GoTo slut
                                If Hittat_gruppfilter_filtertyp(ax, b) = 111 Then
                                    Kontrollera_grupp_stigande_tripplar()
                                    If grupp_true = 1 Then sanna_grupp(ax) += 1
                                End If

                                If avbryt Then GoTo slut
                                If Hittat_gruppfilter_filtertyp(ax, b) = 112 Then
                                    Kontrollera_grupp_stigande_fyrlingar()
                                    If grupp_true = 1 Then sanna_grupp(ax) += 1
                                End If

                                If avbryt Then GoTo slut
                                If Hittat_gruppfilter_filtertyp(ax, b) = 113 Then
                                    Kontrollera_grupp_stigande_femlingar()
                                    If grupp_true = 1 Then sanna_grupp(ax) += 1
                                End If

                                If avbryt Then GoTo slut
                                If Hittat_gruppfilter_filtertyp(ax, b) = 114 Then
                                    Kontrollera_grupp_stigande_sexlingar()
                                    If grupp_true = 1 Then sanna_grupp(ax) += 1
                                End If

                                If avbryt Then GoTo slut
                                If Hittat_gruppfilter_filtertyp(ax, b) = 115 Then
                                    Kontrollera_grupp_stigande_sjulingar()
                                    If grupp_true = 1 Then sanna_grupp(ax) += 1
                                End If

                                If avbryt Then GoTo slut
                                If Hittat_gruppfilter_filtertyp(ax, b) = 116 Then
                                    Kontrollera_grupp_stigande_attlingar()
                                    If grupp_true = 1 Then sanna_grupp(ax) += 1
                                End If

                                If avbryt Then GoTo slut
                                If Hittat_gruppfilter_filtertyp(ax, b) = 117 Then
                                    Kontrollera_grupp_stigande_niolingar()
                                    If grupp_true = 1 Then sanna_grupp(ax) += 1
                                End If

                                If avbryt Then GoTo slut
                                If Hittat_gruppfilter_filtertyp(ax, b) = 118 Then
                                    Kontrollera_grupp_stigande_tiolingar()
                                    If grupp_true = 1 Then sanna_grupp(ax) += 1
                                End If

                                If avbryt Then GoTo slut
                                If Hittat_gruppfilter_filtertyp(ax, b) = 119 Then
                                    Kontrollera_grupp_stigande_elvingar()
                                    If grupp_true = 1 Then sanna_grupp(ax) += 1
                                End If

                                If avbryt Then GoTo slut
                                If Hittat_gruppfilter_filtertyp(ax, b) = 120 Then
                                    Kontrollera_grupp_stigande_tolvingar()
                                    If grupp_true = 1 Then sanna_grupp(ax) += 1
                                End If

                                If avbryt Then GoTo slut
                                ' No branch exists for type 121. Type 122 is handled alone by
                                ' Kontrollera_gruppantal_e_sekvenstyper.
                                If Hittat_gruppfilter_filtertyp(ax, b) = 122 Then
                                    Kontrollera_gruppantal_e_sekvenstyper()
                                    If grupp_true = 1 Then sanna_grupp(ax) += 1
                                End If

                                If avbryt Then GoTo slut
                                ' Type 123 is the last serie_tabell branch preceded by an abort
                                ' test. The types 124 to 148 that follow have no test between
                                ' them, so a cancel raised during those checks is noticed at the
                                ' test before type 7.
                                If Hittat_gruppfilter_filtertyp(ax, b) = 123 Then
                                    Kontrollera_grupp_singlar_serie_tabell()
                                    If grupp_true = 1 Then sanna_grupp(ax) += 1
                                End If

                                ' Types 123 to 135 map in order to the serie_tabell routines, and
                                ' the types 136 to 148 further down map to the _fat versions of
                                ' the same thirteen routines.
                                If Hittat_gruppfilter_filtertyp(ax, b) = 124 Then
                                    Kontrollera_grupp_dubbletter_serie_tabell()
                                    If grupp_true = 1 Then sanna_grupp(ax) += 1
                                End If

                                If Hittat_gruppfilter_filtertyp(ax, b) = 125 Then
                                    Kontrollera_grupp_tripplar_serie_tabell()
                                    If grupp_true = 1 Then sanna_grupp(ax) += 1
                                End If

                                If Hittat_gruppfilter_filtertyp(ax, b) = 126 Then
                                    Kontrollera_grupp_fyrlingar_serie_tabell()
                                    If grupp_true = 1 Then sanna_grupp(ax) += 1
                                End If

                                If Hittat_gruppfilter_filtertyp(ax, b) = 127 Then
                                    Kontrollera_grupp_femlingar_serie_tabell()
                                    If grupp_true = 1 Then sanna_grupp(ax) += 1
                                End If

                                If Hittat_gruppfilter_filtertyp(ax, b) = 128 Then
                                    Kontrollera_grupp_sexlingar_serie_tabell()
                                    If grupp_true = 1 Then sanna_grupp(ax) += 1
                                End If

                                If Hittat_gruppfilter_filtertyp(ax, b) = 129 Then
                                    Kontrollera_grupp_sjulingar_serie_tabell()
                                    If grupp_true = 1 Then sanna_grupp(ax) += 1
                                End If

                                If Hittat_gruppfilter_filtertyp(ax, b) = 130 Then
                                    Kontrollera_grupp_attlingar_serie_tabell()
                                    If grupp_true = 1 Then sanna_grupp(ax) += 1
                                End If

                                If Hittat_gruppfilter_filtertyp(ax, b) = 131 Then
                                    Kontrollera_grupp_niolingar_serie_tabell()
                                    If grupp_true = 1 Then sanna_grupp(ax) += 1
                                End If

                                If Hittat_gruppfilter_filtertyp(ax, b) = 132 Then
                                    Kontrollera_grupp_tiolingar_serie_tabell()
                                    If grupp_true = 1 Then sanna_grupp(ax) += 1
                                End If

                                If Hittat_gruppfilter_filtertyp(ax, b) = 133 Then
                                    Kontrollera_grupp_elvingar_serie_tabell()
                                    If grupp_true = 1 Then sanna_grupp(ax) += 1
                                End If

                                If Hittat_gruppfilter_filtertyp(ax, b) = 134 Then
                                    Kontrollera_grupp_tolvingar_serie_tabell()
                                    If grupp_true = 1 Then sanna_grupp(ax) += 1
                                End If

                                If Hittat_gruppfilter_filtertyp(ax, b) = 135 Then
                                    Kontrollera_grupp_trettlingar_serie_tabell()
                                    If grupp_true = 1 Then sanna_grupp(ax) += 1
                                End If

                                ' Types 136 to 148 follow the 123 to 135 run with the _fat
                                ' routines, again thirteen values in matching order.
                                If Hittat_gruppfilter_filtertyp(ax, b) = 136 Then
                                    Kontrollera_grupp_singlar_serie_tabell_fat()
                                    If grupp_true = 1 Then sanna_grupp(ax) += 1
                                End If

                                If Hittat_gruppfilter_filtertyp(ax, b) = 137 Then
                                    Kontrollera_grupp_dubbletter_serie_tabell_fat()
                                    If grupp_true = 1 Then sanna_grupp(ax) += 1
                                End If

                                If Hittat_gruppfilter_filtertyp(ax, b) = 138 Then
                                    Kontrollera_grupp_tripplar_serie_tabell_fat()
                                    If grupp_true = 1 Then sanna_grupp(ax) += 1
                                End If

                                If Hittat_gruppfilter_filtertyp(ax, b) = 139 Then
                                    Kontrollera_grupp_fyrlingar_serie_tabell_fat()
                                    If grupp_true = 1 Then sanna_grupp(ax) += 1
                                End If

                                If Hittat_gruppfilter_filtertyp(ax, b) = 140 Then
                                    Kontrollera_grupp_femlingar_serie_tabell_fat()
                                    If grupp_true = 1 Then sanna_grupp(ax) += 1
                                End If

                                If Hittat_gruppfilter_filtertyp(ax, b) = 141 Then
                                    Kontrollera_grupp_sexlingar_serie_tabell_fat()
                                    If grupp_true = 1 Then sanna_grupp(ax) += 1
                                End If

                                If Hittat_gruppfilter_filtertyp(ax, b) = 142 Then
                                    Kontrollera_grupp_sjulingar_serie_tabell_fat()
                                    If grupp_true = 1 Then sanna_grupp(ax) += 1
                                End If

                                If Hittat_gruppfilter_filtertyp(ax, b) = 143 Then
                                    Kontrollera_grupp_attlingar_serie_tabell_fat()
                                    If grupp_true = 1 Then sanna_grupp(ax) += 1
                                End If

                                If Hittat_gruppfilter_filtertyp(ax, b) = 144 Then
                                    Kontrollera_grupp_niolingar_serie_tabell_fat()
                                    If grupp_true = 1 Then sanna_grupp(ax) += 1
                                End If

                                If Hittat_gruppfilter_filtertyp(ax, b) = 145 Then
                                    Kontrollera_grupp_tiolingar_serie_tabell_fat()
                                    If grupp_true = 1 Then sanna_grupp(ax) += 1
                                End If

                                If Hittat_gruppfilter_filtertyp(ax, b) = 146 Then
                                    Kontrollera_grupp_elvingar_serie_tabell_fat()
                                    If grupp_true = 1 Then sanna_grupp(ax) += 1
                                End If

                                If Hittat_gruppfilter_filtertyp(ax, b) = 147 Then
                                    Kontrollera_grupp_tolvingar_serie_tabell_fat()
                                    If grupp_true = 1 Then sanna_grupp(ax) += 1
                                End If

                                If Hittat_gruppfilter_filtertyp(ax, b) = 148 Then
                                    Kontrollera_grupp_trettlingar_serie_tabell_fat()
                                    If grupp_true = 1 Then sanna_grupp(ax) += 1
                                End If


                                'Kontrollerar att grupptyp 7= tecken i följd i grupper i utgångsfiltren är uppfyllda
                                If avbryt Then GoTo slut
                                ' Types 7 to 34 come after the 100-range types in this sequence.
                                ' The order has no effect on the result, because only the branch
                                ' that matches the slot's type runs.
                                If Hittat_gruppfilter_filtertyp(ax, b) = 7 Then
                                    Kontrollera_grupp_tecken_2tkn()
                                    If grupp_true = 1 Then sanna_grupp(ax) += 1
                                End If

                                'Kontrollerar att grupptyp 8= tecken i följd i grupper i utgångsfiltren är uppfyllda
                                If avbryt Then GoTo slut
                                If Hittat_gruppfilter_filtertyp(ax, b) = 8 Then
                                    Kontrollera_grupp_tecken_3tkn()
                                    If grupp_true = 1 Then sanna_grupp(ax) += 1
                                End If

                                'Kontrollerar att grupptyp 9= tecken i följd i grupper i utgångsfiltren är uppfyllda
                                If avbryt Then GoTo slut
                                If Hittat_gruppfilter_filtertyp(ax, b) = 9 Then
                                    Kontrollera_grupp_tecken_4tkn()
                                    If grupp_true = 1 Then sanna_grupp(ax) += 1
                                End If

                                'Kontrollerar att grupptyp 10= Tecken-uppkomster i följd i utgångsfiltren är uppfyllda
                                If Hittat_gruppfilter_filtertyp(ax, b) = 10 Then
                                    ' Type 10 is the only branch in the 7 to 20 range with no
                                    ' abort test directly before it. Its outcome is still followed
                                    ' by the test that precedes type 11.
                                    Kontrollera_grupp_tecken_uppkomster()
                                    If grupp_true = 1 Then sanna_grupp(ax) += 1
                                End If

                                'Kontrollerar att grupptyp 11= Tecken-kombinationer i utgångsfiltren är uppfyllda
                                If avbryt Then GoTo slut
                                ' Types 11 to 20 each have an abort test before their If, so a
                                ' cancel is noticed at most one check later in this part of the
                                ' sequence.
                                If Hittat_gruppfilter_filtertyp(ax, b) = 11 Then
                                    Kontrollera_grupp_tecken_kombinationer()
                                    If grupp_true = 1 Then sanna_grupp(ax) += 1
                                End If

                                'Kontrollerar att grupptyp 12= Tecken-sekvenstyper i utgångsfiltren är uppfyllda
                                If avbryt Then GoTo slut
                                If Hittat_gruppfilter_filtertyp(ax, b) = 12 Then
                                    Kontrollera_grupp_tecken_sekvenstyper()
                                    If grupp_true = 1 Then sanna_grupp(ax) += 1
                                End If

                                'Kontrollerar att grupptyp 13= Tecken-sekvenser i utgångsfiltren är uppfyllda
                                If avbryt Then GoTo slut
                                If Hittat_gruppfilter_filtertyp(ax, b) = 13 Then
                                    Kontrollera_grupp_tecken_sekvenser()
                                    If grupp_true = 1 Then sanna_grupp(ax) += 1
                                End If

                                'Kontrollerar att grupptyp 14= Tecken-inversa-sekvenstyper i utgångsfiltren är uppfyllda
                                If avbryt Then GoTo slut
                                If Hittat_gruppfilter_filtertyp(ax, b) = 14 Then
                                    Kontrollera_grupp_tecken_inverstyper()
                                    If grupp_true = 1 Then sanna_grupp(ax) += 1
                                End If

                                'Kontrollerar att grupptyp 15= Tecken-inverser i utgångsfiltren är uppfyllda
                                If avbryt Then GoTo slut
                                If Hittat_gruppfilter_filtertyp(ax, b) = 15 Then
                                    Kontrollera_grupp_tecken_inverser()
                                    If grupp_true = 1 Then sanna_grupp(ax) += 1
                                End If

                                'Kontrollerar att grupptyp 16= Tecken-diffar i utgångsfiltren är uppfyllda
                                If avbryt Then GoTo slut
                                If Hittat_gruppfilter_filtertyp(ax, b) = 16 Then
                                    Kontrollera_grupp_tecken_diffar()
                                    If grupp_true = 1 Then sanna_grupp(ax) += 1
                                End If

                                'Kontrollerar att grupptyp 17= Tecken-poängsumma i utgångsfiltren är uppfyllda
                                If avbryt Then GoTo slut
                                If Hittat_gruppfilter_filtertyp(ax, b) = 17 Then
                                    Kontrollera_grupp_tecken_poangsuma()
                                    If grupp_true = 1 Then sanna_grupp(ax) += 1
                                End If

                                'Kontrollerar att grupptyp 18= Tecken-diffsumma i utgångsfiltren är uppfyllda
                                If avbryt Then GoTo slut
                                If Hittat_gruppfilter_filtertyp(ax, b) = 18 Then
                                    Kontrollera_grupp_tecken_ediff()
                                    If grupp_true = 1 Then sanna_grupp(ax) += 1
                                End If

                                If avbryt Then GoTo slut
                                'Kontrollerar att grupptyp 19= E-tecken i utgångsfiltren är uppfyllda
                                If Hittat_gruppfilter_filtertyp(ax, b) = 19 Then
                                    Kontrollera_grupp_etecken()
                                    If grupp_true = 1 Then sanna_grupp(ax) += 1
                                End If

                                'Kontrollerar att grupptyp 20=e-tecken följd på varandra*************
                                If avbryt Then GoTo slut
                                If Hittat_gruppfilter_filtertyp(ax, b) = 20 Then
                                    Kontrollera_grupp_etecken_foljd()
                                    If grupp_true = 1 Then sanna_grupp(ax) += 1
                                End If


                                If Hittat_gruppfilter_filtertyp(ax, b) = 22 Then
                                    grupp_true = 0
                                End If

                                'Kontrollerar att grupptyp 23= tecken ettor i utgångsfiltren är uppfyllda
                                If Hittat_gruppfilter_filtertyp(ax, b) = 23 Then
                                    ' From here to type 165 there is no abort test between
                                    ' branches. The next test is the one after the last branch at
                                    ' the end of the slot.
                                    Kontrollera_grupp_teckenettor()
                                    If grupp_true = 1 Then sanna_grupp(ax) += 1
                                End If

                                'Kontrollerar att grupptyp 24= tecken kryss i utgångsfiltren är uppfyllda
                                If Hittat_gruppfilter_filtertyp(ax, b) = 24 Then
                                    Kontrollera_grupp_teckenkryss()
                                    If grupp_true = 1 Then sanna_grupp(ax) += 1
                                End If

                                'Kontrollerar att grupptyp 25= tecken tvaor i utgångsfiltren är uppfyllda
                                If Hittat_gruppfilter_filtertyp(ax, b) = 25 Then
                                    Kontrollera_grupp_teckentvaor()
                                    If grupp_true = 1 Then sanna_grupp(ax) += 1
                                End If

                                'Kontrollerar att grupptyp 26= tecken ekt i utgångsfiltren är uppfyllda
                                If Hittat_gruppfilter_filtertyp(ax, b) = 26 Then
                                    Kontrollera_grupp_teckenekt()
                                    If grupp_true = 1 Then sanna_grupp(ax) += 1
                                End If

                                'Kontrollerar att grupptyp 27= tecken följd ettor i utgångsfiltren är uppfyllda
                                If Hittat_gruppfilter_filtertyp(ax, b) = 27 Then
                                    Kontrollera_grupp_tecken_följdettor()
                                    If grupp_true = 1 Then sanna_grupp(ax) += 1
                                End If

                                'Kontrollerar att grupptyp 28= tecken följd kryss i utgångsfiltren är uppfyllda
                                If Hittat_gruppfilter_filtertyp(ax, b) = 28 Then
                                    Kontrollera_grupp_teckenföljdkryss()
                                    If grupp_true = 1 Then sanna_grupp(ax) += 1
                                End If

                                'Kontrollerar att grupptyp 29= tecken följd tvaor i utgångsfiltren är uppfyllda
                                If Hittat_gruppfilter_filtertyp(ax, b) = 29 Then
                                    Kontrollera_grupp_tecken_följdtvaor()
                                    If grupp_true = 1 Then sanna_grupp(ax) += 1
                                End If


                                'Kontrollerar att grupptyp 30= tecken följd ekt i utgångsfiltren är uppfyllda
                                If Hittat_gruppfilter_filtertyp(ax, b) = 30 Then
                                    Kontrollera_grupp_tecken_följdekt()
                                    If grupp_true = 1 Then sanna_grupp(ax) += 1
                                End If

                                'Kontrollerar att grupptyp 31= tecken lucka ettor i utgångsfiltren är uppfyllda
                                If Hittat_gruppfilter_filtertyp(ax, b) = 31 Then
                                    Kontrollera_grupp_tecken_luckaettor()
                                    If grupp_true = 1 Then sanna_grupp(ax) += 1
                                End If

                                'Kontrollerar att grupptyp 32= tecken lucka kryss i utgångsfiltren är uppfyllda
                                If Hittat_gruppfilter_filtertyp(ax, b) = 32 Then
                                    Kontrollera_grupp_tecken_luckakryss()
                                    If grupp_true = 1 Then sanna_grupp(ax) += 1
                                End If

                                'Kontrollerar att grupptyp 33= tecken lucka tvaor i utgångsfiltren är uppfyllda
                                If Hittat_gruppfilter_filtertyp(ax, b) = 33 Then
                                    Kontrollera_grupp_tecken_luckatvaor()
                                    If grupp_true = 1 Then sanna_grupp(ax) += 1
                                End If

                                'Kontrollerar att grupptyp 34= tecken lucka ekt i utgångsfiltren är uppfyllda
                                If Hittat_gruppfilter_filtertyp(ax, b) = 34 Then
                                    Kontrollera_grupp_tecken_luckaekt()
                                    If grupp_true = 1 Then sanna_grupp(ax) += 1
                                End If

                                'Kontrollerar att grupptyp 149= Produkt i utgångsfiltren är uppfyllda
                                If Hittat_gruppfilter_filtertyp(ax, b) = 149 Then
                                    ' Types 149, 150, 151 and 165 are the last branches. The
                                    ' values 152 to 164, anything above 165, and gaps such as 21
                                    ' or 35 to 81 have no branch, so slots with those types add
                                    ' nothing.
                                    Kontrollera_grupp_produkt()
                                    If grupp_true = 1 Then sanna_grupp(ax) += 1
                                End If

                                If Hittat_gruppfilter_filtertyp(ax, b) = 150 Then
                                    Kontrollera_grupp_u_sekvenser()
                                    If grupp_true = 1 Then sanna_grupp(ax) += 1
                                End If

                                If Hittat_gruppfilter_filtertyp(ax, b) = 151 Then
                                    Kontrollera_grupp_produkt_odds()
                                    If grupp_true = 1 Then sanna_grupp(ax) += 1
                                End If

                                ' Type 165 stands alone after 151. Like the other branches, it
                                ' contributes one pass when the flag comes back as 1.
                                If Hittat_gruppfilter_filtertyp(ax, b) = 165 Then
                                    Kontrollera_grupp_odds_antal()
                                    If grupp_true = 1 Then sanna_grupp(ax) += 1
                                End If

                                ' The abort test at the end of each slot also catches a cancel
                                ' raised during the last run of branches, which have no tests of
                                ' their own.
                                If avbryt Then GoTo slut
                            Next
                            If avbryt Then GoTo slut
                            ' A group's passes join the row total only after all of its slots are
                            ' done. Example: with groups 2 and 5 flagged, group 2 passing 2 of its
                            ' 3 filters and group 5 passing its single filter, hjalp1 = 2 + 1 = 3.
                            hjalp1 += sanna_grupp(ax)
                        End If
                    End If

                Next

                'LÄGGER TILLS FLYTANDE GRUPPSPÄRR 1
                If hjalp1 >= grupper_flytande_min(1) And hjalp1 <= grupper_flytande_max(1) Then
                    ' Keeps the row when its total lies in the inclusive range for block 1.
                    ' Continuing the example, min 2 and max 4 keep a total of 3, min 4 would drop
                    ' it, and min greater than max keeps no row at all.
                    antal_summarader_hittade += 1
                    ' Packs the survivor into the next free slot at the front of the same array.
                    ' Example: with rows in slots 1 to 5 and only slots 2 and 4 kept, slot 2 is
                    ' copied to slot 1 and slot 4 to slot 2. Slots 3 to 5 keep their old contents,
                    ' which the shrunken row count then excludes.
                    filtreradenkelrad_usystem(antal_summarader_hittade) = filtreradenkelrad_usystem(i)

                End If
                'SLUT PÅ FLYTANDE GRUPPSPÄRR 1

            Next

            '*******************************************************************
            'REDOVISNING FLYTANDE GRUPP SPÄRR 1
            '*******************************************************************
            Me.DataGridView7.Rows.Add()
            ' Block 1's figures always go to grid row 0. Cell 1 holds the kept count and cell 3
            ' the removed count; cells 2 and 4 hold their shares of this block's input.
            Me.DataGridView7.Rows(0).Cells(0).Value = "Flytande grupper nr:1"
            ' The kept count goes in as a Single. For a block that ran, it is a whole number
            ' between 0 and the block's input count.
            Me.DataGridView7.Rows(0).Cells(1).Value = antal_summarader_hittade
            ' Percentages keep two decimals by truncation: 10000 * kept / input, cut down by Int,
            ' then divided by 100. Example: 1234 kept of 5000 gives 2468 after Int, shown as
            ' 24.68.
            Me.DataGridView7.Rows(0).Cells(2).Value = Int(10000 * antal_summarader_hittade / antalet_kombinationer_utgangsram) / 100
            ' Removed rows are measured against the row count before this block. That count is
            ' still unchanged here, because the reassignment comes after the grid is filled.
            Me.DataGridView7.Rows(0).Cells(3).Value = antalet_kombinationer_utgangsram - antal_summarader_hittade
            ' The removed share is truncated the same way, so the kept and removed percentages can
            ' add up to slightly less than 100. Example: 1 kept of 3 gives 33.33 and 2 removed
            ' gives 66.66, a total of 99.99.
            Me.DataGridView7.Rows(0).Cells(4).Value = Int(10000 * (antalet_kombinationer_utgangsram - antal_summarader_hittade) / antalet_kombinationer_utgangsram) / 100
            ' Cell 5 divides by antalet_kombinationer_grundram_fast instead, so it shows the
            ' survivors as a share of that fixed total rather than of this block's input. Example:
            ' 500 kept against 20000 gives 2.5.
            Me.DataGridView7.Rows(0).Cells(5).Value = Int(10000 * antal_summarader_hittade / antalet_kombinationer_grundram_fast) / 100


            ' Shrinking the row count here is what chains the blocks: the next block's loop runs
            ' only over the packed survivors. It has to come after the grid row, which needs the
            ' old count for its percentages.
            antalet_kombinationer_utgangsram = antal_summarader_hittade 'lagrar hittade grupperade utgångsrader i antalet_kombinationer_utgangsram




        End If


        ' Marks block 1 done even when it was skipped, because the text is set to 100% outside the
        ' gate.
        Label20.Text = "100%"
        Label20.BackColor = Color.LightGreen

        Me.PictureBox1.Visible = True
        ' Moves the marker down to the second block's position before block 2 begins.
        Me.PictureBox1.Top = 499


        '-----------------------------------------------------------------------------------
        '******************SLUT PÅ RAD 1 ********************************
        '-----------------------------------------------------------------------------------


        '-----------------------------------------------------------------------------------
        '******************START PÅ RAD 2 ********************************
        '-----------------------------------------------------------------------------------


        '*******************************************************************
        'TESTAR GRUPPSPÄRR 2
        '*******************************************************************
        hittatflytande = False

        For i = 1 To antalet_kombinationer_grundram
            'Om detta buggar så kan man prova byta ut(filtreradenkelrad(i)) mot
            filtreradenkelrad_usystem(i) = filtreradenkelrad_usystem(i)
        Next

        ' The group index is cleared and rebuilt for block 2 by the same two steps used before
        ' block 1, so a group's slots are again ordered by type and then by source row.
        For b = 1 To 250
            For a = 1 To 250
                Hittat_antal_gruppfilter(a) = 0
                Hittat_gruppfilter_utgangsrad(a, b) = 0
                Hittat_gruppfilter_filtertyp(a, b) = 0
            Next
        Next
        totalt_antal_gruppfilter = 0

        ' Restarts the tested-row counter for block 2's progress text.
        testade_grupprader = 0
        ' Label29 is block 2's progress label. It turns red here, before the block has checked
        ' whether it is enabled.
        Label29.BackColor = Color.Red

        'Hittat_antal_gruppfilter lagrar antalet hittade gruppfilter för denna utgångsrad
        'på raden b (högst 250 gruppfilter stöds), Här lagras den utgångsrad som gruppfiltret hittats på
        'Hittat_gruppfilter_filtertyp lagrar den grupptyp som hittats

        '1     = grupp_tkn()
        '2     = utgångsfiltret vill att talet ska stå i nummerföljd
        '3     = gruppfiltret vill att det ska finnas lucka minst en gång i utgångsfiltret
        '7     = grupp_tecken_2tkn()
        '8     = grupp_tecken_3tkn()
        '9     = grupp_tecken_4tkn()

        For c = 1 To 250
            For a = 1 To 250
                If utgangsfilter(a, c) = 2 Then
                    ' Same indexing rule as before: each grid cell equal to 2 appends one slot to
                    ' its group. Example: two cells in group 4, at (3, 7) and (9, 2), are stored
                    ' as slot 1 = row 9, type 2 and slot 2 = row 3, type 7, because column 2 is
                    ' scanned before column 7.
                    Hittat_antal_gruppfilter(utgangsfilter_grupp(a, c)) += 1
                    Hittat_gruppfilter_utgangsrad(utgangsfilter_grupp(a, c), Hittat_antal_gruppfilter(utgangsfilter_grupp(a, c))) = a  'a=utgångsrad c=utgfiltertypen 2 för grupp
                    Hittat_gruppfilter_filtertyp(utgangsfilter_grupp(a, c), Hittat_antal_gruppfilter(utgangsfilter_grupp(a, c))) = c
                    totalt_antal_gruppfilter += 1
                End If
            Next
        Next

        Form2.ProgressBar3.Value = 0
        ' The maximum is taken from the row count left by block 1, so when block 1 ran it reflects
        ' the narrowed set.
        Form2.ProgressBar3.Maximum = antalet_kombinationer_utgangsram
        ' Block 2's gate is reset before its own flags are read, so block 1's outcome has no
        ' influence on whether block 2 runs.
        hittatflytande = False
        testade_grupprader = 0
        '*******************************************************************
        'KONTROLLERAR FLYTANDE GRUPP 2
        '*******************************************************************
        For b = 1 To 30 'testar flytande gruppsparrar på rad 2
            ' Block 2 runs when any of flytande_gruppfilter(2, 1 to 30) is set and
            ' flytande_grupper_summa_aktiv(2) is 1. The two are independent, so flags alone do
            ' nothing while the switch is off.
            If flytande_gruppfilter(2, b) And flytande_grupper_summa_aktiv(2) = 1 Then hittatflytande = True
        Next


        ' The kept count restarts at zero, so block 2 packs its survivors from slot 1 again,
        ' overwriting block 1's survivors in order.
        antal_summarader_hittade = 0


        If hittatflytande Then

            ' When block 1 ran, this loop covers only block 1's survivors, because the row count
            ' was reduced to its kept total. When block 1 was skipped, it covers the full set
            ' unchanged.
            For i = 1 To antalet_kombinationer_utgangsram
                hjalp1 = 0

                testade_grupprader += 1
                My.Application.DoEvents()
                Label29.BackColor = Color.Red
                ' The percentage is relative to this block's own input count, so it starts again
                ' near zero and reaches 100 once every one of block 1's survivors has been tested.
                Label29.Text = "Testade  " & Int(100 * testade_grupprader / antalet_kombinationer_utgangsram) & " %"

                For ax = 1 To 30
                    ' Block 2 reads the second row of flytande_gruppfilter, so the same group can
                    ' take part in several blocks with different bounds. It is then counted
                    ' separately in each block it is flagged for.
                    If flytande_gruppfilter(2, ax) Then 'och denna flytande grupp är markerad för aktivt
                        grupp_true = 0
                        ' The per-group pass count is zeroed for every flagged group and every
                        ' row, just as in block 1, so block 1's counts for the same group do not
                        ' leak into block 2.
                        sanna_grupp(ax) = 0
                        If Hittat_antal_gruppfilter(ax) > 0 Then
                            For b = 1 To Hittat_antal_gruppfilter(ax) 'finns det filter på retativa rad?
                                ' The row is read by index i from the array that block 1 has
                                ' already packed, so slot i here is block 1's i-th survivor.
                                aktiv_enkelrad_grupp = filtreradenkelrad_usystem(i) 'lagrar vilken utgångsrad som testas
                                aktivgrupprad = Hittat_gruppfilter_utgangsrad(ax, b)
                                aktivfiltergrupptyp = Hittat_gruppfilter_filtertyp(ax, b)

                                'Kontrollerar att grupptyp 1= Tal i grupper i utgångsfiltren är uppfyllda
                                If Hittat_gruppfilter_filtertyp(ax, b) = 1 Then
                                    ' Block 2's dispatch repeats block 1's type-to-routine mapping
                                    ' branch for branch. A new type has to be added to every
                                    ' block's sequence, or the blocks will disagree about that
                                    ' type.
                                    Kontrollera_grupp_tkn()         ' Tal-i-grupper
                                    If grupp_true = 1 Then sanna_grupp(ax) += 1

                                End If
                                If avbryt Then GoTo slut

                                If Hittat_gruppfilter_filtertyp(ax, b) = 2 Then
                                    Kontrollera_grupp_tecken_i_foljd()  ' Tecken-i-följd
                                    If grupp_true = 1 Then sanna_grupp(ax) += 1
                                End If

                                If avbryt Then GoTo slut
                                If Hittat_gruppfilter_filtertyp(ax, b) = 3 Then
                                    Kontrollera_grupp_tecken_lucka()  ' Tecken-lucka
                                    If grupp_true = 1 Then sanna_grupp(ax) += 1
                                End If

                                If avbryt Then GoTo slut
                                If Hittat_gruppfilter_filtertyp(ax, b) = 82 Then
                                    Kontrollera_grupp_singlar_1x2()  ' 1x2
                                    If grupp_true = 1 Then sanna_grupp(ax) += 1
                                End If

                                If avbryt Then GoTo slut
                                If Hittat_gruppfilter_filtertyp(ax, b) = 83 Then
                                    Kontrollera_grupp_dubbletter_1x2()  ' 1x2
                                    If grupp_true = 1 Then sanna_grupp(ax) += 1
                                End If

                                If avbryt Then GoTo slut
                                If Hittat_gruppfilter_filtertyp(ax, b) = 84 Then
                                    Kontrollera_grupp_tripplar_1x2()  ' 1x2
                                    If grupp_true = 1 Then sanna_grupp(ax) += 1
                                End If

                                If avbryt Then GoTo slut
                                If Hittat_gruppfilter_filtertyp(ax, b) = 85 Then
                                    Kontrollera_grupp_fyrlingar_1x2()  ' 1x2
                                    If grupp_true = 1 Then sanna_grupp(ax) += 1
                                End If

                                If avbryt Then GoTo slut
                                If Hittat_gruppfilter_filtertyp(ax, b) = 86 Then
                                    Kontrollera_grupp_femlingar_1x2()  ' 1x2
                                    If grupp_true = 1 Then sanna_grupp(ax) += 1
                                End If

                                If avbryt Then GoTo slut
                                If Hittat_gruppfilter_filtertyp(ax, b) = 87 Then
                                    Kontrollera_grupp_sexlingar_1x2()  ' 1x2
                                    If grupp_true = 1 Then sanna_grupp(ax) += 1
                                End If

                                If avbryt Then GoTo slut
                                If Hittat_gruppfilter_filtertyp(ax, b) = 88 Then
                                    Kontrollera_grupp_sjulingar_1x2()  ' 1x2
                                    If grupp_true = 1 Then sanna_grupp(ax) += 1
                                End If

                                If avbryt Then GoTo slut
                                If Hittat_gruppfilter_filtertyp(ax, b) = 89 Then
                                    Kontrollera_grupp_attlingar_1x2()  ' 1x2
                                    If grupp_true = 1 Then sanna_grupp(ax) += 1
                                End If

                                If avbryt Then GoTo slut
                                If Hittat_gruppfilter_filtertyp(ax, b) = 90 Then
                                    Kontrollera_grupp_niolingar_1x2()  ' 1x2
                                    If grupp_true = 1 Then sanna_grupp(ax) += 1
                                End If

                                If avbryt Then GoTo slut
                                If Hittat_gruppfilter_filtertyp(ax, b) = 91 Then
                                    Kontrollera_grupp_tiolingar_1x2()  ' 1x2
                                    If grupp_true = 1 Then sanna_grupp(ax) += 1
                                End If

                                If avbryt Then GoTo slut
                                If Hittat_gruppfilter_filtertyp(ax, b) = 92 Then
                                    Kontrollera_grupp_elvingar_1x2()  ' 1x2
                                    If grupp_true = 1 Then sanna_grupp(ax) += 1
                                End If

                                If avbryt Then GoTo slut
                                If Hittat_gruppfilter_filtertyp(ax, b) = 93 Then
                                    Kontrollera_grupp_tolvingar_1x2()  ' 1x2
                                    If grupp_true = 1 Then sanna_grupp(ax) += 1
                                End If

                                If avbryt Then GoTo slut
                                If Hittat_gruppfilter_filtertyp(ax, b) = 94 Then
                                    Kontrollera_grupp_trettlingar_1x2()  ' 1x2
                                    If grupp_true = 1 Then sanna_grupp(ax) += 1
                                End If


                                If avbryt Then GoTo slut
                                ' Types 95 to 107 again map to the _urad routines, in the same
                                ' order as types 82 to 94.
                                If Hittat_gruppfilter_filtertyp(ax, b) = 95 Then
                                    Kontrollera_grupp_singlar_1x2_urad()  ' 1x2 urad
                                    If grupp_true = 1 Then sanna_grupp(ax) += 1
                                End If

                                If avbryt Then GoTo slut
                                If Hittat_gruppfilter_filtertyp(ax, b) = 96 Then
                                    Kontrollera_grupp_dubbletter_1x2_urad()  ' 1x2 urad
                                    If grupp_true = 1 Then sanna_grupp(ax) += 1
                                End If

                                If avbryt Then GoTo slut
                                If Hittat_gruppfilter_filtertyp(ax, b) = 97 Then
                                    Kontrollera_grupp_tripplar_1x2_urad()  ' 1x2 urad
                                    If grupp_true = 1 Then sanna_grupp(ax) += 1
                                End If

                                If avbryt Then GoTo slut
                                If Hittat_gruppfilter_filtertyp(ax, b) = 98 Then
                                    Kontrollera_grupp_fyrlingar_1x2_urad()  ' 1x2
                                    If grupp_true = 1 Then sanna_grupp(ax) += 1
                                End If

                                If avbryt Then GoTo slut
                                If Hittat_gruppfilter_filtertyp(ax, b) = 99 Then
                                    Kontrollera_grupp_femlingar_1x2_urad()  ' 1x2
                                    If grupp_true = 1 Then sanna_grupp(ax) += 1
                                End If

                                If avbryt Then GoTo slut
                                If Hittat_gruppfilter_filtertyp(ax, b) = 100 Then
                                    Kontrollera_grupp_sexlingar_1x2_urad()  ' 1x2 urad
                                    If grupp_true = 1 Then sanna_grupp(ax) += 1
                                End If

                                If avbryt Then GoTo slut
                                If Hittat_gruppfilter_filtertyp(ax, b) = 101 Then
                                    Kontrollera_grupp_sjulingar_1x2_urad()  ' 1x2 urad
                                    If grupp_true = 1 Then sanna_grupp(ax) += 1
                                End If

                                If avbryt Then GoTo slut
                                If Hittat_gruppfilter_filtertyp(ax, b) = 102 Then
                                    Kontrollera_grupp_attlingar_1x2_urad()  ' 1x2 urad
                                    If grupp_true = 1 Then sanna_grupp(ax) += 1
                                End If

                                If avbryt Then GoTo slut
                                If Hittat_gruppfilter_filtertyp(ax, b) = 103 Then
                                    Kontrollera_grupp_niolingar_1x2_urad()  ' 1x2 urad
                                    If grupp_true = 1 Then sanna_grupp(ax) += 1
                                End If

                                If avbryt Then GoTo slut
                                If Hittat_gruppfilter_filtertyp(ax, b) = 104 Then
                                    Kontrollera_grupp_tiolingar_1x2_urad()  ' 1x2 urad
                                    If grupp_true = 1 Then sanna_grupp(ax) += 1
                                End If

                                If avbryt Then GoTo slut
                                If Hittat_gruppfilter_filtertyp(ax, b) = 105 Then
                                    Kontrollera_grupp_elvingar_1x2_urad()  ' 1x2 urad
                                    If grupp_true = 1 Then sanna_grupp(ax) += 1
                                End If

                                If avbryt Then GoTo slut
                                If Hittat_gruppfilter_filtertyp(ax, b) = 106 Then
                                    Kontrollera_grupp_tolvingar_1x2_urad()  ' 1x2 urad
                                    If grupp_true = 1 Then sanna_grupp(ax) += 1
                                End If

                                If avbryt Then GoTo slut
                                If Hittat_gruppfilter_filtertyp(ax, b) = 107 Then
                                    Kontrollera_grupp_trettlingar_1x2_urad()  ' 1x2 urad
                                    If grupp_true = 1 Then sanna_grupp(ax) += 1
                                End If

                                If avbryt Then GoTo slut
                                ' Type 108 has no branch here either, which keeps the mapping
                                ' identical to block 1's. The stigande run 109 to 120 follows.
                                If Hittat_gruppfilter_filtertyp(ax, b) = 109 Then
                                    Kontrollera_grupp_stigande_singlar()
                                    If grupp_true = 1 Then sanna_grupp(ax) += 1
                                End If

                                If avbryt Then GoTo slut
                                If Hittat_gruppfilter_filtertyp(ax, b) = 110 Then
                                    Kontrollera_grupp_stigande_dubletter()
                                    If grupp_true = 1 Then sanna_grupp(ax) += 1
                                End If

                                If avbryt Then GoTo slut
                                If Hittat_gruppfilter_filtertyp(ax, b) = 111 Then
                                    Kontrollera_grupp_stigande_tripplar()
                                    If grupp_true = 1 Then sanna_grupp(ax) += 1
                                End If

                                If avbryt Then GoTo slut
                                If Hittat_gruppfilter_filtertyp(ax, b) = 112 Then
                                    Kontrollera_grupp_stigande_fyrlingar()
                                    If grupp_true = 1 Then sanna_grupp(ax) += 1
                                End If

                                If avbryt Then GoTo slut
                                If Hittat_gruppfilter_filtertyp(ax, b) = 113 Then
                                    Kontrollera_grupp_stigande_femlingar()
                                    If grupp_true = 1 Then sanna_grupp(ax) += 1
                                End If

                                If avbryt Then GoTo slut
                                If Hittat_gruppfilter_filtertyp(ax, b) = 114 Then
                                    Kontrollera_grupp_stigande_sexlingar()
                                    If grupp_true = 1 Then sanna_grupp(ax) += 1
                                End If

                                If avbryt Then GoTo slut
                                If Hittat_gruppfilter_filtertyp(ax, b) = 115 Then
                                    Kontrollera_grupp_stigande_sjulingar()
                                    If grupp_true = 1 Then sanna_grupp(ax) += 1
                                End If

                                If avbryt Then GoTo slut
                                If Hittat_gruppfilter_filtertyp(ax, b) = 116 Then
                                    Kontrollera_grupp_stigande_attlingar()
                                    If grupp_true = 1 Then sanna_grupp(ax) += 1
                                End If

                                If avbryt Then GoTo slut
                                If Hittat_gruppfilter_filtertyp(ax, b) = 117 Then
                                    Kontrollera_grupp_stigande_niolingar()
                                    If grupp_true = 1 Then sanna_grupp(ax) += 1
                                End If

                                If avbryt Then GoTo slut
                                If Hittat_gruppfilter_filtertyp(ax, b) = 118 Then
                                    Kontrollera_grupp_stigande_tiolingar()
                                    If grupp_true = 1 Then sanna_grupp(ax) += 1
                                End If

                                If avbryt Then GoTo slut
                                If Hittat_gruppfilter_filtertyp(ax, b) = 119 Then
                                    Kontrollera_grupp_stigande_elvingar()
                                    If grupp_true = 1 Then sanna_grupp(ax) += 1
                                End If

                                If avbryt Then GoTo slut
                                If Hittat_gruppfilter_filtertyp(ax, b) = 120 Then
                                    Kontrollera_grupp_stigande_tolvingar()
                                    If grupp_true = 1 Then sanna_grupp(ax) += 1
                                End If

                                If avbryt Then GoTo slut
                                If Hittat_gruppfilter_filtertyp(ax, b) = 122 Then
                                    Kontrollera_gruppantal_e_sekvenstyper()
                                    If grupp_true = 1 Then sanna_grupp(ax) += 1
                                End If

                                If avbryt Then GoTo slut
                                ' As in block 1, type 123 is the last serie_tabell branch with an
                                ' abort test before it.
                                If Hittat_gruppfilter_filtertyp(ax, b) = 123 Then
                                    Kontrollera_grupp_singlar_serie_tabell()
                                    If grupp_true = 1 Then sanna_grupp(ax) += 1
                                End If

                                ' The serie_tabell and _fat types 124 to 148 run without abort
                                ' tests between them, as in block 1.
                                If Hittat_gruppfilter_filtertyp(ax, b) = 124 Then
                                    Kontrollera_grupp_dubbletter_serie_tabell()
                                    If grupp_true = 1 Then sanna_grupp(ax) += 1
                                End If

                                If Hittat_gruppfilter_filtertyp(ax, b) = 125 Then
                                    Kontrollera_grupp_tripplar_serie_tabell()
                                    If grupp_true = 1 Then sanna_grupp(ax) += 1
                                End If

                                If Hittat_gruppfilter_filtertyp(ax, b) = 126 Then
                                    Kontrollera_grupp_fyrlingar_serie_tabell()
                                    If grupp_true = 1 Then sanna_grupp(ax) += 1
                                End If

                                If Hittat_gruppfilter_filtertyp(ax, b) = 127 Then
                                    Kontrollera_grupp_femlingar_serie_tabell()
                                    If grupp_true = 1 Then sanna_grupp(ax) += 1
                                End If

                                If Hittat_gruppfilter_filtertyp(ax, b) = 128 Then
                                    Kontrollera_grupp_sexlingar_serie_tabell()
                                    If grupp_true = 1 Then sanna_grupp(ax) += 1
                                End If

                                If Hittat_gruppfilter_filtertyp(ax, b) = 129 Then
                                    Kontrollera_grupp_sjulingar_serie_tabell()
                                    If grupp_true = 1 Then sanna_grupp(ax) += 1
                                End If

                                If Hittat_gruppfilter_filtertyp(ax, b) = 130 Then
                                    Kontrollera_grupp_attlingar_serie_tabell()
                                    If grupp_true = 1 Then sanna_grupp(ax) += 1
                                End If

                                If Hittat_gruppfilter_filtertyp(ax, b) = 131 Then
                                    Kontrollera_grupp_niolingar_serie_tabell()
                                    If grupp_true = 1 Then sanna_grupp(ax) += 1
                                End If

                                If Hittat_gruppfilter_filtertyp(ax, b) = 132 Then
                                    Kontrollera_grupp_tiolingar_serie_tabell()
                                    If grupp_true = 1 Then sanna_grupp(ax) += 1
                                End If

                                If Hittat_gruppfilter_filtertyp(ax, b) = 133 Then
                                    Kontrollera_grupp_elvingar_serie_tabell()
                                    If grupp_true = 1 Then sanna_grupp(ax) += 1
                                End If

                                If Hittat_gruppfilter_filtertyp(ax, b) = 134 Then
                                    Kontrollera_grupp_tolvingar_serie_tabell()
                                    If grupp_true = 1 Then sanna_grupp(ax) += 1
                                End If

                                If Hittat_gruppfilter_filtertyp(ax, b) = 135 Then
                                    Kontrollera_grupp_trettlingar_serie_tabell()
                                    If grupp_true = 1 Then sanna_grupp(ax) += 1
                                End If

                                If Hittat_gruppfilter_filtertyp(ax, b) = 136 Then
                                    Kontrollera_grupp_singlar_serie_tabell_fat()
                                    If grupp_true = 1 Then sanna_grupp(ax) += 1
                                End If

                                If Hittat_gruppfilter_filtertyp(ax, b) = 137 Then
                                    Kontrollera_grupp_dubbletter_serie_tabell_fat()
                                    If grupp_true = 1 Then sanna_grupp(ax) += 1
                                End If

                                If Hittat_gruppfilter_filtertyp(ax, b) = 138 Then
                                    Kontrollera_grupp_tripplar_serie_tabell_fat()
                                    If grupp_true = 1 Then sanna_grupp(ax) += 1
                                End If

                                If Hittat_gruppfilter_filtertyp(ax, b) = 139 Then
                                    Kontrollera_grupp_fyrlingar_serie_tabell_fat()
                                    If grupp_true = 1 Then sanna_grupp(ax) += 1
                                End If

                                If Hittat_gruppfilter_filtertyp(ax, b) = 140 Then
                                    Kontrollera_grupp_femlingar_serie_tabell_fat()
                                    If grupp_true = 1 Then sanna_grupp(ax) += 1
                                End If

                                If Hittat_gruppfilter_filtertyp(ax, b) = 141 Then
                                    Kontrollera_grupp_sexlingar_serie_tabell_fat()
                                    If grupp_true = 1 Then sanna_grupp(ax) += 1
                                End If

                                If Hittat_gruppfilter_filtertyp(ax, b) = 142 Then
                                    Kontrollera_grupp_sjulingar_serie_tabell_fat()
                                    If grupp_true = 1 Then sanna_grupp(ax) += 1
                                End If

                                If Hittat_gruppfilter_filtertyp(ax, b) = 143 Then
                                    Kontrollera_grupp_attlingar_serie_tabell_fat()
                                    If grupp_true = 1 Then sanna_grupp(ax) += 1
                                End If

                                If Hittat_gruppfilter_filtertyp(ax, b) = 144 Then
                                    Kontrollera_grupp_niolingar_serie_tabell_fat()
                                    If grupp_true = 1 Then sanna_grupp(ax) += 1
                                End If

                                If Hittat_gruppfilter_filtertyp(ax, b) = 145 Then
                                    Kontrollera_grupp_tiolingar_serie_tabell_fat()
                                    If grupp_true = 1 Then sanna_grupp(ax) += 1
                                End If

                                If Hittat_gruppfilter_filtertyp(ax, b) = 146 Then
                                    Kontrollera_grupp_elvingar_serie_tabell_fat()
                                    If grupp_true = 1 Then sanna_grupp(ax) += 1
                                End If

                                If Hittat_gruppfilter_filtertyp(ax, b) = 147 Then
                                    Kontrollera_grupp_tolvingar_serie_tabell_fat()
                                    If grupp_true = 1 Then sanna_grupp(ax) += 1
                                End If

                                If Hittat_gruppfilter_filtertyp(ax, b) = 148 Then
                                    Kontrollera_grupp_trettlingar_serie_tabell_fat()
                                    If grupp_true = 1 Then sanna_grupp(ax) += 1
                                End If

                                'Kontrollerar att grupptyp 7= tecken i följd i grupper i utgångsfiltren är uppfyllda
                                If avbryt Then GoTo slut
                                ' Types 7, 8 and 9 each have an abort test before their branch.
                                ' The type 10 branch after them has none.
                                If Hittat_gruppfilter_filtertyp(ax, b) = 7 Then
                                    Kontrollera_grupp_tecken_2tkn()
                                    If grupp_true = 1 Then sanna_grupp(ax) += 1
                                End If

                                'Kontrollerar att grupptyp 8= tecken i följd i grupper i utgångsfiltren är uppfyllda
                                If avbryt Then GoTo slut
                                If Hittat_gruppfilter_filtertyp(ax, b) = 8 Then
                                    Kontrollera_grupp_tecken_3tkn()
                                    If grupp_true = 1 Then sanna_grupp(ax) += 1
                                End If

                                'Kontrollerar att grupptyp 9= tecken i följd i grupper i utgångsfiltren är uppfyllda
                                If avbryt Then GoTo slut
                                If Hittat_gruppfilter_filtertyp(ax, b) = 9 Then
                                    Kontrollera_grupp_tecken_4tkn()
                                    If grupp_true = 1 Then sanna_grupp(ax) += 1
                                End If


                                'Kontrollerar att grupptyp 10= Tecken-uppkomster i följd i utgångsfiltren är uppfyllda
                                If Hittat_gruppfilter_filtertyp(ax, b) = 10 Then
                                    ' Type 10 runs Kontrollera_grupp_tecken_uppkomster. Its pass
                                    ' is counted like every other type's, and the abort test
                                    ' before type 11 follows it.
                                    Kontrollera_grupp_tecken_uppkomster()
                                    If grupp_true = 1 Then sanna_grupp(ax) += 1
                                End If

                                'Kontrollerar att grupptyp 11= Tecken-kombinationer i utgångsfiltren är uppfyllda
                                If avbryt Then GoTo slut
                                If Hittat_gruppfilter_filtertyp(ax, b) = 11 Then
                                    Kontrollera_grupp_tecken_kombinationer()
                                    If grupp_true = 1 Then sanna_grupp(ax) += 1
                                End If

                                'Kontrollerar att grupptyp 12= Tecken-sekvenstyper i utgångsfiltren är uppfyllda
                                If avbryt Then GoTo slut
                                If Hittat_gruppfilter_filtertyp(ax, b) = 12 Then
                                    Kontrollera_grupp_tecken_sekvenstyper()
                                    If grupp_true = 1 Then sanna_grupp(ax) += 1
                                End If

                                'Kontrollerar att grupptyp 13= Tecken-sekvenser i utgångsfiltren är uppfyllda
                                If avbryt Then GoTo slut
                                If Hittat_gruppfilter_filtertyp(ax, b) = 13 Then
                                    Kontrollera_grupp_tecken_sekvenser()
                                    If grupp_true = 1 Then sanna_grupp(ax) += 1
                                End If

                                'Kontrollerar att grupptyp 14= Tecken-inversa-sekvenstyper i utgångsfiltren är uppfyllda
                                If avbryt Then GoTo slut
                                If Hittat_gruppfilter_filtertyp(ax, b) = 14 Then
                                    Kontrollera_grupp_tecken_inverstyper()
                                    If grupp_true = 1 Then sanna_grupp(ax) += 1
                                End If

                                'Kontrollerar att grupptyp 15= Tecken-inverser i utgångsfiltren är uppfyllda
                                If avbryt Then GoTo slut
                                If Hittat_gruppfilter_filtertyp(ax, b) = 15 Then
                                    Kontrollera_grupp_tecken_inverser()
                                    If grupp_true = 1 Then sanna_grupp(ax) += 1
                                End If

                                'Kontrollerar att grupptyp 16= Tecken-diffar i utgångsfiltren är uppfyllda
                                If avbryt Then GoTo slut
                                If Hittat_gruppfilter_filtertyp(ax, b) = 16 Then
                                    Kontrollera_grupp_tecken_diffar()
                                    If grupp_true = 1 Then sanna_grupp(ax) += 1
                                End If

                                'Kontrollerar att grupptyp 17= Tecken-poängsumma i utgångsfiltren är uppfyllda
                                If avbryt Then GoTo slut
                                If Hittat_gruppfilter_filtertyp(ax, b) = 17 Then
                                    Kontrollera_grupp_tecken_poangsuma()
                                    If grupp_true = 1 Then sanna_grupp(ax) += 1
                                End If

                                'Kontrollerar att grupptyp 18= Tecken-diffsumma i utgångsfiltren är uppfyllda
                                If avbryt Then GoTo slut
                                If Hittat_gruppfilter_filtertyp(ax, b) = 18 Then
                                    Kontrollera_grupp_tecken_ediff()
                                    If grupp_true = 1 Then sanna_grupp(ax) += 1
                                End If

                                If avbryt Then GoTo slut
                                'Kontrollerar att grupptyp 19= E-tecken i utgångsfiltren är uppfyllda
                                If Hittat_gruppfilter_filtertyp(ax, b) = 19 Then
                                    Kontrollera_grupp_etecken()
                                    If grupp_true = 1 Then sanna_grupp(ax) += 1
                                End If

                                'Kontrollerar att grupptyp 20=e-tecken följd på varandra*************
                                If avbryt Then GoTo slut
                                If Hittat_gruppfilter_filtertyp(ax, b) = 20 Then
                                    Kontrollera_grupp_etecken_foljd()
                                    If grupp_true = 1 Then sanna_grupp(ax) += 1
                                End If


                                If Hittat_gruppfilter_filtertyp(ax, b) = 22 Then
                                    grupp_true = 0
                                End If

                                'Kontrollerar att grupptyp 23= tecken ettor i utgångsfiltren är uppfyllda
                                If Hittat_gruppfilter_filtertyp(ax, b) = 23 Then
                                    Kontrollera_grupp_teckenettor()
                                    If grupp_true = 1 Then sanna_grupp(ax) += 1
                                End If

                                'Kontrollerar att grupptyp 24= tecken kryss i utgångsfiltren är uppfyllda
                                If Hittat_gruppfilter_filtertyp(ax, b) = 24 Then
                                    Kontrollera_grupp_teckenkryss()
                                    If grupp_true = 1 Then sanna_grupp(ax) += 1
                                End If

                                'Kontrollerar att grupptyp 25= tecken tvaor i utgångsfiltren är uppfyllda
                                If Hittat_gruppfilter_filtertyp(ax, b) = 25 Then
                                    Kontrollera_grupp_teckentvaor()
                                    If grupp_true = 1 Then sanna_grupp(ax) += 1
                                End If

                                'Kontrollerar att grupptyp 26= tecken ekt i utgångsfiltren är uppfyllda
                                If Hittat_gruppfilter_filtertyp(ax, b) = 26 Then
                                    Kontrollera_grupp_teckenekt()
                                    If grupp_true = 1 Then sanna_grupp(ax) += 1
                                End If

                                'Kontrollerar att grupptyp 27= tecken följd ettor i utgångsfiltren är uppfyllda
                                If Hittat_gruppfilter_filtertyp(ax, b) = 27 Then
                                    Kontrollera_grupp_tecken_följdettor()
                                    If grupp_true = 1 Then sanna_grupp(ax) += 1
                                End If

                                'Kontrollerar att grupptyp 28= tecken följd kryss i utgångsfiltren är uppfyllda
                                If Hittat_gruppfilter_filtertyp(ax, b) = 28 Then
                                    Kontrollera_grupp_teckenföljdkryss()
                                    If grupp_true = 1 Then sanna_grupp(ax) += 1
                                End If

                                'Kontrollerar att grupptyp 29= tecken följd tvaor i utgångsfiltren är uppfyllda
                                If Hittat_gruppfilter_filtertyp(ax, b) = 29 Then
                                    Kontrollera_grupp_tecken_följdtvaor()
                                    If grupp_true = 1 Then sanna_grupp(ax) += 1
                                End If


                                'Kontrollerar att grupptyp 30= tecken följd ekt i utgångsfiltren är uppfyllda
                                If Hittat_gruppfilter_filtertyp(ax, b) = 30 Then
                                    Kontrollera_grupp_tecken_följdekt()
                                    If grupp_true = 1 Then sanna_grupp(ax) += 1
                                End If

                                'Kontrollerar att grupptyp 31= tecken lucka ettor i utgångsfiltren är uppfyllda
                                If Hittat_gruppfilter_filtertyp(ax, b) = 31 Then
                                    Kontrollera_grupp_tecken_luckaettor()
                                    If grupp_true = 1 Then sanna_grupp(ax) += 1
                                End If

                                'Kontrollerar att grupptyp 32= tecken lucka kryss i utgångsfiltren är uppfyllda
                                If Hittat_gruppfilter_filtertyp(ax, b) = 32 Then
                                    Kontrollera_grupp_tecken_luckakryss()
                                    If grupp_true = 1 Then sanna_grupp(ax) += 1
                                End If

                                'Kontrollerar att grupptyp 33= tecken lucka tvaor i utgångsfiltren är uppfyllda
                                If Hittat_gruppfilter_filtertyp(ax, b) = 33 Then
                                    Kontrollera_grupp_tecken_luckatvaor()
                                    If grupp_true = 1 Then sanna_grupp(ax) += 1
                                End If

                                'Kontrollerar att grupptyp 34= tecken lucka ekt i utgångsfiltren är uppfyllda
                                If Hittat_gruppfilter_filtertyp(ax, b) = 34 Then
                                    Kontrollera_grupp_tecken_luckaekt()
                                    If grupp_true = 1 Then sanna_grupp(ax) += 1
                                End If

                                'Kontrollerar att grupptyp 149= Produkt i utgångsfiltren är uppfyllda
                                If Hittat_gruppfilter_filtertyp(ax, b) = 149 Then
                                    ' Types 149, 150, 151 and 165 complete the mapping. Any other
                                    ' stored type, such as 4 or 35, leaves its slot uncounted.
                                    Kontrollera_grupp_produkt()
                                    If grupp_true = 1 Then sanna_grupp(ax) += 1
                                End If

                                If Hittat_gruppfilter_filtertyp(ax, b) = 150 Then
                                    Kontrollera_grupp_u_sekvenser()
                                    If grupp_true = 1 Then sanna_grupp(ax) += 1
                                End If

                                If Hittat_gruppfilter_filtertyp(ax, b) = 151 Then
                                    Kontrollera_grupp_produkt_odds()
                                    If grupp_true = 1 Then sanna_grupp(ax) += 1
                                End If

                                ' The last branch of the block 2 sequence. The group total
                                ' sanna_grupp(ax) is final once the slot loop ends after this.
                                If Hittat_gruppfilter_filtertyp(ax, b) = 165 Then
                                    Kontrollera_grupp_odds_antal()
                                    If grupp_true = 1 Then sanna_grupp(ax) += 1
                                End If

                                ' End-of-slot abort test. An abort here leaves block 1's packed
                                ' rows and its reduced count in place, because block 1 had already
                                ' committed them.
                                If avbryt Then GoTo slut
                            Next
                            If avbryt Then GoTo slut
                            ' Adds group ax's passes to the row total. Example: if group 3 has
                            ' four slots and the row passes slots 1 and 4, sanna_grupp(3) = 2 and
                            ' hjalp1 grows by 2.
                            hjalp1 += sanna_grupp(ax)
                        End If
                    End If

                Next

                'LÄGGER TILLS FLYTANDE GRUPPSPÄRR 2
                If hjalp1 >= grupper_flytande_min(2) And hjalp1 <= grupper_flytande_max(2) Then
                    ' Counts the survivor using the inclusive bounds at index 2 of the min and max
                    ' arrays. Example: min 0 and max 0 keep only rows that pass none of the
                    ' flagged groups' filters.
                    antal_summarader_hittade += 1
                    ' Same in-place packing as block 1. The write slot never passes i, so every
                    ' source slot is read before anything can overwrite it.
                    filtreradenkelrad_usystem(antal_summarader_hittade) = filtreradenkelrad_usystem(i)

                End If


            Next


            '*******************************************************************
            'REDOVISNING FLYTANDE GRUPP SPÄRR 2
            '*******************************************************************
            Me.DataGridView7.Rows.Add()
            ' Block 2's figures go to grid row 1, with the same cell layout as block 1's row.
            Me.DataGridView7.Rows(1).Cells(0).Value = "Flytande grupper nr:2"
            Me.DataGridView7.Rows(1).Cells(1).Value = antal_summarader_hittade
            ' The kept share is relative to block 2's input, which is block 1's kept count when
            ' block 1 ran, so shares across chained blocks multiply. Example: 50 % kept in each of
            ' two blocks leaves 25 % of the first block's input.
            Me.DataGridView7.Rows(1).Cells(2).Value = Int(10000 * antal_summarader_hittade / antalet_kombinationer_utgangsram) / 100
            Me.DataGridView7.Rows(1).Cells(3).Value = antalet_kombinationer_utgangsram - antal_summarader_hittade
            Me.DataGridView7.Rows(1).Cells(4).Value = Int(10000 * (antalet_kombinationer_utgangsram - antal_summarader_hittade) / antalet_kombinationer_utgangsram) / 100
            ' Cell 5 still divides by the fixed total, so across grid rows 0 to 3 it shows the
            ' cumulative shrinkage rather than each block's own.
            Me.DataGridView7.Rows(1).Cells(5).Value = Int(10000 * antal_summarader_hittade / antalet_kombinationer_grundram_fast) / 100

            ' Block 3's loop will run over this reduced count, and block 4's loop over whatever
            ' count block 3 then leaves.
            antalet_kombinationer_utgangsram = antal_summarader_hittade 'lagrar hittade grupperade utgångsrader i antalet_kombinationer_utgangsram

        End If
        ' Completion is shown for block 2 even if the block was disabled, since this line sits
        ' outside the gate.
        Label29.Text = "100%"
        Label29.BackColor = Color.LightGreen

        Me.PictureBox1.Visible = True
        ' Moves the marker down to the third block's position.
        Me.PictureBox1.Top = 548
        '-----------------------------------------------------------------------------------
        '******************SLUT PÅ RAD 2 ********************************
        '-----------------------------------------------------------------------------------


        '-----------------------------------------------------------------------------------
        '******************START PÅ RAD 3*********************************
        '-----------------------------------------------------------------------------------


        '*******************************************************************
        'TESTAR GRUPPSPÄRR 3
        '*******************************************************************
        hittatflytande = False
        'KONTROLL OM FILTER PÅ DENNA GUPPSPÄRR FINNS
        For b = 1 To 30 'testar flytande gruppsparrar på rad 3
            ' Block 3 only checks its gate. Unlike blocks 1 and 2, it neither clears nor rebuilds
            ' the Hittat index, so it tests against the tables built before block 2.
            If flytande_gruppfilter(3, b) And flytande_grupper_summa_aktiv(3) = 1 Then hittatflytande = True
        Next

        ' The kept count is reset outside the gate here, so if block 3 is disabled it stays at 0
        ' until block 4 resets it inside its own gate.
        antal_summarader_hittade = 0
        testade_grupprader = 0
        If hittatflytande Then
            '*************************************************************
            antal_grupper(3) = 0
            ' Block 3 uses j as its row index. It runs over the count block 2 left, or over block
            ' 1's count or the original count if those blocks were disabled.
            For j = 1 To antalet_kombinationer_utgangsram
                hjalp1 = 0

                testade_grupprader += 1
                ' Label33 is block 3's progress label. It is set to red again on every row, not
                ' only once before the loop.
                My.Application.DoEvents()
                Label33.BackColor = Color.Red
                ' Example: after 5 of 8 rows, 100 * 5 / 8 = 62.5, so the label reads Testade 62 %.
                Label33.Text = "Testade  " & Int(100 * testade_grupprader / antalet_kombinationer_utgangsram) & " %"

                For ax = 1 To 30
                    ' The third row of flytande_gruppfilter selects block 3's groups.
                    If flytande_gruppfilter(3, ax) Then 'och denna flytande grupp är markerad för aktivt
                        grupp_true = 0
                        sanna_grupp(ax) = 0
                        If Hittat_antal_gruppfilter(ax) > 0 Then
                            For b = 1 To Hittat_antal_gruppfilter(ax) 'finns det filter på retativa rad?
                                ' In this block and in block 4, the row is chosen by j rather than
                                ' i. The array is the same one, already packed by any earlier
                                ' block that ran.
                                aktiv_enkelrad_grupp = filtreradenkelrad_usystem(j) 'lagrar vilken utgångsrad som testas
                                aktivgrupprad = Hittat_gruppfilter_utgangsrad(ax, b)
                                aktivfiltergrupptyp = Hittat_gruppfilter_filtertyp(ax, b)

                                'Kontrollerar att grupptyp 1= Tal i grupper i utgångsfiltren är uppfyllda
                                If Hittat_gruppfilter_filtertyp(ax, b) = 1 Then
                                    ' The check routines run once per slot, so the number of check
                                    ' calls per row is the total number of slots in the flagged
                                    ' groups. Example: groups with 4, 2 and 1 slots cost 7 calls
                                    ' per row, or 70000 over 10000 rows.
                                    Kontrollera_grupp_tkn()         ' Tal-i-grupper
                                    If grupp_true = 1 Then sanna_grupp(ax) += 1

                                End If
                                If avbryt Then GoTo slut

                                If Hittat_gruppfilter_filtertyp(ax, b) = 2 Then
                                    Kontrollera_grupp_tecken_i_foljd()  ' Tecken-i-följd
                                    If grupp_true = 1 Then sanna_grupp(ax) += 1
                                End If

                                If avbryt Then GoTo slut
                                If Hittat_gruppfilter_filtertyp(ax, b) = 3 Then
                                    Kontrollera_grupp_tecken_lucka()  ' Tecken-lucka
                                    If grupp_true = 1 Then sanna_grupp(ax) += 1
                                End If

                                If avbryt Then GoTo slut
                                ' The 1x2 run 82 to 94 follows, unchanged from the earlier blocks.
                                If Hittat_gruppfilter_filtertyp(ax, b) = 82 Then
                                    Kontrollera_grupp_singlar_1x2()  ' 1x2
                                    If grupp_true = 1 Then sanna_grupp(ax) += 1
                                End If

                                If avbryt Then GoTo slut
                                If Hittat_gruppfilter_filtertyp(ax, b) = 83 Then
                                    Kontrollera_grupp_dubbletter_1x2()  ' 1x2
                                    If grupp_true = 1 Then sanna_grupp(ax) += 1
                                End If

                                If avbryt Then GoTo slut
                                If Hittat_gruppfilter_filtertyp(ax, b) = 84 Then
                                    Kontrollera_grupp_tripplar_1x2()  ' 1x2
                                    If grupp_true = 1 Then sanna_grupp(ax) += 1
                                End If

                                If avbryt Then GoTo slut
                                If Hittat_gruppfilter_filtertyp(ax, b) = 85 Then
                                    Kontrollera_grupp_fyrlingar_1x2()  ' 1x2
                                    If grupp_true = 1 Then sanna_grupp(ax) += 1
                                End If

                                If avbryt Then GoTo slut
                                If Hittat_gruppfilter_filtertyp(ax, b) = 86 Then
                                    Kontrollera_grupp_femlingar_1x2()  ' 1x2
                                    If grupp_true = 1 Then sanna_grupp(ax) += 1
                                End If

                                If avbryt Then GoTo slut
                                If Hittat_gruppfilter_filtertyp(ax, b) = 87 Then
                                    Kontrollera_grupp_sexlingar_1x2()  ' 1x2
                                    If grupp_true = 1 Then sanna_grupp(ax) += 1
                                End If

                                If avbryt Then GoTo slut
                                If Hittat_gruppfilter_filtertyp(ax, b) = 88 Then
                                    Kontrollera_grupp_sjulingar_1x2()  ' 1x2
                                    If grupp_true = 1 Then sanna_grupp(ax) += 1
                                End If

                                If avbryt Then GoTo slut
                                If Hittat_gruppfilter_filtertyp(ax, b) = 89 Then
                                    Kontrollera_grupp_attlingar_1x2()  ' 1x2
                                    If grupp_true = 1 Then sanna_grupp(ax) += 1
                                End If

                                If avbryt Then GoTo slut
                                If Hittat_gruppfilter_filtertyp(ax, b) = 90 Then
                                    Kontrollera_grupp_niolingar_1x2()  ' 1x2
                                    If grupp_true = 1 Then sanna_grupp(ax) += 1
                                End If

                                If avbryt Then GoTo slut
                                If Hittat_gruppfilter_filtertyp(ax, b) = 91 Then
                                    Kontrollera_grupp_tiolingar_1x2()  ' 1x2
                                    If grupp_true = 1 Then sanna_grupp(ax) += 1
                                End If

                                If avbryt Then GoTo slut
                                If Hittat_gruppfilter_filtertyp(ax, b) = 92 Then
                                    Kontrollera_grupp_elvingar_1x2()  ' 1x2
                                    If grupp_true = 1 Then sanna_grupp(ax) += 1
                                End If

                                If avbryt Then GoTo slut
                                If Hittat_gruppfilter_filtertyp(ax, b) = 93 Then
                                    Kontrollera_grupp_tolvingar_1x2()  ' 1x2
                                    If grupp_true = 1 Then sanna_grupp(ax) += 1
                                End If

                                If avbryt Then GoTo slut
                                If Hittat_gruppfilter_filtertyp(ax, b) = 94 Then
                                    Kontrollera_grupp_trettlingar_1x2()  ' 1x2
                                    If grupp_true = 1 Then sanna_grupp(ax) += 1
                                End If

                                If avbryt Then GoTo slut
                                If Hittat_gruppfilter_filtertyp(ax, b) = 95 Then
                                    Kontrollera_grupp_singlar_1x2_urad()  ' 1x2 urad
                                    If grupp_true = 1 Then sanna_grupp(ax) += 1
                                End If

                                If avbryt Then GoTo slut
                                If Hittat_gruppfilter_filtertyp(ax, b) = 96 Then
                                    Kontrollera_grupp_dubbletter_1x2_urad()  ' 1x2 urad
                                    If grupp_true = 1 Then sanna_grupp(ax) += 1
                                End If

                                If avbryt Then GoTo slut
                                If Hittat_gruppfilter_filtertyp(ax, b) = 97 Then
                                    Kontrollera_grupp_tripplar_1x2_urad()  ' 1x2 urad
                                    If grupp_true = 1 Then sanna_grupp(ax) += 1
                                End If

                                If avbryt Then GoTo slut
                                If Hittat_gruppfilter_filtertyp(ax, b) = 98 Then
                                    Kontrollera_grupp_fyrlingar_1x2_urad()  ' 1x2
                                    If grupp_true = 1 Then sanna_grupp(ax) += 1
                                End If

                                If avbryt Then GoTo slut
                                If Hittat_gruppfilter_filtertyp(ax, b) = 99 Then
                                    Kontrollera_grupp_femlingar_1x2_urad()  ' 1x2
                                    If grupp_true = 1 Then sanna_grupp(ax) += 1
                                End If

                                If avbryt Then GoTo slut
                                If Hittat_gruppfilter_filtertyp(ax, b) = 100 Then
                                    Kontrollera_grupp_sexlingar_1x2_urad()  ' 1x2 urad
                                    If grupp_true = 1 Then sanna_grupp(ax) += 1
                                End If

                                If avbryt Then GoTo slut
                                If Hittat_gruppfilter_filtertyp(ax, b) = 101 Then
                                    Kontrollera_grupp_sjulingar_1x2_urad()  ' 1x2 urad
                                    If grupp_true = 1 Then sanna_grupp(ax) += 1
                                End If

                                If avbryt Then GoTo slut
                                If Hittat_gruppfilter_filtertyp(ax, b) = 102 Then
                                    Kontrollera_grupp_attlingar_1x2_urad()  ' 1x2 urad
                                    If grupp_true = 1 Then sanna_grupp(ax) += 1
                                End If

                                If avbryt Then GoTo slut
                                If Hittat_gruppfilter_filtertyp(ax, b) = 103 Then
                                    Kontrollera_grupp_niolingar_1x2_urad()  ' 1x2 urad
                                    If grupp_true = 1 Then sanna_grupp(ax) += 1
                                End If

                                If avbryt Then GoTo slut
                                If Hittat_gruppfilter_filtertyp(ax, b) = 104 Then
                                    Kontrollera_grupp_tiolingar_1x2_urad()  ' 1x2 urad
                                    If grupp_true = 1 Then sanna_grupp(ax) += 1
                                End If

                                If avbryt Then GoTo slut
                                If Hittat_gruppfilter_filtertyp(ax, b) = 105 Then
                                    Kontrollera_grupp_elvingar_1x2_urad()  ' 1x2 urad
                                    If grupp_true = 1 Then sanna_grupp(ax) += 1
                                End If

                                If avbryt Then GoTo slut
                                If Hittat_gruppfilter_filtertyp(ax, b) = 106 Then
                                    Kontrollera_grupp_tolvingar_1x2_urad()  ' 1x2 urad
                                    If grupp_true = 1 Then sanna_grupp(ax) += 1
                                End If

                                If avbryt Then GoTo slut
                                If Hittat_gruppfilter_filtertyp(ax, b) = 107 Then
                                    Kontrollera_grupp_trettlingar_1x2_urad()  ' 1x2 urad
                                    If grupp_true = 1 Then sanna_grupp(ax) += 1
                                End If

                                If avbryt Then GoTo slut
                                ' The stigande routines again cover types 109 to 120. Type 108 has
                                ' no branch, just as before.
                                If Hittat_gruppfilter_filtertyp(ax, b) = 109 Then
                                    Kontrollera_grupp_stigande_singlar()
                                    If grupp_true = 1 Then sanna_grupp(ax) += 1
                                End If

                                If avbryt Then GoTo slut
                                If Hittat_gruppfilter_filtertyp(ax, b) = 110 Then
                                    Kontrollera_grupp_stigande_dubletter()
                                    If grupp_true = 1 Then sanna_grupp(ax) += 1
                                End If

                                If avbryt Then GoTo slut
                                If Hittat_gruppfilter_filtertyp(ax, b) = 111 Then
                                    Kontrollera_grupp_stigande_tripplar()
                                    If grupp_true = 1 Then sanna_grupp(ax) += 1
                                End If

                                If avbryt Then GoTo slut
                                If Hittat_gruppfilter_filtertyp(ax, b) = 112 Then
                                    Kontrollera_grupp_stigande_fyrlingar()
                                    If grupp_true = 1 Then sanna_grupp(ax) += 1
                                End If

                                If avbryt Then GoTo slut
                                If Hittat_gruppfilter_filtertyp(ax, b) = 113 Then
                                    Kontrollera_grupp_stigande_femlingar()
                                    If grupp_true = 1 Then sanna_grupp(ax) += 1
                                End If

                                If avbryt Then GoTo slut
                                If Hittat_gruppfilter_filtertyp(ax, b) = 114 Then
                                    Kontrollera_grupp_stigande_sexlingar()
                                    If grupp_true = 1 Then sanna_grupp(ax) += 1
                                End If

                                If avbryt Then GoTo slut
                                If Hittat_gruppfilter_filtertyp(ax, b) = 115 Then
                                    Kontrollera_grupp_stigande_sjulingar()
                                    If grupp_true = 1 Then sanna_grupp(ax) += 1
                                End If

                                If avbryt Then GoTo slut
                                If Hittat_gruppfilter_filtertyp(ax, b) = 116 Then
                                    Kontrollera_grupp_stigande_attlingar()
                                    If grupp_true = 1 Then sanna_grupp(ax) += 1
                                End If

                                If avbryt Then GoTo slut
                                If Hittat_gruppfilter_filtertyp(ax, b) = 117 Then
                                    Kontrollera_grupp_stigande_niolingar()
                                    If grupp_true = 1 Then sanna_grupp(ax) += 1
                                End If

                                If avbryt Then GoTo slut
                                If Hittat_gruppfilter_filtertyp(ax, b) = 118 Then
                                    Kontrollera_grupp_stigande_tiolingar()
                                    If grupp_true = 1 Then sanna_grupp(ax) += 1
                                End If

                                If avbryt Then GoTo slut
                                If Hittat_gruppfilter_filtertyp(ax, b) = 119 Then
                                    Kontrollera_grupp_stigande_elvingar()
                                    If grupp_true = 1 Then sanna_grupp(ax) += 1
                                End If

                                If avbryt Then GoTo slut
                                If Hittat_gruppfilter_filtertyp(ax, b) = 120 Then
                                    Kontrollera_grupp_stigande_tolvingar()
                                    If grupp_true = 1 Then sanna_grupp(ax) += 1
                                End If

                                If avbryt Then GoTo slut
                                If Hittat_gruppfilter_filtertyp(ax, b) = 122 Then
                                    Kontrollera_gruppantal_e_sekvenstyper()
                                    If grupp_true = 1 Then sanna_grupp(ax) += 1
                                End If

                                If avbryt Then GoTo slut
                                ' From type 124 to 148, block 3 again has no abort tests between
                                ' branches.
                                If Hittat_gruppfilter_filtertyp(ax, b) = 123 Then
                                    Kontrollera_grupp_singlar_serie_tabell()
                                    If grupp_true = 1 Then sanna_grupp(ax) += 1
                                End If

                                If Hittat_gruppfilter_filtertyp(ax, b) = 124 Then
                                    Kontrollera_grupp_dubbletter_serie_tabell()
                                    If grupp_true = 1 Then sanna_grupp(ax) += 1
                                End If

                                If Hittat_gruppfilter_filtertyp(ax, b) = 125 Then
                                    Kontrollera_grupp_tripplar_serie_tabell()
                                    If grupp_true = 1 Then sanna_grupp(ax) += 1
                                End If

                                If Hittat_gruppfilter_filtertyp(ax, b) = 126 Then
                                    Kontrollera_grupp_fyrlingar_serie_tabell()
                                    If grupp_true = 1 Then sanna_grupp(ax) += 1
                                End If

                                If Hittat_gruppfilter_filtertyp(ax, b) = 127 Then
                                    Kontrollera_grupp_femlingar_serie_tabell()
                                    If grupp_true = 1 Then sanna_grupp(ax) += 1
                                End If

                                If Hittat_gruppfilter_filtertyp(ax, b) = 128 Then
                                    Kontrollera_grupp_sexlingar_serie_tabell()
                                    If grupp_true = 1 Then sanna_grupp(ax) += 1
                                End If

                                If Hittat_gruppfilter_filtertyp(ax, b) = 129 Then
                                    Kontrollera_grupp_sjulingar_serie_tabell()
                                    If grupp_true = 1 Then sanna_grupp(ax) += 1
                                End If

                                If Hittat_gruppfilter_filtertyp(ax, b) = 130 Then
                                    Kontrollera_grupp_attlingar_serie_tabell()
                                    If grupp_true = 1 Then sanna_grupp(ax) += 1
                                End If

                                If Hittat_gruppfilter_filtertyp(ax, b) = 131 Then
                                    Kontrollera_grupp_niolingar_serie_tabell()
                                    If grupp_true = 1 Then sanna_grupp(ax) += 1
                                End If

                                If Hittat_gruppfilter_filtertyp(ax, b) = 132 Then
                                    Kontrollera_grupp_tiolingar_serie_tabell()
                                    If grupp_true = 1 Then sanna_grupp(ax) += 1
                                End If

                                If Hittat_gruppfilter_filtertyp(ax, b) = 133 Then
                                    Kontrollera_grupp_elvingar_serie_tabell()
                                    If grupp_true = 1 Then sanna_grupp(ax) += 1
                                End If

                                If Hittat_gruppfilter_filtertyp(ax, b) = 134 Then
                                    Kontrollera_grupp_tolvingar_serie_tabell()
                                    If grupp_true = 1 Then sanna_grupp(ax) += 1
                                End If

                                If Hittat_gruppfilter_filtertyp(ax, b) = 135 Then
                                    Kontrollera_grupp_trettlingar_serie_tabell()
                                    If grupp_true = 1 Then sanna_grupp(ax) += 1
                                End If

                                If Hittat_gruppfilter_filtertyp(ax, b) = 136 Then
                                    Kontrollera_grupp_singlar_serie_tabell_fat()
                                    If grupp_true = 1 Then sanna_grupp(ax) += 1
                                End If

                                If Hittat_gruppfilter_filtertyp(ax, b) = 137 Then
                                    Kontrollera_grupp_dubbletter_serie_tabell_fat()
                                    If grupp_true = 1 Then sanna_grupp(ax) += 1
                                End If

                                If Hittat_gruppfilter_filtertyp(ax, b) = 138 Then
                                    Kontrollera_grupp_tripplar_serie_tabell_fat()
                                    If grupp_true = 1 Then sanna_grupp(ax) += 1
                                End If

                                If Hittat_gruppfilter_filtertyp(ax, b) = 139 Then
                                    Kontrollera_grupp_fyrlingar_serie_tabell_fat()
                                    If grupp_true = 1 Then sanna_grupp(ax) += 1
                                End If

                                If Hittat_gruppfilter_filtertyp(ax, b) = 140 Then
                                    Kontrollera_grupp_femlingar_serie_tabell_fat()
                                    If grupp_true = 1 Then sanna_grupp(ax) += 1
                                End If

                                If Hittat_gruppfilter_filtertyp(ax, b) = 141 Then
                                    Kontrollera_grupp_sexlingar_serie_tabell_fat()
                                    If grupp_true = 1 Then sanna_grupp(ax) += 1
                                End If

                                If Hittat_gruppfilter_filtertyp(ax, b) = 142 Then
                                    Kontrollera_grupp_sjulingar_serie_tabell_fat()
                                    If grupp_true = 1 Then sanna_grupp(ax) += 1
                                End If

                                If Hittat_gruppfilter_filtertyp(ax, b) = 143 Then
                                    Kontrollera_grupp_attlingar_serie_tabell_fat()
                                    If grupp_true = 1 Then sanna_grupp(ax) += 1
                                End If

                                If Hittat_gruppfilter_filtertyp(ax, b) = 144 Then
                                    Kontrollera_grupp_niolingar_serie_tabell_fat()
                                    If grupp_true = 1 Then sanna_grupp(ax) += 1
                                End If

                                If Hittat_gruppfilter_filtertyp(ax, b) = 145 Then
                                    Kontrollera_grupp_tiolingar_serie_tabell_fat()
                                    If grupp_true = 1 Then sanna_grupp(ax) += 1
                                End If

                                If Hittat_gruppfilter_filtertyp(ax, b) = 146 Then
                                    Kontrollera_grupp_elvingar_serie_tabell_fat()
                                    If grupp_true = 1 Then sanna_grupp(ax) += 1
                                End If

                                If Hittat_gruppfilter_filtertyp(ax, b) = 147 Then
                                    Kontrollera_grupp_tolvingar_serie_tabell_fat()
                                    If grupp_true = 1 Then sanna_grupp(ax) += 1
                                End If

                                If Hittat_gruppfilter_filtertyp(ax, b) = 148 Then
                                    Kontrollera_grupp_trettlingar_serie_tabell_fat()
                                    If grupp_true = 1 Then sanna_grupp(ax) += 1
                                End If


                                'Kontrollerar att grupptyp 7= tecken i följd i grupper i utgångsfiltren är uppfyllda
                                If avbryt Then GoTo slut
                                If Hittat_gruppfilter_filtertyp(ax, b) = 7 Then
                                    Kontrollera_grupp_tecken_2tkn()
                                    If grupp_true = 1 Then sanna_grupp(ax) += 1
                                End If

                                'Kontrollerar att grupptyp 8= tecken i följd i grupper i utgångsfiltren är uppfyllda
                                If avbryt Then GoTo slut
                                If Hittat_gruppfilter_filtertyp(ax, b) = 8 Then
                                    Kontrollera_grupp_tecken_3tkn()
                                    If grupp_true = 1 Then sanna_grupp(ax) += 1
                                End If

                                'Kontrollerar att grupptyp 9= tecken i följd i grupper i utgångsfiltren är uppfyllda
                                If avbryt Then GoTo slut
                                If Hittat_gruppfilter_filtertyp(ax, b) = 9 Then
                                    Kontrollera_grupp_tecken_4tkn()
                                    If grupp_true = 1 Then sanna_grupp(ax) += 1
                                End If


                                'Kontrollerar att grupptyp 10= Tecken-uppkomster i följd i utgångsfiltren är uppfyllda
                                If Hittat_gruppfilter_filtertyp(ax, b) = 10 Then
                                    Kontrollera_grupp_tecken_uppkomster()
                                    If grupp_true = 1 Then sanna_grupp(ax) += 1
                                End If

                                'Kontrollerar att grupptyp 11= Tecken-kombinationer i utgångsfiltren är uppfyllda
                                If avbryt Then GoTo slut
                                If Hittat_gruppfilter_filtertyp(ax, b) = 11 Then
                                    Kontrollera_grupp_tecken_kombinationer()
                                    If grupp_true = 1 Then sanna_grupp(ax) += 1
                                End If

                                'Kontrollerar att grupptyp 12= Tecken-sekvenstyper i utgångsfiltren är uppfyllda
                                If avbryt Then GoTo slut
                                If Hittat_gruppfilter_filtertyp(ax, b) = 12 Then
                                    Kontrollera_grupp_tecken_sekvenstyper()
                                    If grupp_true = 1 Then sanna_grupp(ax) += 1
                                End If

                                'Kontrollerar att grupptyp 13= Tecken-sekvenser i utgångsfiltren är uppfyllda
                                If avbryt Then GoTo slut
                                If Hittat_gruppfilter_filtertyp(ax, b) = 13 Then
                                    Kontrollera_grupp_tecken_sekvenser()
                                    If grupp_true = 1 Then sanna_grupp(ax) += 1
                                End If

                                'Kontrollerar att grupptyp 14= Tecken-inversa-sekvenstyper i utgångsfiltren är uppfyllda
                                If avbryt Then GoTo slut
                                If Hittat_gruppfilter_filtertyp(ax, b) = 14 Then
                                    Kontrollera_grupp_tecken_inverstyper()
                                    If grupp_true = 1 Then sanna_grupp(ax) += 1
                                End If

                                'Kontrollerar att grupptyp 15= Tecken-inverser i utgångsfiltren är uppfyllda
                                If avbryt Then GoTo slut
                                If Hittat_gruppfilter_filtertyp(ax, b) = 15 Then
                                    Kontrollera_grupp_tecken_inverser()
                                    If grupp_true = 1 Then sanna_grupp(ax) += 1
                                End If

                                'Kontrollerar att grupptyp 16= Tecken-diffar i utgångsfiltren är uppfyllda
                                If avbryt Then GoTo slut
                                If Hittat_gruppfilter_filtertyp(ax, b) = 16 Then
                                    Kontrollera_grupp_tecken_diffar()
                                    If grupp_true = 1 Then sanna_grupp(ax) += 1
                                End If

                                'Kontrollerar att grupptyp 17= Tecken-poängsumma i utgångsfiltren är uppfyllda
                                If avbryt Then GoTo slut
                                If Hittat_gruppfilter_filtertyp(ax, b) = 17 Then
                                    Kontrollera_grupp_tecken_poangsuma()
                                    If grupp_true = 1 Then sanna_grupp(ax) += 1
                                End If

                                'Kontrollerar att grupptyp 18= Tecken-diffsumma i utgångsfiltren är uppfyllda
                                If avbryt Then GoTo slut
                                If Hittat_gruppfilter_filtertyp(ax, b) = 18 Then
                                    Kontrollera_grupp_tecken_ediff()
                                    If grupp_true = 1 Then sanna_grupp(ax) += 1
                                End If

                                If avbryt Then GoTo slut
                                'Kontrollerar att grupptyp 19= E-tecken i utgångsfiltren är uppfyllda
                                If Hittat_gruppfilter_filtertyp(ax, b) = 19 Then
                                    Kontrollera_grupp_etecken()
                                    If grupp_true = 1 Then sanna_grupp(ax) += 1
                                End If

                                'Kontrollerar att grupptyp 20=e-tecken följd på varandra*************
                                If avbryt Then GoTo slut
                                If Hittat_gruppfilter_filtertyp(ax, b) = 20 Then
                                    Kontrollera_grupp_etecken_foljd()
                                    If grupp_true = 1 Then sanna_grupp(ax) += 1
                                End If


                                If Hittat_gruppfilter_filtertyp(ax, b) = 22 Then
                                    grupp_true = 0
                                End If

                                'Kontrollerar att grupptyp 23= tecken ettor i utgångsfiltren är uppfyllda
                                If Hittat_gruppfilter_filtertyp(ax, b) = 23 Then
                                    Kontrollera_grupp_teckenettor()
                                    If grupp_true = 1 Then sanna_grupp(ax) += 1
                                End If

                                'Kontrollerar att grupptyp 24= tecken kryss i utgångsfiltren är uppfyllda
                                If Hittat_gruppfilter_filtertyp(ax, b) = 24 Then
                                    Kontrollera_grupp_teckenkryss()
                                    If grupp_true = 1 Then sanna_grupp(ax) += 1
                                End If

                                'Kontrollerar att grupptyp 25= tecken tvaor i utgångsfiltren är uppfyllda
                                If Hittat_gruppfilter_filtertyp(ax, b) = 25 Then
                                    Kontrollera_grupp_teckentvaor()
                                    If grupp_true = 1 Then sanna_grupp(ax) += 1
                                End If

                                'Kontrollerar att grupptyp 26= tecken ekt i utgångsfiltren är uppfyllda
                                If Hittat_gruppfilter_filtertyp(ax, b) = 26 Then
                                    Kontrollera_grupp_teckenekt()
                                    If grupp_true = 1 Then sanna_grupp(ax) += 1
                                End If

                                'Kontrollerar att grupptyp 27= tecken följd ettor i utgångsfiltren är uppfyllda
                                If Hittat_gruppfilter_filtertyp(ax, b) = 27 Then
                                    Kontrollera_grupp_tecken_följdettor()
                                    If grupp_true = 1 Then sanna_grupp(ax) += 1
                                End If

                                'Kontrollerar att grupptyp 28= tecken följd kryss i utgångsfiltren är uppfyllda
                                If Hittat_gruppfilter_filtertyp(ax, b) = 28 Then
                                    Kontrollera_grupp_teckenföljdkryss()
                                    If grupp_true = 1 Then sanna_grupp(ax) += 1
                                End If

                                'Kontrollerar att grupptyp 29= tecken följd tvaor i utgångsfiltren är uppfyllda
                                If Hittat_gruppfilter_filtertyp(ax, b) = 29 Then
                                    Kontrollera_grupp_tecken_följdtvaor()
                                    If grupp_true = 1 Then sanna_grupp(ax) += 1
                                End If


                                'Kontrollerar att grupptyp 30= tecken följd ekt i utgångsfiltren är uppfyllda
                                If Hittat_gruppfilter_filtertyp(ax, b) = 30 Then
                                    Kontrollera_grupp_tecken_följdekt()
                                    If grupp_true = 1 Then sanna_grupp(ax) += 1
                                End If

                                'Kontrollerar att grupptyp 31= tecken lucka ettor i utgångsfiltren är uppfyllda
                                If Hittat_gruppfilter_filtertyp(ax, b) = 31 Then
                                    Kontrollera_grupp_tecken_luckaettor()
                                    If grupp_true = 1 Then sanna_grupp(ax) += 1
                                End If

                                'Kontrollerar att grupptyp 32= tecken lucka kryss i utgångsfiltren är uppfyllda
                                If Hittat_gruppfilter_filtertyp(ax, b) = 32 Then
                                    Kontrollera_grupp_tecken_luckakryss()
                                    If grupp_true = 1 Then sanna_grupp(ax) += 1
                                End If

                                'Kontrollerar att grupptyp 33= tecken lucka tvaor i utgångsfiltren är uppfyllda
                                If Hittat_gruppfilter_filtertyp(ax, b) = 33 Then
                                    Kontrollera_grupp_tecken_luckatvaor()
                                    If grupp_true = 1 Then sanna_grupp(ax) += 1
                                End If

                                'Kontrollerar att grupptyp 34= tecken lucka ekt i utgångsfiltren är uppfyllda
                                If Hittat_gruppfilter_filtertyp(ax, b) = 34 Then
                                    Kontrollera_grupp_tecken_luckaekt()
                                    If grupp_true = 1 Then sanna_grupp(ax) += 1
                                End If

                                'Kontrollerar att grupptyp 149= Produkt i utgångsfiltren är uppfyllda
                                If Hittat_gruppfilter_filtertyp(ax, b) = 149 Then
                                    Kontrollera_grupp_produkt()
                                    If grupp_true = 1 Then sanna_grupp(ax) += 1
                                End If

                                If Hittat_gruppfilter_filtertyp(ax, b) = 150 Then
                                    Kontrollera_grupp_u_sekvenser()
                                    If grupp_true = 1 Then sanna_grupp(ax) += 1
                                End If

                                If Hittat_gruppfilter_filtertyp(ax, b) = 151 Then
                                    Kontrollera_grupp_produkt_odds()
                                    If grupp_true = 1 Then sanna_grupp(ax) += 1
                                End If

                                If Hittat_gruppfilter_filtertyp(ax, b) = 165 Then
                                    Kontrollera_grupp_odds_antal()
                                    If grupp_true = 1 Then sanna_grupp(ax) += 1
                                End If

                                ' An abort inside block 3 keeps the committed results of blocks 1
                                ' and 2. It does leave block 3's partial packing in the front
                                ' slots, while the row count still holds block 2's total.
                                If avbryt Then GoTo slut
                            Next
                            If avbryt Then GoTo slut
                            ' A row's total for the block can never exceed the combined slot count
                            ' of its flagged groups. A max bound at or above that sum only limits
                            ' rows from below.
                            hjalp1 += sanna_grupp(ax)
                        End If
                    End If

                Next

                'LÄGGER TILLS FLYTANDE GRUPPSPÄRR 3
                If hjalp1 >= grupper_flytande_min(3) And hjalp1 <= grupper_flytande_max(3) Then
                    ' Uses the bounds at index 3 of the min and max arrays. Equal min and max keep
                    ' only rows with exactly that many passes. Example: min 2 and max 2 keep a row
                    ' whose flagged groups pass 2 filters in total.
                    antal_summarader_hittade += 1
                    ' Packs survivors by j, under the same rule that the write slot never
                    ' overtakes the read slot.
                    filtreradenkelrad_usystem(antal_summarader_hittade) = filtreradenkelrad_usystem(j)

                End If


            Next


            '*******************************************************************
            'REDOVISNING FLYTANDE GRUPP SPÄRR 3
            '*******************************************************************
            Me.DataGridView7.Rows.Add()
            ' Block 3's figures go to grid row 2.
            Me.DataGridView7.Rows(2).Cells(0).Value = "Flytande grupper nr:3"
            Me.DataGridView7.Rows(2).Cells(1).Value = antal_summarader_hittade
            ' The share is relative to block 3's own input count, which is still unchanged when
            ' this line runs.
            Me.DataGridView7.Rows(2).Cells(2).Value = Int(10000 * antal_summarader_hittade / antalet_kombinationer_utgangsram) / 100
            Me.DataGridView7.Rows(2).Cells(3).Value = antalet_kombinationer_utgangsram - antal_summarader_hittade
            Me.DataGridView7.Rows(2).Cells(4).Value = Int(10000 * (antalet_kombinationer_utgangsram - antal_summarader_hittade) / antalet_kombinationer_utgangsram) / 100
            ' The share of the fixed total, which keeps shrinking from row to row as each enabled
            ' block removes rows.
            Me.DataGridView7.Rows(2).Cells(5).Value = Int(10000 * antal_summarader_hittade / antalet_kombinationer_grundram_fast) / 100


            ' After this, block 4 loops over only block 3's survivors.
            antalet_kombinationer_utgangsram = antal_summarader_hittade 'lagrar hittade grupperade utgångsrader i antalet_kombinationer_utgangsram

        End If


        ' Block 3 is marked done regardless of whether its gate opened.
        Label33.Text = "100%"
        Label33.BackColor = Color.LightGreen

        Me.PictureBox1.Visible = True
        ' Moves the marker down to the fourth block's position.
        Me.PictureBox1.Top = 599
        '-----------------------------------------------------------------------------------
        '******************SLUT PÅ RAD 3 ********************************
        '-----------------------------------------------------------------------------------

        '-----------------------------------------------------------------------------------
        '******************START PÅ RAD 4 ********************************
        '-----------------------------------------------------------------------------------

        '*******************************************************************
        'TESTAR GRUPPSPÄRR 4
        '*******************************************************************

        hittatflytande = False
        ' Block 4 resets the tested-row counter before its gate. Block 3 reset it after its gate
        ' test.
        testade_grupprader = 0
        'KONTROLL OM FILTER PÅ DENNA GUPPSPÄRR FINNS
        For b = 1 To 30 'testar flytande gruppsparrar på rad 4
            ' Block 4 is gated by the flags in the fourth row of flytande_gruppfilter and by
            ' flytande_grupper_summa_aktiv(4).
            If flytande_gruppfilter(4, b) And flytande_grupper_summa_aktiv(4) = 1 Then hittatflytande = True
        Next

        If hittatflytande Then
            '*************************************************************
            antal_grupper(4) = 0
            ' In this block the kept count resets only inside the gate. When block 4 is disabled,
            ' antal_summarader_hittade keeps the value block 3 left.
            antal_summarader_hittade = 0

            ' The loop runs over the row count after all the earlier enabled blocks, which is the
            ' smallest input of the four.
            For j = 1 To antalet_kombinationer_utgangsram
                hjalp1 = 0
                testade_grupprader += 1
                My.Application.DoEvents()
                Label31.BackColor = Color.Red
                ' Label31 shows block 4's progress, computed the same truncated way as in the
                ' other blocks.
                Label31.Text = "Testade  " & Int(100 * testade_grupprader / antalet_kombinationer_utgangsram) & " %"
                For ax = 1 To 30
                    ' The fourth row of flytande_gruppfilter selects block 4's groups.
                    If flytande_gruppfilter(4, ax) Then 'och denna flytande grupp är markerad för aktivt

                        grupp_true = 0
                        sanna_grupp(ax) = 0
                        ' Block 4 also reads the index built before block 2, since the index is
                        ' not rebuilt after that point.
                        If Hittat_antal_gruppfilter(ax) > 0 Then
                            For b = 1 To Hittat_antal_gruppfilter(ax) 'finns det filter på retativa rad?
                                ' The row value comes from slot j of the array that the earlier
                                ' blocks have packed.
                                aktiv_enkelrad_grupp = filtreradenkelrad_usystem(j) 'lagrar vilken utgångsrad som testas
                                aktivgrupprad = Hittat_gruppfilter_utgangsrad(ax, b)
                                aktivfiltergrupptyp = Hittat_gruppfilter_filtertyp(ax, b)

                                'Kontrollerar att grupptyp 1= Tal i grupper i utgångsfiltren är uppfyllda
                                If Hittat_gruppfilter_filtertyp(ax, b) = 1 Then
                                    Kontrollera_grupp_tkn()         ' Tal-i-grupper
                                    If grupp_true = 1 Then sanna_grupp(ax) += 1

                                End If
                                If avbryt Then GoTo slut

                                If Hittat_gruppfilter_filtertyp(ax, b) = 2 Then
                                    Kontrollera_grupp_tecken_i_foljd()  ' Tecken-i-följd
                                    If grupp_true = 1 Then sanna_grupp(ax) += 1
                                End If

                                If avbryt Then GoTo slut
                                If Hittat_gruppfilter_filtertyp(ax, b) = 3 Then
                                    Kontrollera_grupp_tecken_lucka()  ' Tecken-lucka
                                    If grupp_true = 1 Then sanna_grupp(ax) += 1
                                End If

                                If avbryt Then GoTo slut
                                If Hittat_gruppfilter_filtertyp(ax, b) = 82 Then
                                    Kontrollera_grupp_singlar_1x2()  ' 1x2
                                    If grupp_true = 1 Then sanna_grupp(ax) += 1
                                End If

                                If avbryt Then GoTo slut
                                If Hittat_gruppfilter_filtertyp(ax, b) = 83 Then
                                    Kontrollera_grupp_dubbletter_1x2()  ' 1x2
                                    If grupp_true = 1 Then sanna_grupp(ax) += 1
                                End If

                                If avbryt Then GoTo slut
                                If Hittat_gruppfilter_filtertyp(ax, b) = 84 Then
                                    Kontrollera_grupp_tripplar_1x2()  ' 1x2
                                    If grupp_true = 1 Then sanna_grupp(ax) += 1
                                End If

                                If avbryt Then GoTo slut
                                If Hittat_gruppfilter_filtertyp(ax, b) = 85 Then
                                    Kontrollera_grupp_fyrlingar_1x2()  ' 1x2
                                    If grupp_true = 1 Then sanna_grupp(ax) += 1
                                End If

                                If avbryt Then GoTo slut
                                If Hittat_gruppfilter_filtertyp(ax, b) = 86 Then
                                    Kontrollera_grupp_femlingar_1x2()  ' 1x2
                                    If grupp_true = 1 Then sanna_grupp(ax) += 1
                                End If

                                If avbryt Then GoTo slut
                                If Hittat_gruppfilter_filtertyp(ax, b) = 87 Then
                                    Kontrollera_grupp_sexlingar_1x2()  ' 1x2
                                    If grupp_true = 1 Then sanna_grupp(ax) += 1
                                End If

                                If avbryt Then GoTo slut
                                If Hittat_gruppfilter_filtertyp(ax, b) = 88 Then
                                    Kontrollera_grupp_sjulingar_1x2()  ' 1x2
                                    If grupp_true = 1 Then sanna_grupp(ax) += 1
                                End If

                                If avbryt Then GoTo slut
                                If Hittat_gruppfilter_filtertyp(ax, b) = 89 Then
                                    Kontrollera_grupp_attlingar_1x2()  ' 1x2
                                    If grupp_true = 1 Then sanna_grupp(ax) += 1
                                End If

                                If avbryt Then GoTo slut
                                If Hittat_gruppfilter_filtertyp(ax, b) = 90 Then
                                    Kontrollera_grupp_niolingar_1x2()  ' 1x2
                                    If grupp_true = 1 Then sanna_grupp(ax) += 1
                                End If

                                If avbryt Then GoTo slut
                                If Hittat_gruppfilter_filtertyp(ax, b) = 91 Then
                                    Kontrollera_grupp_tiolingar_1x2()  ' 1x2
                                    If grupp_true = 1 Then sanna_grupp(ax) += 1
                                End If

                                If avbryt Then GoTo slut
                                If Hittat_gruppfilter_filtertyp(ax, b) = 92 Then
                                    Kontrollera_grupp_elvingar_1x2()  ' 1x2
                                    If grupp_true = 1 Then sanna_grupp(ax) += 1
                                End If

                                If avbryt Then GoTo slut
                                If Hittat_gruppfilter_filtertyp(ax, b) = 93 Then
                                    Kontrollera_grupp_tolvingar_1x2()  ' 1x2
                                    If grupp_true = 1 Then sanna_grupp(ax) += 1
                                End If

                                If avbryt Then GoTo slut
                                If Hittat_gruppfilter_filtertyp(ax, b) = 94 Then
                                    Kontrollera_grupp_trettlingar_1x2()  ' 1x2
                                    If grupp_true = 1 Then sanna_grupp(ax) += 1
                                End If

                                If avbryt Then GoTo slut
                                ' The _urad routines again map one to one onto types 95 to 107.
                                If Hittat_gruppfilter_filtertyp(ax, b) = 95 Then
                                    Kontrollera_grupp_singlar_1x2_urad()  ' 1x2 urad
                                    If grupp_true = 1 Then sanna_grupp(ax) += 1
                                End If

                                If avbryt Then GoTo slut
                                If Hittat_gruppfilter_filtertyp(ax, b) = 96 Then
                                    Kontrollera_grupp_dubbletter_1x2_urad()  ' 1x2 urad
                                    If grupp_true = 1 Then sanna_grupp(ax) += 1
                                End If

                                If avbryt Then GoTo slut
                                If Hittat_gruppfilter_filtertyp(ax, b) = 97 Then
                                    Kontrollera_grupp_tripplar_1x2_urad()  ' 1x2 urad
                                    If grupp_true = 1 Then sanna_grupp(ax) += 1
                                End If

                                If avbryt Then GoTo slut
                                If Hittat_gruppfilter_filtertyp(ax, b) = 98 Then
                                    Kontrollera_grupp_fyrlingar_1x2_urad()  ' 1x2
                                    If grupp_true = 1 Then sanna_grupp(ax) += 1
                                End If

                                If avbryt Then GoTo slut
                                If Hittat_gruppfilter_filtertyp(ax, b) = 99 Then
                                    Kontrollera_grupp_femlingar_1x2_urad()  ' 1x2
                                    If grupp_true = 1 Then sanna_grupp(ax) += 1
                                End If

                                If avbryt Then GoTo slut
                                If Hittat_gruppfilter_filtertyp(ax, b) = 100 Then
                                    Kontrollera_grupp_sexlingar_1x2_urad()  ' 1x2 urad
                                    If grupp_true = 1 Then sanna_grupp(ax) += 1
                                End If

                                If avbryt Then GoTo slut
                                If Hittat_gruppfilter_filtertyp(ax, b) = 101 Then
                                    Kontrollera_grupp_sjulingar_1x2_urad()  ' 1x2 urad
                                    If grupp_true = 1 Then sanna_grupp(ax) += 1
                                End If

                                If avbryt Then GoTo slut
                                If Hittat_gruppfilter_filtertyp(ax, b) = 102 Then
                                    Kontrollera_grupp_attlingar_1x2_urad()  ' 1x2 urad
                                    If grupp_true = 1 Then sanna_grupp(ax) += 1
                                End If

                                If avbryt Then GoTo slut
                                If Hittat_gruppfilter_filtertyp(ax, b) = 103 Then
                                    Kontrollera_grupp_niolingar_1x2_urad()  ' 1x2 urad
                                    If grupp_true = 1 Then sanna_grupp(ax) += 1
                                End If

                                If avbryt Then GoTo slut
                                If Hittat_gruppfilter_filtertyp(ax, b) = 104 Then
                                    Kontrollera_grupp_tiolingar_1x2_urad()  ' 1x2 urad
                                    If grupp_true = 1 Then sanna_grupp(ax) += 1
                                End If

                                If avbryt Then GoTo slut
                                If Hittat_gruppfilter_filtertyp(ax, b) = 105 Then
                                    Kontrollera_grupp_elvingar_1x2_urad()  ' 1x2 urad
                                    If grupp_true = 1 Then sanna_grupp(ax) += 1
                                End If

                                If avbryt Then GoTo slut
                                If Hittat_gruppfilter_filtertyp(ax, b) = 106 Then
                                    Kontrollera_grupp_tolvingar_1x2_urad()  ' 1x2 urad
                                    If grupp_true = 1 Then sanna_grupp(ax) += 1
                                End If

                                If avbryt Then GoTo slut
                                If Hittat_gruppfilter_filtertyp(ax, b) = 107 Then
                                    Kontrollera_grupp_trettlingar_1x2_urad()  ' 1x2 urad
                                    If grupp_true = 1 Then sanna_grupp(ax) += 1
                                End If

                                If avbryt Then GoTo slut
                                If Hittat_gruppfilter_filtertyp(ax, b) = 109 Then
                                    Kontrollera_grupp_stigande_singlar()
                                    If grupp_true = 1 Then sanna_grupp(ax) += 1
                                End If

                                If avbryt Then GoTo slut
                                If Hittat_gruppfilter_filtertyp(ax, b) = 110 Then
                                    Kontrollera_grupp_stigande_dubletter()
                                    If grupp_true = 1 Then sanna_grupp(ax) += 1
                                End If

                                If avbryt Then GoTo slut
                                If Hittat_gruppfilter_filtertyp(ax, b) = 111 Then
                                    Kontrollera_grupp_stigande_tripplar()
                                    If grupp_true = 1 Then sanna_grupp(ax) += 1
                                End If

                                If avbryt Then GoTo slut
                                If Hittat_gruppfilter_filtertyp(ax, b) = 112 Then
                                    Kontrollera_grupp_stigande_fyrlingar()
                                    If grupp_true = 1 Then sanna_grupp(ax) += 1
                                End If

                                If avbryt Then GoTo slut
                                If Hittat_gruppfilter_filtertyp(ax, b) = 113 Then
                                    Kontrollera_grupp_stigande_femlingar()
                                    If grupp_true = 1 Then sanna_grupp(ax) += 1
                                End If

                                If avbryt Then GoTo slut
                                If Hittat_gruppfilter_filtertyp(ax, b) = 114 Then
                                    Kontrollera_grupp_stigande_sexlingar()
                                    If grupp_true = 1 Then sanna_grupp(ax) += 1
                                End If

                                If avbryt Then GoTo slut
                                If Hittat_gruppfilter_filtertyp(ax, b) = 115 Then
                                    Kontrollera_grupp_stigande_sjulingar()
                                    If grupp_true = 1 Then sanna_grupp(ax) += 1
                                End If

                                If avbryt Then GoTo slut
                                If Hittat_gruppfilter_filtertyp(ax, b) = 116 Then
                                    Kontrollera_grupp_stigande_attlingar()
                                    If grupp_true = 1 Then sanna_grupp(ax) += 1
                                End If

                                If avbryt Then GoTo slut
                                If Hittat_gruppfilter_filtertyp(ax, b) = 117 Then
                                    Kontrollera_grupp_stigande_niolingar()
                                    If grupp_true = 1 Then sanna_grupp(ax) += 1
                                End If

                                If avbryt Then GoTo slut
                                If Hittat_gruppfilter_filtertyp(ax, b) = 118 Then
                                    Kontrollera_grupp_stigande_tiolingar()
                                    If grupp_true = 1 Then sanna_grupp(ax) += 1
                                End If

                                If avbryt Then GoTo slut
                                If Hittat_gruppfilter_filtertyp(ax, b) = 119 Then
                                    Kontrollera_grupp_stigande_elvingar()
                                    If grupp_true = 1 Then sanna_grupp(ax) += 1
                                End If

                                If avbryt Then GoTo slut
                                If Hittat_gruppfilter_filtertyp(ax, b) = 120 Then
                                    Kontrollera_grupp_stigande_tolvingar()
                                    If grupp_true = 1 Then sanna_grupp(ax) += 1
                                End If

                                If avbryt Then GoTo slut
                                ' Type 122 is handled alone here, as in every other block, with no
                                ' branch for 121.
                                If Hittat_gruppfilter_filtertyp(ax, b) = 122 Then
                                    Kontrollera_gruppantal_e_sekvenstyper()
                                    If grupp_true = 1 Then sanna_grupp(ax) += 1
                                End If

                                If avbryt Then GoTo slut
                                If Hittat_gruppfilter_filtertyp(ax, b) = 123 Then
                                    Kontrollera_grupp_singlar_serie_tabell()
                                    If grupp_true = 1 Then sanna_grupp(ax) += 1
                                End If

                                If Hittat_gruppfilter_filtertyp(ax, b) = 124 Then
                                    Kontrollera_grupp_dubbletter_serie_tabell()
                                    If grupp_true = 1 Then sanna_grupp(ax) += 1
                                End If

                                If Hittat_gruppfilter_filtertyp(ax, b) = 125 Then
                                    Kontrollera_grupp_tripplar_serie_tabell()
                                    If grupp_true = 1 Then sanna_grupp(ax) += 1
                                End If

                                If Hittat_gruppfilter_filtertyp(ax, b) = 126 Then
                                    Kontrollera_grupp_fyrlingar_serie_tabell()
                                    If grupp_true = 1 Then sanna_grupp(ax) += 1
                                End If

                                If Hittat_gruppfilter_filtertyp(ax, b) = 127 Then
                                    Kontrollera_grupp_femlingar_serie_tabell()
                                    If grupp_true = 1 Then sanna_grupp(ax) += 1
                                End If

                                If Hittat_gruppfilter_filtertyp(ax, b) = 128 Then
                                    Kontrollera_grupp_sexlingar_serie_tabell()
                                    If grupp_true = 1 Then sanna_grupp(ax) += 1
                                End If

                                If Hittat_gruppfilter_filtertyp(ax, b) = 129 Then
                                    Kontrollera_grupp_sjulingar_serie_tabell()
                                    If grupp_true = 1 Then sanna_grupp(ax) += 1
                                End If

                                If Hittat_gruppfilter_filtertyp(ax, b) = 130 Then
                                    Kontrollera_grupp_attlingar_serie_tabell()
                                    If grupp_true = 1 Then sanna_grupp(ax) += 1
                                End If

                                If Hittat_gruppfilter_filtertyp(ax, b) = 131 Then
                                    Kontrollera_grupp_niolingar_serie_tabell()
                                    If grupp_true = 1 Then sanna_grupp(ax) += 1
                                End If

                                If Hittat_gruppfilter_filtertyp(ax, b) = 132 Then
                                    Kontrollera_grupp_tiolingar_serie_tabell()
                                    If grupp_true = 1 Then sanna_grupp(ax) += 1
                                End If

                                If Hittat_gruppfilter_filtertyp(ax, b) = 133 Then
                                    Kontrollera_grupp_elvingar_serie_tabell()
                                    If grupp_true = 1 Then sanna_grupp(ax) += 1
                                End If

                                If Hittat_gruppfilter_filtertyp(ax, b) = 134 Then
                                    Kontrollera_grupp_tolvingar_serie_tabell()
                                    If grupp_true = 1 Then sanna_grupp(ax) += 1
                                End If

                                If Hittat_gruppfilter_filtertyp(ax, b) = 135 Then
                                    Kontrollera_grupp_trettlingar_serie_tabell()
                                    If grupp_true = 1 Then sanna_grupp(ax) += 1
                                End If

                                If Hittat_gruppfilter_filtertyp(ax, b) = 136 Then
                                    Kontrollera_grupp_singlar_serie_tabell_fat()
                                    If grupp_true = 1 Then sanna_grupp(ax) += 1
                                End If

                                If Hittat_gruppfilter_filtertyp(ax, b) = 137 Then
                                    Kontrollera_grupp_dubbletter_serie_tabell_fat()
                                    If grupp_true = 1 Then sanna_grupp(ax) += 1
                                End If

                                If Hittat_gruppfilter_filtertyp(ax, b) = 138 Then
                                    Kontrollera_grupp_tripplar_serie_tabell_fat()
                                    If grupp_true = 1 Then sanna_grupp(ax) += 1
                                End If

                                If Hittat_gruppfilter_filtertyp(ax, b) = 139 Then
                                    Kontrollera_grupp_fyrlingar_serie_tabell_fat()
                                    If grupp_true = 1 Then sanna_grupp(ax) += 1
                                End If

                                If Hittat_gruppfilter_filtertyp(ax, b) = 140 Then
                                    Kontrollera_grupp_femlingar_serie_tabell_fat()
                                    If grupp_true = 1 Then sanna_grupp(ax) += 1
                                End If

                                If Hittat_gruppfilter_filtertyp(ax, b) = 141 Then
                                    Kontrollera_grupp_sexlingar_serie_tabell_fat()
                                    If grupp_true = 1 Then sanna_grupp(ax) += 1
                                End If

                                If Hittat_gruppfilter_filtertyp(ax, b) = 142 Then
                                    Kontrollera_grupp_sjulingar_serie_tabell_fat()
                                    If grupp_true = 1 Then sanna_grupp(ax) += 1
                                End If

                                If Hittat_gruppfilter_filtertyp(ax, b) = 143 Then
                                    Kontrollera_grupp_attlingar_serie_tabell_fat()
                                    If grupp_true = 1 Then sanna_grupp(ax) += 1
                                End If

                                If Hittat_gruppfilter_filtertyp(ax, b) = 144 Then
                                    Kontrollera_grupp_niolingar_serie_tabell_fat()
                                    If grupp_true = 1 Then sanna_grupp(ax) += 1
                                End If

                                If Hittat_gruppfilter_filtertyp(ax, b) = 145 Then
                                    Kontrollera_grupp_tiolingar_serie_tabell_fat()
                                    If grupp_true = 1 Then sanna_grupp(ax) += 1
                                End If

                                If Hittat_gruppfilter_filtertyp(ax, b) = 146 Then
                                    Kontrollera_grupp_elvingar_serie_tabell_fat()
                                    If grupp_true = 1 Then sanna_grupp(ax) += 1
                                End If

                                If Hittat_gruppfilter_filtertyp(ax, b) = 147 Then
                                    Kontrollera_grupp_tolvingar_serie_tabell_fat()
                                    If grupp_true = 1 Then sanna_grupp(ax) += 1
                                End If

                                If Hittat_gruppfilter_filtertyp(ax, b) = 148 Then
                                    Kontrollera_grupp_trettlingar_serie_tabell_fat()
                                    If grupp_true = 1 Then sanna_grupp(ax) += 1
                                End If


                                'Kontrollerar att grupptyp 7= tecken i följd i grupper i utgångsfiltren är uppfyllda
                                If avbryt Then GoTo slut
                                If Hittat_gruppfilter_filtertyp(ax, b) = 7 Then
                                    Kontrollera_grupp_tecken_2tkn()
                                    If grupp_true = 1 Then sanna_grupp(ax) += 1
                                End If

                                'Kontrollerar att grupptyp 8= tecken i följd i grupper i utgångsfiltren är uppfyllda
                                If avbryt Then GoTo slut
                                If Hittat_gruppfilter_filtertyp(ax, b) = 8 Then
                                    Kontrollera_grupp_tecken_3tkn()
                                    If grupp_true = 1 Then sanna_grupp(ax) += 1
                                End If

                                'Kontrollerar att grupptyp 9= tecken i följd i grupper i utgångsfiltren är uppfyllda
                                If avbryt Then GoTo slut
                                If Hittat_gruppfilter_filtertyp(ax, b) = 9 Then
                                    Kontrollera_grupp_tecken_4tkn()
                                    If grupp_true = 1 Then sanna_grupp(ax) += 1
                                End If


                                'Kontrollerar att grupptyp 10= Tecken-uppkomster i följd i utgångsfiltren är uppfyllda
                                If Hittat_gruppfilter_filtertyp(ax, b) = 10 Then
                                    Kontrollera_grupp_tecken_uppkomster()
                                    If grupp_true = 1 Then sanna_grupp(ax) += 1
                                End If

                                'Kontrollerar att grupptyp 11= Tecken-kombinationer i utgångsfiltren är uppfyllda
                                If avbryt Then GoTo slut
                                If Hittat_gruppfilter_filtertyp(ax, b) = 11 Then
                                    Kontrollera_grupp_tecken_kombinationer()
                                    If grupp_true = 1 Then sanna_grupp(ax) += 1
                                End If

                                'Kontrollerar att grupptyp 12= Tecken-sekvenstyper i utgångsfiltren är uppfyllda
                                If avbryt Then GoTo slut
                                If Hittat_gruppfilter_filtertyp(ax, b) = 12 Then
                                    Kontrollera_grupp_tecken_sekvenstyper()
                                    If grupp_true = 1 Then sanna_grupp(ax) += 1
                                End If

                                'Kontrollerar att grupptyp 13= Tecken-sekvenser i utgångsfiltren är uppfyllda
                                If avbryt Then GoTo slut
                                If Hittat_gruppfilter_filtertyp(ax, b) = 13 Then
                                    Kontrollera_grupp_tecken_sekvenser()
                                    If grupp_true = 1 Then sanna_grupp(ax) += 1
                                End If

                                'Kontrollerar att grupptyp 14= Tecken-inversa-sekvenstyper i utgångsfiltren är uppfyllda
                                If avbryt Then GoTo slut
                                If Hittat_gruppfilter_filtertyp(ax, b) = 14 Then
                                    Kontrollera_grupp_tecken_inverstyper()
                                    If grupp_true = 1 Then sanna_grupp(ax) += 1
                                End If

                                'Kontrollerar att grupptyp 15= Tecken-inverser i utgångsfiltren är uppfyllda
                                If avbryt Then GoTo slut
                                If Hittat_gruppfilter_filtertyp(ax, b) = 15 Then
                                    Kontrollera_grupp_tecken_inverser()
                                    If grupp_true = 1 Then sanna_grupp(ax) += 1
                                End If

                                'Kontrollerar att grupptyp 16= Tecken-diffar i utgångsfiltren är uppfyllda
                                If avbryt Then GoTo slut
                                If Hittat_gruppfilter_filtertyp(ax, b) = 16 Then
                                    Kontrollera_grupp_tecken_diffar()
                                    If grupp_true = 1 Then sanna_grupp(ax) += 1
                                End If

                                'Kontrollerar att grupptyp 17= Tecken-poängsumma i utgångsfiltren är uppfyllda
                                If avbryt Then GoTo slut
                                If Hittat_gruppfilter_filtertyp(ax, b) = 17 Then
                                    Kontrollera_grupp_tecken_poangsuma()
                                    If grupp_true = 1 Then sanna_grupp(ax) += 1
                                End If

                                'Kontrollerar att grupptyp 18= Tecken-diffsumma i utgångsfiltren är uppfyllda
                                If avbryt Then GoTo slut
                                If Hittat_gruppfilter_filtertyp(ax, b) = 18 Then
                                    Kontrollera_grupp_tecken_ediff()
                                    If grupp_true = 1 Then sanna_grupp(ax) += 1
                                End If

                                If avbryt Then GoTo slut
                                'Kontrollerar att grupptyp 19= E-tecken i utgångsfiltren är uppfyllda
                                If Hittat_gruppfilter_filtertyp(ax, b) = 19 Then
                                    Kontrollera_grupp_etecken()
                                    If grupp_true = 1 Then sanna_grupp(ax) += 1
                                End If

                                'Kontrollerar att grupptyp 20=e-tecken följd på varandra*************
                                If avbryt Then GoTo slut
                                If Hittat_gruppfilter_filtertyp(ax, b) = 20 Then
                                    Kontrollera_grupp_etecken_foljd()
                                    If grupp_true = 1 Then sanna_grupp(ax) += 1
                                End If


                                If Hittat_gruppfilter_filtertyp(ax, b) = 22 Then
                                    grupp_true = 0
                                End If

                                'Kontrollerar att grupptyp 23= tecken ettor i utgångsfiltren är uppfyllda
                                If Hittat_gruppfilter_filtertyp(ax, b) = 23 Then
                                    Kontrollera_grupp_teckenettor()
                                    If grupp_true = 1 Then sanna_grupp(ax) += 1
                                End If

                                'Kontrollerar att grupptyp 24= tecken kryss i utgångsfiltren är uppfyllda
                                If Hittat_gruppfilter_filtertyp(ax, b) = 24 Then
                                    Kontrollera_grupp_teckenkryss()
                                    If grupp_true = 1 Then sanna_grupp(ax) += 1
                                End If

                                'Kontrollerar att grupptyp 25= tecken tvaor i utgångsfiltren är uppfyllda
                                If Hittat_gruppfilter_filtertyp(ax, b) = 25 Then
                                    Kontrollera_grupp_teckentvaor()
                                    If grupp_true = 1 Then sanna_grupp(ax) += 1
                                End If

                                'Kontrollerar att grupptyp 26= tecken ekt i utgångsfiltren är uppfyllda
                                If Hittat_gruppfilter_filtertyp(ax, b) = 26 Then
                                    Kontrollera_grupp_teckenekt()
                                    If grupp_true = 1 Then sanna_grupp(ax) += 1
                                End If

                                'Kontrollerar att grupptyp 27= tecken följd ettor i utgångsfiltren är uppfyllda
                                If Hittat_gruppfilter_filtertyp(ax, b) = 27 Then
                                    Kontrollera_grupp_tecken_följdettor()
                                    If grupp_true = 1 Then sanna_grupp(ax) += 1
                                End If

                                'Kontrollerar att grupptyp 28= tecken följd kryss i utgångsfiltren är uppfyllda
                                If Hittat_gruppfilter_filtertyp(ax, b) = 28 Then
                                    Kontrollera_grupp_teckenföljdkryss()
                                    If grupp_true = 1 Then sanna_grupp(ax) += 1
                                End If

                                'Kontrollerar att grupptyp 29= tecken följd tvaor i utgångsfiltren är uppfyllda
                                If Hittat_gruppfilter_filtertyp(ax, b) = 29 Then
                                    Kontrollera_grupp_tecken_följdtvaor()
                                    If grupp_true = 1 Then sanna_grupp(ax) += 1
                                End If


                                'Kontrollerar att grupptyp 30= tecken följd ekt i utgångsfiltren är uppfyllda
                                If Hittat_gruppfilter_filtertyp(ax, b) = 30 Then
                                    Kontrollera_grupp_tecken_följdekt()
                                    If grupp_true = 1 Then sanna_grupp(ax) += 1
                                End If

                                'Kontrollerar att grupptyp 31= tecken lucka ettor i utgångsfiltren är uppfyllda
                                If Hittat_gruppfilter_filtertyp(ax, b) = 31 Then
                                    Kontrollera_grupp_tecken_luckaettor()
                                    If grupp_true = 1 Then sanna_grupp(ax) += 1
                                End If

                                'Kontrollerar att grupptyp 32= tecken lucka kryss i utgångsfiltren är uppfyllda
                                If Hittat_gruppfilter_filtertyp(ax, b) = 32 Then
                                    Kontrollera_grupp_tecken_luckakryss()
                                    If grupp_true = 1 Then sanna_grupp(ax) += 1
                                End If

                                'Kontrollerar att grupptyp 33= tecken lucka tvaor i utgångsfiltren är uppfyllda
                                If Hittat_gruppfilter_filtertyp(ax, b) = 33 Then
                                    Kontrollera_grupp_tecken_luckatvaor()
                                    If grupp_true = 1 Then sanna_grupp(ax) += 1
                                End If

                                'Kontrollerar att grupptyp 34= tecken lucka ekt i utgångsfiltren är uppfyllda
                                If Hittat_gruppfilter_filtertyp(ax, b) = 34 Then
                                    Kontrollera_grupp_tecken_luckaekt()
                                    If grupp_true = 1 Then sanna_grupp(ax) += 1
                                End If

                                'Kontrollerar att grupptyp 149= Produkt i utgångsfiltren är uppfyllda
                                If Hittat_gruppfilter_filtertyp(ax, b) = 149 Then
                                    Kontrollera_grupp_produkt()
                                    If grupp_true = 1 Then sanna_grupp(ax) += 1
                                End If

                                ' Block 4 has an abort test before type 150 that the other blocks
                                ' lack, and none at the end of each slot. The test after the slot
                                ' loop is its last chance for each group.
                                If avbryt Then GoTo slut
                                If Hittat_gruppfilter_filtertyp(ax, b) = 150 Then
                                    Kontrollera_grupp_u_sekvenser()
                                    If grupp_true = 1 Then sanna_grupp(ax) += 1
                                End If

                                If Hittat_gruppfilter_filtertyp(ax, b) = 151 Then
                                    Kontrollera_grupp_produkt_odds()
                                    If grupp_true = 1 Then sanna_grupp(ax) += 1
                                End If

                                If Hittat_gruppfilter_filtertyp(ax, b) = 165 Then
                                    Kontrollera_grupp_odds_antal()
                                    If grupp_true = 1 Then sanna_grupp(ax) += 1
                                End If

                            Next

                            ' Checked once per group, after all of its slots. An abort raised
                            ' during the last group of the last row still skips the result row.
                            If avbryt Then GoTo slut
                            ' Adds this group's passes to the row total. A group flagged in
                            ' several blocks is counted again here, independently of its counts in
                            ' earlier blocks.
                            hjalp1 += sanna_grupp(ax)
                        End If
                    End If

                Next

                'LÄGGER TILLS FLYTANDE GRUPPSPÄRR 4
                If hjalp1 >= grupper_flytande_min(4) And hjalp1 <= grupper_flytande_max(4) Then
                    ' Counts a survivor whose total lies within the inclusive bounds at index 4 of
                    ' the min and max arrays.
                    antal_summarader_hittade += 1
                    ' Packs the kept row forward. After the last enabled block, the front slots
                    ' hold the surviving rows in their original relative order.
                    filtreradenkelrad_usystem(antal_summarader_hittade) = filtreradenkelrad_usystem(j)

                End If


            Next


            '*******************************************************************
            'REDOVISNING FLYTANDE GRUPP SPÄRR 4
            '*******************************************************************
            Me.DataGridView7.Rows.Add()
            Me.DataGridView7.Rows.Add()
            Me.DataGridView7.Rows.Add()
            Me.DataGridView7.Rows.Add()
            ' Block 4's figures go to grid row 3.
            Me.DataGridView7.Rows(3).Cells(0).Value = "Flytande grupper nr:4"
            Me.DataGridView7.Rows(3).Cells(1).Value = antal_summarader_hittade
            ' The share is relative to block 4's own input, using the same two-decimal truncation.
            Me.DataGridView7.Rows(3).Cells(2).Value = Int(10000 * antal_summarader_hittade / antalet_kombinationer_utgangsram) / 100
            Me.DataGridView7.Rows(3).Cells(3).Value = antalet_kombinationer_utgangsram - antal_summarader_hittade
            Me.DataGridView7.Rows(3).Cells(4).Value = Int(10000 * (antalet_kombinationer_utgangsram - antal_summarader_hittade) / antalet_kombinationer_utgangsram) / 100
            ' The last cell 5 shows what fraction of the fixed total survives every enabled block.
            Me.DataGridView7.Rows(3).Cells(5).Value = Int(10000 * antal_summarader_hittade / antalet_kombinationer_grundram_fast) / 100


            ' After this, the row count holds the final number of rows that passed all enabled
            ' blocks, and the first that many slots of filtreradenkelrad_usystem hold those rows.
            antalet_kombinationer_utgangsram = antal_summarader_hittade 'lagrar hittade grupperade utgångsrader i antalet_kombinationer_utgangsram

        End If


        ' Block 4 is marked done whether or not it ran.
        Label31.Text = "100%"
        Label31.BackColor = Color.LightGreen

        ' Form2's GroupBox3 turns LightGreen only on normal completion, because every abort jumps
        ' past this line to slut.
        Form2.GroupBox3.BackColor = Color.LightGreen

' The single exit point for every abort test. Nothing runs after it, so the labels, grid rows and
' counts stay as they were when the abort was seen.
slut:

    End Sub


End Class
