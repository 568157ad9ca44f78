Partial Public Class Form69
    Inherits System.Windows.Forms.Form

    Private Sub Button1_Click_1(sender As Object, e As EventArgs) Handles Button1.Click


    End Sub

    ''' <summary>
    ''' Fills radnummer_mall with one row per bet. For every template row e and file row f it writes
    ''' the template's characters into columns 1 to mallgarderingar and the file row's characters
    ''' into the columns after them. visamall_bygg reads this array, so bygg must run before it
    ''' whenever a template changes.
    ''' </summary>
    Sub bygg()
        Dim e As Integer
        ' Running output row. It is counted across both nested loops and never resets per template
        ' row, so rows from successive template rows follow on without overlap.
        Dim filatradnummer As Integer = 0
        Dim mallgarderingar As Integer
        Dim filgarderingar As Integer
        Dim gardering As Integer
        Dim kopoperatot As Byte = 0

        ' Every row from 1 to 32000 and column from 1 to 13 is first reset to "1". Cells that no
        ' template writes, and rows left over from a larger earlier build, therefore read "1". If
        ' neither template has rows, the whole array stays at "1".
        filatradnummer = 0
        For e = 1 To 32000
            For i = 1 To 13
                radnummer_mall(e, i) = "1"
            Next
        Next

        ' Template hedges are the sum of the two NumericUpDown counts; file hedges are the sum of
        ' the two label counts. Val reads non-numeric label text as 0.
        mallgarderingar = Convert.ToInt32(NumericUpDown1.Value + NumericUpDown2.Value)
        filgarderingar = CInt(Val(Label10.Text) + Val(Label13.Text))

        ' With both templates loaded the rows are the cross product. For example, 3 template rows
        ' and 2 file rows give 6 rows, and template row 2 with file row 1 lands at filatradnummer
        ' 3, that is (e - 1) * rader_mall_fil + f.
        If rader_mall_golay > 0 And rader_mall_fil > 0 Then
            ' Each Exit Sub here leaves the array at the all-"1" state from the reset above. It
            ' also skips the header and colour pass at the end of the method.
            If CLng(rader_mall_golay) * rader_mall_fil > 32000 Then Exit Sub
            If filgarderingar > spelobjekt Then Exit Sub
            If mallgarderingar + filgarderingar > spelobjekt Then Exit Sub

            For e = 1 To rader_mall_golay
                For f = 1 To rader_mall_fil
                    filatradnummer = filatradnummer + 1
                    For gardering = 1 To mallgarderingar
                        ' Mid takes the gardering-th character of the template row. A shorter row
                        ' yields an empty string, which matches none of the codes visamall_bygg
                        ' checks, so that grid cell keeps its prefilled "1".
                        radnummer_mall(filatradnummer, gardering) = Mid(radnummer_mall_golay(e), gardering, 1)


                    Next
                    'filgarderingar
                    kopoperatot = 0
                    ' File characters are numbered from 1 again by kopoperatot, which restarts at
                    ' 0 for each output row. The target column continues after the template's
                    ' columns, so with 4 template hedges, file character 1 goes to column 5.
                    For i = mallgarderingar + 1 To filgarderingar + mallgarderingar
                        kopoperatot = kopoperatot + 1
                        radnummer_mall(filatradnummer, i) = Mid(radnummer_mall_fil(f), kopoperatot, 1)
                    Next
                Next

            Next
        End If

        ' When only template rows exist, row e copies straight to array row e. Only the 32000 row
        ' cap is checked on this path.
        If rader_mall_golay > 0 And rader_mall_fil = 0 Then
            If rader_mall_golay > 32000 Then Exit Sub
            For e = 1 To rader_mall_golay

                For gardering = 1 To mallgarderingar
                    radnummer_mall(e, gardering) = Mid(radnummer_mall_golay(e), gardering, 1)
                Next
            Next
        End If
        ' When only file rows exist, they start at column 1 because there are no template columns
        ' to follow.
        If rader_mall_golay = 0 And rader_mall_fil > 0 Then
            For e = 1 To rader_mall_fil

                For gardering = 1 To filgarderingar
                    radnummer_mall(e, gardering) = Mid(radnummer_mall_fil(e), gardering, 1)
                Next
            Next


        End If


        ' Renumbers headers 1 to 40 and paints the beige bands. It indexes columns 0 to 40 and the
        ' listed rows directly, so it relies on the grid already having 41 columns and enough
        ' rows, as Button3 sets up.
        For i = 0 To 40
            If i > 0 Then
                DataGridView1.Columns(i).HeaderText = CStr(i)
            End If
            DataGridView1.Rows(0).Cells(i).Style.BackColor = Color.Beige
            DataGridView1.Rows(1).Cells(i).Style.BackColor = Color.Beige
            DataGridView1.Rows(2).Cells(i).Style.BackColor = Color.Beige
            ' Rows 6, 7, 8 and 13 are painted only when spelobjekt is above 3, 7, 8 and 13
            ' respectively.
            If spelobjekt > 3 Then
                DataGridView1.Rows(6).Cells(i).Style.BackColor = Color.Beige
            End If
            If spelobjekt > 7 Then
                DataGridView1.Rows(7).Cells(i).Style.BackColor = Color.Beige
            End If
            If spelobjekt > 8 Then
                DataGridView1.Rows(8).Cells(i).Style.BackColor = Color.Beige
            End If
            If spelobjekt > 12 Then
                DataGridView1.Rows(12).Cells(i).Style.BackColor = Color.Beige
            End If
        Next
    End Sub
    ''' <summary>
    ''' Shows one page of 40 built rows in the grid. Each array row becomes a column, and its hedge
    ''' position n becomes grid row n - 1, with codes turned into display text. It reads
    ''' rader_mall_matte and Label54, which bygga sets, so bygga must run first.
    ''' </summary>
    Sub visamall_bygg()
        Dim matchnummer As Integer
        Dim matchnummerkol As Byte = 0
        Dim dataradnummer As Integer = 0
        Dim mallgarderingar As Byte
        Dim filgarderingar As Byte

        ' These counts are Bytes, so Convert.ToByte and CByte throw an OverflowException if a sum
        ' exceeds 255.
        mallgarderingar = Convert.ToByte(NumericUpDown1.Value + NumericUpDown2.Value)
        filgarderingar = CByte(Val(Label10.Text) + Val(Label13.Text))
        ' Same hedge limits as bygg. When a limit fails, the grid and the control maxima set at
        ' the end are left as they were.
        If mallgarderingar > spelobjekt Then Exit Sub
        If filgarderingar > spelobjekt Then Exit Sub

        If mallgarderingar + filgarderingar > spelobjekt Then Exit Sub

        ' Page p covers rows 40p - 39 to 40p, so HScrollBar1.Value 2 shows rows 41 to 80 in
        ' columns 1 to 40.
        For matchnummer = ((HScrollBar1.Value * 40) - 39) To (HScrollBar1.Value * 40)

            ' Shown rows fill columns from 1 without gaps; columns past the total count, or past
            ' the 32000 rows radnummer_mall holds, are emptied so nothing from an earlier page remains.
            If rader_mall_matte >= matchnummer And matchnummer <= 32000 Then


                matchnummerkol = matchnummerkol + 1


                ' The header shows the array row number, not the page column; the first column on
                ' page 2 is headed 41.
                DataGridView1.Columns(matchnummerkol).HeaderText = CStr(matchnummer)
                ' Rows 0 to 12 are prefilled with "1". Positions beyond the hedge count, and codes
                ' that match none of the tests below, therefore show as a plain 1.
                For dataradnummer = 0 To 12
                    DataGridView1.Rows(dataradnummer).Cells(matchnummerkol).Value = "1"
                Next
                ' Code "2" shows as X and "3" as 2, padded with spaces so the three signs sit at
                ' different offsets. The multi-character codes show combined signs such as 1X or
                ' 1X2.
                For dataradnummer = 1 To (mallgarderingar + filgarderingar)
                    If radnummer_mall(matchnummer, dataradnummer) = "1" Then
                        DataGridView1.Rows(dataradnummer - 1).Cells(matchnummerkol).Value = "1"

                    End If
                    If radnummer_mall(matchnummer, dataradnummer) = "2" Then
                        DataGridView1.Rows(dataradnummer - 1).Cells(matchnummerkol).Value = "  X"

                    End If
                    If radnummer_mall(matchnummer, dataradnummer) = "3" Then
                        DataGridView1.Rows(dataradnummer - 1).Cells(matchnummerkol).Value = "     2"

                    End If
                    If radnummer_mall(matchnummer, dataradnummer) = "A" Then
                        DataGridView1.Rows(dataradnummer - 1).Cells(matchnummerkol).Value = "  A"

                    End If
                    If radnummer_mall(matchnummer, dataradnummer) = "B" Then
                        DataGridView1.Rows(dataradnummer - 1).Cells(matchnummerkol).Value = "  B"

                    End If
                    If radnummer_mall(matchnummer, dataradnummer) = "C" Then
                        DataGridView1.Rows(dataradnummer - 1).Cells(matchnummerkol).Value = "  C"

                    End If
                    If radnummer_mall(matchnummer, dataradnummer) = "12" Then
                        DataGridView1.Rows(dataradnummer - 1).Cells(matchnummerkol).Value = "1X"

                    End If
                    If radnummer_mall(matchnummer, dataradnummer) = "13" Then
                        DataGridView1.Rows(dataradnummer - 1).Cells(matchnummerkol).Value = "1 2"

                    End If
                    If radnummer_mall(matchnummer, dataradnummer) = "23" Then
                        DataGridView1.Rows(dataradnummer - 1).Cells(matchnummerkol).Value = " X2"

                    End If
                    If radnummer_mall(matchnummer, dataradnummer) = "123" Then
                        DataGridView1.Rows(dataradnummer - 1).Cells(matchnummerkol).Value = "1X2"

                    End If
                Next


            Else
                matchnummerkol = matchnummerkol + 1
                DataGridView1.Columns(matchnummerkol).HeaderText = ""
                For dataradnummer = 0 To 12
                    DataGridView1.Rows(dataradnummer).Cells(matchnummerkol).Value = ""
                Next
            End If

        Next
        ' Both NumericUpDowns are capped at the total row count from Label54, with 1 used as the
        ' maximum when there are no rows.
        NumericUpDown5.Maximum = Val(Label54.Text)
        If NumericUpDown5.Maximum = 0 Then NumericUpDown5.Maximum = 1
        NumericUpDown6.Maximum = Val(Label54.Text)
        If NumericUpDown6.Maximum = 0 Then NumericUpDown6.Maximum = 1

        ' The scroll maximum is one page per 40 rows plus 2. CInt rounds half to even, so 100 rows
        ' give 2.5 + 2 = 4.5 and a Maximum of 4, while 120 rows give 5.
        HScrollBar1.Maximum = CInt(Val(Label54.Text) / 40 + 2)
    End Sub

    ''' <summary>
    ''' Rebuilds radnummer_mall and repaints the headers only. The summary labels and the page
    ''' contents are not refreshed here.
    ''' </summary>
    Private Sub Button4_Click(sender As Object, e As EventArgs)


        bygg()


    End Sub

    Private Sub ComboBox4_SelectedIndexChanged(sender As Object, e As EventArgs)


    End Sub

    ''' <summary>
    ''' Resets the grid to one label column plus 40 page columns and spelobjekt rows. It then
    ''' empties the template row strings and returns to page 1 before repainting and refreshing the
    ''' summary labels.
    ''' </summary>
    Private Sub Button3_Click_1(sender As Object, e As EventArgs) Handles Button3.Click
        DataGridView1.Rows.Clear()
        DataGridView1.ColumnCount = 41
        ' Rows.Add with a number adds that many empty rows. The loop below labels rows 0 to 12, so
        ' spelobjekt must be at least 13 here.
        DataGridView1.Rows.Add(spelobjekt)
        DataGridView1.Columns(0).Width = 62

        For i = 1 To 40
            DataGridView1.Columns(i).Width = 41
        Next
        For i = 0 To 12
            DataGridView1.Rows(i).Cells(0).Value = "Match " & CStr(i + 1)
        Next
        ' Only the stored template strings 1 to 30000 are emptied. rader_mall_golay keeps its
        ' value, so bygga still reports the earlier row count.
        For i = 1 To 30000
            radnummer_mall_golay(i) = ""
        Next
        ' Sets page 1, so the next visamall_bygg call and the range labels show rows 1 to 40.
        HScrollBar1.Value = 1


        ' Same header and colour pass as at the end of bygg, applied to the freshly created rows.
        For i = 0 To 40
            If i > 0 Then
                DataGridView1.Columns(i).HeaderText = CStr(i)
            End If
            DataGridView1.Rows(0).Cells(i).Style.BackColor = Color.Beige
            DataGridView1.Rows(1).Cells(i).Style.BackColor = Color.Beige
            DataGridView1.Rows(2).Cells(i).Style.BackColor = Color.Beige
            If spelobjekt > 3 Then
                DataGridView1.Rows(6).Cells(i).Style.BackColor = Color.Beige
            End If
            If spelobjekt > 7 Then
                DataGridView1.Rows(7).Cells(i).Style.BackColor = Color.Beige
            End If
            If spelobjekt > 8 Then
                DataGridView1.Rows(8).Cells(i).Style.BackColor = Color.Beige
            End If
            If spelobjekt > 12 Then
                DataGridView1.Rows(12).Cells(i).Style.BackColor = Color.Beige
            End If
        Next

        bygga()


    End Sub
    ''' <summary>
    ''' Refreshes the summary labels from the current counts. It stores the total row count in
    ''' rader_mall_matte, which visamall_bygg uses as its page limit.
    ''' </summary>
    Sub bygga()
        Label47.Text = ""
        Label48.Text = ""
        Label49.Text = ""
        Label51.Text = ""
        Label52.Text = ""
        Label53.Text = ""
        Label54.Text = ""
        Label55.Text = ""
        Label56.Text = ""
        ' Shows the range of the current page; HScrollBar1.Value 3 gives 81 to 120.
        Label253.Text = CStr(((HScrollBar1.Value * 40) - 39))
        Label254.Text = CStr(HScrollBar1.Value * 40)


        Label47.Text = CStr(rader_mall_golay)
        Label51.Text = CStr(rader_mall_fil)

        Label48.Text = CStr(NumericUpDown1.Value)
        Label49.Text = CStr(NumericUpDown2.Value)


        Label52.Text = Label10.Text
        Label53.Text = Label13.Text
        ' A side with no rows counts as 1, so the other side alone sets the total: 16 template
        ' rows and no file rows give 16, and 16 and 3 give 48. The total is 0 only when both sides
        ' are 0.
        Dim mattegolay As Single = rader_mall_golay
        Dim mattefil As Single = rader_mall_fil
        If mattegolay = 0 Then mattegolay = 1
        If mattefil = 0 Then mattefil = 1
        If rader_mall_golay = 0 And rader_mall_fil = 0 Then mattegolay = 0 : mattefil = 0
        Label54.Text = CStr(mattegolay * mattefil)
        ' Label55 adds the first template count to the first file count, and Label56 adds the
        ' second to the second. Their sum is the total hedge count.
        Label55.Text = CStr(Convert.ToDouble(NumericUpDown1.Value) + Val(Label10.Text))
        Label56.Text = CStr(Convert.ToDouble(NumericUpDown2.Value) + Val(Label13.Text))

        ' Val reads the total back from the label, so rader_mall_matte always matches what Label54
        ' shows.
        rader_mall_matte = Val(Label54.Text)
        ' This only warns and blocks nothing. visamall_bygg, and bygg when both templates are
        ' loaded, exit without building when the same sum exceeds spelobjekt.
        If Val(Label55.Text) + CDbl(Label56.Text) > spelobjekt Then
            MsgBox("Du kan endast skapa " & CStr(spelobjekt) & "garderingar", MsgBoxStyle.Information, "För många garderingar")
        End If
    End Sub
    ''' <summary>
    ''' Deletes the file template by zeroing its row count and hedge labels, so bygg takes the
    ''' template-only path; the stored file row strings are not cleared. The refresh calls keep this
    ''' order because visamall_bygg reads Label54 and rader_mall_matte, which bygga sets.
    ''' </summary>
    Private Sub PictureBox3_Click(sender As Object, e As EventArgs) Handles PictureBox3.Click
        Dim svar As DialogResult

        svar = MsgBox("Vill du radera mallen", MsgBoxStyle.YesNo + MsgBoxStyle.Question, "Radera mall")

        If svar = vbYes Then
            rader_mall_fil = 0

            utgangs_gardering_mall = 0

            Label9.Text = ""
            ' Label10 and Label13 are set to "0" because bygg and visamall_bygg sum them as the
            ' file hedge count and bygga copies them into its summary labels.
            Label10.Text = "0"
            Label13.Text = "0"
            Label291.Text = ""
            Label292.Text = "0"


            berakna()
            bygg()

            bygga()


            visamall_bygg()

        End If
    End Sub

    ''' <summary>
    ''' Deletes the template-side entry the same way, zeroing its row count and both hedge counts,
    ''' then runs the same refresh order.
    ''' </summary>
    Private Sub PictureBox2_Click(sender As Object, e As EventArgs) Handles PictureBox2.Click
        Dim svar As DialogResult
        svar = MsgBox("Vill du radera mallen", MsgBoxStyle.YesNo + MsgBoxStyle.Question, "Radera mall")
        If svar = vbYes Then

            rader_mall_golay = 0
            ComboBox1.Text = "--"
            ' Zeroing both counts makes mallgarderingar 0, so bygg writes no template columns and
            ' the file-only path starts at column 1.
            NumericUpDown1.Value = 0
            NumericUpDown2.Value = 0
            Label6.Text = "0"
            berakna()
            bygg()
            bygga()
            visamall_bygg()
        End If

    End Sub

    ''' <summary>
    ''' Resets the 39 boxes from ComboBox4 to ComboBox42, three per match for 13 matches. The grid
    ''' is not rebuilt.
    ''' </summary>
    Private Sub PictureBox6_Click(sender As Object, e As EventArgs) Handles PictureBox6.Click
        Dim svar As DialogResult
        svar = MsgBox("vill du radera alla inmatningar", MsgBoxStyle.YesNo + MsgBoxStyle.Question, "Radera alla inmatningar")
        If svar = vbYes Then
            ComboBox4.Text = "---"
            ComboBox5.Text = "---"
            ComboBox6.Text = "---"
            ComboBox7.Text = "---"
            ComboBox8.Text = "---"
            ComboBox9.Text = "---"
            ComboBox10.Text = "---"
            ComboBox11.Text = "---"
            ComboBox12.Text = "---"
            ComboBox13.Text = "---"
            ComboBox14.Text = "---"
            ComboBox15.Text = "---"
            ComboBox16.Text = "---"
            ComboBox17.Text = "---"
            ComboBox18.Text = "---"
            ComboBox19.Text = "---"
            ComboBox20.Text = "---"
            ComboBox21.Text = "---"
            ComboBox22.Text = "---"
            ComboBox23.Text = "---"
            ComboBox24.Text = "---"
            ComboBox25.Text = "---"
            ComboBox26.Text = "---"
            ComboBox27.Text = "---"
            ComboBox28.Text = "---"
            ComboBox29.Text = "---"
            ComboBox30.Text = "---"
            ComboBox31.Text = "---"
            ComboBox32.Text = "---"
            ComboBox33.Text = "---"
            ComboBox34.Text = "---"
            ComboBox35.Text = "---"
            ComboBox36.Text = "---"
            ComboBox37.Text = "---"
            ComboBox38.Text = "---"
            ComboBox39.Text = "---"
            ComboBox40.Text = "---"
            ComboBox41.Text = "---"
            ComboBox42.Text = "---"
        End If
    End Sub

    ''' <summary>
    ''' Resets ComboBox2 and ComboBox43 to ComboBox80, again 39 boxes. The grid is not rebuilt.
    ''' </summary>
    Private Sub PictureBox5_Click(sender As Object, e As EventArgs) Handles PictureBox5.Click
        Dim svar As DialogResult
        svar = MsgBox("vill du radera alla inmatningar", MsgBoxStyle.YesNo + MsgBoxStyle.Question, "Radera alla inmatningar")
        If svar = vbYes Then
            ComboBox2.Text = "---"
            ComboBox43.Text = "---"
            ComboBox44.Text = "---"
            ComboBox45.Text = "---"
            ComboBox46.Text = "---"
            ComboBox47.Text = "---"
            ComboBox48.Text = "---"
            ComboBox49.Text = "---"
            ComboBox50.Text = "---"
            ComboBox51.Text = "---"
            ComboBox52.Text = "---"
            ComboBox53.Text = "---"
            ComboBox54.Text = "---"
            ComboBox55.Text = "---"
            ComboBox56.Text = "---"
            ComboBox57.Text = "---"
            ComboBox58.Text = "---"
            ComboBox59.Text = "---"
            ComboBox60.Text = "---"
            ComboBox61.Text = "---"
            ComboBox62.Text = "---"
            ComboBox63.Text = "---"
            ComboBox64.Text = "---"
            ComboBox65.Text = "---"
            ComboBox66.Text = "---"
            ComboBox67.Text = "---"
            ComboBox68.Text = "---"
            ComboBox69.Text = "---"
            ComboBox70.Text = "---"
            ComboBox71.Text = "---"
            ComboBox72.Text = "---"
            ComboBox73.Text = "---"
            ComboBox74.Text = "---"
            ComboBox75.Text = "---"
            ComboBox76.Text = "---"
            ComboBox77.Text = "---"
            ComboBox78.Text = "---"
            ComboBox79.Text = "---"
            ComboBox80.Text = "---"

        End If
    End Sub

    ''' <summary>
    ''' Each per-match handler clears the three boxes of one match: match n uses ComboBox 3n + 1 to
    ''' 3n + 3. Match 1 is therefore 4 to 6 and match 13 is 40 to 42, the same boxes PictureBox6
    ''' clears in bulk.
    ''' </summary>
    Private Sub PictureBox4_Click(sender As Object, e As EventArgs) Handles PictureBox4.Click
        Dim svar As DialogResult
        svar = MsgBox("vill du radera alla inmatningar för match nr:1", MsgBoxStyle.YesNo + MsgBoxStyle.Question, "Radera inmatningar")
        If svar = vbYes Then
            ComboBox4.Text = "---"
            ComboBox5.Text = "---"
            ComboBox6.Text = "---"
        End If
    End Sub

    ''' <summary>
    ''' Match 2 follows the 3n + 1 rule, so it uses ComboBox7 to ComboBox9.
    ''' </summary>
    Private Sub PictureBox7_Click(sender As Object, e As EventArgs) Handles PictureBox7.Click
        Dim svar As DialogResult
        svar = MsgBox("vill du radera alla inmatningar för match nr:2", MsgBoxStyle.YesNo + MsgBoxStyle.Question, "Radera inmatningar")
        If svar = vbYes Then
            ComboBox7.Text = "---"
            ComboBox8.Text = "---"
            ComboBox9.Text = "---"
        End If
    End Sub

    Private Sub PictureBox8_Click(sender As Object, e As EventArgs) Handles PictureBox8.Click
        Dim svar As DialogResult
        svar = MsgBox("vill du radera alla inmatningar för match nr:3", MsgBoxStyle.YesNo + MsgBoxStyle.Question, "Radera inmatningar")
        If svar = vbYes Then
            ComboBox10.Text = "---"
            ComboBox11.Text = "---"
            ComboBox12.Text = "---"
        End If
    End Sub

    Private Sub PictureBox9_Click(sender As Object, e As EventArgs) Handles PictureBox9.Click
        Dim svar As DialogResult
        svar = MsgBox("vill du radera alla inmatningar för match nr:4", MsgBoxStyle.YesNo + MsgBoxStyle.Question, "Radera inmatningar")
        If svar = vbYes Then
            ComboBox13.Text = "---"
            ComboBox14.Text = "---"
            ComboBox15.Text = "---"
        End If
    End Sub

    Private Sub PictureBox10_Click(sender As Object, e As EventArgs) Handles PictureBox10.Click
        Dim svar As DialogResult
        svar = MsgBox("vill du radera alla inmatningar för match nr:5", MsgBoxStyle.YesNo + MsgBoxStyle.Question, "Radera inmatningar")
        If svar = vbYes Then
            ComboBox16.Text = "---"
            ComboBox17.Text = "---"
            ComboBox18.Text = "---"
        End If
    End Sub

    Private Sub PictureBox11_Click(sender As Object, e As EventArgs) Handles PictureBox11.Click
        Dim svar As DialogResult
        svar = MsgBox("vill du radera alla inmatningar för match nr:6", MsgBoxStyle.YesNo + MsgBoxStyle.Question, "Radera inmatningar")
        If svar = vbYes Then
            ComboBox19.Text = "---"
            ComboBox20.Text = "---"
            ComboBox21.Text = "---"
        End If
    End Sub

    Private Sub PictureBox12_Click(sender As Object, e As EventArgs) Handles PictureBox12.Click
        Dim svar As DialogResult
        svar = MsgBox("vill du radera alla inmatningar för match nr:7", MsgBoxStyle.YesNo + MsgBoxStyle.Question, "Radera inmatningar")
        If svar = vbYes Then
            ComboBox22.Text = "---"
            ComboBox23.Text = "---"
            ComboBox24.Text = "---"
        End If
    End Sub

    Private Sub PictureBox13_Click(sender As Object, e As EventArgs) Handles PictureBox13.Click
        Dim svar As DialogResult
        svar = MsgBox("vill du radera alla inmatningar för match nr:8", MsgBoxStyle.YesNo + MsgBoxStyle.Question, "Radera inmatningar")
        If svar = vbYes Then
            ComboBox25.Text = "---"
            ComboBox26.Text = "---"
            ComboBox27.Text = "---"
        End If
    End Sub

    Private Sub PictureBox14_Click(sender As Object, e As EventArgs) Handles PictureBox14.Click
        Dim svar As DialogResult
        svar = MsgBox("vill du radera alla inmatningar för match nr:9", MsgBoxStyle.YesNo + MsgBoxStyle.Question, "Radera inmatningar")
        If svar = vbYes Then
            ComboBox28.Text = "---"
            ComboBox29.Text = "---"
            ComboBox30.Text = "---"
        End If
    End Sub

    Private Sub PictureBox15_Click(sender As Object, e As EventArgs) Handles PictureBox15.Click
        Dim svar As DialogResult
        svar = MsgBox("vill du radera alla inmatningar för match nr:10", MsgBoxStyle.YesNo + MsgBoxStyle.Question, "Radera inmatningar")
        If svar = vbYes Then
            ComboBox31.Text = "---"
            ComboBox32.Text = "---"
            ComboBox33.Text = "---"
        End If
    End Sub

    Private Sub PictureBox16_Click(sender As Object, e As EventArgs) Handles PictureBox16.Click
        Dim svar As DialogResult
        svar = MsgBox("vill du radera alla inmatningar för match nr:11", MsgBoxStyle.YesNo + MsgBoxStyle.Question, "Radera inmatningar")
        If svar = vbYes Then
            ComboBox34.Text = "---"
            ComboBox35.Text = "---"
            ComboBox36.Text = "---"
        End If
    End Sub

    Private Sub PictureBox17_Click(sender As Object, e As EventArgs) Handles PictureBox17.Click
        Dim svar As DialogResult
        svar = MsgBox("vill du radera alla inmatningar för match nr:12", MsgBoxStyle.YesNo + MsgBoxStyle.Question, "Radera inmatningar")
        If svar = vbYes Then
            ComboBox37.Text = "---"
            ComboBox38.Text = "---"
            ComboBox39.Text = "---"
        End If
    End Sub

    ''' <summary>
    ''' Match 13, the last one, uses ComboBox40 to ComboBox42, the end of the range PictureBox6
    ''' clears.
    ''' </summary>
    Private Sub PictureBox18_Click(sender As Object, e As EventArgs) Handles PictureBox18.Click
        Dim svar As DialogResult
        svar = MsgBox("vill du radera alla inmatningar för match nr:13", MsgBoxStyle.YesNo + MsgBoxStyle.Question, "Radera inmatningar")
        If svar = vbYes Then
            ComboBox40.Text = "---"
            ComboBox41.Text = "---"
            ComboBox42.Text = "---"
        End If
    End Sub

    Private Sub Label85_Click(sender As Object, e As EventArgs) Handles Label85.Click




    End Sub

    Private Sub NumericUpDown9_ValueChanged(sender As Object, e As EventArgs) Handles NumericUpDown9.ValueChanged


    End Sub

End Class
