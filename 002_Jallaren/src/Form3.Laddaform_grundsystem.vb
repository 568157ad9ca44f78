Imports Newtonsoft.Json
Partial Public Class Form3
    ''' <summary>
    ''' Rebuilds Form16 for the number of matches in spelobjekt. It reads the shared arrays
    ''' hemmalag, bortalag, SFT, TTT, Odds, grundram and lottade, all indexed from 1, and writes
    ''' FAT, grundramgardering and three labels on Form2. The steps run in a fixed order: controls
    ''' for matches 7 to 14 are shown or hidden, DataGridView1 is filled and ranked, the covers are
    ''' counted, the form is shown, and each of the four grids is then coloured, with the red
    ''' marking applied last.
    ''' </summary>
    Sub Laddaform16()
        ' i walks the matches and a counts how many of the three outcomes are marked for one
        ' match, so both stay far below the Byte limit of 255.
        Dim i, a As Byte
        aktiv_egen_tabell_grundram = 1
        ' Form16 stays hidden while its controls and grids are rebuilt; it is shown further down
        ' at Top 0, so the 347 set here is replaced before the form becomes visible.
        Form16.Hide()
        Form16.Top = 347 : Form16.Left = 140

        ' Every label and spinner for matches 7 to 14 is first made visible, so that a previous
        ' load with fewer matches cannot leave them hidden; the checks below then hide the ones
        ' past spelobjekt.
        Form16.Label48.Visible = True
        Form16.Label49.Visible = True
        Form16.Label44.Visible = True
        Form16.Label45.Visible = True
        Form16.Label50.Visible = True
        Form16.Label51.Visible = True
        Form16.Label47.Visible = True
        Form16.Label61.Visible = True
        Form16.NumericUpDown_14_1.Visible = True
        Form16.NumericUpDown_13_1.Visible = True
        Form16.NumericUpDown_12_1.Visible = True
        Form16.NumericUpDown_11_1.Visible = True
        Form16.NumericUpDown_10_1.Visible = True
        Form16.NumericUpDown_9_1.Visible = True
        Form16.NumericUpDown_8_1.Visible = True
        Form16.NumericUpDown_7_1.Visible = True

        Form16.NumericUpDown_14_x.Visible = True
        Form16.NumericUpDown_13_x.Visible = True
        Form16.NumericUpDown_12_x.Visible = True
        Form16.NumericUpDown_11_x.Visible = True
        Form16.NumericUpDown_10_x.Visible = True
        Form16.NumericUpDown_9_x.Visible = True
        Form16.NumericUpDown_8_x.Visible = True
        Form16.NumericUpDown_7_x.Visible = True

        Form16.NumericUpDown_14_2.Visible = True
        Form16.NumericUpDown_13_2.Visible = True
        Form16.NumericUpDown_12_2.Visible = True
        Form16.NumericUpDown_11_2.Visible = True
        Form16.NumericUpDown_10_2.Visible = True
        Form16.NumericUpDown_9_2.Visible = True
        Form16.NumericUpDown_8_2.Visible = True
        Form16.NumericUpDown_7_2.Visible = True
        ' A control for match n is hidden when spelobjekt is below n; with spelobjekt = 8, Label48
        ' and Label49 stay visible and the labels for matches 9 to 14 are hidden. Controls for
        ' matches 1 to 6 are never touched here.
        If spelobjekt < 14 Then Form16.Label61.Visible = False
        If spelobjekt < 13 Then Form16.Label47.Visible = False
        If spelobjekt < 12 Then Form16.Label51.Visible = False
        If spelobjekt < 11 Then Form16.Label50.Visible = False
        If spelobjekt < 10 Then Form16.Label45.Visible = False
        If spelobjekt < 9 Then Form16.Label44.Visible = False
        If spelobjekt < 8 Then Form16.Label49.Visible = False
        If spelobjekt < 7 Then Form16.Label48.Visible = False

        ' The spinner columns ending in _1, _x and _2 follow the same rule as the labels, with one
        ' spinner per outcome and match.
        If spelobjekt < 14 Then Form16.NumericUpDown_14_1.Visible = False
        If spelobjekt < 13 Then Form16.NumericUpDown_13_1.Visible = False
        If spelobjekt < 12 Then Form16.NumericUpDown_12_1.Visible = False
        If spelobjekt < 11 Then Form16.NumericUpDown_11_1.Visible = False
        If spelobjekt < 10 Then Form16.NumericUpDown_10_1.Visible = False
        If spelobjekt < 9 Then Form16.NumericUpDown_9_1.Visible = False
        If spelobjekt < 8 Then Form16.NumericUpDown_8_1.Visible = False
        If spelobjekt < 7 Then Form16.NumericUpDown_7_1.Visible = False

        If spelobjekt < 14 Then Form16.NumericUpDown_14_x.Visible = False
        If spelobjekt < 13 Then Form16.NumericUpDown_13_x.Visible = False
        If spelobjekt < 12 Then Form16.NumericUpDown_12_x.Visible = False
        If spelobjekt < 11 Then Form16.NumericUpDown_11_x.Visible = False
        If spelobjekt < 10 Then Form16.NumericUpDown_10_x.Visible = False
        If spelobjekt < 9 Then Form16.NumericUpDown_9_x.Visible = False
        If spelobjekt < 8 Then Form16.NumericUpDown_8_x.Visible = False
        If spelobjekt < 7 Then Form16.NumericUpDown_7_x.Visible = False

        If spelobjekt < 14 Then Form16.NumericUpDown_14_2.Visible = False
        If spelobjekt < 13 Then Form16.NumericUpDown_13_2.Visible = False
        If spelobjekt < 12 Then Form16.NumericUpDown_12_2.Visible = False
        If spelobjekt < 11 Then Form16.NumericUpDown_11_2.Visible = False
        If spelobjekt < 10 Then Form16.NumericUpDown_10_2.Visible = False
        If spelobjekt < 9 Then Form16.NumericUpDown_9_2.Visible = False
        If spelobjekt < 8 Then Form16.NumericUpDown_8_2.Visible = False
        If spelobjekt < 7 Then Form16.NumericUpDown_7_2.Visible = False

        ' New-row entry is switched on while DataGridView1 is rebuilt and switched off again once
        ' the grid has been filled, ranked and marked.
        Form16.DataGridView1.AllowUserToAddRows = True
        ' Each grid gets its column count before Rows.Add(spelobjekt), which adds that many blank
        ' rows, so grid row i - 1 always belongs to match i.
        Form16.DataGridView2.ColumnCount = 5
        Form16.DataGridView3.ColumnCount = 5
        Form16.DataGridView4.ColumnCount = 5
        Form16.DataGridView1.Rows.Clear()
        ' The 21 columns of DataGridView1 form six groups separated by narrow spacer columns:
        ' teams 0-1, marks 2-4, SFT 6-8, TTT 10-12, Odds 14-16 and ranks 18-20.
        Form16.DataGridView1.ColumnCount = 21
        Form16.DataGridView1.Rows.Add(spelobjekt)

        Form16.DataGridView2.Rows.Clear()
        Form16.DataGridView2.ColumnCount = 5
        Form16.DataGridView2.Rows.Add(spelobjekt)

        Form16.DataGridView3.Rows.Clear()
        Form16.DataGridView3.ColumnCount = 5
        Form16.DataGridView3.Rows.Add(spelobjekt)

        Form16.DataGridView4.Rows.Clear()
        Form16.DataGridView4.ColumnCount = 5
        Form16.DataGridView4.Rows.Add(spelobjekt)

        ' Team names go into columns 0 and 1 of the three smaller grids; the arrays start at 1 and
        ' the grid rows start at 0.
        For i = 1 To spelobjekt
            Form16.DataGridView2.Rows(i - 1).Cells(0).Value = hemmalag(i)
            Form16.DataGridView2.Rows(i - 1).Cells(1).Value = bortalag(i)
            Form16.DataGridView3.Rows(i - 1).Cells(0).Value = hemmalag(i)
            Form16.DataGridView3.Rows(i - 1).Cells(1).Value = bortalag(i)
            Form16.DataGridView4.Rows(i - 1).Cells(0).Value = hemmalag(i)
            Form16.DataGridView4.Rows(i - 1).Cells(1).Value = bortalag(i)
        Next

        ' The TTT columns and the rank columns get red text in every match row.
        For i = 1 To spelobjekt
            Form16.DataGridView1.Rows(i - 1).Cells(10).Style.ForeColor = Color.Red
            Form16.DataGridView1.Rows(i - 1).Cells(11).Style.ForeColor = Color.Red
            Form16.DataGridView1.Rows(i - 1).Cells(12).Style.ForeColor = Color.Red
            Form16.DataGridView1.Rows(i - 1).Cells(18).Style.ForeColor = Color.Red
            Form16.DataGridView1.Rows(i - 1).Cells(19).Style.ForeColor = Color.Red
            Form16.DataGridView1.Rows(i - 1).Cells(20).Style.ForeColor = Color.Red

            Form16.DataGridView1.Rows(i - 1).Cells(0).Value = hemmalag(i)
            Form16.DataGridView1.Rows(i - 1).Cells(1).Value = bortalag(i)

            ' For SFT, TTT and Odds the second index 1, 2, 3 goes to three consecutive columns, so
            ' outcome k of SFT lands in column 5 + k, of TTT in 9 + k and of Odds in 13 + k.
            Form16.DataGridView1.Rows(i - 1).Cells(6).Value = SFT(i, 1)
            Form16.DataGridView1.Rows(i - 1).Cells(7).Value = SFT(i, 2)
            Form16.DataGridView1.Rows(i - 1).Cells(8).Value = SFT(i, 3)
            Form16.DataGridView1.Rows(i - 1).Cells(10).Value = TTT(i, 1)
            Form16.DataGridView1.Rows(i - 1).Cells(11).Value = TTT(i, 2)
            Form16.DataGridView1.Rows(i - 1).Cells(12).Value = TTT(i, 3)
            Form16.DataGridView1.Rows(i - 1).Cells(14).Value = Odds(i, 1)
            Form16.DataGridView1.Rows(i - 1).Cells(15).Value = Odds(i, 2)
            Form16.DataGridView1.Rows(i - 1).Cells(16).Value = Odds(i, 3)
        Next

        ' Columns 5, 9, 13 and 17 are 2 pixels wide and only form visual gaps between the groups;
        ' the two team columns are 92 wide.
        Form16.DataGridView1.Columns(0).Width = 92 : Form16.DataGridView1.Columns(1).Width = 92 : Form16.DataGridView1.Columns(2).Width = 25 : Form16.DataGridView1.Columns(3).Width = 25 : Form16.DataGridView1.Columns(4).Width = 25 : Form16.DataGridView1.Columns(5).Width = 2 : Form16.DataGridView1.Columns(6).Width = 23 : Form16.DataGridView1.Columns(7).Width = 23 : Form16.DataGridView1.Columns(8).Width = 23 : Form16.DataGridView1.Columns(9).Width = 2 : Form16.DataGridView1.Columns(10).Width = 35 : Form16.DataGridView1.Columns(11).Width = 35 : Form16.DataGridView1.Columns(12).Width = 35 : Form16.DataGridView1.Columns(13).Width = 2 : Form16.DataGridView1.Columns(14).Width = 30 : Form16.DataGridView1.Columns(15).Width = 35 : Form16.DataGridView1.Columns(16).Width = 35 : Form16.DataGridView1.Columns(17).Width = 2 : Form16.DataGridView1.Columns(18).Width = 21 : Form16.DataGridView1.Columns(19).Width = 21 : Form16.DataGridView1.Columns(20).Width = 21
        For i = 1 To spelobjekt
            ' Str puts a leading space before positive numbers, so match 1 is headed " 1".
            Form16.DataGridView1.Rows(i - 1).HeaderCell.Value = Str(i) : Form16.DataGridView1.RowHeadersWidth = 55
        Next


        '#### ändrar bakgrundsfärg på grundmenyns data- cells ########
        For k As Integer = 0 To 20
            ' Rows 0, 1 and 2 are coloured without a check, so spelobjekt must be at least 3 or
            ' these lines throw; rows 6, 7, 8 and 12 are coloured only when that many matches
            ' exist, giving beige matches 1-3, 7-9 and 13.
            Form16.DataGridView1.Rows(0).Cells(k).Style.BackColor = Color.Beige
            Form16.DataGridView1.Rows(1).Cells(k).Style.BackColor = Color.Beige
            Form16.DataGridView1.Rows(2).Cells(k).Style.BackColor = Color.Beige
            If spelobjekt > 6 Then Form16.DataGridView1.Rows(6).Cells(k).Style.BackColor = Color.Beige
            If spelobjekt > 7 Then Form16.DataGridView1.Rows(7).Cells(k).Style.BackColor = Color.Beige
            If spelobjekt > 8 Then Form16.DataGridView1.Rows(8).Cells(k).Style.BackColor = Color.Beige
            If spelobjekt > 12 Then Form16.DataGridView1.Rows(12).Cells(k).Style.BackColor = Color.Beige
        Next

        ' For each match the three SFT values are ranked 1 to 3, and the rank goes both into
        ' columns 18-20 and into FAT(i, k), where k is the outcome column, so FAT(i, k) = 1 marks
        ' the outcome with the highest SFT value.
        For i = 1 To spelobjekt
            ' The three conditions are built so that exactly one branch runs for any values: a tie
            ' for the top goes to outcome 1 over outcomes 2 and 3, and to outcome 2 over outcome
            ' 3, because only this first test uses >= against both others.
            If SFT(i, 1) >= SFT(i, 2) And SFT(i, 1) >= SFT(i, 3) Then
                Form16.DataGridView1.Rows(i - 1).Cells(18).Value = "1"
                ' Example: SFT = 50, 30, 30 takes this branch, and since 30 >= 30 outcome 2 is
                ' ranked second, giving ranks 1, 2, 3; with 50, 20, 30 the Else part gives 1, 3,
                ' 2.
                If SFT(i, 2) >= SFT(i, 3) Then Form16.DataGridView1.Rows(i - 1).Cells(19).Value = "2" : Form16.DataGridView1.Rows(i - 1).Cells(20).Value = "3" : FAT(i, 1) = 1 : FAT(i, 2) = 2 : FAT(i, 3) = 3 Else Form16.DataGridView1.Rows(i - 1).Cells(19).Value = "3" : Form16.DataGridView1.Rows(i - 1).Cells(20).Value = "2" : FAT(i, 1) = 1 : FAT(i, 2) = 3 : FAT(i, 3) = 2
            End If
            If SFT(i, 2) >= SFT(i, 3) And SFT(i, 2) > SFT(i, 1) Then
                Form16.DataGridView1.Rows(i - 1).Cells(19).Value = "1"
                ' Example: SFT = 30, 45, 25 runs here; 30 >= 25 puts outcome 1 second, so the rank
                ' columns read 2, 1, 3 and FAT holds 2, 1, 3.
                If SFT(i, 1) >= SFT(i, 3) Then Form16.DataGridView1.Rows(i - 1).Cells(18).Value = "2" : Form16.DataGridView1.Rows(i - 1).Cells(20).Value = "3" : FAT(i, 1) = 2 : FAT(i, 2) = 1 : FAT(i, 3) = 3 Else Form16.DataGridView1.Rows(i - 1).Cells(18).Value = "3" : Form16.DataGridView1.Rows(i - 1).Cells(20).Value = "2" : FAT(i, 1) = 3 : FAT(i, 2) = 1 : FAT(i, 3) = 2
            End If
            If SFT(i, 3) > SFT(i, 1) And SFT(i, 3) > SFT(i, 2) Then
                Form16.DataGridView1.Rows(i - 1).Cells(20).Value = "1"
                ' Here a tie for second place between outcomes 1 and 2 goes to outcome 2, because
                ' the test is SFT(i, 2) >= SFT(i, 1); with 20, 20, 60 the ranks are 3, 2, 1.
                If SFT(i, 2) >= SFT(i, 1) Then Form16.DataGridView1.Rows(i - 1).Cells(19).Value = "2" : Form16.DataGridView1.Rows(i - 1).Cells(18).Value = "3" : FAT(i, 1) = 3 : FAT(i, 2) = 2 : FAT(i, 3) = 1 Else Form16.DataGridView1.Rows(i - 1).Cells(19).Value = "3" : Form16.DataGridView1.Rows(i - 1).Cells(18).Value = "2" : FAT(i, 1) = 2 : FAT(i, 2) = 3 : FAT(i, 3) = 1
            End If
        Next

        For i = 1 To spelobjekt
            ' Columns 2-4 show " 1", " X" or " 2" for outcomes that are True in grundram and are
            ' emptied otherwise, so marks left from an earlier load are cleared.
            If grundram(i, 1) = True Then Form16.DataGridView1.Rows(i - 1).Cells(2).Value = " 1"
            If grundram(i, 2) = True Then Form16.DataGridView1.Rows(i - 1).Cells(3).Value = " X"
            If grundram(i, 3) = True Then Form16.DataGridView1.Rows(i - 1).Cells(4).Value = " 2"
            If grundram(i, 1) = False Then Form16.DataGridView1.Rows(i - 1).Cells(2).Value = ""
            If grundram(i, 2) = False Then Form16.DataGridView1.Rows(i - 1).Cells(3).Value = ""
            If grundram(i, 3) = False Then Form16.DataGridView1.Rows(i - 1).Cells(4).Value = ""
        Next

        ' The three counters are reset before counting because they still hold the totals from any
        ' earlier call.
        grundramgardering(1) = 0 : grundramgardering(2) = 0 : grundramgardering(3) = 0

        For i = 1 To spelobjekt
            ' a is reset for every match and counts its marked outcomes, so the counters below see
            ' one value per match.
            a = 0
            If grundram(i, 1) = True Then a = a + 1
            If grundram(i, 2) = True Then a = a + 1
            If grundram(i, 3) = True Then a = a + 1
            ' A match with one mark counts in grundramgardering(1), with two marks in (2) and with
            ' three in (3); a match with no mark is counted nowhere.
            If a = 1 Then grundramgardering(1) = grundramgardering(1) + 1
            If a = 2 Then grundramgardering(2) = grundramgardering(2) + 1
            If a = 3 Then grundramgardering(3) = grundramgardering(3) + 1
        Next

        ' Label6 receives the number of matches with all three outcomes marked and Label5 the
        ' number with two marked.
        Form2.Label6.Text = grundramgardering(3)
        Form2.Label5.Text = grundramgardering(2)
        ' The row count is 3 to the power of the three-mark matches times 2 to the power of the
        ' two-mark matches, with single-mark and unmarked matches adding a factor of 1; 4 and 3
        ' such matches give 81 * 8 = 648. The ^ operator yields a Double, which is turned into
        ' text for the label.
        Form2.Label4.Text = (((3 ^ grundramgardering(3)) * 2 ^ grundramgardering(2)))
        Form2.Button1.BackColor = Color.GreenYellow

        ' Turning off new-row entry removes the empty entry row, so DataGridView1 holds exactly
        ' spelobjekt rows.
        Form16.DataGridView1.AllowUserToAddRows = False
        ' The form is placed at the top of the screen and shown; the beige colouring is then
        ' written again after Show.
        Form16.Top = 0
        Form16.Left = 140
        Form16.Show()

        '#### ändrar bakgrundsfärg på grundmenyns data- cells ########
        For k As Integer = 0 To 20
            ' Same row pattern and the same minimum of three matches as in the first beige pass.
            Form16.DataGridView1.Rows(0).Cells(k).Style.BackColor = Color.Beige
            Form16.DataGridView1.Rows(1).Cells(k).Style.BackColor = Color.Beige
            Form16.DataGridView1.Rows(2).Cells(k).Style.BackColor = Color.Beige
            If spelobjekt > 6 Then Form16.DataGridView1.Rows(6).Cells(k).Style.BackColor = Color.Beige
            If spelobjekt > 7 Then Form16.DataGridView1.Rows(7).Cells(k).Style.BackColor = Color.Beige
            If spelobjekt > 8 Then Form16.DataGridView1.Rows(8).Cells(k).Style.BackColor = Color.Beige
            If spelobjekt > 12 Then Form16.DataGridView1.Rows(12).Cells(k).Style.BackColor = Color.Beige
        Next

        For i = 1 To spelobjekt
            ' Val reads the leading number of lottade(i, 1), and Math.Abs makes any non-zero value
            ' count, positive or negative, while text without a leading number gives 0 and leaves
            ' the row plain. The red is applied after the beige pass, so it wins over beige in the
            ' team columns 0 and 1.
            If Math.Abs(Val(lottade(i, 1))) > 0 Then
                Form16.DataGridView1.Rows(i - 1).Cells(0).Style.BackColor = Color.Red
                Form16.DataGridView1.Rows(i - 1).Cells(1).Style.BackColor = Color.Red
            End If
        Next

        ' DataGridView2 is cleared and built again with five columns and one row per match, then
        ' given team names in columns 0 and 1; columns 2-4 are left empty here.
        Form16.DataGridView2.AllowUserToAddRows = True
        Form16.DataGridView2.Rows.Clear()
        Form16.DataGridView2.ColumnCount = 5
        Form16.DataGridView2.Rows.Add(spelobjekt)

        For i = 1 To spelobjekt
            Form16.DataGridView2.Rows(i - 1).Cells(0).Value = hemmalag(i)
            Form16.DataGridView2.Rows(i - 1).Cells(1).Value = bortalag(i)
        Next

        ' The team columns keep the 92 width used in DataGridView1, and the three outcome columns
        ' are 35 wide.
        Form16.DataGridView2.Columns(0).Width = 92 : Form16.DataGridView2.Columns(1).Width = 92
        Form16.DataGridView2.Columns(2).Width = 35 : Form16.DataGridView2.Columns(3).Width = 35 : Form16.DataGridView2.Columns(4).Width = 35
        For i = 1 To spelobjekt
            Form16.DataGridView2.Rows(i - 1).HeaderCell.Value = Str(i) : Form16.DataGridView2.RowHeadersWidth = 55
        Next

        '#### ändrar bakgrundsfärg på grundmenyns data- cells ########
        For k As Integer = 0 To 4
            ' Only columns 0 to 4 exist in this grid, so the loop stops at 4; the same row rule
            ' and the same minimum of three matches apply.
            Form16.DataGridView2.Rows(0).Cells(k).Style.BackColor = Color.Beige
            Form16.DataGridView2.Rows(1).Cells(k).Style.BackColor = Color.Beige
            Form16.DataGridView2.Rows(2).Cells(k).Style.BackColor = Color.Beige
            If spelobjekt > 6 Then Form16.DataGridView2.Rows(6).Cells(k).Style.BackColor = Color.Beige
            If spelobjekt > 7 Then Form16.DataGridView2.Rows(7).Cells(k).Style.BackColor = Color.Beige
            If spelobjekt > 8 Then Form16.DataGridView2.Rows(8).Cells(k).Style.BackColor = Color.Beige
            If spelobjekt > 12 Then Form16.DataGridView2.Rows(12).Cells(k).Style.BackColor = Color.Beige
        Next

        ' Top, Left and Show repeat the earlier placement; the beige pass for DataGridView2 is
        ' then written once more before the red marking.
        Form16.Top = 0
        Form16.Left = 140
        Form16.Show()

        '#### ändrar bakgrundsfärg på grundmenyns data- cells ########
        For k As Integer = 0 To 4
            Form16.DataGridView2.Rows(0).Cells(k).Style.BackColor = Color.Beige
            Form16.DataGridView2.Rows(1).Cells(k).Style.BackColor = Color.Beige
            Form16.DataGridView2.Rows(2).Cells(k).Style.BackColor = Color.Beige
            If spelobjekt > 6 Then Form16.DataGridView2.Rows(6).Cells(k).Style.BackColor = Color.Beige
            If spelobjekt > 7 Then Form16.DataGridView2.Rows(7).Cells(k).Style.BackColor = Color.Beige
            If spelobjekt > 8 Then Form16.DataGridView2.Rows(8).Cells(k).Style.BackColor = Color.Beige
            If spelobjekt > 12 Then Form16.DataGridView2.Rows(12).Cells(k).Style.BackColor = Color.Beige
        Next

        ' Rows whose lottade value is non-zero by the same Val test get red team cells in
        ' DataGridView2, after its last beige pass so the red is not overwritten.
        For i = 1 To spelobjekt
            If Math.Abs(Val(lottade(i, 1))) > 0 Then
                Form16.DataGridView2.Rows(i - 1).Cells(0).Style.BackColor = Color.Red
                Form16.DataGridView2.Rows(i - 1).Cells(1).Style.BackColor = Color.Red
            End If
        Next

        ' DataGridView3 is rebuilt the same way as DataGridView2: cleared, five columns,
        ' spelobjekt rows, team names, widths and numbered headers.
        Form16.DataGridView3.AllowUserToAddRows = True
        Form16.DataGridView3.Rows.Clear()
        Form16.DataGridView3.ColumnCount = 5
        Form16.DataGridView3.Rows.Add(spelobjekt)
        For i = 1 To spelobjekt
            Form16.DataGridView3.Rows(i - 1).Cells(0).Value = hemmalag(i)
            Form16.DataGridView3.Rows(i - 1).Cells(1).Value = bortalag(i)
        Next
        Form16.DataGridView3.Columns(0).Width = 92 : Form16.DataGridView3.Columns(1).Width = 92
        Form16.DataGridView3.Columns(2).Width = 35 : Form16.DataGridView3.Columns(3).Width = 35 : Form16.DataGridView3.Columns(4).Width = 35
        For i = 1 To spelobjekt
            Form16.DataGridView3.Rows(i - 1).HeaderCell.Value = Str(i) : Form16.DataGridView3.RowHeadersWidth = 55
        Next

        '#### ändrar bakgrundsfärg på grundmenyns data- cells ########
        For k As Integer = 0 To 4
            ' Beige rows for DataGridView3 follow the same pattern over its five columns.
            Form16.DataGridView3.Rows(0).Cells(k).Style.BackColor = Color.Beige
            Form16.DataGridView3.Rows(1).Cells(k).Style.BackColor = Color.Beige
            Form16.DataGridView3.Rows(2).Cells(k).Style.BackColor = Color.Beige
            If spelobjekt > 6 Then Form16.DataGridView3.Rows(6).Cells(k).Style.BackColor = Color.Beige
            If spelobjekt > 7 Then Form16.DataGridView3.Rows(7).Cells(k).Style.BackColor = Color.Beige
            If spelobjekt > 8 Then Form16.DataGridView3.Rows(8).Cells(k).Style.BackColor = Color.Beige
            If spelobjekt > 12 Then Form16.DataGridView3.Rows(12).Cells(k).Style.BackColor = Color.Beige
        Next

        ' Placement and Show are repeated, followed by a second beige pass for DataGridView3.
        Form16.Top = 0
        Form16.Left = 140
        Form16.Show()
        '#### ändrar bakgrundsfärg på grundmenyns data- cells ########
        For k As Integer = 0 To 4
            Form16.DataGridView3.Rows(0).Cells(k).Style.BackColor = Color.Beige
            Form16.DataGridView3.Rows(1).Cells(k).Style.BackColor = Color.Beige
            Form16.DataGridView3.Rows(2).Cells(k).Style.BackColor = Color.Beige
            If spelobjekt > 6 Then Form16.DataGridView3.Rows(6).Cells(k).Style.BackColor = Color.Beige
            If spelobjekt > 7 Then Form16.DataGridView3.Rows(7).Cells(k).Style.BackColor = Color.Beige
            If spelobjekt > 8 Then Form16.DataGridView3.Rows(8).Cells(k).Style.BackColor = Color.Beige
            If spelobjekt > 12 Then Form16.DataGridView3.Rows(12).Cells(k).Style.BackColor = Color.Beige
        Next

        ' Red team cells mark the rows of DataGridView3 with a non-zero lottade value, applied
        ' last so beige cannot cover them.
        For i = 1 To spelobjekt
            If Math.Abs(Val(lottade(i, 1))) > 0 Then
                Form16.DataGridView3.Rows(i - 1).Cells(0).Style.BackColor = Color.Red
                Form16.DataGridView3.Rows(i - 1).Cells(1).Style.BackColor = Color.Red
            End If
        Next

        ' DataGridView4 is rebuilt like the other two small grids, but its new-row entry is
        ' switched off once filling and colouring are done.
        Form16.DataGridView4.AllowUserToAddRows = True
        Form16.DataGridView4.Rows.Clear()
        Form16.DataGridView4.ColumnCount = 5
        Form16.DataGridView4.Rows.Add(spelobjekt)
        For i = 1 To spelobjekt
            Form16.DataGridView4.Rows(i - 1).Cells(0).Value = hemmalag(i)
            Form16.DataGridView4.Rows(i - 1).Cells(1).Value = bortalag(i)
        Next
        Form16.DataGridView4.Columns(0).Width = 92 : Form16.DataGridView4.Columns(1).Width = 92
        Form16.DataGridView4.Columns(2).Width = 35 : Form16.DataGridView4.Columns(3).Width = 35 : Form16.DataGridView4.Columns(4).Width = 35
        For i = 1 To spelobjekt
            Form16.DataGridView4.Rows(i - 1).HeaderCell.Value = Str(i) : Form16.DataGridView4.RowHeadersWidth = 55
        Next
        '#### ändrar bakgrundsfärg på grundmenyns data- cells ########
        For k As Integer = 0 To 4
            ' Beige rows for DataGridView4 over columns 0 to 4, with the same dependence on
            ' spelobjekt.
            Form16.DataGridView4.Rows(0).Cells(k).Style.BackColor = Color.Beige
            Form16.DataGridView4.Rows(1).Cells(k).Style.BackColor = Color.Beige
            Form16.DataGridView4.Rows(2).Cells(k).Style.BackColor = Color.Beige
            If spelobjekt > 6 Then Form16.DataGridView4.Rows(6).Cells(k).Style.BackColor = Color.Beige
            If spelobjekt > 7 Then Form16.DataGridView4.Rows(7).Cells(k).Style.BackColor = Color.Beige
            If spelobjekt > 8 Then Form16.DataGridView4.Rows(8).Cells(k).Style.BackColor = Color.Beige
            If spelobjekt > 12 Then Form16.DataGridView4.Rows(12).Cells(k).Style.BackColor = Color.Beige
        Next
        ' With new-row entry off, DataGridView4 ends with exactly spelobjekt rows.
        Form16.DataGridView4.AllowUserToAddRows = False
        ' Placement and Show are repeated, and DataGridView4 then gets its second beige pass.
        Form16.Top = 0
        Form16.Left = 140
        Form16.Show()
        '#### ändrar bakgrundsfärg på grundmenyns data- cells ########
        For k As Integer = 0 To 4
            Form16.DataGridView4.Rows(0).Cells(k).Style.BackColor = Color.Beige
            Form16.DataGridView4.Rows(1).Cells(k).Style.BackColor = Color.Beige
            Form16.DataGridView4.Rows(2).Cells(k).Style.BackColor = Color.Beige
            If spelobjekt > 6 Then Form16.DataGridView4.Rows(6).Cells(k).Style.BackColor = Color.Beige
            If spelobjekt > 7 Then Form16.DataGridView4.Rows(7).Cells(k).Style.BackColor = Color.Beige
            If spelobjekt > 8 Then Form16.DataGridView4.Rows(8).Cells(k).Style.BackColor = Color.Beige
            If spelobjekt > 12 Then Form16.DataGridView4.Rows(12).Cells(k).Style.BackColor = Color.Beige
        Next


        ' As the final step, rows with a non-zero lottade value get red team cells in
        ' DataGridView4, again after the beige pass so the red stays visible.
        For i = 1 To spelobjekt
            If Math.Abs(Val(lottade(i, 1))) > 0 Then
                Form16.DataGridView4.Rows(i - 1).Cells(0).Style.BackColor = Color.Red
                Form16.DataGridView4.Rows(i - 1).Cells(1).Style.BackColor = Color.Red
            End If
        Next

    End Sub

End Class
