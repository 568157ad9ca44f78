Imports System.IO
Partial Public Class Form17
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Builds the working set of rows for the base frame, then runs the reduction filters over it.
    ''' In mode 0 of filtrera_statistiska_rader it enumerates every row the grundram selections
    ''' allow. In modes 1, 2 and above 2 it reads rows from one of three statistics files instead.
    ''' Each enabled filter is then called in a fixed order, with an abort check, a progress step
    ''' and a grid row visibility update between calls. If nothing aborts, the remaining rows are
    ''' copied to filtreradenkelrad_usystem, and per-match outcome counts and percentages go to
    ''' grundram_tabell and Form90.DataGridView2.
    ''' </summary>
    Sub Grundramsstart()
        ' Starts from a clean display. It hides Form19, recolours the Form2 group box, resets a
        ' label and empties the six result grids, so no figures from an earlier run stay visible
        ' while this run works. Every row of Form89's base-frame grid is shown again, so the steps
        ' below hide there only the filters that are off in this run.
        Form19.Hide()
        Form2.GroupBox3.BackColor = Color.AliceBlue
        Form2.Label19.Text = "-"
        DataGridView2.Rows.Clear()
        DataGridView3.Rows.Clear()
        DataGridView4.Rows.Clear()
        DataGridView5.Rows.Clear()
        DataGridView6.Rows.Clear()
        DataGridView7.Rows.Clear()
        For Each statistikrad As DataGridViewRow In Form89.DataGridView1.Rows
            statistikrad.Visible = True
        Next

        ' From here on, any runtime error continues execution at the next statement instead of
        ' leaving the method. A step that stops part way therefore leaves the shared arrays,
        ' counters and controls in whatever state it reached, and the run carries on with the
        ' following step.
        On Error Resume Next

        ' Stores a high resolution timer reading in the shared starttiden before any rows are
        ' built, so the elapsed time of the whole run can be measured from this point.
        starttiden = XAPI2000.HiResTimer_GetElapsedTime()
        Form2.Label9.Text = "-"
        Form2.Label29.Text = "-"
        Form2.Label11.Text = "-"

        ' r serves as the match index in the frame loop below; m, ve and sd are working values.
        Dim m, ve, r As Single
        Dim sd As Byte
        sd = 0
        ' For each match, min_av and max_av bound the outcome codes to enumerate and ordinarie_e
        ' is the loop step. Index 0 is never used; matches run from 1 to 14.
        Dim min_av(14) As Byte
        Dim max_av(14) As Byte
        Dim ordinarie_e(14) As Byte

        ' The default for every position is the range 4 to 4, which runs its loop exactly once
        ' with the value 4. Positions beyond spelobjekt therefore add a constant 4 to every row
        ' string without multiplying the row count. A played match with no outcome selected gets
        ' the same default.
        For a = 1 To 14
            min_av(a) = 4
            max_av(a) = 4
            ordinarie_e(a) = 1
        Next

        ' Positions above spelobjekt are never read from grundram and keep the default from the
        ' loop above.
        For r = 1 To spelobjekt 'För varje system, om bara ett grundram dvs 1 och ej 2 eller 3
            ' sd is rebuilt for each match as a three bit mask of the selected outcomes:
            ' grundram(r,1) adds 1, grundram(r,2) adds 2 and grundram(r,3) adds 4. For example,
            ' outcomes 1 and 3 give sd = 5, and all three give 7.
            sd = 0
            If grundram(r, 1) = True Then sd = sd + 1
            If grundram(r, 2) = True Then sd = sd + 2
            If grundram(r, 3) = True Then sd = sd + 4
            ' Each mask value from 1 to 7 maps to a start, end and step whose loop yields exactly
            ' the selected codes 1, 2 and 3. A single selected outcome gives a range with one
            ' value, so that match does not multiply the row count.
            If sd = 1 Then
                min_av(r) = 1
                max_av(r) = 1
                ordinarie_e(r) = 1
            End If
            If sd = 2 Then
                min_av(r) = 2
                max_av(r) = 2
                ordinarie_e(r) = 2
            End If
            ' Mask 3, with outcomes 1 and 2, is the contiguous range 1 to 2 with step 1.
            If sd = 3 Then
                min_av(r) = 1
                max_av(r) = 2
                ordinarie_e(r) = 1
            End If
            ' Mask 4 alone gives the one-value range 3 to 3.
            If sd = 4 Then
                min_av(r) = 3
                max_av(r) = 3
                ordinarie_e(r) = 1
            End If
            ' Mask 5 selects codes 1 and 3 but not 2, so the range 1 to 3 uses step 2. The loop
            ' yields 1, then 3, then stops. This is the only case that needs a step other than 1.
            If sd = 5 Then
                min_av(r) = 1
                max_av(r) = 3
                ordinarie_e(r) = 2
            End If
            ' Mask 6, with outcomes 2 and 3, yields 2 and 3. Mask 7 below yields all of 1, 2 and
            ' 3.
            If sd = 6 Then
                min_av(r) = 2
                max_av(r) = 3
                ordinarie_e(r) = 1
            End If
            If sd = 7 Then
                min_av(r) = 1
                max_av(r) = 3
                ordinarie_e(r) = 1
            End If

        Next


        ' The counter doubles as the 1-based write index into filtreradenkelrad. It must start at
        ' zero before either the generator or a file load fills the arrays.
        antalet_kombinationer_grundram = 0
        ' Lets the form repaint the cleared grids and labels before the long enumeration or file
        ' read keeps the UI thread busy.
        My.Application.DoEvents()


        ' Mode 0 enumerates the frame. Any other value of filtrera_statistiska_rader skips these
        ' loops and loads rows from a statistics file further down.
        If filtrera_statistiska_rader = 0 Then
            ' Fourteen nested loops, with match 1 outermost and match 14 innermost. The last match
            ' changes fastest, so rows come out in ascending code order. The row count is the
            ' product of the options per match. With matches 1 and 2 each offering 1 and 3 and all
            ' others fixed, there are 4 rows, in the order 11, 13, 31, 33 for the first two
            ' positions.
            For kaa = min_av(1) To max_av(1) Step ordinarie_e(1)
                For Ab = min_av(2) To max_av(2) Step ordinarie_e(2)
                    For Ac = min_av(3) To max_av(3) Step ordinarie_e(3)
                        For Ad = min_av(4) To max_av(4) Step ordinarie_e(4)
                            For ae = min_av(5) To max_av(5) Step ordinarie_e(5)
                                For af = min_av(6) To max_av(6) Step ordinarie_e(6)
                                    For ag = min_av(7) To max_av(7) Step ordinarie_e(7)
                                        For ah = min_av(8) To max_av(8) Step ordinarie_e(8)
                                            For ai = min_av(9) To max_av(9) Step ordinarie_e(9)
                                                For aj = min_av(10) To max_av(10) Step ordinarie_e(10)
                                                    For ak = min_av(11) To max_av(11) Step ordinarie_e(11)
                                                        For al = min_av(12) To max_av(12) Step ordinarie_e(12)
                                                            For am = min_av(13) To max_av(13) Step ordinarie_e(13)
                                                                For an = min_av(14) To max_av(14) Step ordinarie_e(14)

                                                                    ' One pass through the innermost body produces one
                                                                    ' row. The counter is raised before the write, so
                                                                    ' row numbers start at 1.
                                                                    antalet_kombinationer_grundram = antalet_kombinationer_grundram + 1

                                                                    ' Concatenating the fourteen loop values gives a
                                                                    ' fourteen-character string with one digit per
                                                                    ' position. With spelobjekt = 2 and values 1 and 3,
                                                                    ' the row is "13" followed by twelve 4s from the
                                                                    ' default ranges.
                                                                    filtreradenkelrad(antalet_kombinationer_grundram) = kaa & Ab & Ac & Ad & ae & af & ag & ah & ai & aj & ak & al & am & an
                                                                    ' In this mode the field is written only here. After
                                                                    ' the loops it therefore holds the full generated
                                                                    ' count, whatever happens to the working count
                                                                    ' afterwards.
                                                                    antalet_kombinationer_grundram_fast = antalet_kombinationer_grundram
                                                                    ' Each new row starts unmarked in reducerad_rad, so
                                                                    ' a mark left from an earlier run cannot carry over
                                                                    ' to this row.
                                                                    reducerad_rad(antalet_kombinationer_grundram) = False

                                                                    ' Stops generation once the count passes 1594323,
                                                                    ' the same bound used when clearing the arrays for
                                                                    ' file loads. Setting avbryt makes the abort checks
                                                                    ' further down end the method before any results or
                                                                    ' tallies are produced.
                                                                    If antalet_kombinationer_grundram > 1594323 Then
                                                                        avbryt = True
                                                                        ' Jumping to the label leaves all fourteen loops at
                                                                        ' once. The working count is left at 1594324, and
                                                                        ' that last row has already been written.
                                                                        GoTo 1
                                                                    End If
                                                                Next
                                                            Next
                                                        Next
                                                    Next
                                                Next
                                            Next
                                        Next
                                    Next
                                Next
                            Next
                        Next
                    Next
                Next
            Next
            ' Generation is complete; control joins the path shared with the file modes.
            GoTo 1
        End If
1:
10:
        m = 0
        ' rad counts the lines read from a statistics file and is reused later as the loop index
        ' of the outcome tally. It starts at zero because it is a fresh local in each call.
        Dim rad As Single
        'Load data

        If filtrera_statistiska_rader = 1 Then

            ' Clears every slot up to 1594323 first, so entries from a previous, longer run cannot
            ' remain past the file's last line. reducerad_rad is reset for the same reason.
            For x = 1 To 1594323
                filtreradenkelrad(x) = ""
                reducerad_rad(x) = False
            Next
            ' Mode 1 reads the first of the three statistics files from the statistik folder under
            ' exePath. The Using block closes the reader when the loop ends, or when an error
            ' leaves the block.
            Using sr As StreamReader = File.OpenText(exePath & "\statistik\europatipset_statistik.txt")

                ' Each line becomes one row exactly as read, with no check of length or content.
                ' The tally at the end reads one character per match position from these strings,
                ' so only characters 1, 2 and 3 in the played positions are counted.
                Do While Not sr.EndOfStream
                    rad = rad + 1
                    filtreradenkelrad(rad) = sr.ReadLine
                    reducerad_rad(rad) = False
                Loop

            End Using
            ' The working count becomes the number of lines read, so an empty file gives zero rows
            ' and the later tally is skipped. The fixed total that column 5 of the grids divides by
            ' is the same number of lines.
            antalet_kombinationer_grundram = rad
            antalet_kombinationer_grundram_fast = rad
        End If

        ' Mode 2 performs the same clear-and-load sequence on the second statistics file.
        If filtrera_statistiska_rader = 2 Then

            For x = 1 To 1594323
                filtreradenkelrad(x) = ""
                reducerad_rad(x) = False
            Next
            ' As in mode 1, rad continues from zero and becomes the row count at the end.
            Using sr As StreamReader = File.OpenText(exePath & "\statistik\stryktipset_statistik.txt")

                Do While Not sr.EndOfStream
                    rad = rad + 1
                    filtreradenkelrad(rad) = sr.ReadLine
                    reducerad_rad(rad) = False
                Loop

            End Using
            antalet_kombinationer_grundram = rad
            antalet_kombinationer_grundram_fast = rad
        End If

        ' Any mode value above 2 loads from the third statistics file in the same way. Every value
        ' other than 0, 1 and 2 lands here.
        If filtrera_statistiska_rader > 2 Then

            For x = 1 To 1594323
                filtreradenkelrad(x) = ""
                reducerad_rad(x) = False
            Next
            Using sr As StreamReader = File.OpenText(exePath & "\statistik\topptipset_statistik.txt")

                Do While Not sr.EndOfStream
                    rad = rad + 1
                    filtreradenkelrad(rad) = sr.ReadLine
                    reducerad_rad(rad) = False
                Loop

            End Using
            ' From this point every source has set antalet_kombinationer_grundram as the number of
            ' rows the filters start from.
            antalet_kombinationer_grundram = rad
            antalet_kombinationer_grundram_fast = rad
        End If
        ' All three Form2 bars restart at zero before filtering begins.
        Form2.ProgressBar1.Value = 0
        Form2.ProgressBar2.Value = 0
        Form2.ProgressBar3.Value = 0
        My.Application.DoEvents()

        ' Called before the first percentage is shown. Every progress text below divides the
        ' number of filters run by totalt_antal_grundramsfilter.
        Beraknaantalgrundramsfilter()

        ' g counts the filters actually called in this pass. As a Byte it holds up to 255, more
        ' than the number of filter steps below.
        Dim g As Byte
        g = 0
        ' Every progress label starts red at zero. Within this method, only Label4 is updated
        ' afterwards; the others keep this reset text.
        Label4.Text = "Testade 0 %"
        Label4.BackColor = Color.Red
        Label6.Text = "Testade 0 %"
        Label6.BackColor = Color.Red
        Label9.Text = "Testade 0 %"
        Label9.BackColor = Color.Red
        Label11.Text = "Testade 0 %"
        Label11.BackColor = Color.Red
        Label12.Text = "Testade 0 %"
        Label12.BackColor = Color.Red
        Label14.Text = "Testade 0 %"
        Label14.BackColor = Color.Red
        Label16.Text = "Testade 0 %"
        Label16.BackColor = Color.Red
        Label18.Text = "Testade 0 %"
        Label18.BackColor = Color.Red
        Label20.Text = "Testade 0 %"
        Label20.BackColor = Color.Red
        Label31.Text = "Testade 0 %"
        Label31.BackColor = Color.Red
        Label33.Text = "Testade 0 %"
        Label33.BackColor = Color.Red
        Label29.Text = "Testade 0 %"
        Label29.BackColor = Color.Red

        ' Every filter step follows the same pattern. If its flag in filter() is set, the filter
        ' is called, DoEvents runs, the matching row of DataGridView1 is shown and g goes up. If
        ' not, that row is hidden in both DataGridView1 and Form89.DataGridView1. The grid row
        ' number is the step's position in this sequence, while the flag index is not: the fourth
        ' step uses filter(21) for row 3.
        If filter(1) = True Then
            Filtrera_antalettor_grundram()

            My.Application.DoEvents()
            ' An enabled step makes its row visible in this form's grid; the same row in Form89's
            ' grid was shown at the start of the run.
            DataGridView1.Rows(0).Visible = True
            g = g + 1
            ' The shown percentage is truncated to two decimals. With g = 3 and
            ' totalt_antal_grundramsfilter = 7, 10000 * 3 / 7 = 4285.71; Int gives 4285, so the
            ' label reads 42.85 %.
            Label4.Text = "Testade  " & Int(10000 * g / totalt_antal_grundramsfilter) / 100 & " %"
        Else
            ' A disabled filter's row is hidden in Form89's grid as well, so both grids list only
            ' the filters that took part.
            DataGridView1.Rows(0).Visible = False
            Form89.DataGridView1.Rows(0).Visible = False
        End If

        ' ProgressBar1 receives the number of steps passed, one per step, rather than a
        ' percentage.
        Form2.ProgressBar1.Value = 1
        ' DoEvents lets the window process queued messages between two filters, so the bars and
        ' labels repaint while the run is in progress.
        My.Application.DoEvents()

        ' If an abort was set at any point before, including by the generation cap, the method
        ' ends here with the labels and bars as they stand. The copy to filtreradenkelrad_usystem
        ' and the outcome tallies at the end are then not made.
        If avbryt = True Then
            Exit Sub
        End If
        ' Row 1 is driven by filter(2) and row 2 by filter(3). Because flag numbers and grid rows
        ' follow different layouts, adding or moving a step means adjusting both the flag index
        ' and the row index by hand.
        If filter(2) = True Then
            Filtrera_antalkryss_grundram()
            My.Application.DoEvents()
            DataGridView1.Rows(1).Visible = True
            g = g + 1
            Label4.Text = "Testade  " & Int(10000 * g / totalt_antal_grundramsfilter) / 100 & " %"
        Else
            DataGridView1.Rows(1).Visible = False
            Form89.DataGridView1.Rows(1).Visible = False
        End If

        Form2.ProgressBar1.Value = 2
        If avbryt = True Then
            Exit Sub
        End If
        If filter(3) = True Then
            Filtrera_antaltvaor_grundram()

            My.Application.DoEvents()
            DataGridView1.Rows(2).Visible = True
            g = g + 1
            Label4.Text = "Testade  " & Int(10000 * g / totalt_antal_grundramsfilter) / 100 & " %"
        Else
            DataGridView1.Rows(2).Visible = False
            Form89.DataGridView1.Rows(2).Visible = False
        End If

        If avbryt = True Then
            Exit Sub
        End If
        Form2.ProgressBar1.Value = 3
        ' Row 3 is driven by filter(21), not filter(4). The next three rows return to filter(4),
        ' filter(5) and filter(6).
        If filter(21) = True Then
            Filtrera_antalekt_grundram()
            My.Application.DoEvents()
            DataGridView1.Rows(3).Visible = True
            g = g + 1
            Label4.Text = "Testade  " & Int(10000 * g / totalt_antal_grundramsfilter) / 100 & " %"
        Else
            DataGridView1.Rows(3).Visible = False
            Form89.DataGridView1.Rows(3).Visible = False
        End If

        If avbryt = True Then
            Exit Sub
        End If
        Form2.ProgressBar1.Value = 4
        ' Rows 4, 5 and 6 take filter(4) to filter(6), and row 7 jumps again, to filter(22).
        If filter(4) = True Then
            Filtrera_antalettor_ifoljd_grundram()
            My.Application.DoEvents()
            DataGridView1.Rows(4).Visible = True
            g = g + 1
            Label4.Text = "Testade  " & Int(10000 * g / totalt_antal_grundramsfilter) / 100 & " %"
        Else
            DataGridView1.Rows(4).Visible = False
            Form89.DataGridView1.Rows(4).Visible = False
        End If

        If avbryt = True Then
            Exit Sub
        End If
        Form2.ProgressBar1.Value = 5
        If filter(5) = True Then
            Filtrera_antalkryss_ifoljd_grundram()
            My.Application.DoEvents()
            DataGridView1.Rows(5).Visible = True
            g = g + 1
            Label4.Text = "Testade  " & Int(10000 * g / totalt_antal_grundramsfilter) / 100 & " %"
        Else
            DataGridView1.Rows(5).Visible = False
            Form89.DataGridView1.Rows(5).Visible = False
        End If

        If avbryt = True Then
            Exit Sub
        End If
        Form2.ProgressBar1.Value = 6
        If filter(6) = True Then
            Filtrera_antaltvaor_ifoljd_grundram()
            My.Application.DoEvents()
            DataGridView1.Rows(6).Visible = True
            g = g + 1
            Label4.Text = "Testade  " & Int(10000 * g / totalt_antal_grundramsfilter) / 100 & " %"
        Else
            DataGridView1.Rows(6).Visible = False
            Form89.DataGridView1.Rows(6).Visible = False
        End If

        If avbryt = True Then
            Exit Sub
        End If
        Form2.ProgressBar1.Value = 7
        If filter(22) = True Then
            Filtrera_antalekt_foljd_grundram()
            My.Application.DoEvents()
            DataGridView1.Rows(7).Visible = True
            g = g + 1
            Label4.Text = "Testade  " & Int(10000 * g / totalt_antal_grundramsfilter) / 100 & " %"
        Else
            DataGridView1.Rows(7).Visible = False
            Form89.DataGridView1.Rows(7).Visible = False
        End If

        If avbryt = True Then
            Exit Sub
        End If
        Form2.ProgressBar1.Value = 8
        ' Rows 8 to 10 take filter(7) to filter(9), and row 11 takes filter(23), the same layout
        ' as the two groups above.
        If filter(7) = True Then
            Filtrera_antal_ettor_lucka_grundram()
            My.Application.DoEvents()
            DataGridView1.Rows(8).Visible = True
            g = g + 1
            Label4.Text = "Testade  " & Int(10000 * g / totalt_antal_grundramsfilter) / 100 & " %"
        Else
            DataGridView1.Rows(8).Visible = False
            Form89.DataGridView1.Rows(8).Visible = False
        End If

        If avbryt = True Then
            Exit Sub
        End If
        Form2.ProgressBar1.Value = 9
        If filter(8) = True Then
            Filtrera_antal_kryss_lucka_grundram()
            My.Application.DoEvents()
            DataGridView1.Rows(9).Visible = True
            g = g + 1
            Label4.Text = "Testade  " & Int(10000 * g / totalt_antal_grundramsfilter) / 100 & " %"
        Else
            DataGridView1.Rows(9).Visible = False
            Form89.DataGridView1.Rows(9).Visible = False
        End If
        Form2.ProgressBar1.Value = 10
        If avbryt = True Then
            Exit Sub
        End If
        If filter(9) = True Then
            Filtrera_antal_tvaor_lucka_grundram()
            My.Application.DoEvents()
            DataGridView1.Rows(10).Visible = True
            g = g + 1
            Label4.Text = "Testade  " & Int(10000 * g / totalt_antal_grundramsfilter) / 100 & " %"
        Else
            Form89.DataGridView1.Rows(10).Visible = False
            DataGridView1.Rows(10).Visible = False
        End If

        If avbryt = True Then
            Exit Sub
        End If
        Form2.ProgressBar1.Value = 11
        If filter(23) = True Then
            Filtrera_antalekt_lucka_grundram()
            My.Application.DoEvents()
            DataGridView1.Rows(11).Visible = True
            g = g + 1
            Label4.Text = "Testade  " & Int(10000 * g / totalt_antal_grundramsfilter) / 100 & " %"
        Else
            DataGridView1.Rows(11).Visible = False
            Form89.DataGridView1.Rows(11).Visible = False
        End If
        Form2.ProgressBar1.Value = 12
        ' Rows 12 to 14 take filter(10) to filter(12). Rows 15 and 16 then take filter(24) and
        ' filter(25), in that order.
        If filter(10) = True Then
            Filtrera_antal_ettor_singlar_grundram()
            My.Application.DoEvents()
            DataGridView1.Rows(12).Visible = True
            g = g + 1
            Label4.Text = "Testade  " & Int(10000 * g / totalt_antal_grundramsfilter) / 100 & " %"
        Else
            DataGridView1.Rows(12).Visible = False
            Form89.DataGridView1.Rows(12).Visible = False
        End If

        If avbryt = True Then
            Exit Sub
        End If
        Form2.ProgressBar1.Value = 13
        If filter(11) = True Then
            Filtrera_antal_kryss_singlar_grundram()
            My.Application.DoEvents()
            DataGridView1.Rows(13).Visible = True
            g = g + 1
            Label4.Text = "Testade  " & Int(10000 * g / totalt_antal_grundramsfilter) / 100 & " %"
        Else
            DataGridView1.Rows(13).Visible = False
            Form89.DataGridView1.Rows(13).Visible = False
        End If

        If avbryt = True Then
            Exit Sub
        End If
        Form2.ProgressBar1.Value = 14
        If filter(12) = True Then
            Filtrera_antal_tvaor_singlar_grundram()
            My.Application.DoEvents()
            DataGridView1.Rows(14).Visible = True
            g = g + 1
            Label4.Text = "Testade  " & Int(10000 * g / totalt_antal_grundramsfilter) / 100 & " %"
        Else
            DataGridView1.Rows(14).Visible = False
            Form89.DataGridView1.Rows(14).Visible = False
        End If

        If avbryt = True Then
            Exit Sub
        End If
        Form2.ProgressBar1.Value = 15
        If filter(24) = True Then
            Filtrera_antal1x2_singlar_grundram()
            My.Application.DoEvents()
            DataGridView1.Rows(15).Visible = True
            g = g + 1
            Label4.Text = "Testade  " & Int(10000 * g / totalt_antal_grundramsfilter) / 100 & " %"
        Else
            DataGridView1.Rows(15).Visible = False
            Form89.DataGridView1.Rows(15).Visible = False
        End If

        If avbryt = True Then
            Exit Sub
        End If
        Form2.ProgressBar1.Value = 16
        If filter(25) = True Then
            Filtrera_antalekt_singlar_grundram()
            My.Application.DoEvents()
            DataGridView1.Rows(16).Visible = True
            g = g + 1
            Label4.Text = "Testade  " & Int(10000 * g / totalt_antal_grundramsfilter) / 100 & " %"
        Else
            DataGridView1.Rows(16).Visible = False
            Form89.DataGridView1.Rows(16).Visible = False
        End If

        If avbryt = True Then
            Exit Sub
        End If
        Form2.ProgressBar1.Value = 17
        ' Rows 17 to 19 take filter(13) to filter(15). Row 20 takes filter(27) and row 21 takes
        ' filter(26), so here the higher flag comes first.
        If filter(13) = True Then
            Filtrera_antal_ettor_dubletter_grundram()
            My.Application.DoEvents()
            DataGridView1.Rows(17).Visible = True
            g = g + 1
            Label4.Text = "Testade  " & Int(10000 * g / totalt_antal_grundramsfilter) / 100 & " %"
        Else
            DataGridView1.Rows(17).Visible = False
            Form89.DataGridView1.Rows(17).Visible = False
        End If

        If avbryt = True Then
            Exit Sub
        End If
        Form2.ProgressBar1.Value = 18
        If filter(14) = True Then
            Filtrera_antal_kryss_dubletter_grundram()
            My.Application.DoEvents()
            DataGridView1.Rows(18).Visible = True
            g = g + 1
            Label4.Text = "Testade  " & Int(10000 * g / totalt_antal_grundramsfilter) / 100 & " %"
        Else
            DataGridView1.Rows(18).Visible = False
            Form89.DataGridView1.Rows(18).Visible = False
        End If

        If avbryt = True Then
            Exit Sub
        End If
        Form2.ProgressBar1.Value = 19
        If filter(15) = True Then
            Filtrera_antal_tvaor_dubletter_grundram()
            My.Application.DoEvents()
            DataGridView1.Rows(19).Visible = True
            g = g + 1
            Label4.Text = "Testade  " & Int(10000 * g / totalt_antal_grundramsfilter) / 100 & " %"
        Else
            DataGridView1.Rows(19).Visible = False
            Form89.DataGridView1.Rows(19).Visible = False
        End If

        If avbryt = True Then
            Exit Sub
        End If
        Form2.ProgressBar1.Value = 20
        If filter(27) = True Then
            Filtrera_antal_1x2_dubletter_grundram()
            My.Application.DoEvents()
            DataGridView1.Rows(20).Visible = True
            g = g + 1
            Label4.Text = "Testade  " & Int(10000 * g / totalt_antal_grundramsfilter) / 100 & " %"
        Else
            DataGridView1.Rows(20).Visible = False
            Form89.DataGridView1.Rows(20).Visible = False
        End If
        Form2.ProgressBar1.Value = 21
        If avbryt = True Then
            Exit Sub
        End If
        If filter(26) = True Then
            Filtrera_antal_ekt_dubletter_grundram()
            My.Application.DoEvents()
            DataGridView1.Rows(21).Visible = True
            g = g + 1
            Label4.Text = "Testade  " & Int(10000 * g / totalt_antal_grundramsfilter) / 100 & " %"
        Else
            DataGridView1.Rows(21).Visible = False
            Form89.DataGridView1.Rows(21).Visible = False
        End If
        Form2.ProgressBar1.Value = 22
        If avbryt = True Then
            Exit Sub
        End If
        ' Rows 22 to 24 take filter(16) to filter(18). Row 25 then takes filter(29) and row 26
        ' takes filter(28), again with the higher flag first.
        If filter(16) = True Then
            Filtrera_antal_ettor_tripplar_grundram()
            My.Application.DoEvents()
            DataGridView1.Rows(22).Visible = True
            g = g + 1
            Label4.Text = "Testade  " & Int(10000 * g / totalt_antal_grundramsfilter) / 100 & " %"
        Else
            DataGridView1.Rows(22).Visible = False
            Form89.DataGridView1.Rows(22).Visible = False
        End If
        Form2.ProgressBar1.Value = 23
        If avbryt = True Then
            Exit Sub
        End If
        If filter(17) = True Then
            Filtrera_antal_kryss_tripplar_grundram()
            My.Application.DoEvents()
            DataGridView1.Rows(23).Visible = True
            g = g + 1
            Label4.Text = "Testade  " & Int(10000 * g / totalt_antal_grundramsfilter) / 100 & " %"
        Else
            DataGridView1.Rows(23).Visible = False
            Form89.DataGridView1.Rows(23).Visible = False
        End If

        If avbryt = True Then
            Exit Sub
        End If
        Form2.ProgressBar1.Value = 24
        If filter(18) = True Then
            Filtrera_antal_tvaor_tripplar_grundram()
            My.Application.DoEvents()
            DataGridView1.Rows(24).Visible = True
            g = g + 1
            Label4.Text = "Testade  " & Int(10000 * g / totalt_antal_grundramsfilter) / 100 & " %"
        Else
            DataGridView1.Rows(24).Visible = False
            Form89.DataGridView1.Rows(24).Visible = False
        End If

        If avbryt = True Then
            Exit Sub
        End If
        Form2.ProgressBar1.Value = 25
        If filter(29) = True Then
            Filtrera_antal_1x2_tripplar_grundram()
            My.Application.DoEvents()
            DataGridView1.Rows(25).Visible = True
            g = g + 1
            Label4.Text = "Testade  " & Int(10000 * g / totalt_antal_grundramsfilter) / 100 & " %"
        Else
            DataGridView1.Rows(25).Visible = False
            Form89.DataGridView1.Rows(25).Visible = False
        End If
        If avbryt = True Then
            Exit Sub
        End If
        Form2.ProgressBar1.Value = 26
        If filter(28) = True Then
            Filtrera_antal_ekt_tripplar_grundram()
            My.Application.DoEvents()
            DataGridView1.Rows(26).Visible = True
            g = g + 1
            Label4.Text = "Testade  " & Int(10000 * g / totalt_antal_grundramsfilter) / 100 & " %"
        Else
            DataGridView1.Rows(26).Visible = False
            Form89.DataGridView1.Rows(26).Visible = False
        End If

        If avbryt = True Then
            Exit Sub
        End If
        Form2.ProgressBar1.Value = 27
        ' Rows 27 and 28 take filter(19) and filter(20); rows 29 and 30 that follow take
        ' filter(35) and filter(36).
        If filter(19) = True Then
            Filtrera_filtertyp_grundram()
            My.Application.DoEvents()
            DataGridView1.Rows(27).Visible = True
            g = g + 1
            Label4.Text = "Testade  " & Int(10000 * g / totalt_antal_grundramsfilter) / 100 & " %"
        Else
            DataGridView1.Rows(27).Visible = False
            Form89.DataGridView1.Rows(27).Visible = False
        End If

        If avbryt = True Then
            Exit Sub
        End If
        Form2.ProgressBar1.Value = 28
        If filter(20) = True Then
            Filtrera_sekvenstyp_grundram()
            My.Application.DoEvents()
            DataGridView1.Rows(28).Visible = True
            g = g + 1
            Label4.Text = "Testade  " & Int(10000 * g / totalt_antal_grundramsfilter) / 100 & " %"
        Else
            DataGridView1.Rows(28).Visible = False
            Form89.DataGridView1.Rows(28).Visible = False
        End If

        If avbryt = True Then
            Exit Sub
        End If
        Form2.ProgressBar1.Value = 29
        If filter(35) = True Then
            Filtrera_inverstyper_grundram()
            My.Application.DoEvents()
            DataGridView1.Rows(29).Visible = True
            g = g + 1
            Label4.Text = "Testade  " & Int(10000 * g / totalt_antal_grundramsfilter) / 100 & " %"
        Else
            DataGridView1.Rows(29).Visible = False
            Form89.DataGridView1.Rows(29).Visible = False
        End If

        If avbryt = True Then
            Exit Sub
        End If
        Form2.ProgressBar1.Value = 30
        If filter(36) = True Then
            Filtrera_inverssekvenser_grundram()
            My.Application.DoEvents()
            DataGridView1.Rows(30).Visible = True
            g = g + 1
            Label4.Text = "Testade  " & Int(10000 * g / totalt_antal_grundramsfilter) / 100 & " %"
        Else
            DataGridView1.Rows(30).Visible = False
            Form89.DataGridView1.Rows(30).Visible = False
        End If

        If avbryt = True Then
            Exit Sub
        End If

        Form2.ProgressBar1.Value = 31
        ' Rows 31 to 35 take filter(30) to filter(34) in order.
        If filter(30) = True Then
            Filtrera_antal_ettor_uppkomster_grundram()
            My.Application.DoEvents()
            DataGridView1.Rows(31).Visible = True
            g = g + 1
            Label4.Text = "Testade  " & Int(10000 * g / totalt_antal_grundramsfilter) / 100 & " %"
        Else
            DataGridView1.Rows(31).Visible = False
            Form89.DataGridView1.Rows(31).Visible = False
        End If

        If avbryt = True Then
            Exit Sub
        End If
        Form2.ProgressBar1.Value = 32
        If filter(31) = True Then
            Filtrera_antal_kryss_uppkomster_grundram()
            My.Application.DoEvents()
            DataGridView1.Rows(32).Visible = True
            g = g + 1
            Label4.Text = "Testade  " & Int(10000 * g / totalt_antal_grundramsfilter) / 100 & " %"
        Else
            DataGridView1.Rows(32).Visible = False
            Form89.DataGridView1.Rows(32).Visible = False
        End If

        If avbryt = True Then
            Exit Sub
        End If
        Form2.ProgressBar1.Value = 33
        If filter(32) = True Then
            Filtrera_antal_tvaor_uppkomster_grundram()
            My.Application.DoEvents()
            DataGridView1.Rows(33).Visible = True
            g = g + 1
            Label4.Text = "Testade  " & Int(10000 * g / totalt_antal_grundramsfilter) / 100 & " %"
        Else
            DataGridView1.Rows(33).Visible = False
            Form89.DataGridView1.Rows(33).Visible = False
        End If

        If avbryt = True Then
            Exit Sub
        End If
        Form2.ProgressBar1.Value = 34
        If filter(33) = True Then
            Filtrera_antal_1x2_uppkomster_grundram()
            My.Application.DoEvents()
            DataGridView1.Rows(34).Visible = True
            g = g + 1
            Label4.Text = "Testade  " & Int(10000 * g / totalt_antal_grundramsfilter) / 100 & " %"
        Else
            DataGridView1.Rows(34).Visible = False
            Form89.DataGridView1.Rows(34).Visible = False
        End If
        If avbryt = True Then
            Exit Sub
        End If
        Form2.ProgressBar1.Value = 35
        If filter(34) = True Then
            Filtrera_antal_ekt_uppkomster_grundram()
            My.Application.DoEvents()
            DataGridView1.Rows(35).Visible = True
            g = g + 1
            Label4.Text = "Testade  " & Int(10000 * g / totalt_antal_grundramsfilter) / 100 & " %"
        Else
            DataGridView1.Rows(35).Visible = False
            Form89.DataGridView1.Rows(35).Visible = False
        End If

        If avbryt = True Then
            Exit Sub
        End If
        'Tkn2
        Form2.ProgressBar1.Value = 36
        ' Rows 36 to 38 take filter(37) to filter(39). Row 39 takes filter(40) and is the last
        ' step that runs for every source of rows.
        If filter(37) = True Then
            Filtrera_tkn2_grundram()
            My.Application.DoEvents()
            DataGridView1.Rows(36).Visible = True
            g = g + 1
            Label4.Text = "Testade  " & Int(10000 * g / totalt_antal_grundramsfilter) / 100 & " %"
        Else
            DataGridView1.Rows(36).Visible = False
            Form89.DataGridView1.Rows(36).Visible = False
        End If

        If avbryt = True Then
            Exit Sub
        End If
        Form2.ProgressBar1.Value = 37
        If filter(38) = True Then
            Filtrera_tkn3_grundram()
            My.Application.DoEvents()
            DataGridView1.Rows(37).Visible = True
            g = g + 1
            Label4.Text = "Testade  " & Int(10000 * g / totalt_antal_grundramsfilter) / 100 & " %"
        Else
            DataGridView1.Rows(37).Visible = False
            Form89.DataGridView1.Rows(37).Visible = False
        End If

        If avbryt = True Then
            Exit Sub
        End If

        Form2.ProgressBar1.Value = 38
        If filter(39) = True Then
            Filtrera_tkn4_grundram()
            My.Application.DoEvents()
            DataGridView1.Rows(38).Visible = True
            g = g + 1
            Label4.Text = "Testade  " & Int(10000 * g / totalt_antal_grundramsfilter) / 100 & " %"
        Else
            DataGridView1.Rows(38).Visible = False
            Form89.DataGridView1.Rows(38).Visible = False
        End If

        If avbryt = True Then
            Exit Sub
        End If
        Form2.ProgressBar1.Value = 39
        If filter(40) = True Then
            Filtrera_kombinationer_grundram()
            My.Application.DoEvents()
            DataGridView1.Rows(39).Visible = True
            g = g + 1
            Label4.Text = "Testade  " & Int(10000 * g / totalt_antal_grundramsfilter) / 100 & " %"
        Else
            DataGridView1.Rows(39).Visible = False
            Form89.DataGridView1.Rows(39).Visible = False
        End If

        If avbryt = True Then
            Exit Sub
        End If


        ' The remaining steps, grid rows 40 to 140, run only for rows generated from the frame.
        ' For rows loaded from a statistics file these filters are not called, and their grid rows
        ' keep the visibility they already had.
        If filtrera_statistiska_rader = 0 Then

            Form2.ProgressBar1.Value = 40
            ' Rows 40 and 41 take filter(49) and filter(50). They come before the lettered series
            ' that starts at filter(41).
            If filter(49) = True Then
                Filtrera_sft_poang()
                My.Application.DoEvents()
                DataGridView1.Rows(40).Visible = True
                g = g + 1
                Label4.Text = "Testade  " & Int(10000 * g / totalt_antal_grundramsfilter) / 100 & " %"
            Else
                DataGridView1.Rows(40).Visible = False
                Form89.DataGridView1.Rows(40).Visible = False
            End If

            If avbryt = True Then
                Exit Sub
            End If
            Form2.ProgressBar1.Value = 41
            If filter(50) = True Then
                Filtrera_fat_poang()
                My.Application.DoEvents()
                DataGridView1.Rows(41).Visible = True
                g = g + 1
                Label4.Text = "Testade  " & Int(10000 * g / totalt_antal_grundramsfilter) / 100 & " %"
            Else
                DataGridView1.Rows(41).Visible = False
                Form89.DataGridView1.Rows(41).Visible = False
            End If

            If avbryt = True Then
                Exit Sub
            End If
            Form2.ProgressBar1.Value = 42
            ' The eight lettered filters a to h take filter(41) to filter(48) and rows 42 to 49.
            ' Every later series of eight keeps this a-to-h order on consecutive flags and rows.
            If filter(41) = True Then
                Filtrera_Etecken_tal_grundram_a()
                My.Application.DoEvents()
                DataGridView1.Rows(42).Visible = True
                g = g + 1
                Label4.Text = "Testade  " & Int(10000 * g / totalt_antal_grundramsfilter) / 100 & " %"
            Else
                DataGridView1.Rows(42).Visible = False
                Form89.DataGridView1.Rows(42).Visible = False
            End If
            If avbryt = True Then
                Exit Sub
            End If
            Form2.ProgressBar1.Value = 43
            If filter(42) = True Then
                Filtrera_Etecken_tal_grundram_b()
                My.Application.DoEvents()
                DataGridView1.Rows(43).Visible = True
                g = g + 1
                Label4.Text = "Testade  " & Int(10000 * g / totalt_antal_grundramsfilter) / 100 & " %"
            Else
                DataGridView1.Rows(43).Visible = False
                Form89.DataGridView1.Rows(43).Visible = False
            End If

            If avbryt = True Then
                Exit Sub
            End If
            Form2.ProgressBar1.Value = 44
            If filter(43) = True Then
                Filtrera_Etecken_tal_grundram_c()
                My.Application.DoEvents()
                DataGridView1.Rows(44).Visible = True
                g = g + 1
                Label4.Text = "Testade  " & Int(10000 * g / totalt_antal_grundramsfilter) / 100 & " %"
            Else
                DataGridView1.Rows(44).Visible = False
                Form89.DataGridView1.Rows(44).Visible = False
            End If

            Form2.ProgressBar1.Value = 45

            If avbryt = True Then
                Exit Sub
            End If
            If filter(44) = True Then
                Filtrera_Etecken_tal_grundram_d()
                My.Application.DoEvents()
                DataGridView1.Rows(45).Visible = True
                g = g + 1
                Label4.Text = "Testade  " & Int(10000 * g / totalt_antal_grundramsfilter) / 100 & " %"
            Else
                DataGridView1.Rows(45).Visible = False
                Form89.DataGridView1.Rows(45).Visible = False
            End If

            If avbryt = True Then
                Exit Sub
            End If
            Form2.ProgressBar1.Value = 46
            If filter(45) = True Then
                Filtrera_Etecken_tal_grundram_e()
                My.Application.DoEvents()
                DataGridView1.Rows(46).Visible = True
                g = g + 1
                Label4.Text = "Testade  " & Int(10000 * g / totalt_antal_grundramsfilter) / 100 & " %"
            Else
                DataGridView1.Rows(46).Visible = False
                Form89.DataGridView1.Rows(46).Visible = False
            End If

            If avbryt = True Then
                Exit Sub
            End If
            Form2.ProgressBar1.Value = 47
            If filter(46) = True Then
                Filtrera_Etecken_tal_grundram_f()
                My.Application.DoEvents()
                DataGridView1.Rows(47).Visible = True
                g = g + 1
                Label4.Text = "Testade  " & Int(10000 * g / totalt_antal_grundramsfilter) / 100 & " %"
            Else
                DataGridView1.Rows(47).Visible = False
                Form89.DataGridView1.Rows(47).Visible = False
            End If

            If avbryt = True Then
                Exit Sub
            End If
            Form2.ProgressBar1.Value = 48
            If filter(47) = True Then
                Filtrera_Etecken_tal_grundram_g()
                My.Application.DoEvents()
                DataGridView1.Rows(48).Visible = True
                g = g + 1
                Label4.Text = "Testade  " & Int(10000 * g / totalt_antal_grundramsfilter) / 100 & " %"
            Else
                DataGridView1.Rows(48).Visible = False
                Form89.DataGridView1.Rows(48).Visible = False
            End If

            If avbryt = True Then
                Exit Sub
            End If
            Form2.ProgressBar1.Value = 49
            If filter(48) = True Then
                Filtrera_Etecken_tal_grundram_h()
                My.Application.DoEvents()
                DataGridView1.Rows(49).Visible = True
                g = g + 1
                Label4.Text = "Testade  " & Int(10000 * g / totalt_antal_grundramsfilter) / 100 & " %"
            Else
                DataGridView1.Rows(49).Visible = False
                Form89.DataGridView1.Rows(49).Visible = False
            End If

            If avbryt = True Then
                Exit Sub
            End If
            Form2.ProgressBar1.Value = 50
            ' This a-to-h series takes filter(51) to filter(58) and rows 50 to 57. From here on,
            ' within each series, the flag is one higher than the grid row.
            If filter(51) = True Then
                Filtrera_etecken_ifoljd_tal_grundram_a()
                My.Application.DoEvents()
                DataGridView1.Rows(50).Visible = True
                g = g + 1
                Label4.Text = "Testade  " & Int(10000 * g / totalt_antal_grundramsfilter) / 100 & " %"
            Else
                Form89.DataGridView1.Rows(50).Visible = False
                DataGridView1.Rows(50).Visible = False
            End If

            If avbryt = True Then
                Exit Sub
            End If
            Form2.ProgressBar1.Value = 51
            If filter(52) = True Then
                Filtrera_etecken_ifoljd_tal_grundram_b()
                My.Application.DoEvents()
                DataGridView1.Rows(51).Visible = True
                g = g + 1
                Label4.Text = "Testade  " & Int(10000 * g / totalt_antal_grundramsfilter) / 100 & " %"
            Else
                DataGridView1.Rows(51).Visible = False
                Form89.DataGridView1.Rows(51).Visible = False
            End If

            If avbryt = True Then
                Exit Sub
            End If
            Form2.ProgressBar1.Value = 52
            If filter(53) = True Then
                Filtrera_etecken_ifoljd_tal_grundram_c()
                My.Application.DoEvents()
                DataGridView1.Rows(52).Visible = True
                g = g + 1
                Label4.Text = "Testade  " & Int(10000 * g / totalt_antal_grundramsfilter) / 100 & " %"
            Else
                DataGridView1.Rows(52).Visible = False
                Form89.DataGridView1.Rows(52).Visible = False
            End If
            If avbryt = True Then
                Exit Sub
            End If
            Form2.ProgressBar1.Value = 53
            If filter(54) = True Then
                Filtrera_etecken_ifoljd_tal_grundram_d()
                My.Application.DoEvents()
                DataGridView1.Rows(53).Visible = True
                g = g + 1
                Label4.Text = "Testade  " & Int(10000 * g / totalt_antal_grundramsfilter) / 100 & " %"
            Else
                DataGridView1.Rows(53).Visible = False
                Form89.DataGridView1.Rows(53).Visible = False
            End If

            If avbryt = True Then
                Exit Sub
            End If
            Form2.ProgressBar1.Value = 54
            If avbryt = True Then
                Exit Sub
            End If
            If filter(55) = True Then
                Filtrera_etecken_ifoljd_tal_grundram_e()
                My.Application.DoEvents()
                DataGridView1.Rows(54).Visible = True
                g = g + 1
                Label4.Text = "Testade  " & Int(10000 * g / totalt_antal_grundramsfilter) / 100 & " %"
            Else
                DataGridView1.Rows(54).Visible = False
                Form89.DataGridView1.Rows(54).Visible = False
            End If

            If avbryt = True Then
                Exit Sub
            End If
            Form2.ProgressBar1.Value = 55
            If filter(56) = True Then
                Filtrera_etecken_ifoljd_tal_grundram_f()
                My.Application.DoEvents()
                DataGridView1.Rows(55).Visible = True
                g = g + 1
                Label4.Text = "Testade  " & Int(10000 * g / totalt_antal_grundramsfilter) / 100 & " %"
            Else
                DataGridView1.Rows(55).Visible = False
                Form89.DataGridView1.Rows(55).Visible = False
            End If

            If avbryt = True Then
                Exit Sub
            End If
            Form2.ProgressBar1.Value = 56
            If filter(57) = True Then
                Filtrera_etecken_ifoljd_tal_grundram_g()
                My.Application.DoEvents()
                DataGridView1.Rows(56).Visible = True
                g = g + 1
                Label4.Text = "Testade  " & Int(10000 * g / totalt_antal_grundramsfilter) / 100 & " %"
            Else
                DataGridView1.Rows(56).Visible = False
                Form89.DataGridView1.Rows(56).Visible = False
            End If

            If avbryt = True Then
                Exit Sub
            End If
            Form2.ProgressBar1.Value = 57
            If filter(58) = True Then
                Filtrera_etecken_ifoljd_tal_grundram_h()
                My.Application.DoEvents()
                DataGridView1.Rows(57).Visible = True
                g = g + 1
                Label4.Text = "Testade  " & Int(10000 * g / totalt_antal_grundramsfilter) / 100 & " %"
            Else
                DataGridView1.Rows(57).Visible = False
                Form89.DataGridView1.Rows(57).Visible = False
            End If

            If avbryt = True Then
                Exit Sub
            End If
            Form2.ProgressBar1.Value = 58
            ' filter(59) to filter(66) drive rows 58 to 65.
            If filter(59) = True Then
                Filtrera_etecken_avstand_tal_grundram_a()
                My.Application.DoEvents()
                DataGridView1.Rows(58).Visible = True
                g = g + 1
                Label4.Text = "Testade  " & Int(10000 * g / totalt_antal_grundramsfilter) / 100 & " %"
            Else
                DataGridView1.Rows(58).Visible = False
                Form89.DataGridView1.Rows(58).Visible = False
            End If
            Form2.ProgressBar1.Value = 59
            If avbryt = True Then
                Exit Sub
            End If
            If filter(60) = True Then
                Filtrera_etecken_avstand_tal_grundram_b()
                My.Application.DoEvents()
                DataGridView1.Rows(59).Visible = True
                g = g + 1
                Label4.Text = "Testade  " & Int(10000 * g / totalt_antal_grundramsfilter) / 100 & " %"
            Else
                DataGridView1.Rows(59).Visible = False
                Form89.DataGridView1.Rows(59).Visible = False
            End If

            Form2.ProgressBar1.Value = 60
            If avbryt = True Then
                Exit Sub
            End If
            If filter(61) = True Then
                Filtrera_etecken_avstand_tal_grundram_c()
                My.Application.DoEvents()
                DataGridView1.Rows(60).Visible = True
                g = g + 1
                Label4.Text = "Testade  " & Int(10000 * g / totalt_antal_grundramsfilter) / 100 & " %"
            Else
                DataGridView1.Rows(60).Visible = False
                Form89.DataGridView1.Rows(60).Visible = False
            End If

            If avbryt = True Then
                Exit Sub
            End If
            Form2.ProgressBar1.Value = 61
            If filter(62) = True Then
                Filtrera_etecken_avstand_tal_grundram_d()
                My.Application.DoEvents()
                DataGridView1.Rows(61).Visible = True
                g = g + 1
                Label4.Text = "Testade  " & Int(10000 * g / totalt_antal_grundramsfilter) / 100 & " %"
            Else
                DataGridView1.Rows(61).Visible = False
                Form89.DataGridView1.Rows(61).Visible = False
            End If

            Form2.ProgressBar1.Value = 62
            If avbryt = True Then
                Exit Sub
            End If
            If filter(63) = True Then
                Filtrera_etecken_avstand_tal_grundram_e()
                My.Application.DoEvents()
                DataGridView1.Rows(62).Visible = True
                g = g + 1
                Label4.Text = "Testade  " & Int(10000 * g / totalt_antal_grundramsfilter) / 100 & " %"
            Else
                DataGridView1.Rows(62).Visible = False
                Form89.DataGridView1.Rows(62).Visible = False
            End If

            Form2.ProgressBar1.Value = 63
            If filter(64) = True Then
                Filtrera_etecken_avstand_tal_grundram_f()
                My.Application.DoEvents()
                DataGridView1.Rows(63).Visible = True
                g = g + 1
                Label4.Text = "Testade  " & Int(10000 * g / totalt_antal_grundramsfilter) / 100 & " %"
            Else
                DataGridView1.Rows(63).Visible = False
                Form89.DataGridView1.Rows(63).Visible = False
            End If

            Form2.ProgressBar1.Value = 64
            If avbryt = True Then
                Exit Sub
            End If
            If filter(65) = True Then
                Filtrera_etecken_avstand_tal_grundram_g()
                My.Application.DoEvents()
                DataGridView1.Rows(64).Visible = True
                g = g + 1
                Label4.Text = "Testade  " & Int(10000 * g / totalt_antal_grundramsfilter) / 100 & " %"
            Else
                DataGridView1.Rows(64).Visible = False
                Form89.DataGridView1.Rows(64).Visible = False
            End If

            Form2.ProgressBar1.Value = 65
            If avbryt = True Then
                Exit Sub
            End If
            If filter(66) = True Then
                Filtrera_etecken_avstand_tal_grundram_h()
                My.Application.DoEvents()
                DataGridView1.Rows(65).Visible = True
                g = g + 1
                Label4.Text = "Testade  " & Int(10000 * g / totalt_antal_grundramsfilter) / 100 & " %"
            Else
                DataGridView1.Rows(65).Visible = False
                Form89.DataGridView1.Rows(65).Visible = False
            End If

            If avbryt = True Then
                Exit Sub
            End If
            Form2.ProgressBar1.Value = 66
            ' filter(67) to filter(74) drive rows 66 to 73.
            If filter(67) = True Then
                Filtrera_etecken_sekvenstyp_tal_grundram_a()
                My.Application.DoEvents()
                DataGridView1.Rows(66).Visible = True
                g = g + 1
                Label4.Text = "Testade  " & Int(10000 * g / totalt_antal_grundramsfilter) / 100 & " %"
            Else
                DataGridView1.Rows(66).Visible = False
                Form89.DataGridView1.Rows(66).Visible = False
            End If

            If avbryt = True Then
                Exit Sub
            End If
            Form2.ProgressBar1.Value = 67
            If filter(68) = True Then
                Filtrera_etecken_sekvenstyp_tal_grundram_b()
                My.Application.DoEvents()
                DataGridView1.Rows(67).Visible = True
                g = g + 1
                Label4.Text = "Testade  " & Int(10000 * g / totalt_antal_grundramsfilter) / 100 & " %"
            Else
                DataGridView1.Rows(67).Visible = False
                Form89.DataGridView1.Rows(67).Visible = False
            End If

            If avbryt = True Then
                Exit Sub
            End If
            Form2.ProgressBar1.Value = 68
            If filter(69) = True Then
                Filtrera_etecken_sekvenstyp_tal_grundram_c()
                My.Application.DoEvents()
                DataGridView1.Rows(68).Visible = True
                g = g + 1
                Label4.Text = "Testade  " & Int(10000 * g / totalt_antal_grundramsfilter) / 100 & " %"
            Else
                DataGridView1.Rows(68).Visible = False
                Form89.DataGridView1.Rows(68).Visible = False
            End If

            If avbryt = True Then
                Exit Sub
            End If
            Form2.ProgressBar1.Value = 69
            If filter(70) = True Then
                Filtrera_etecken_sekvenstyp_tal_grundram_d()
                My.Application.DoEvents()
                DataGridView1.Rows(69).Visible = True
                g = g + 1
                Label4.Text = "Testade  " & Int(10000 * g / totalt_antal_grundramsfilter) / 100 & " %"
            Else
                DataGridView1.Rows(69).Visible = False
                Form89.DataGridView1.Rows(69).Visible = False
            End If

            If avbryt = True Then
                Exit Sub
            End If
            Form2.ProgressBar1.Value = 70
            If filter(71) = True Then
                Filtrera_etecken_sekvenstyp_tal_grundram_e()
                My.Application.DoEvents()
                DataGridView1.Rows(70).Visible = True
                g = g + 1
                Label4.Text = "Testade  " & Int(10000 * g / totalt_antal_grundramsfilter) / 100 & " %"
            Else
                DataGridView1.Rows(70).Visible = False
                Form89.DataGridView1.Rows(70).Visible = False
            End If

            If avbryt = True Then
                Exit Sub
            End If
            Form2.ProgressBar1.Value = 71
            If filter(72) = True Then
                Filtrera_etecken_sekvenstyp_tal_grundram_f()
                My.Application.DoEvents()
                DataGridView1.Rows(71).Visible = True
                g = g + 1
                Label4.Text = "Testade  " & Int(10000 * g / totalt_antal_grundramsfilter) / 100 & " %"
            Else
                DataGridView1.Rows(71).Visible = False
                Form89.DataGridView1.Rows(71).Visible = False
            End If

            If avbryt = True Then
                Exit Sub
            End If
            Form2.ProgressBar1.Value = 72
            If filter(73) = True Then
                Filtrera_etecken_sekvenstyp_tal_grundram_g()
                My.Application.DoEvents()
                DataGridView1.Rows(72).Visible = True
                g = g + 1
                Label4.Text = "Testade  " & Int(10000 * g / totalt_antal_grundramsfilter) / 100 & " %"
            Else
                DataGridView1.Rows(72).Visible = False
                Form89.DataGridView1.Rows(72).Visible = False
            End If
            If avbryt = True Then
                Exit Sub
            End If
            Form2.ProgressBar1.Value = 73
            If filter(74) = True Then
                Filtrera_etecken_sekvenstyp_tal_grundram_h()
                My.Application.DoEvents()
                DataGridView1.Rows(73).Visible = True
                g = g + 1
                Label4.Text = "Testade  " & Int(10000 * g / totalt_antal_grundramsfilter) / 100 & " %"
            Else
                DataGridView1.Rows(73).Visible = False
                Form89.DataGridView1.Rows(73).Visible = False
            End If
            If avbryt = True Then
                Exit Sub
            End If
            Form2.ProgressBar1.Value = 74
            ' filter(75) to filter(82) drive rows 74 to 81.
            If filter(75) = True Then
                Filtrera_etecken_sekvenser_tal_grundram_a()
                My.Application.DoEvents()
                DataGridView1.Rows(74).Visible = True
                g = g + 1
                Label4.Text = "Testade  " & Int(10000 * g / totalt_antal_grundramsfilter) / 100 & " %"
            Else
                DataGridView1.Rows(74).Visible = False
                Form89.DataGridView1.Rows(74).Visible = False
            End If

            Form2.ProgressBar1.Value = 75
            If avbryt = True Then
                Exit Sub
            End If
            If filter(76) = True Then
                Filtrera_etecken_sekvenser_tal_grundram_b()
                My.Application.DoEvents()
                DataGridView1.Rows(75).Visible = True
                g = g + 1
                Label4.Text = "Testade  " & Int(10000 * g / totalt_antal_grundramsfilter) / 100 & " %"
            Else
                DataGridView1.Rows(75).Visible = False
                Form89.DataGridView1.Rows(75).Visible = False
            End If

            Form2.ProgressBar1.Value = 76
            If avbryt = True Then
                Exit Sub
            End If
            If filter(77) = True Then
                Filtrera_etecken_sekvenser_tal_grundram_c()
                My.Application.DoEvents()
                DataGridView1.Rows(76).Visible = True
                g = g + 1
                Label4.Text = "Testade  " & Int(10000 * g / totalt_antal_grundramsfilter) / 100 & " %"
            Else
                DataGridView1.Rows(76).Visible = False
                Form89.DataGridView1.Rows(76).Visible = False
            End If

            Form2.ProgressBar1.Value = 77
            If avbryt = True Then
                Exit Sub
            End If
            If filter(78) = True Then
                Filtrera_etecken_sekvenser_tal_grundram_d()
                My.Application.DoEvents()
                DataGridView1.Rows(77).Visible = True
                g = g + 1
                Label4.Text = "Testade  " & Int(10000 * g / totalt_antal_grundramsfilter) / 100 & " %"
            Else
                DataGridView1.Rows(77).Visible = False
                Form89.DataGridView1.Rows(77).Visible = False
            End If

            If avbryt = True Then
                Exit Sub
            End If
            Form2.ProgressBar1.Value = 78
            If filter(79) = True Then
                Filtrera_etecken_sekvenser_tal_grundram_e()
                My.Application.DoEvents()
                DataGridView1.Rows(78).Visible = True
                g = g + 1
                Label4.Text = "Testade  " & Int(10000 * g / totalt_antal_grundramsfilter) / 100 & " %"
            Else
                DataGridView1.Rows(78).Visible = False
                Form89.DataGridView1.Rows(78).Visible = False
            End If

            Form2.ProgressBar1.Value = 79
            If avbryt = True Then
                Exit Sub
            End If
            If filter(80) = True Then
                Filtrera_etecken_sekvenser_tal_grundram_f()
                DataGridView1.Rows(79).Visible = True
                g = g + 1
                Label4.Text = "Testade  " & Int(10000 * g / totalt_antal_grundramsfilter) / 100 & " %"
            Else
                DataGridView1.Rows(79).Visible = False
                Form89.DataGridView1.Rows(79).Visible = False
            End If

            If avbryt = True Then
                Exit Sub
            End If
            Form2.ProgressBar1.Value = 80
            If filter(81) = True Then
                Filtrera_etecken_sekvenser_tal_grundram_g()
                My.Application.DoEvents()
                DataGridView1.Rows(80).Visible = True
                g = g + 1
                Label4.Text = "Testade  " & Int(10000 * g / totalt_antal_grundramsfilter) / 100 & " %"
            Else
                DataGridView1.Rows(80).Visible = False
                Form89.DataGridView1.Rows(80).Visible = False
            End If

            If avbryt = True Then
                Exit Sub
            End If
            Form2.ProgressBar1.Value = 81
            If filter(82) = True Then
                Filtrera_etecken_sekvenser_tal_grundram_h()
                My.Application.DoEvents()
                DataGridView1.Rows(81).Visible = True
                g = g + 1
                Label4.Text = "Testade  " & Int(10000 * g / totalt_antal_grundramsfilter) / 100 & " %"
            Else
                DataGridView1.Rows(81).Visible = False
                Form89.DataGridView1.Rows(81).Visible = False
            End If

            Form2.ProgressBar1.Value = 82
            If avbryt = True Then
                Exit Sub
            End If
            ' filter(83) to filter(90) drive rows 82 to 89.
            If filter(83) = True Then
                Filtrera_etecken_poang_tal_grundram_a()
                My.Application.DoEvents()
                DataGridView1.Rows(82).Visible = True
                g = g + 1
                Label4.Text = "Testade  " & Int(10000 * g / totalt_antal_grundramsfilter) / 100 & " %"
            Else
                DataGridView1.Rows(82).Visible = False
                Form89.DataGridView1.Rows(82).Visible = False
            End If

            If avbryt = True Then
                Exit Sub
            End If
            Form2.ProgressBar1.Value = 83
            If filter(84) = True Then
                Filtrera_etecken_poang_tal_grundram_b()
                My.Application.DoEvents()
                DataGridView1.Rows(83).Visible = True
                g = g + 1
                Label4.Text = "Testade  " & Int(10000 * g / totalt_antal_grundramsfilter) / 100 & " %"
            Else
                DataGridView1.Rows(83).Visible = False
                Form89.DataGridView1.Rows(83).Visible = False
            End If

            If avbryt = True Then
                Exit Sub
            End If
            Form2.ProgressBar1.Value = 84
            If filter(85) = True Then
                Filtrera_etecken_poang_tal_grundram_c()
                My.Application.DoEvents()
                DataGridView1.Rows(84).Visible = True
                g = g + 1
                Label4.Text = "Testade  " & Int(10000 * g / totalt_antal_grundramsfilter) / 100 & " %"
            Else
                DataGridView1.Rows(84).Visible = False
                Form89.DataGridView1.Rows(84).Visible = False
            End If

            If avbryt = True Then
                Exit Sub
            End If
            Form2.ProgressBar1.Value = 85
            If filter(86) = True Then
                Filtrera_etecken_poang_tal_grundram_d()
                My.Application.DoEvents()
                DataGridView1.Rows(85).Visible = True
                g = g + 1
                Label4.Text = "Testade  " & Int(10000 * g / totalt_antal_grundramsfilter) / 100 & " %"
            Else
                DataGridView1.Rows(85).Visible = False
                Form89.DataGridView1.Rows(85).Visible = False
            End If

            If avbryt = True Then
                Exit Sub
            End If
            Form2.ProgressBar1.Value = 86
            If filter(87) = True Then
                Filtrera_etecken_poang_tal_grundram_e()
                My.Application.DoEvents()
                DataGridView1.Rows(86).Visible = True
                g = g + 1
                Label4.Text = "Testade  " & Int(10000 * g / totalt_antal_grundramsfilter) / 100 & " %"
            Else
                DataGridView1.Rows(86).Visible = False
                Form89.DataGridView1.Rows(86).Visible = False
            End If

            If avbryt = True Then
                Exit Sub
            End If
            Form2.ProgressBar1.Value = 87
            If filter(88) = True Then
                Filtrera_etecken_poang_tal_grundram_f()
                My.Application.DoEvents()
                DataGridView1.Rows(87).Visible = True
                g = g + 1
                Label4.Text = "Testade  " & Int(10000 * g / totalt_antal_grundramsfilter) / 100 & " %"
            Else
                DataGridView1.Rows(87).Visible = False
                Form89.DataGridView1.Rows(87).Visible = False
            End If

            If avbryt = True Then
                Exit Sub
            End If
            Form2.ProgressBar1.Value = 88
            If filter(89) = True Then
                Filtrera_etecken_poang_tal_grundram_g()
                My.Application.DoEvents()
                DataGridView1.Rows(88).Visible = True
                g = g + 1
                Label4.Text = "Testade  " & Int(10000 * g / totalt_antal_grundramsfilter) / 100 & " %"
            Else
                DataGridView1.Rows(88).Visible = False
                Form89.DataGridView1.Rows(88).Visible = False
            End If

            If avbryt = True Then
                Exit Sub
            End If
            Form2.ProgressBar1.Value = 89
            If filter(90) = True Then
                Filtrera_etecken_poang_tal_grundram_h()
                My.Application.DoEvents()
                DataGridView1.Rows(89).Visible = True
                g = g + 1
                Label4.Text = "Testade  " & Int(10000 * g / totalt_antal_grundramsfilter) / 100 & " %"
            Else
                DataGridView1.Rows(89).Visible = False
                Form89.DataGridView1.Rows(89).Visible = False
            End If
            If avbryt = True Then
                Exit Sub
            End If
            Form2.ProgressBar1.Value = 90
            ' These eight steps need more than their flag: both the min and the max entry for that
            ' letter must differ from "-". A "-" in either bound makes the step behave as
            ' disabled: its rows are hidden and g is not raised. Flags filter(91) to filter(98)
            ' map to rows 90 to 97, and letter a uses array index 1, b index 2 and so on.
            If filter(91) = True And etabell_min_sft_poangdiff_grundrgam(1) <> "-" And etabell_max_sft_poangdiff_grundrgam(1) <> "-" Then
                Filtrera_etecken_poang_diff_grundram_a()
                My.Application.DoEvents()
                DataGridView1.Rows(90).Visible = True
                g = g + 1
                Label4.Text = "Testade  " & Int(10000 * g / totalt_antal_grundramsfilter) / 100 & " %"
            Else
                DataGridView1.Rows(90).Visible = False
                Form89.DataGridView1.Rows(90).Visible = False
            End If

            If avbryt = True Then
                Exit Sub
            End If
            Form2.ProgressBar1.Value = 91
            If filter(92) = True And etabell_min_sft_poangdiff_grundrgam(2) <> "-" And etabell_max_sft_poangdiff_grundrgam(2) <> "-" Then
                Filtrera_etecken_poang_diff_grundram_b()
                My.Application.DoEvents()
                DataGridView1.Rows(91).Visible = True
                g = g + 1
                Label4.Text = "Testade  " & Int(10000 * g / totalt_antal_grundramsfilter) / 100 & " %"
            Else
                DataGridView1.Rows(91).Visible = False
                Form89.DataGridView1.Rows(91).Visible = False
            End If

            If avbryt = True Then
                Exit Sub
            End If
            Form2.ProgressBar1.Value = 92
            If filter(93) = True And etabell_min_sft_poangdiff_grundrgam(3) <> "-" And etabell_max_sft_poangdiff_grundrgam(3) <> "-" Then
                Filtrera_etecken_poang_diff_grundram_c()
                My.Application.DoEvents()
                DataGridView1.Rows(92).Visible = True
                g = g + 1
                Label4.Text = "Testade  " & Int(10000 * g / totalt_antal_grundramsfilter) / 100 & " %"
            Else
                DataGridView1.Rows(92).Visible = False
                Form89.DataGridView1.Rows(92).Visible = False
            End If

            If avbryt = True Then
                Exit Sub
            End If
            Form2.ProgressBar1.Value = 93
            If filter(94) = True And etabell_min_sft_poangdiff_grundrgam(4) <> "-" And etabell_max_sft_poangdiff_grundrgam(4) <> "-" Then
                Filtrera_etecken_poang_diff_grundram_d()
                My.Application.DoEvents()
                DataGridView1.Rows(93).Visible = True
                g = g + 1
                Label4.Text = "Testade  " & Int(10000 * g / totalt_antal_grundramsfilter) / 100 & " %"
            Else
                DataGridView1.Rows(93).Visible = False
                Form89.DataGridView1.Rows(93).Visible = False
            End If

            If avbryt = True Then
                Exit Sub
            End If
            Form2.ProgressBar1.Value = 94
            If filter(95) = True And etabell_min_sft_poangdiff_grundrgam(5) <> "-" And etabell_max_sft_poangdiff_grundrgam(5) <> "-" Then
                Filtrera_etecken_poang_diff_grundram_e()
                My.Application.DoEvents()
                DataGridView1.Rows(94).Visible = True
                g = g + 1
                Label4.Text = "Testade  " & Int(10000 * g / totalt_antal_grundramsfilter) / 100 & " %"
            Else
                DataGridView1.Rows(94).Visible = False
                Form89.DataGridView1.Rows(94).Visible = False
            End If

            If avbryt = True Then
                Exit Sub
            End If
            Form2.ProgressBar1.Value = 95
            If filter(96) = True And etabell_min_sft_poangdiff_grundrgam(6) <> "-" And etabell_max_sft_poangdiff_grundrgam(6) <> "-" Then
                Filtrera_etecken_poang_diff_grundram_f()
                My.Application.DoEvents()
                DataGridView1.Rows(95).Visible = True
                g = g + 1
                Label4.Text = "Testade  " & Int(10000 * g / totalt_antal_grundramsfilter) / 100 & " %"
            Else
                DataGridView1.Rows(95).Visible = False
                Form89.DataGridView1.Rows(95).Visible = False
            End If

            If avbryt = True Then
                Exit Sub
            End If
            Form2.ProgressBar1.Value = 96
            If filter(97) = True And etabell_min_sft_poangdiff_grundrgam(7) <> "-" And etabell_max_sft_poangdiff_grundrgam(7) <> "-" Then
                Filtrera_etecken_poang_diff_grundram_g()
                My.Application.DoEvents()
                DataGridView1.Rows(96).Visible = True
                g = g + 1
                Label4.Text = "Testade  " & Int(10000 * g / totalt_antal_grundramsfilter) / 100 & " %"
            Else
                DataGridView1.Rows(96).Visible = False
                Form89.DataGridView1.Rows(96).Visible = False
            End If
            If avbryt = True Then
                Exit Sub
            End If
            Form2.ProgressBar1.Value = 97
            If filter(98) = True And etabell_min_sft_poangdiff_grundrgam(8) <> "-" And etabell_max_sft_poangdiff_grundrgam(8) <> "-" Then
                Filtrera_etecken_poang_diff_grundram_h()
                My.Application.DoEvents()
                DataGridView1.Rows(97).Visible = True
                g = g + 1
                Label4.Text = "Testade  " & Int(10000 * g / totalt_antal_grundramsfilter) / 100 & " %"
            Else
                DataGridView1.Rows(97).Visible = False
                Form89.DataGridView1.Rows(97).Visible = False
            End If

            If avbryt = True Then
                Exit Sub
            End If
            Form2.ProgressBar1.Value = 98
            ' filter(99) to filter(106) drive rows 98 to 105.
            If filter(99) = True Then
                Filtrera_etecken_poang_inverstyp_a()
                My.Application.DoEvents()
                DataGridView1.Rows(98).Visible = True
                g = g + 1
                Label4.Text = "Testade  " & Int(10000 * g / totalt_antal_grundramsfilter) / 100 & " %"
            Else
                DataGridView1.Rows(98).Visible = False
                Form89.DataGridView1.Rows(98).Visible = False
            End If
            If avbryt = True Then
                Exit Sub
            End If
            Form2.ProgressBar1.Value = 99
            If filter(100) = True Then
                Filtrera_etecken_poang_inverstyp_b()
                My.Application.DoEvents()
                DataGridView1.Rows(99).Visible = True
                g = g + 1
                Label4.Text = "Testade  " & Int(10000 * g / totalt_antal_grundramsfilter) / 100 & " %"
            Else
                DataGridView1.Rows(99).Visible = False
                Form89.DataGridView1.Rows(99).Visible = False
            End If

            If avbryt = True Then
                Exit Sub
            End If
            Form2.ProgressBar1.Value = 100
            If filter(101) = True Then
                Filtrera_etecken_poang_inverstyp_c()
                My.Application.DoEvents()
                DataGridView1.Rows(100).Visible = True
                g = g + 1
                Label4.Text = "Testade  " & Int(10000 * g / totalt_antal_grundramsfilter) / 100 & " %"
            Else
                DataGridView1.Rows(100).Visible = False
                Form89.DataGridView1.Rows(100).Visible = False
            End If

            If avbryt = True Then
                Exit Sub
            End If
            Form2.ProgressBar1.Value = 101
            If filter(102) = True Then
                Filtrera_etecken_poang_inverstyp_d()
                My.Application.DoEvents()
                DataGridView1.Rows(101).Visible = True
                g = g + 1
                Label4.Text = "Testade  " & Int(10000 * g / totalt_antal_grundramsfilter) / 100 & " %"
            Else
                DataGridView1.Rows(101).Visible = False
                Form89.DataGridView1.Rows(101).Visible = False
            End If
            If avbryt = True Then
                Exit Sub
            End If
            Form2.ProgressBar1.Value = 102
            If filter(103) = True Then
                Filtrera_etecken_poang_inverstyp_e()
                My.Application.DoEvents()
                DataGridView1.Rows(102).Visible = True
                g = g + 1
                Label4.Text = "Testade  " & Int(10000 * g / totalt_antal_grundramsfilter) / 100 & " %"
            Else
                DataGridView1.Rows(102).Visible = False
                Form89.DataGridView1.Rows(102).Visible = False
            End If

            If avbryt = True Then
                Exit Sub
            End If
            Form2.ProgressBar1.Value = 103
            If filter(104) = True Then
                Filtrera_etecken_poang_inverstyp_f()
                My.Application.DoEvents()
                DataGridView1.Rows(103).Visible = True
                g = g + 1
                Label4.Text = "Testade  " & Int(10000 * g / totalt_antal_grundramsfilter) / 100 & " %"
            Else
                DataGridView1.Rows(103).Visible = False
                Form89.DataGridView1.Rows(103).Visible = False
            End If
            If avbryt = True Then
                Exit Sub
            End If
            Form2.ProgressBar1.Value = 104
            If filter(105) = True Then
                Filtrera_etecken_poang_inverstyp_g()
                My.Application.DoEvents()
                DataGridView1.Rows(104).Visible = True
                g = g + 1
                Label4.Text = "Testade  " & Int(10000 * g / totalt_antal_grundramsfilter) / 100 & " %"
            Else
                DataGridView1.Rows(104).Visible = False
                Form89.DataGridView1.Rows(104).Visible = False
            End If

            If avbryt = True Then
                Exit Sub
            End If
            Form2.ProgressBar1.Value = 105
            If filter(106) = True Then
                Filtrera_etecken_poang_inverstyp_h()
                My.Application.DoEvents()
                DataGridView1.Rows(105).Visible = True
                g = g + 1
                Label4.Text = "Testade  " & Int(10000 * g / totalt_antal_grundramsfilter) / 100 & " %"
            Else
                DataGridView1.Rows(105).Visible = False
                Form89.DataGridView1.Rows(105).Visible = False
            End If

            If avbryt = True Then
                Exit Sub
            End If
            Form2.ProgressBar1.Value = 106
            ' filter(107) to filter(114) drive rows 106 to 113.
            If filter(107) = True Then
                Filtrera_etecken_poang_inverser_a()
                My.Application.DoEvents()
                DataGridView1.Rows(106).Visible = True
                g = g + 1
                Label4.Text = "Testade  " & Int(10000 * g / totalt_antal_grundramsfilter) / 100 & " %"
            Else
                DataGridView1.Rows(106).Visible = False
                Form89.DataGridView1.Rows(106).Visible = False
            End If
            If avbryt = True Then
                Exit Sub
            End If
            Form2.ProgressBar1.Value = 107
            If filter(108) = True Then
                Filtrera_etecken_poang_inverser_b()
                My.Application.DoEvents()
                DataGridView1.Rows(107).Visible = True
                g = g + 1
                Label4.Text = "Testade  " & Int(10000 * g / totalt_antal_grundramsfilter) / 100 & " %"
            Else
                DataGridView1.Rows(107).Visible = False
                Form89.DataGridView1.Rows(107).Visible = False
            End If

            If avbryt = True Then
                Exit Sub
            End If
            Form2.ProgressBar1.Value = 108
            If filter(109) = True Then
                Filtrera_etecken_poang_inverser_c()
                My.Application.DoEvents()
                DataGridView1.Rows(108).Visible = True
                g = g + 1
                Label4.Text = "Testade  " & Int(10000 * g / totalt_antal_grundramsfilter) / 100 & " %"
            Else
                DataGridView1.Rows(108).Visible = False
                Form89.DataGridView1.Rows(108).Visible = False
            End If
            Form2.ProgressBar1.Value = 109
            If filter(110) = True Then
                Filtrera_etecken_poang_inverser_d()
                My.Application.DoEvents()
                DataGridView1.Rows(109).Visible = True
                g = g + 1
                Label4.Text = "Testade  " & Int(10000 * g / totalt_antal_grundramsfilter) / 100 & " %"
            Else
                DataGridView1.Rows(109).Visible = False
                Form89.DataGridView1.Rows(109).Visible = False
            End If
            If avbryt = True Then
                Exit Sub
            End If
            Form2.ProgressBar1.Value = 110
            If filter(111) = True Then
                Filtrera_etecken_poang_inverser_e()
                My.Application.DoEvents()
                DataGridView1.Rows(110).Visible = True
                g = g + 1
                Label4.Text = "Testade  " & Int(10000 * g / totalt_antal_grundramsfilter) / 100 & " %"
            Else
                DataGridView1.Rows(110).Visible = False
                Form89.DataGridView1.Rows(110).Visible = False
            End If
            If avbryt = True Then
                Exit Sub
            End If
            Form2.ProgressBar1.Value = 111
            If filter(112) = True Then
                Filtrera_etecken_poang_inverser_f()
                My.Application.DoEvents()
                DataGridView1.Rows(111).Visible = True
                g = g + 1
                Label4.Text = "Testade  " & Int(10000 * g / totalt_antal_grundramsfilter) / 100 & " %"
            Else
                DataGridView1.Rows(111).Visible = False
                Form89.DataGridView1.Rows(111).Visible = False
            End If

            If avbryt = True Then
                Exit Sub
            End If
            Form2.ProgressBar1.Value = 112
            If filter(113) = True Then
                Filtrera_etecken_poang_inverser_g()
                My.Application.DoEvents()
                DataGridView1.Rows(112).Visible = True
                g = g + 1
                Label4.Text = "Testade  " & Int(10000 * g / totalt_antal_grundramsfilter) / 100 & " %"
            Else
                DataGridView1.Rows(112).Visible = False
                Form89.DataGridView1.Rows(112).Visible = False
            End If
            If avbryt = True Then
                Exit Sub
            End If
            Form2.ProgressBar1.Value = 113
            If filter(114) = True Then
                Filtrera_etecken_poang_inverser_h()
                My.Application.DoEvents()
                DataGridView1.Rows(113).Visible = True
                g = g + 1
                Label4.Text = "Testade  " & Int(10000 * g / totalt_antal_grundramsfilter) / 100 & " %"
            Else
                DataGridView1.Rows(113).Visible = False
                Form89.DataGridView1.Rows(113).Visible = False
            End If

            If avbryt = True Then
                Exit Sub
            End If
            Form2.ProgressBar1.Value = 114
            ' filter(115) to filter(122) drive rows 114 to 121.
            If filter(115) = True Then
                Filtrera_antal_uppkomster_grundram_a()
                My.Application.DoEvents()
                DataGridView1.Rows(114).Visible = True
                g = g + 1
                Label4.Text = "Testade  " & Int(10000 * g / totalt_antal_grundramsfilter) / 100 & " %"
            Else
                DataGridView1.Rows(114).Visible = False
                Form89.DataGridView1.Rows(114).Visible = False
            End If

            If avbryt = True Then
                Exit Sub
            End If
            Form2.ProgressBar1.Value = 115
            If filter(116) = True Then
                Filtrera_antal_uppkomster_grundram_b()
                My.Application.DoEvents()
                DataGridView1.Rows(115).Visible = True
                g = g + 1
                Label4.Text = "Testade  " & Int(10000 * g / totalt_antal_grundramsfilter) / 100 & " %"
            Else
                DataGridView1.Rows(115).Visible = False
                Form89.DataGridView1.Rows(115).Visible = False
            End If

            If avbryt = True Then
                Exit Sub
            End If
            Form2.ProgressBar1.Value = 116
            If filter(117) = True Then
                Filtrera_antal_uppkomster_grundram_c()
                My.Application.DoEvents()
                DataGridView1.Rows(116).Visible = True
                g = g + 1
                Label4.Text = "Testade  " & Int(10000 * g / totalt_antal_grundramsfilter) / 100 & " %"
            Else
                DataGridView1.Rows(116).Visible = False
                Form89.DataGridView1.Rows(116).Visible = False
            End If

            If avbryt = True Then
                Exit Sub
            End If
            Form2.ProgressBar1.Value = 117
            If filter(118) = True Then
                Filtrera_antal_uppkomster_grundram_d()
                My.Application.DoEvents()
                DataGridView1.Rows(117).Visible = True
                g = g + 1
                Label4.Text = "Testade  " & Int(10000 * g / totalt_antal_grundramsfilter) / 100 & " %"
            Else
                DataGridView1.Rows(117).Visible = False
                Form89.DataGridView1.Rows(117).Visible = False
            End If

            If avbryt = True Then
                Exit Sub
            End If
            Form2.ProgressBar1.Value = 118
            If filter(119) = True Then
                Filtrera_antal_uppkomster_grundram_e()
                My.Application.DoEvents()
                DataGridView1.Rows(118).Visible = True
                g = g + 1
                Label4.Text = "Testade  " & Int(10000 * g / totalt_antal_grundramsfilter) / 100 & " %"
            Else
                DataGridView1.Rows(118).Visible = False
                Form89.DataGridView1.Rows(118).Visible = False
            End If

            If avbryt = True Then
                Exit Sub
            End If
            Form2.ProgressBar1.Value = 119
            If filter(120) = True Then
                Filtrera_antal_uppkomster_grundram_f()
                My.Application.DoEvents()
                DataGridView1.Rows(119).Visible = True
                g = g + 1
                Label4.Text = "Testade  " & Int(10000 * g / totalt_antal_grundramsfilter) / 100 & " %"
            Else
                DataGridView1.Rows(119).Visible = False
                Form89.DataGridView1.Rows(119).Visible = False
            End If

            If avbryt = True Then
                Exit Sub
            End If
            Form2.ProgressBar1.Value = 120
            If filter(121) = True Then
                Filtrera_antal_uppkomster_grundram_g()
                My.Application.DoEvents()
                DataGridView1.Rows(120).Visible = True
                g = g + 1
                Label4.Text = "Testade  " & Int(10000 * g / totalt_antal_grundramsfilter) / 100 & " %"
            Else
                DataGridView1.Rows(120).Visible = False
                Form89.DataGridView1.Rows(120).Visible = False
            End If

            If avbryt = True Then
                Exit Sub
            End If
            Form2.ProgressBar1.Value = 121
            If filter(122) = True Then
                Filtrera_antal_uppkomster_grundram_h()
                My.Application.DoEvents()
                DataGridView1.Rows(121).Visible = True
                g = g + 1
                Label4.Text = "Testade  " & Int(10000 * g / totalt_antal_grundramsfilter) / 100 & " %"
            Else
                DataGridView1.Rows(121).Visible = False
                Form89.DataGridView1.Rows(121).Visible = False
            End If
            Form2.ProgressBar1.Value = 122
            ' This a-to-h series uses filter(132) to filter(139) for rows 122 to 129. Flags 123 to
            ' 130 come after it, for rows 130 to 137, so this is where flag order and row order
            ' cross.
            If filter(132) = True Then
                Filtrera_antal_uppkomster_total_grundram_a()
                My.Application.DoEvents()
                DataGridView1.Rows(122).Visible = True
                g = g + 1
                Label4.Text = "Testade  " & Int(10000 * g / totalt_antal_grundramsfilter) / 100 & " %"
            Else
                DataGridView1.Rows(122).Visible = False
                Form89.DataGridView1.Rows(122).Visible = False
            End If
            Form2.ProgressBar1.Value = 123
            If filter(133) = True Then
                Filtrera_antal_uppkomster_total_grundram_b()
                My.Application.DoEvents()
                DataGridView1.Rows(123).Visible = True
                g = g + 1
                Label4.Text = "Testade  " & Int(10000 * g / totalt_antal_grundramsfilter) / 100 & " %"
            Else
                DataGridView1.Rows(123).Visible = False
                Form89.DataGridView1.Rows(123).Visible = False
            End If

            Form2.ProgressBar1.Value = 124
            If filter(134) = True Then
                Filtrera_antal_uppkomster_total_grundram_c()
                My.Application.DoEvents()
                DataGridView1.Rows(124).Visible = True
                g = g + 1
                Label4.Text = "Testade  " & Int(10000 * g / totalt_antal_grundramsfilter) / 100 & " %"
            Else
                DataGridView1.Rows(124).Visible = False
                Form89.DataGridView1.Rows(124).Visible = False
            End If

            Form2.ProgressBar1.Value = 125
            If filter(135) = True Then
                Filtrera_antal_uppkomster_total_grundram_d()
                My.Application.DoEvents()
                DataGridView1.Rows(125).Visible = True
                g = g + 1
                Label4.Text = "Testade  " & Int(10000 * g / totalt_antal_grundramsfilter) / 100 & " %"
            Else
                DataGridView1.Rows(125).Visible = False
                Form89.DataGridView1.Rows(125).Visible = False
            End If

            Form2.ProgressBar1.Value = 126
            If filter(136) = True Then
                Filtrera_antal_uppkomster_total_grundram_e()
                My.Application.DoEvents()
                DataGridView1.Rows(126).Visible = True
                g = g + 1
                Label4.Text = "Testade  " & Int(10000 * g / totalt_antal_grundramsfilter) / 100 & " %"
            Else
                DataGridView1.Rows(126).Visible = False
                Form89.DataGridView1.Rows(126).Visible = False
            End If

            Form2.ProgressBar1.Value = 127
            If filter(137) = True Then
                Filtrera_antal_uppkomster_total_grundram_f()
                My.Application.DoEvents()
                DataGridView1.Rows(127).Visible = True
                g = g + 1
                Label4.Text = "Testade  " & Int(10000 * g / totalt_antal_grundramsfilter) / 100 & " %"
            Else
                DataGridView1.Rows(127).Visible = False
                Form89.DataGridView1.Rows(127).Visible = False
            End If
            Form2.ProgressBar1.Value = 128
            If filter(138) = True Then
                Filtrera_antal_uppkomster_total_grundram_g()
                My.Application.DoEvents()
                DataGridView1.Rows(128).Visible = True
                g = g + 1
                Label4.Text = "Testade  " & Int(10000 * g / totalt_antal_grundramsfilter) / 100 & " %"
            Else
                DataGridView1.Rows(128).Visible = False
                Form89.DataGridView1.Rows(128).Visible = False
            End If
            Form2.ProgressBar1.Value = 129
            If filter(139) = True Then
                Filtrera_antal_uppkomster_total_grundram_h()
                My.Application.DoEvents()
                DataGridView1.Rows(129).Visible = True
                g = g + 1
                Label4.Text = "Testade  " & Int(10000 * g / totalt_antal_grundramsfilter) / 100 & " %"
            Else
                DataGridView1.Rows(129).Visible = False
                Form89.DataGridView1.Rows(129).Visible = False
            End If

            ' filter(123) to filter(130) drive rows 130 to 137.
            If filter(123) = True Then
                Filtrera_produktdifferens_grundram_a()
                My.Application.DoEvents()
                DataGridView1.Rows(130).Visible = True
                g = g + 1
                Label4.Text = "Testade  " & Int(10000 * g / totalt_antal_grundramsfilter) / 100 & " %"
            Else
                DataGridView1.Rows(130).Visible = False
                Form89.DataGridView1.Rows(130).Visible = False
            End If

            Form2.ProgressBar1.Value = 130
            If filter(124) = True Then
                Filtrera_produktdifferens_grundram_b()
                My.Application.DoEvents()
                DataGridView1.Rows(131).Visible = True
                g = g + 1
                Label4.Text = "Testade  " & Int(10000 * g / totalt_antal_grundramsfilter) / 100 & " %"
            Else
                DataGridView1.Rows(131).Visible = False
                Form89.DataGridView1.Rows(131).Visible = False
            End If
            Form2.ProgressBar1.Value = 131
            If filter(125) = True Then
                Filtrera_produktdifferens_grundram_c()
                My.Application.DoEvents()
                DataGridView1.Rows(132).Visible = True
                g = g + 1
                Label4.Text = "Testade  " & Int(10000 * g / totalt_antal_grundramsfilter) / 100 & " %"
            Else
                DataGridView1.Rows(132).Visible = False
                Form89.DataGridView1.Rows(132).Visible = False
            End If

            Form2.ProgressBar1.Value = 132
            If filter(126) = True Then
                Filtrera_produktdifferens_grundram_d()
                My.Application.DoEvents()
                DataGridView1.Rows(133).Visible = True
                g = g + 1
                Label4.Text = "Testade  " & Int(10000 * g / totalt_antal_grundramsfilter) / 100 & " %"
            Else
                DataGridView1.Rows(133).Visible = False
                Form89.DataGridView1.Rows(133).Visible = False
            End If

            Form2.ProgressBar1.Value = 133
            If filter(127) = True Then
                Filtrera_produktdifferens_grundram_e()
                My.Application.DoEvents()
                DataGridView1.Rows(134).Visible = True
                g = g + 1
                Label4.Text = "Testade  " & Int(10000 * g / totalt_antal_grundramsfilter) / 100 & " %"
            Else
                DataGridView1.Rows(134).Visible = False
                Form89.DataGridView1.Rows(134).Visible = False
            End If

            Form2.ProgressBar1.Value = 134
            If filter(128) = True Then
                Filtrera_produktdifferens_grundram_f()
                My.Application.DoEvents()
                DataGridView1.Rows(135).Visible = True
                g = g + 1
                Label4.Text = "Testade  " & Int(10000 * g / totalt_antal_grundramsfilter) / 100 & " %"
            Else
                DataGridView1.Rows(135).Visible = False
                Form89.DataGridView1.Rows(135).Visible = False
            End If
            Form2.ProgressBar1.Value = 135
            If filter(129) = True Then
                Filtrera_produktdifferens_grundram_g()
                My.Application.DoEvents()
                DataGridView1.Rows(136).Visible = True
                g = g + 1
                Label4.Text = "Testade  " & Int(10000 * g / totalt_antal_grundramsfilter) / 100 & " %"
            Else
                DataGridView1.Rows(136).Visible = False
                Form89.DataGridView1.Rows(136).Visible = False
            End If

            Form2.ProgressBar1.Value = 136
            If filter(130) = True Then
                Filtrera_produktdifferens_grundram_h()
                My.Application.DoEvents()
                DataGridView1.Rows(137).Visible = True
                g = g + 1
                Label4.Text = "Testade  " & Int(10000 * g / totalt_antal_grundramsfilter) / 100 & " %"
            Else
                DataGridView1.Rows(137).Visible = False
                Form89.DataGridView1.Rows(137).Visible = False
            End If
            ' Row 138 is driven by filter(140).
            If filter(140) = True Then
                Filtrera_poangprodukt()
                My.Application.DoEvents()
                DataGridView1.Rows(138).Visible = True
                g = g + 1
                Label4.Text = "Testade  " & Int(10000 * g / totalt_antal_grundramsfilter) / 100 & " %"
            Else
                DataGridView1.Rows(138).Visible = False
                Form89.DataGridView1.Rows(138).Visible = False
            End If

            Form2.ProgressBar1.Value = 138
            ' One call covers two flags. If either filter(141) or filter(142) is set,
            ' Filtrera_sannolikhet runs once, row 139 is shown and g rises by one. The row is
            ' hidden only when both flags are clear.
            If filter(141) = True Or filter(142) = True Then
                Filtrera_sannolikhet()
                My.Application.DoEvents()
                DataGridView1.Rows(139).Visible = True
                g = g + 1
                Label4.Text = "Testade  " & Int(10000 * g / totalt_antal_grundramsfilter) / 100 & " %"
            Else
                DataGridView1.Rows(139).Visible = False
                Form89.DataGridView1.Rows(139).Visible = False
            End If

            Form2.ProgressBar1.Value = 139
            ' Row 140, driven by filter(143), is the last filter step.
            If filter(143) = True Then
                Filtrera_sannolikhet2()
                My.Application.DoEvents()
                DataGridView1.Rows(140).Visible = True
                g = g + 1
                Label4.Text = "Testade  " & Int(10000 * g / totalt_antal_grundramsfilter) / 100 & " %"
            Else
                DataGridView1.Rows(140).Visible = False
                Form89.DataGridView1.Rows(140).Visible = False
            End If
            Form2.ProgressBar1.Value = 140
        End If


        ' Moves the bar past the value of the last step once all enabled filters have run.
        Form2.ProgressBar1.Value = 143

        ' This green partial share is shown only until the branch below overwrites Label4.
        Label4.Text = "Testade  " & Int(10000 * g / totalt_antal_grundramsfilter) / 100 & " %"
        Label4.BackColor = Color.LightGreen


        ' A set abort leaves the run without results. Label4 reads "0 %" in red, while
        ' filtreradenkelrad_usystem, the two ready flags, grundram_tabell and Form90 keep their
        ' earlier contents.
        If avbryt = True Then
            Label4.Text = "0 %"
            Label4.BackColor = Color.Red
            Exit Sub
        Else
            ' On success Label4 is set to 100 % regardless of g, and Form2.Label9 shows how many
            ' rows remain after filtering.
            Label4.Text = "Testade 100%"
            Label4.BackColor = Color.LightGreen
            Form2.Label9.Text = antalet_kombinationer_grundram

            Dim tpp As Single
            My.Application.DoEvents()
            ' Copies rows 1 to antalet_kombinationer_grundram into filtreradenkelrad_usystem.
            ' Slots above the count keep whatever they held before, and with zero rows the loop
            ' body never runs.
            For tpp = 1 To antalet_kombinationer_grundram
                filtreradenkelrad_usystem(tpp) = filtreradenkelrad(tpp)
            Next

            ' In a single-line If, the Else covers both statements after the colon.
            ' utgangsramsreduceringklar is therefore cleared only when no rows remain; when rows
            ' are left it keeps its previous value while grundramsreduceringklar is set.
            If antalet_kombinationer_grundram > 0 Then grundramsreduceringklar = True Else grundramsreduceringklar = False : utgangsramsreduceringklar = False

            ' The bar is filled to its own Maximum, whatever value the last step left.
            Form2.ProgressBar1.Value = Form2.ProgressBar1.Maximum

            ' ReDim without Preserve gives three zeroed arrays with indexes 0 to 14, where 0 is
            ' unused, so no count carries over from an earlier call.
            Dim delsumma_ett(), delsumma_kryss(), delsumma_tvaa() As Single
            ReDim delsumma_ett(14)
            ReDim delsumma_kryss(14)
            ReDim delsumma_tvaa(14)
            ' With no rows left, neither the counts nor grundram_tabell are updated, so
            ' grundram_tabell keeps its previous values.
            If antalet_kombinationer_grundram > 0 Then
                ' Each played position of every remaining row is read as one character. "1" adds
                ' to delsumma_ett, "2" to delsumma_kryss and "3" to delsumma_tvaa. A row starting
                ' "132" adds one to delsumma_ett(1), delsumma_tvaa(2) and delsumma_kryss(3).
                ' Positions above spelobjekt, where the generator writes 4, are not read.
                For rad = 1 To antalet_kombinationer_grundram
                    For system As Integer = 1 To spelobjekt
                        If Mid(filtreradenkelrad(rad), system, 1) = "1" Then delsumma_ett(system) = delsumma_ett(system) + 1
                        If Mid(filtreradenkelrad(rad), system, 1) = "2" Then delsumma_kryss(system) = delsumma_kryss(system) + 1
                        If Mid(filtreradenkelrad(rad), system, 1) = "3" Then delsumma_tvaa(system) = delsumma_tvaa(system) + 1
                    Next

                Next

                ' grundram_tabell rows 1 to 13 are filled from the counts. The branch is chosen by
                ' which of the three counts are non-zero; these conditions exclude each other, so
                ' at most one branch writes a given row. A match with all three counts zero keeps
                ' its old entry.
                For rotrad = 1 To 13
                    ' With two outcomes seen, the first share is truncated to two decimals and the
                    ' other is 100 minus it, so the pair adds to 100. For 7 of 9 rows with code 1,
                    ' 10000 * 7 / 9 = 7777.78; Int gives 7777, so the shares are 77.77 and 22.23.
                    If delsumma_ett(rotrad) > 0 And delsumma_kryss(rotrad) > 0 And delsumma_tvaa(rotrad) = 0 Then
                        grundram_tabell(rotrad, 1) = Int(10000 * delsumma_ett(rotrad) / antalet_kombinationer_grundram) / 100
                        grundram_tabell(rotrad, 2) = 100 - grundram_tabell(rotrad, 1)
                        grundram_tabell(rotrad, 3) = 0
                    End If
                    ' Same rule for codes 1 and 3: code 1 is computed and code 3 takes the rest,
                    ' while code 2 is 0.
                    If delsumma_ett(rotrad) > 0 And delsumma_kryss(rotrad) = 0 And delsumma_tvaa(rotrad) > 0 Then
                        grundram_tabell(rotrad, 1) = Int(10000 * delsumma_ett(rotrad) / antalet_kombinationer_grundram) / 100
                        grundram_tabell(rotrad, 2) = 0
                        grundram_tabell(rotrad, 3) = 100 - grundram_tabell(rotrad, 1)
                    End If
                    ' For codes 2 and 3, code 2 is computed and code 3 takes the rest.
                    If delsumma_ett(rotrad) = 0 And delsumma_kryss(rotrad) > 0 And delsumma_tvaa(rotrad) > 0 Then
                        grundram_tabell(rotrad, 1) = 0
                        grundram_tabell(rotrad, 2) = Int(10000 * delsumma_kryss(rotrad) / antalet_kombinationer_grundram) / 100
                        grundram_tabell(rotrad, 3) = 100 - grundram_tabell(rotrad, 2)
                    End If
                    ' When only one code occurs at a match, its share is set to exactly 100 and
                    ' the other two to 0, with no division.
                    If delsumma_ett(rotrad) > 0 And delsumma_kryss(rotrad) = 0 And delsumma_tvaa(rotrad) = 0 Then
                        grundram_tabell(rotrad, 1) = 100
                        grundram_tabell(rotrad, 2) = 0
                        grundram_tabell(rotrad, 3) = 0
                    End If
                    If delsumma_ett(rotrad) = 0 And delsumma_kryss(rotrad) > 0 And delsumma_tvaa(rotrad) = 0 Then
                        grundram_tabell(rotrad, 1) = 0
                        grundram_tabell(rotrad, 2) = 100
                        grundram_tabell(rotrad, 3) = 0
                    End If
                    If delsumma_ett(rotrad) = 0 And delsumma_kryss(rotrad) = 0 And delsumma_tvaa(rotrad) > 0 Then
                        grundram_tabell(rotrad, 1) = 0
                        grundram_tabell(rotrad, 2) = 0
                        grundram_tabell(rotrad, 3) = 100
                    End If
                    ' With all three codes seen, the first two shares are truncated to two
                    ' decimals and the third is the remainder. Counts 5, 3 and 1 of 9 give 55.55,
                    ' 33.33 and 100 - 55.55 - 33.33 = 11.12.
                    If delsumma_ett(rotrad) > 0 And delsumma_kryss(rotrad) > 0 And delsumma_tvaa(rotrad) > " " & 0 Then

                        grundram_tabell(rotrad, 1) = Int(10000 * delsumma_ett(rotrad) / antalet_kombinationer_grundram) / 100
                        grundram_tabell(rotrad, 2) = Int(10000 * delsumma_kryss(rotrad) / antalet_kombinationer_grundram) / 100
                        grundram_tabell(rotrad, 3) = 100 - grundram_tabell(rotrad, 1) - grundram_tabell(rotrad, 2)

                    End If
                Next
            End If


            ' The Form90 heading carries the remaining row count.
            Form90.Label2.Text = "Teckenutfall Grundram. Hittade rader " & antalet_kombinationer_grundram
            ' Unlike grundram_tabell, Form90's grid picks its branch from the frame selection in
            ' grundram rather than from the counts, and shows whole percentages truncated with
            ' Int. Row Q - 1 holds match Q because grid rows start at 0. Columns 2 to 4 take the
            ' shares of codes 1, 2 and 3, and columns 6 to 8 the raw counts.
            If antalet_kombinationer_grundram > 0 Then
            For Q = 1 To spelobjekt
                If grundram(Q, 1) = True And grundram(Q, 2) = True And grundram(Q, 3) = True Then
                    ' For a match open to all three outcomes, codes 1 and 2 are truncated and code
                    ' 3 gets the rest, so the three cells add to 100. Counts 5, 3 and 1 of 9 give
                    ' 55, 33 and 12.
                    Form90.DataGridView2.Rows(Q - 1).Cells(2).Value = Int(100 * delsumma_ett(Q) / antalet_kombinationer_grundram)
                    Form90.DataGridView2.Rows(Q - 1).Cells(3).Value = Int(100 * delsumma_kryss(Q) / antalet_kombinationer_grundram)
                    Form90.DataGridView2.Rows(Q - 1).Cells(4).Value = 100 - Int(100 * delsumma_ett(Q) / antalet_kombinationer_grundram) - Int(100 * delsumma_kryss(Q) / antalet_kombinationer_grundram)

                    ' Every branch writes the raw counts, so columns 6 to 8 mirror delsumma_ett,
                    ' delsumma_kryss and delsumma_tvaa. A match with no outcome selected matches
                    ' no branch and keeps its old cells.
                    Form90.DataGridView2.Rows(Q - 1).Cells(6).Value = delsumma_ett(Q)
                    Form90.DataGridView2.Rows(Q - 1).Cells(7).Value = delsumma_kryss(Q)
                    Form90.DataGridView2.Rows(Q - 1).Cells(8).Value = delsumma_tvaa(Q)


                End If

                ' With outcomes 1 and 2 selected, column 3 is computed by reading back the value
                ' just stored in column 2. The two shares therefore add to 100, and column 4 is
                ' set to the text "0".
                If grundram(Q, 1) = True And grundram(Q, 2) = True And grundram(Q, 3) = False Then
                    Form90.DataGridView2.Rows(Q - 1).Cells(2).Value = Int(100 * delsumma_ett(Q) / antalet_kombinationer_grundram)

                    Form90.DataGridView2.Rows(Q - 1).Cells(3).Value = 100 - Form90.DataGridView2.Rows(Q - 1).Cells(2).Value

                    Form90.DataGridView2.Rows(Q - 1).Cells(4).Value = "0"

                    Form90.DataGridView2.Rows(Q - 1).Cells(6).Value = delsumma_ett(Q)
                    Form90.DataGridView2.Rows(Q - 1).Cells(7).Value = delsumma_kryss(Q)
                    Form90.DataGridView2.Rows(Q - 1).Cells(8).Value = delsumma_tvaa(Q)
                End If

                ' For outcomes 1 and 3, column 4 is 100 minus the stored column 2 value, and
                ' column 3 is set to "0".
                If grundram(Q, 1) = True And grundram(Q, 2) = False And grundram(Q, 3) = True Then
                    Form90.DataGridView2.Rows(Q - 1).Cells(2).Value = Int(100 * delsumma_ett(Q) / antalet_kombinationer_grundram)

                    Form90.DataGridView2.Rows(Q - 1).Cells(4).Value = 100 - Form90.DataGridView2.Rows(Q - 1).Cells(2).Value

                    Form90.DataGridView2.Rows(Q - 1).Cells(3).Value = "0"

                    Form90.DataGridView2.Rows(Q - 1).Cells(6).Value = delsumma_ett(Q)
                    Form90.DataGridView2.Rows(Q - 1).Cells(7).Value = delsumma_kryss(Q)
                    Form90.DataGridView2.Rows(Q - 1).Cells(8).Value = delsumma_tvaa(Q)
                End If

                ' For outcomes 2 and 3, column 4 is 100 minus the stored column 3 value, and
                ' column 2 is set to "0".
                If grundram(Q, 1) = False And grundram(Q, 2) = True And grundram(Q, 3) = True Then
                    Form90.DataGridView2.Rows(Q - 1).Cells(3).Value = Int(100 * delsumma_kryss(Q) / antalet_kombinationer_grundram)

                    Form90.DataGridView2.Rows(Q - 1).Cells(4).Value = 100 - Form90.DataGridView2.Rows(Q - 1).Cells(3).Value

                    Form90.DataGridView2.Rows(Q - 1).Cells(2).Value = "0"

                    Form90.DataGridView2.Rows(Q - 1).Cells(6).Value = delsumma_ett(Q)
                    Form90.DataGridView2.Rows(Q - 1).Cells(7).Value = delsumma_kryss(Q)
                    Form90.DataGridView2.Rows(Q - 1).Cells(8).Value = delsumma_tvaa(Q)
                End If

                ' A single selected outcome gets its own truncated share, which is 100 when every
                ' row holds that code. The other two columns get the text "0".
                If grundram(Q, 1) = True And grundram(Q, 2) = False And grundram(Q, 3) = False Then
                    Form90.DataGridView2.Rows(Q - 1).Cells(2).Value = Int(100 * delsumma_ett(Q) / antalet_kombinationer_grundram)

                    Form90.DataGridView2.Rows(Q - 1).Cells(3).Value = "0"
                    Form90.DataGridView2.Rows(Q - 1).Cells(4).Value = "0"

                    Form90.DataGridView2.Rows(Q - 1).Cells(6).Value = delsumma_ett(Q)
                    Form90.DataGridView2.Rows(Q - 1).Cells(7).Value = delsumma_kryss(Q)
                    Form90.DataGridView2.Rows(Q - 1).Cells(8).Value = delsumma_tvaa(Q)
                End If

                ' Outcome 2 alone: column 3 gets the truncated share, and columns 2 and 4 are set
                ' to "0".
                If grundram(Q, 1) = False And grundram(Q, 2) = True And grundram(Q, 3) = False Then
                    Form90.DataGridView2.Rows(Q - 1).Cells(3).Value = Int(100 * delsumma_kryss(Q) / antalet_kombinationer_grundram)

                    Form90.DataGridView2.Rows(Q - 1).Cells(4).Value = "0"
                    Form90.DataGridView2.Rows(Q - 1).Cells(2).Value = "0"

                    Form90.DataGridView2.Rows(Q - 1).Cells(6).Value = delsumma_ett(Q)
                    Form90.DataGridView2.Rows(Q - 1).Cells(7).Value = delsumma_kryss(Q)
                    Form90.DataGridView2.Rows(Q - 1).Cells(8).Value = delsumma_tvaa(Q)
                End If

                ' Outcome 3 alone: column 4 gets the truncated share of delsumma_tvaa, and the
                ' other two share columns are set to "0".
                If grundram(Q, 1) = False And grundram(Q, 2) = False And grundram(Q, 3) = True Then
                    Form90.DataGridView2.Rows(Q - 1).Cells(4).Value = Int(100 * delsumma_tvaa(Q) / antalet_kombinationer_grundram)

                    Form90.DataGridView2.Rows(Q - 1).Cells(3).Value = "0"
                    Form90.DataGridView2.Rows(Q - 1).Cells(2).Value = "0"

                    Form90.DataGridView2.Rows(Q - 1).Cells(6).Value = delsumma_ett(Q)
                    Form90.DataGridView2.Rows(Q - 1).Cells(7).Value = delsumma_kryss(Q)
                    Form90.DataGridView2.Rows(Q - 1).Cells(8).Value = delsumma_tvaa(Q)
                End If
            Next
            End If

        End If

    End Sub
End Class
