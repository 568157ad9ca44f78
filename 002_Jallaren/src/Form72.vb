''' <summary>
''' Works as a picker window: each row band of DataGridView1 stands for one filter type and each
''' numbered column for a system, and a click writes the choice into shared variables that other
''' forms read, restyles the buttons on Form18, sets Form67.Label175 and moves the selection in
''' Form7.DataGridView1. The forms are reached through their default instances, so the changes apply
''' to whatever instances those names resolve to at run time.
''' </summary>
Public Class Form72

    ''' <summary>
    ''' Sets the state in a fixed order: store the click position, reset every button on Form18,
    ''' then run at most one band block. The bands do not overlap, so one click highlights a single
    ''' button. A row above 66 matches no block, which leaves every button reset, nothing
    ''' highlighted and aktivtutgangsfilter unchanged. Example: a click on row 7 under header "2"
    ''' (column index 2) sets aktivtutgangssystem and aktiv_vy_x to 2 and aktiv_vy_y to 7, then runs
    ''' the 5 to 9 block.
    ''' </summary>
    Private Sub DataGridView1_CellContentClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles DataGridView1.CellContentClick
        ' Any run-time error, such as a cell index outside Form7's grid, jumps to MyErrorHandler.
        ' That handler resumes at the statement after the one that failed, so a failing line is
        ' skipped and the rest of the handler still runs.
        On Error GoTo MyErrorHandler

        ' The column index is the system number because the four system columns sit at indexes 1
        ' to 4, matching their headers "1" to "4". Index 0 is the frozen Filter column. A negative
        ' index is replaced by 1 in every band block except the first.
        aktivtutgangssystem = e.ColumnIndex
        ' aktiv_vy_x is used with an offset of one when selecting in Form7. Column index 2 here
        ' selects cell index 3 in Form7's row 0.
        aktiv_vy_x = e.ColumnIndex
        ' Only the row index decides which filter block runs below. A negative row index also
        ' passes the first test, aktiv_vy_y < 5.
        aktiv_vy_y = e.RowIndex
        'Återställer bakgrund och teckenfärg
        Form18.Button1.ForeColor = Color.Black
        ' Every highlightable button goes back to black on GhostWhite before the chosen one is
        ' painted, so a highlight from an earlier click never stays. A button added to the band
        ' blocks needs a line in this list and in the BackColor list too.
        Form18.Button2.ForeColor = Color.Black
        Form18.Button3.ForeColor = Color.Black
        Form18.Button4.ForeColor = Color.Black
        Form18.Button5.ForeColor = Color.Black
        Form18.Button6.ForeColor = Color.Black
        Form18.Button7.ForeColor = Color.Black
        Form18.Button8.ForeColor = Color.Black
        Form18.Button11.ForeColor = Color.Black
        Form18.Button12.ForeColor = Color.Black
        Form18.Button13.ForeColor = Color.Black
        Form18.Button14.ForeColor = Color.Black
        Form18.Button15.ForeColor = Color.Black
        Form18.Button16.ForeColor = Color.Black
        Form18.Button17.ForeColor = Color.Black
        Form18.Button18.ForeColor = Color.Black
        Form18.Button19.ForeColor = Color.Black
        Form18.Button20.ForeColor = Color.Black
        Form18.Button23.ForeColor = Color.Black
        Form18.Button24.ForeColor = Color.Black
        Form18.Button25.ForeColor = Color.Black
        Form18.Button26.ForeColor = Color.Black
        Form18.Button27.ForeColor = Color.Black
        Form18.Button28.ForeColor = Color.Black
        Form18.Button29.ForeColor = Color.Black
        Form18.Button32.ForeColor = Color.Black
        Form18.Button33.ForeColor = Color.Black
        Form18.Button34.ForeColor = Color.Black
        Form18.Button35.ForeColor = Color.Black
        Form18.Button36.ForeColor = Color.Black
        Form18.Button39.ForeColor = Color.Black
        Form18.Button61.ForeColor = Color.Black
        Form18.Button62.ForeColor = Color.Black
        Form18.Button58.ForeColor = Color.Black
        ' The background reset must cover the same buttons as the ForeColor reset above, or a Gold
        ' background from an earlier pick would survive next to black text.
        Form18.Button1.BackColor = Color.GhostWhite
        Form18.Button2.BackColor = Color.GhostWhite
        Form18.Button3.BackColor = Color.GhostWhite
        Form18.Button4.BackColor = Color.GhostWhite
        Form18.Button5.BackColor = Color.GhostWhite
        Form18.Button6.BackColor = Color.GhostWhite
        Form18.Button7.BackColor = Color.GhostWhite
        Form18.Button8.BackColor = Color.GhostWhite
        Form18.Button11.BackColor = Color.GhostWhite
        Form18.Button12.BackColor = Color.GhostWhite
        Form18.Button13.BackColor = Color.GhostWhite
        Form18.Button14.BackColor = Color.GhostWhite
        Form18.Button15.BackColor = Color.GhostWhite
        Form18.Button16.BackColor = Color.GhostWhite
        Form18.Button17.BackColor = Color.GhostWhite
        Form18.Button18.BackColor = Color.GhostWhite
        Form18.Button19.BackColor = Color.GhostWhite
        Form18.Button20.BackColor = Color.GhostWhite
        Form18.Button23.BackColor = Color.GhostWhite
        Form18.Button24.BackColor = Color.GhostWhite
        Form18.Button25.BackColor = Color.GhostWhite
        Form18.Button26.BackColor = Color.GhostWhite
        Form18.Button27.BackColor = Color.GhostWhite
        Form18.Button28.BackColor = Color.GhostWhite
        Form18.Button29.BackColor = Color.GhostWhite
        Form18.Button32.BackColor = Color.GhostWhite
        Form18.Button33.BackColor = Color.GhostWhite
        Form18.Button34.BackColor = Color.GhostWhite
        Form18.Button35.BackColor = Color.GhostWhite
        Form18.Button36.BackColor = Color.GhostWhite
        Form18.Button39.BackColor = Color.GhostWhite
        Form18.Button61.BackColor = Color.GhostWhite
        Form18.Button62.BackColor = Color.GhostWhite
        Form18.Button58.BackColor = Color.GhostWhite
        'Återställer teckensnitt
        Form18.Button1.Font = New Font("arial", 12)
        Form18.Button2.Font = New Font(Form18.Button1.Font, FontStyle.Regular)
        Form18.Button3.Font = New Font(Form18.Button1.Font, FontStyle.Regular)
        Form18.Button4.Font = New Font(Form18.Button1.Font, FontStyle.Regular)
        Form18.Button5.Font = New Font(Form18.Button1.Font, FontStyle.Regular)
        Form18.Button6.Font = New Font(Form18.Button1.Font, FontStyle.Regular)
        Form18.Button7.Font = New Font(Form18.Button1.Font, FontStyle.Regular)
        Form18.Button18.Font = New Font(Form18.Button1.Font, FontStyle.Regular)
        Form18.Button39.Font = New Font(Form18.Button1.Font, FontStyle.Regular)
        Form18.Button61.Font = New Font(Form18.Button1.Font, FontStyle.Regular)
        Form18.Button62.Font = New Font(Form18.Button1.Font, FontStyle.Regular)
        Form18.Button8.Font = New Font(Form18.Button1.Font, FontStyle.Regular)
        Form18.Button9.Font = New Font(Form18.Button1.Font, FontStyle.Regular)
        Form18.Button10.Font = New Font(Form18.Button1.Font, FontStyle.Regular)
        Form18.Button11.Font = New Font(Form18.Button1.Font, FontStyle.Regular)
        Form18.Button12.Font = New Font(Form18.Button1.Font, FontStyle.Regular)
        Form18.Button13.Font = New Font(Form18.Button1.Font, FontStyle.Regular)
        Form18.Button14.Font = New Font(Form18.Button1.Font, FontStyle.Regular)
        Form18.Button15.Font = New Font(Form18.Button1.Font, FontStyle.Regular)
        Form18.Button16.Font = New Font(Form18.Button1.Font, FontStyle.Regular)
        Form18.Button17.Font = New Font(Form18.Button1.Font, FontStyle.Regular)
        Form18.Button18.Font = New Font(Form18.Button1.Font, FontStyle.Regular)
        Form18.Button19.Font = New Font(Form18.Button1.Font, FontStyle.Regular)
        Form18.Button20.Font = New Font(Form18.Button1.Font, FontStyle.Regular)
        Form18.Button21.Font = New Font(Form18.Button1.Font, FontStyle.Regular)
        Form18.Button22.Font = New Font(Form18.Button1.Font, FontStyle.Regular)
        Form18.Button23.Font = New Font(Form18.Button1.Font, FontStyle.Regular)
        Form18.Button24.Font = New Font(Form18.Button1.Font, FontStyle.Regular)
        Form18.Button25.Font = New Font(Form18.Button1.Font, FontStyle.Regular)
        Form18.Button26.Font = New Font(Form18.Button1.Font, FontStyle.Regular)
        Form18.Button27.Font = New Font(Form18.Button1.Font, FontStyle.Regular)
        Form18.Button28.Font = New Font(Form18.Button1.Font, FontStyle.Regular)
        Form18.Button29.Font = New Font(Form18.Button1.Font, FontStyle.Regular)
        Form18.Button30.Font = New Font(Form18.Button1.Font, FontStyle.Regular)
        Form18.Button31.Font = New Font(Form18.Button1.Font, FontStyle.Regular)
        Form18.Button32.Font = New Font(Form18.Button1.Font, FontStyle.Regular)
        Form18.Button33.Font = New Font(Form18.Button1.Font, FontStyle.Regular)
        Form18.Button34.Font = New Font(Form18.Button1.Font, FontStyle.Regular)
        Form18.Button35.Font = New Font(Form18.Button1.Font, FontStyle.Regular)
        Form18.Button36.Font = New Font(Form18.Button1.Font, FontStyle.Regular)
        Form18.Button61.Font = New Font(Form18.Button1.Font, FontStyle.Regular)
        Form18.Button62.Font = New Font(Form18.Button1.Font, FontStyle.Regular)
        Form18.Button58.Font = New Font(Form18.Button1.Font, FontStyle.Regular)
        ' Rows 0 to 4 choose filter 1. Each block below follows the same pattern: paint its button
        ' DarkRed and bold on Gold, set the label text, set aktivtutgangsfilter, clear the old
        ' selection in Form7, then select row 0 at column aktiv_vy_x + 1.
        If aktiv_vy_y < 5 Then
            Form18.Button1.ForeColor = Color.DarkRed
            Form18.Button1.Font = New Font(Form18.Button1.Font, FontStyle.Bold)
            Form67.Label175.Text = "Teckenfilter"
            aktivtutgangsfilter = 1
            Form18.Button1.BackColor = Color.Gold
            ' Clears cells 0 to 201 in row 0 and in the row of the previous aktivtspelobjekt,
            ' which assumes Form7's grid has at least 202 columns and that aktivtspelobjekt is at
            ' least 1. This loop must run before aktivtspelobjekt is overwritten, because the old
            ' value names the row that was selected last.
            For i = 1 To 202
                Form7.DataGridView1.Rows(0).Cells(aktiv_vy_x + 1).Selected = False
                Form7.DataGridView1.Rows(aktivtspelobjekt - 1).Cells(i - 1).Selected = False
                Form7.DataGridView1.Rows(0).Cells(i - 1).Selected = False
            Next
            ' Resetting aktivtspelobjekt to 1 points the next click's clearing loop at row 0.
            aktivtspelobjekt = 1
            ' Example: with aktiv_vy_x = 3, cell index 4 of Form7's row 0 becomes the only
            ' selected cell among those cleared above.
            Form7.DataGridView1.Rows(0).Cells(aktiv_vy_x + 1).Selected = True
        End If
        ' Rows 5 to 9 choose filter 2. VB's And evaluates both comparisons, which has no side
        ' effect here.
        If aktiv_vy_y > 4 And aktiv_vy_y < 10 Then
            Form18.Button2.ForeColor = Color.DarkRed
            Form18.Button2.Font = New Font(Form18.Button2.Font, FontStyle.Bold)
            ' Maps a negative column index to system 1, so the system value is never below 1 after
            ' this block runs.
            If aktivtutgangssystem < 0 Then
                aktivtutgangssystem = 1
            End If
            Form67.Label175.Text = "Teckenföljder"
            aktivtutgangsfilter = 2
            For i = 1 To 202
                Form7.DataGridView1.Rows(0).Cells(aktiv_vy_x + 1).Selected = False
                Form7.DataGridView1.Rows(aktivtspelobjekt - 1).Cells(i - 1).Selected = False
                Form7.DataGridView1.Rows(0).Cells(i - 1).Selected = False
            Next
            aktivtspelobjekt = 1
            Form7.DataGridView1.Rows(0).Cells(aktiv_vy_x + 1).Selected = True
            Form18.Button2.BackColor = Color.Gold
        End If
        ' Rows 10 to 13 choose filter 3 on Button18.
        If aktiv_vy_y > 9 And aktiv_vy_y < 14 Then
            aktivtutgangsfilter = 3
            Form18.Button18.ForeColor = Color.DarkRed
            Form18.Button18.Font = New Font(Form18.Button18.Font, FontStyle.Bold)
            If aktivtutgangssystem < 0 Then
                aktivtutgangssystem = 1
            End If
            Form67.Label175.Text = "Teckenlucka"
            Form18.Button18.BackColor = Color.Gold
            For i = 1 To 202
                Form7.DataGridView1.Rows(0).Cells(aktiv_vy_x + 1).Selected = False
                Form7.DataGridView1.Rows(aktivtspelobjekt - 1).Cells(i - 1).Selected = False
                Form7.DataGridView1.Rows(0).Cells(i - 1).Selected = False
            Next
            aktivtspelobjekt = 1
            Form7.DataGridView1.Rows(0).Cells(aktiv_vy_x + 1).Selected = True
        End If
        ' Rows 14 to 26 choose filter 21. Button39's bold font is built from Button18's font,
        ' which the reset above already set to Regular Arial 12.
        If aktiv_vy_y > 13 And aktiv_vy_y < 27 Then
            aktivtutgangsfilter = 21
            Form18.Button39.ForeColor = Color.DarkRed
            Form18.Button39.Font = New Font(Form18.Button18.Font, FontStyle.Bold)
            Form18.Button39.BackColor = Color.Gold
            If aktivtutgangssystem < 0 Then
                aktivtutgangssystem = 1
            End If
            Form67.Label175.Text = "Serier 1x2"
            ' This clearing loop stops at 201, so it clears cells 0 to 200 only.
            For i = 1 To 201
                Form7.DataGridView1.Rows(0).Cells(aktiv_vy_x + 1).Selected = False
                Form7.DataGridView1.Rows(aktivtspelobjekt - 1).Cells(i - 1).Selected = False
                Form7.DataGridView1.Rows(0).Cells(i - 1).Selected = False
            Next
            aktivtspelobjekt = 1
            Form7.DataGridView1.Rows(0).Cells(aktiv_vy_x + 1).Selected = True
        End If
        ' Rows 27 to 39 highlight Button62, and this block does not assign aktivtutgangsfilter, so
        ' the filter chosen by the previous click stays in effect.
        If aktiv_vy_y > 26 And aktiv_vy_y < 40 Then
            Form18.Button62.ForeColor = Color.DarkRed
            Form18.Button62.Font = New Font(Form18.Button18.Font, FontStyle.Bold)
            Form18.Button62.BackColor = Color.Gold
            If aktivtutgangssystem < 0 Then
                aktivtutgangssystem = 1
            End If
            Form67.Label175.Text = "U-rad"
            For i = 1 To 201
                Form7.DataGridView1.Rows(0).Cells(aktiv_vy_x + 1).Selected = False
                Form7.DataGridView1.Rows(aktivtspelobjekt - 1).Cells(i - 1).Selected = False
                Form7.DataGridView1.Rows(0).Cells(i - 1).Selected = False
            Next
            ' aktivtspelobjekt becomes 22 instead of 1, so the next click's clearing loop clears
            ' Form7's row 21 as well as row 0.
            aktivtspelobjekt = 22
            Form7.DataGridView1.Rows(0).Cells(aktiv_vy_x + 1).Selected = True
        End If
        ' Rows 40 to 51 choose filter 23 on Button61.
        If aktiv_vy_y > 39 And aktiv_vy_y < 52 Then
            aktivtutgangsfilter = 23
            Form18.Button61.ForeColor = Color.DarkRed
            Form18.Button61.Font = New Font(Form18.Button18.Font, FontStyle.Bold)
            Form18.Button61.BackColor = Color.Gold
            If aktivtutgangssystem < 0 Then
                aktivtutgangssystem = 1
            End If
            Form67.Label175.Text = "Stigande/Fallande"
            For i = 1 To 201
                Form7.DataGridView1.Rows(0).Cells(aktiv_vy_x + 1).Selected = False
                Form7.DataGridView1.Rows(aktivtspelobjekt - 1).Cells(i - 1).Selected = False
                Form7.DataGridView1.Rows(0).Cells(i - 1).Selected = False
            Next
            aktivtspelobjekt = 1
            Form7.DataGridView1.Rows(0).Cells(aktiv_vy_x + 1).Selected = True
        End If
        ' Rows 52, 53 and 54 all map to the same filter 7 on Button8. The second negative-column
        ' check has no further effect because the first one already ran.
        If aktiv_vy_y = 52 Or aktiv_vy_y = 53 Or aktiv_vy_y = 54 _
            Then
            If aktivtutgangssystem < 0 Then
                aktivtutgangssystem = 1
            End If
            Form18.Button8.ForeColor = Color.DarkRed
            Form18.Button8.Font = New Font(Form18.Button8.Font, FontStyle.Bold)
            Form18.Button8.BackColor = Color.Gold
            Form67.Label175.Text = "2-tkn, 3-tkn, 4-tkn"
            If aktivtutgangssystem < 0 Then
                aktivtutgangssystem = 1
            End If
            aktivtutgangsfilter = 7
            For i = 1 To 202
                Form7.DataGridView1.Rows(0).Cells(aktiv_vy_x + 1).Selected = False
                Form7.DataGridView1.Rows(aktivtspelobjekt - 1).Cells(i - 1).Selected = False
                Form7.DataGridView1.Rows(0).Cells(i - 1).Selected = False
            Next
            aktivtspelobjekt = 1
            Form7.DataGridView1.Rows(0).Cells(aktiv_vy_x + 1).Selected = True
        End If
        ' From row 55 on, each single row is its own filter. Row 55 gives filter 10 on Button7.
        If aktiv_vy_y = 55 Then
            If aktivtutgangssystem < 0 Then
                aktivtutgangssystem = 1
            End If
            Form18.Button7.ForeColor = Color.DarkRed
            Form18.Button7.Font = New Font(Form18.Button7.Font, FontStyle.Bold)
            Form18.Button7.BackColor = Color.Gold
            If aktivtutgangssystem < 0 Then
                aktivtutgangssystem = 1
            End If
            aktivtutgangsfilter = 10
            Form67.Label175.Text = "Uppkomster"
            For i = 1 To 202
                Form7.DataGridView1.Rows(0).Cells(aktiv_vy_x + 1).Selected = False
                Form7.DataGridView1.Rows(aktivtspelobjekt - 1).Cells(i - 1).Selected = False
                Form7.DataGridView1.Rows(0).Cells(i - 1).Selected = False
            Next
            aktivtspelobjekt = 1
            Form7.DataGridView1.Rows(0).Cells(aktiv_vy_x + 1).Selected = True
        End If
        ' Row 56 gives filter 11 on Button4.
        If aktiv_vy_y = 56 Then
            If aktivtutgangssystem < 0 Then
                aktivtutgangssystem = 1
            End If
            Form18.Button4.ForeColor = Color.DarkRed
            Form18.Button4.Font = New Font(Form18.Button4.Font, FontStyle.Bold)
            Form18.Button4.BackColor = Color.Gold
            If aktivtutgangssystem < 0 Then
                aktivtutgangssystem = 1
            End If
            aktivtutgangsfilter = 11
            Form67.Label175.Text = "Kombinationer"
            For i = 1 To 202
                Form7.DataGridView1.Rows(0).Cells(aktiv_vy_x + 1).Selected = False
                Form7.DataGridView1.Rows(aktivtspelobjekt - 1).Cells(i - 1).Selected = False
                Form7.DataGridView1.Rows(0).Cells(i - 1).Selected = False
            Next
            aktivtspelobjekt = 1
            Form7.DataGridView1.Rows(0).Cells(aktiv_vy_x + 1).Selected = True
        End If
        ' Row 57 gives filter 12 on Button17.
        If aktiv_vy_y = 57 Then
            If aktivtutgangssystem < 0 Then
                aktivtutgangssystem = 1
            End If
            Form18.Button17.ForeColor = Color.DarkRed
            Form18.Button17.Font = New Font(Form18.Button17.Font, FontStyle.Bold)
            Form18.Button17.BackColor = Color.Gold
            If aktivtutgangssystem < 0 Then
                aktivtutgangssystem = 1
            End If
            aktivtutgangsfilter = 12
            Form67.Label175.Text = "Sekvenstyp"
            For i = 1 To 202
                Form7.DataGridView1.Rows(0).Cells(aktiv_vy_x + 1).Selected = False
                Form7.DataGridView1.Rows(aktivtspelobjekt - 1).Cells(i - 1).Selected = False
                Form7.DataGridView1.Rows(0).Cells(i - 1).Selected = False
            Next
            aktivtspelobjekt = 1
            Form7.DataGridView1.Rows(0).Cells(aktiv_vy_x + 1).Selected = True

        End If
        ' Row 58 gives filter 13 on Button16.
        If aktiv_vy_y = 58 Then
            If aktivtutgangssystem < 0 Then
                aktivtutgangssystem = 1
            End If
            Form18.Button16.ForeColor = Color.DarkRed
            Form18.Button16.Font = New Font(Form18.Button16.Font, FontStyle.Bold)
            Form18.Button16.BackColor = Color.Gold
            If aktivtutgangssystem < 0 Then
                aktivtutgangssystem = 1
            End If
            aktivtutgangsfilter = 13
            Form67.Label175.Text = "Sekvenser"
            ' This loop clears only the previous aktivtspelobjekt row and the chosen column in row
            ' 0, so other selected cells in row 0 stay selected.
            For i = 1 To 202
                Form7.DataGridView1.Rows(0).Cells(aktiv_vy_x + 1).Selected = False
                Form7.DataGridView1.Rows(aktivtspelobjekt - 1).Cells(i - 1).Selected = False
            Next
            aktivtspelobjekt = 1
            Form7.DataGridView1.Rows(0).Cells(aktiv_vy_x + 1).Selected = True

        End If
        ' Row 59 gives filter 14 on Button15. Its clearing loop covers cells 0 to 200 of the
        ' previous row only.
        If aktiv_vy_y = 59 Then
            If aktivtutgangssystem < 0 Then
                aktivtutgangssystem = 1
            End If
            Form18.Button15.ForeColor = Color.DarkRed
            Form18.Button15.Font = New Font(Form18.Button15.Font, FontStyle.Bold)
            Form18.Button15.BackColor = Color.Gold
            If aktivtutgangssystem < 0 Then
                aktivtutgangssystem = 1
            End If
            aktivtutgangsfilter = 14
            Form67.Label175.Text = "Inverstyp"
            For i = 1 To 201
                Form7.DataGridView1.Rows(0).Cells(aktiv_vy_x + 1).Selected = False
                Form7.DataGridView1.Rows(aktivtspelobjekt - 1).Cells(i - 1).Selected = False
            Next
            aktivtspelobjekt = 1
            Form7.DataGridView1.Rows(0).Cells(aktiv_vy_x + 1).Selected = True
        End If
        ' Row 60 gives filter 15 on Button14.
        If aktiv_vy_y = 60 Then
            If aktivtutgangssystem < 0 Then
                aktivtutgangssystem = 1
            End If
            Form18.Button14.ForeColor = Color.DarkRed
            Form18.Button14.Font = New Font(Form18.Button14.Font, FontStyle.Bold)
            Form18.Button14.BackColor = Color.Gold
            If aktivtutgangssystem < 0 Then
                aktivtutgangssystem = 1
            End If
            aktivtutgangsfilter = 15
            Form67.Label175.Text = "Inverser"
            For i = 1 To 202
                Form7.DataGridView1.Rows(0).Cells(aktiv_vy_x + 1).Selected = False
                Form7.DataGridView1.Rows(aktivtspelobjekt - 1).Cells(i - 1).Selected = False
                Form7.DataGridView1.Rows(0).Cells(i - 1).Selected = False
            Next
            aktivtspelobjekt = 1
            Form7.DataGridView1.Rows(0).Cells(aktiv_vy_x + 1).Selected = True
        End If
        ' Row 61 gives filter 16 on Button13.
        If aktiv_vy_y = 61 Then
            If aktivtutgangssystem < 0 Then
                aktivtutgangssystem = 1
            End If
            Form18.Button13.ForeColor = Color.DarkRed
            Form18.Button13.Font = New Font(Form18.Button13.Font, FontStyle.Bold)
            Form18.Button13.BackColor = Color.Gold
            If aktivtutgangssystem < 0 Then
                aktivtutgangssystem = 1
            End If
            aktivtutgangsfilter = 16
            Form67.Label175.Text = "Teckendifferenser"
            For i = 1 To 202
                Form7.DataGridView1.Rows(0).Cells(aktiv_vy_x + 1).Selected = False
                Form7.DataGridView1.Rows(aktivtspelobjekt - 1).Cells(i - 1).Selected = False
                Form7.DataGridView1.Rows(0).Cells(i - 1).Selected = False
            Next
            aktivtspelobjekt = 1
            Form7.DataGridView1.Rows(0).Cells(aktiv_vy_x + 1).Selected = True
        End If
        ' Row 62 gives filter 19 on Button34. Like rows 58, 59 and 63 to 66, it does not clear all
        ' of row 0.
        If aktiv_vy_y = 62 Then
            If aktivtutgangssystem < 0 Then
                aktivtutgangssystem = 1
            End If
            Form18.Button34.ForeColor = Color.DarkRed
            Form18.Button34.Font = New Font(Form18.Button34.Font, FontStyle.Bold)
            Form18.Button34.BackColor = Color.Gold
            If aktivtutgangssystem < 0 Then
                aktivtutgangssystem = 1
            End If
            aktivtutgangsfilter = 19
            Form67.Label175.Text = "Antal tecken poängtabell"
            For i = 1 To 202
                Form7.DataGridView1.Rows(0).Cells(aktiv_vy_x + 1).Selected = False
                Form7.DataGridView1.Rows(aktivtspelobjekt - 1).Cells(i - 1).Selected = False
            Next
            aktivtspelobjekt = 1
            Form7.DataGridView1.Rows(0).Cells(aktiv_vy_x + 1).Selected = True
        End If
        ' Row 63 gives filter 20 on Button33.
        If aktiv_vy_y = 63 Then
            If aktivtutgangssystem < 0 Then
                aktivtutgangssystem = 1
            End If
            Form18.Button33.ForeColor = Color.DarkRed
            Form18.Button33.Font = New Font(Form18.Button33.Font, FontStyle.Bold)
            Form18.Button33.BackColor = Color.Gold
            If aktivtutgangssystem < 0 Then
                aktivtutgangssystem = 1
            End If
            aktivtutgangsfilter = 20
            Form67.Label175.Text = "Antal teckenföljder poängtabell"
            For i = 1 To 202
                Form7.DataGridView1.Rows(0).Cells(aktiv_vy_x + 1).Selected = False
                Form7.DataGridView1.Rows(aktivtspelobjekt - 1).Cells(i - 1).Selected = False
            Next
            aktivtspelobjekt = 1
            Form7.DataGridView1.Rows(0).Cells(aktiv_vy_x + 1).Selected = True
        End If
        ' Row 64 gives filter 17 on Button36 and also fills Form57's combo box.
        If aktiv_vy_y = 64 Then
            If aktivtutgangssystem < 0 Then
                aktivtutgangssystem = 1
            End If
            Form18.Button36.ForeColor = Color.DarkRed
            ' The bold font here is derived from Form36.Button13's font, not from Button36's own,
            ' so Button36's face and size follow that other button.
            Form18.Button36.Font = New Font(Form36.Button13.Font, FontStyle.Bold)
            Form18.Button36.BackColor = Color.Gold
            If aktivtutgangssystem < 0 Then
                aktivtutgangssystem = 1
            End If

            ' Copies the entries 1 to 30 of tabell_text_konvertering into Form57.ComboBox1,
            ' skipping any entry whose first character is empty, meaning an empty string. The list
            ' is cleared first, so each click on row 64 leaves one copy of the entries.
            Form57.ComboBox1.Items.Clear()
            For i = 1 To 30
                If Mid(tabell_text_konvertering(i), 1, 1) = "" Then
                Else
                    Form57.ComboBox1.Items.Add(tabell_text_konvertering(i))
                End If
            Next
            ' The filter is set only after the combo box is filled. If filling raises an error,
            ' Resume Next still reaches this line.
            aktivtutgangsfilter = 17
            Form67.Label175.Text = "Poängtabell"
            For i = 1 To 202
                Form7.DataGridView1.Rows(0).Cells(aktiv_vy_x + 1).Selected = False
                Form7.DataGridView1.Rows(aktivtspelobjekt - 1).Cells(i - 1).Selected = False
            Next
            aktivtspelobjekt = 1
            Form7.DataGridView1.Rows(0).Cells(aktiv_vy_x + 1).Selected = True
        End If
        ' Row 65 gives filter 18 on Button35.
        If aktiv_vy_y = 65 Then
            If aktivtutgangssystem < 0 Then
                aktivtutgangssystem = 1
            End If
            Form18.Button35.ForeColor = Color.DarkRed
            Form18.Button35.Font = New Font(Form18.Button35.Font, FontStyle.Bold)
            Form18.Button35.BackColor = Color.Gold
            If aktivtutgangssystem < 0 Then
                aktivtutgangssystem = 1
            End If
            aktivtutgangsfilter = 18
            Form67.Label175.Text = "Differenstabell"
            For i = 1 To 202
                Form7.DataGridView1.Rows(0).Cells(aktiv_vy_x + 1).Selected = False
                Form7.DataGridView1.Rows(aktivtspelobjekt - 1).Cells(i - 1).Selected = False
            Next
            aktivtspelobjekt = 1
            Form7.DataGridView1.Rows(0).Cells(aktiv_vy_x + 1).Selected = True
        End If
        ' Row 66 gives filter 24 on Button58, the last band that is handled.
        If aktiv_vy_y = 66 Then
            If aktivtutgangssystem < 0 Then
                aktivtutgangssystem = 1
            End If
            Form18.Button58.ForeColor = Color.DarkRed
            Form18.Button58.Font = New Font(Form18.Button58.Font, FontStyle.Bold)
            Form18.Button58.BackColor = Color.Gold
            If aktivtutgangssystem < 0 Then
                aktivtutgangssystem = 1
            End If
            aktivtutgangsfilter = 24
            Form67.Label175.Text = "E-Sekvenstyp tabell"
            For i = 1 To 202
                Form7.DataGridView1.Rows(0).Cells(aktiv_vy_x + 1).Selected = False
                Form7.DataGridView1.Rows(aktivtspelobjekt - 1).Cells(i - 1).Selected = False
            Next
            aktivtspelobjekt = 1
            Form7.DataGridView1.Rows(0).Cells(aktiv_vy_x + 1).Selected = True
        End If
        ' formular72 is set to True on both the normal path and the error path, so other code
        ' reading it sees True after every click.
        formular72 = True
        Exit Sub
' Reached only through On Error. It leaves aktivtutgangssystem, aktiv_vy_x and aktiv_vy_y as
' already assigned, and leaves any reset done before the failure.
MyErrorHandler:
        formular72 = True
        ' Show makes this form visible again before execution returns past the failing statement.
        Show()
        ' Resume Next continues with the statement after the one that raised the error. Inside a
        ' clearing loop that means the next step of the loop, so a bad index can raise an error on
        ' every pass.
        Resume Next
    End Sub

    ''' <summary>
    ''' The handler is empty, so all of the grid's setup comes from InitializeComponent.
    ''' </summary>
    Private Sub Form72_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

    End Sub
End Class
