''' <summary>
''' Every handler indexes the shared arrays by aktivtutgangssystem first, so all selections on this
''' screen belong to whichever output system is active at the moment of the click. The form keeps no
''' selection state in its own fields; the button colors are only a view of those arrays.
''' </summary>
Public Class Form55
    ''' <summary>
    ''' Toggles row 1, sign "1" of the difference system in diff_grundram_utgangsram. The third
    ''' index is 1, 2 or 3 for the columns labelled 1, X and 2 (x = 66, 103, 140), and the same
    ''' order holds for every sign handler below.
    ''' </summary>
    Private Sub Button71_Click(sender As Object, e As EventArgs) Handles Button71.Click
        ' The flag is read before it is written, so each click flips it. False becomes True and
        ' the button turns Gold; True becomes False and it turns White.
        If diff_grundram_utgangsram(aktivtutgangssystem, 1, 1) = False Then
            diff_grundram_utgangsram(aktivtutgangssystem, 1, 1) = True
            Button71.BackColor = Color.Gold
        Else
            diff_grundram_utgangsram(aktivtutgangssystem, 1, 1) = False
            Button71.BackColor = Color.White
        End If
        ' Called on both branches, after the flag has changed. Sign handlers do not call
        ' checH_diff, so selecting signs alone never enables the mode controls in DomainUpDown1.
        Form2.Stopparedutgang()
    End Sub
    ''' <summary>
    ''' Row 1, sign X (column at x = 103).
    ''' </summary>
    Private Sub Button57_Click(sender As Object, e As EventArgs) Handles Button57.Click
        If diff_grundram_utgangsram(aktivtutgangssystem, 1, 2) = False Then
            diff_grundram_utgangsram(aktivtutgangssystem, 1, 2) = True
            Button57.BackColor = Color.Gold
        Else
            diff_grundram_utgangsram(aktivtutgangssystem, 1, 2) = False
            Button57.BackColor = Color.White
        End If
        Form2.Stopparedutgang()
    End Sub

    ''' <summary>
    ''' Shows or hides rows 9 to 13 of both grids as one block, depending on spelobjekt. Rows 1 to 8
    ''' are always visible. Row 14 (Button106, Button58, Button44, Button30, Button15, Button16)
    ''' starts hidden in the designer, and this method never touches it.
    ''' </summary>
    Sub skapaantalspelobjekt()

        ' There is no per-row step. Any spelobjekt above 8 shows all five extra rows: 9 objects
        ' reveals rows 9 to 13 and differences ±9 to ±13. With 8 or fewer, the grids cover rows 1
        ' to 8 and differences -8 to +8.
        If spelobjekt > 8 Then
            ' Row labels of the Diffsystem column, from "13" (Button107) down to "9" (Button111).
            Button107.Visible = True
            Button108.Visible = True
            Button109.Visible = True
            Button110.Visible = True
            Button111.Visible = True

            ' Sign "1" buttons for rows 13 down to 9.
            Button59.Visible = True
            Button60.Visible = True
            Button61.Visible = True
            Button62.Visible = True
            Button63.Visible = True

            ' Sign "X" buttons for rows 13 down to 9.
            Button45.Visible = True
            Button46.Visible = True
            Button47.Visible = True
            Button48.Visible = True
            Button49.Visible = True

            ' Sign "2" buttons for rows 13 down to 9.
            Button31.Visible = True
            Button32.Visible = True
            Button33.Visible = True
            Button34.Visible = True
            Button35.Visible = True

            ' Positive difference buttons labelled 9 to 13 (diff_diff indices 23 to 27).
            Button10.Visible = True
            Button11.Visible = True
            Button12.Visible = True
            Button13.Visible = True
            Button14.Visible = True

            ' Negative difference buttons labelled -13 to -9 (diff_diff indices 1 to 5).
            Button17.Visible = True
            Button18.Visible = True
            Button19.Visible = True
            Button20.Visible = True
            Button21.Visible = True

        Else
            ' Hiding clears no flags. Selections already stored for rows 9 to 13, or for
            ' differences ±9 to ±13, stay in the arrays. The diff_diff ones are still counted by
            ' checH_diff and check_filter_ok.
            Button107.Visible = False
            Button108.Visible = False
            Button109.Visible = False
            Button110.Visible = False
            Button111.Visible = False

            Button59.Visible = False
            Button60.Visible = False
            Button61.Visible = False
            Button62.Visible = False
            Button63.Visible = False

            Button45.Visible = False
            Button46.Visible = False
            Button47.Visible = False
            Button48.Visible = False
            Button49.Visible = False

            Button31.Visible = False
            Button32.Visible = False
            Button33.Visible = False
            Button34.Visible = False
            Button35.Visible = False

            Button10.Visible = False
            Button11.Visible = False
            Button12.Visible = False
            Button13.Visible = False
            Button14.Visible = False

            Button17.Visible = False
            Button18.Visible = False
            Button19.Visible = False
            Button20.Visible = False
            Button21.Visible = False
        End If
    End Sub

    ''' <summary>
    ''' Row 1, sign "2" (column at x = 140).
    ''' </summary>
    Private Sub Button43_Click(sender As Object, e As EventArgs) Handles Button43.Click
        If diff_grundram_utgangsram(aktivtutgangssystem, 1, 3) = False Then
            diff_grundram_utgangsram(aktivtutgangssystem, 1, 3) = True
            Button43.BackColor = Color.Gold
        Else
            diff_grundram_utgangsram(aktivtutgangssystem, 1, 3) = False
            Button43.BackColor = Color.White
        End If
        Form2.Stopparedutgang()
    End Sub
    ''' <summary>
    ''' Row 2, sign "1". Rows step down 25 pixels, so row k sits at y = 86 + 25(k − 1); for row 2
    ''' that gives 86 + 25 = 111.
    ''' </summary>
    Private Sub Button70_Click(sender As Object, e As EventArgs) Handles Button70.Click
        If diff_grundram_utgangsram(aktivtutgangssystem, 2, 1) = False Then
            diff_grundram_utgangsram(aktivtutgangssystem, 2, 1) = True
            Button70.BackColor = Color.Gold
        Else
            diff_grundram_utgangsram(aktivtutgangssystem, 2, 1) = False
            Button70.BackColor = Color.White
        End If
        Form2.Stopparedutgang()
    End Sub
    ''' <summary>
    ''' Row 2, sign X.
    ''' </summary>
    Private Sub Button56_Click(sender As Object, e As EventArgs) Handles Button56.Click
        If diff_grundram_utgangsram(aktivtutgangssystem, 2, 2) = False Then
            diff_grundram_utgangsram(aktivtutgangssystem, 2, 2) = True
            Button56.BackColor = Color.Gold
        Else
            diff_grundram_utgangsram(aktivtutgangssystem, 2, 2) = False
            Button56.BackColor = Color.White
        End If
        Form2.Stopparedutgang()
    End Sub
    ''' <summary>
    ''' Row 2, sign "2".
    ''' </summary>
    Private Sub Button42_Click(sender As Object, e As EventArgs) Handles Button42.Click
        If diff_grundram_utgangsram(aktivtutgangssystem, 2, 3) = False Then
            diff_grundram_utgangsram(aktivtutgangssystem, 2, 3) = True
            Button42.BackColor = Color.Gold
        Else
            diff_grundram_utgangsram(aktivtutgangssystem, 2, 3) = False
            Button42.BackColor = Color.White
        End If
        Form2.Stopparedutgang()
    End Sub
    ''' <summary>
    ''' Row 3, sign "1" (y = 86 + 50 = 136).
    ''' </summary>
    Private Sub Button69_Click(sender As Object, e As EventArgs) Handles Button69.Click
        If diff_grundram_utgangsram(aktivtutgangssystem, 3, 1) = False Then
            diff_grundram_utgangsram(aktivtutgangssystem, 3, 1) = True
            Button69.BackColor = Color.Gold
        Else
            diff_grundram_utgangsram(aktivtutgangssystem, 3, 1) = False
            Button69.BackColor = Color.White
        End If
        Form2.Stopparedutgang()
    End Sub
    ''' <summary>
    ''' Row 3, sign X.
    ''' </summary>
    Private Sub Button55_Click(sender As Object, e As EventArgs) Handles Button55.Click
        If diff_grundram_utgangsram(aktivtutgangssystem, 3, 2) = False Then
            diff_grundram_utgangsram(aktivtutgangssystem, 3, 2) = True
            Button55.BackColor = Color.Gold
        Else
            diff_grundram_utgangsram(aktivtutgangssystem, 3, 2) = False
            Button55.BackColor = Color.White
        End If
        Form2.Stopparedutgang()
    End Sub
    ''' <summary>
    ''' Row 3, sign "2".
    ''' </summary>
    Private Sub Button41_Click(sender As Object, e As EventArgs) Handles Button41.Click
        If diff_grundram_utgangsram(aktivtutgangssystem, 3, 3) = False Then
            diff_grundram_utgangsram(aktivtutgangssystem, 3, 3) = True
            Button41.BackColor = Color.Gold
        Else
            diff_grundram_utgangsram(aktivtutgangssystem, 3, 3) = False
            Button41.BackColor = Color.White
        End If
        Form2.Stopparedutgang()
    End Sub
    ''' <summary>
    ''' Row 4, sign "1" (y = 161).
    ''' </summary>
    Private Sub Button68_Click(sender As Object, e As EventArgs) Handles Button68.Click
        If diff_grundram_utgangsram(aktivtutgangssystem, 4, 1) = False Then
            diff_grundram_utgangsram(aktivtutgangssystem, 4, 1) = True
            Button68.BackColor = Color.Gold
        Else
            diff_grundram_utgangsram(aktivtutgangssystem, 4, 1) = False
            Button68.BackColor = Color.White
        End If
        Form2.Stopparedutgang()
    End Sub
    ''' <summary>
    ''' Row 4, sign X.
    ''' </summary>
    Private Sub Button54_Click(sender As Object, e As EventArgs) Handles Button54.Click
        If diff_grundram_utgangsram(aktivtutgangssystem, 4, 2) = False Then
            diff_grundram_utgangsram(aktivtutgangssystem, 4, 2) = True
            Button54.BackColor = Color.Gold
        Else
            diff_grundram_utgangsram(aktivtutgangssystem, 4, 2) = False
            Button54.BackColor = Color.White
        End If
        Form2.Stopparedutgang()
    End Sub
    ''' <summary>
    ''' Row 4, sign "2".
    ''' </summary>
    Private Sub Button40_Click(sender As Object, e As EventArgs) Handles Button40.Click
        If diff_grundram_utgangsram(aktivtutgangssystem, 4, 3) = False Then
            diff_grundram_utgangsram(aktivtutgangssystem, 4, 3) = True
            Button40.BackColor = Color.Gold
        Else
            diff_grundram_utgangsram(aktivtutgangssystem, 4, 3) = False
            Button40.BackColor = Color.White
        End If
        Form2.Stopparedutgang()
    End Sub
    ''' <summary>
    ''' Row 5, sign "1" (y = 186).
    ''' </summary>
    Private Sub Button67_Click(sender As Object, e As EventArgs) Handles Button67.Click
        If diff_grundram_utgangsram(aktivtutgangssystem, 5, 1) = False Then
            diff_grundram_utgangsram(aktivtutgangssystem, 5, 1) = True
            Button67.BackColor = Color.Gold
        Else
            diff_grundram_utgangsram(aktivtutgangssystem, 5, 1) = False
            Button67.BackColor = Color.White
        End If
        Form2.Stopparedutgang()
    End Sub
    ''' <summary>
    ''' Row 5, sign X.
    ''' </summary>
    Private Sub Button53_Click(sender As Object, e As EventArgs) Handles Button53.Click
        If diff_grundram_utgangsram(aktivtutgangssystem, 5, 2) = False Then
            diff_grundram_utgangsram(aktivtutgangssystem, 5, 2) = True
            Button53.BackColor = Color.Gold
        Else
            diff_grundram_utgangsram(aktivtutgangssystem, 5, 2) = False
            Button53.BackColor = Color.White
        End If
        Form2.Stopparedutgang()
    End Sub
    ''' <summary>
    ''' Row 5, sign "2".
    ''' </summary>
    Private Sub Button39_Click(sender As Object, e As EventArgs) Handles Button39.Click
        If diff_grundram_utgangsram(aktivtutgangssystem, 5, 3) = False Then
            diff_grundram_utgangsram(aktivtutgangssystem, 5, 3) = True
            Button39.BackColor = Color.Gold
        Else
            diff_grundram_utgangsram(aktivtutgangssystem, 5, 3) = False
            Button39.BackColor = Color.White
        End If
        Form2.Stopparedutgang()
    End Sub
    ''' <summary>
    ''' Row 6, sign "1" (y = 211).
    ''' </summary>
    Private Sub Button66_Click(sender As Object, e As EventArgs) Handles Button66.Click
        If diff_grundram_utgangsram(aktivtutgangssystem, 6, 1) = False Then
            diff_grundram_utgangsram(aktivtutgangssystem, 6, 1) = True
            Button66.BackColor = Color.Gold
        Else
            diff_grundram_utgangsram(aktivtutgangssystem, 6, 1) = False
            Button66.BackColor = Color.White
        End If
        Form2.Stopparedutgang()
    End Sub
    ''' <summary>
    ''' Row 6, sign X.
    ''' </summary>
    Private Sub Button52_Click(sender As Object, e As EventArgs) Handles Button52.Click
        If diff_grundram_utgangsram(aktivtutgangssystem, 6, 2) = False Then
            diff_grundram_utgangsram(aktivtutgangssystem, 6, 2) = True
            Button52.BackColor = Color.Gold
        Else
            diff_grundram_utgangsram(aktivtutgangssystem, 6, 2) = False
            Button52.BackColor = Color.White
        End If
        Form2.Stopparedutgang()
    End Sub
    ''' <summary>
    ''' Row 6, sign "2".
    ''' </summary>
    Private Sub Button38_Click(sender As Object, e As EventArgs) Handles Button38.Click
        If diff_grundram_utgangsram(aktivtutgangssystem, 6, 3) = False Then
            diff_grundram_utgangsram(aktivtutgangssystem, 6, 3) = True
            Button38.BackColor = Color.Gold
        Else
            diff_grundram_utgangsram(aktivtutgangssystem, 6, 3) = False
            Button38.BackColor = Color.White
        End If
        Form2.Stopparedutgang()
    End Sub
    ''' <summary>
    ''' Row 7, sign "1" (y = 236).
    ''' </summary>
    Private Sub Button65_Click(sender As Object, e As EventArgs) Handles Button65.Click
        If diff_grundram_utgangsram(aktivtutgangssystem, 7, 1) = False Then
            diff_grundram_utgangsram(aktivtutgangssystem, 7, 1) = True
            Button65.BackColor = Color.Gold
        Else
            diff_grundram_utgangsram(aktivtutgangssystem, 7, 1) = False
            Button65.BackColor = Color.White
        End If
        Form2.Stopparedutgang()
    End Sub
    ''' <summary>
    ''' Row 7, sign X.
    ''' </summary>
    Private Sub Button51_Click(sender As Object, e As EventArgs) Handles Button51.Click
        If diff_grundram_utgangsram(aktivtutgangssystem, 7, 2) = False Then
            diff_grundram_utgangsram(aktivtutgangssystem, 7, 2) = True
            Button51.BackColor = Color.Gold
        Else
            diff_grundram_utgangsram(aktivtutgangssystem, 7, 2) = False
            Button51.BackColor = Color.White
        End If
        Form2.Stopparedutgang()
    End Sub
    ''' <summary>
    ''' Row 7, sign "2".
    ''' </summary>
    Private Sub Button37_Click(sender As Object, e As EventArgs) Handles Button37.Click
        If diff_grundram_utgangsram(aktivtutgangssystem, 7, 3) = False Then
            diff_grundram_utgangsram(aktivtutgangssystem, 7, 3) = True
            Button37.BackColor = Color.Gold
        Else
            diff_grundram_utgangsram(aktivtutgangssystem, 7, 3) = False
            Button37.BackColor = Color.White
        End If
        Form2.Stopparedutgang()
    End Sub
    ''' <summary>
    ''' Row 8, sign "1" (y = 261), the last row that is visible whatever spelobjekt is.
    ''' </summary>
    Private Sub Button64_Click(sender As Object, e As EventArgs) Handles Button64.Click
        If diff_grundram_utgangsram(aktivtutgangssystem, 8, 1) = False Then
            diff_grundram_utgangsram(aktivtutgangssystem, 8, 1) = True
            Button64.BackColor = Color.Gold
        Else
            diff_grundram_utgangsram(aktivtutgangssystem, 8, 1) = False
            Button64.BackColor = Color.White
        End If
        Form2.Stopparedutgang()
    End Sub
    ''' <summary>
    ''' Row 8, sign X.
    ''' </summary>
    Private Sub Button50_Click(sender As Object, e As EventArgs) Handles Button50.Click
        If diff_grundram_utgangsram(aktivtutgangssystem, 8, 2) = False Then
            diff_grundram_utgangsram(aktivtutgangssystem, 8, 2) = True
            Button50.BackColor = Color.Gold
        Else
            diff_grundram_utgangsram(aktivtutgangssystem, 8, 2) = False
            Button50.BackColor = Color.White
        End If
        Form2.Stopparedutgang()
    End Sub
    ''' <summary>
    ''' Row 8, sign "2".
    ''' </summary>
    Private Sub Button36_Click(sender As Object, e As EventArgs) Handles Button36.Click
        If diff_grundram_utgangsram(aktivtutgangssystem, 8, 3) = False Then
            diff_grundram_utgangsram(aktivtutgangssystem, 8, 3) = True
            Button36.BackColor = Color.Gold
        Else
            diff_grundram_utgangsram(aktivtutgangssystem, 8, 3) = False
            Button36.BackColor = Color.White
        End If
        Form2.Stopparedutgang()
    End Sub
    ''' <summary>
    ''' Row 9, sign "1" (y = 286). This is the first row of the block that skapaantalspelobjekt
    ''' shows only when spelobjekt is above 8.
    ''' </summary>
    Private Sub Button63_Click(sender As Object, e As EventArgs) Handles Button63.Click
        If diff_grundram_utgangsram(aktivtutgangssystem, 9, 1) = False Then
            diff_grundram_utgangsram(aktivtutgangssystem, 9, 1) = True
            Button63.BackColor = Color.Gold
        Else
            diff_grundram_utgangsram(aktivtutgangssystem, 9, 1) = False
            Button63.BackColor = Color.White
        End If
        Form2.Stopparedutgang()
    End Sub
    ''' <summary>
    ''' Row 9, sign X; hidden unless spelobjekt &gt; 8.
    ''' </summary>
    Private Sub Button49_Click(sender As Object, e As EventArgs) Handles Button49.Click
        If diff_grundram_utgangsram(aktivtutgangssystem, 9, 2) = False Then
            diff_grundram_utgangsram(aktivtutgangssystem, 9, 2) = True
            Button49.BackColor = Color.Gold
        Else
            diff_grundram_utgangsram(aktivtutgangssystem, 9, 2) = False
            Button49.BackColor = Color.White
        End If
        Form2.Stopparedutgang()
    End Sub
    ''' <summary>
    ''' Row 9, sign "2"; hidden unless spelobjekt &gt; 8.
    ''' </summary>
    Private Sub Button35_Click(sender As Object, e As EventArgs) Handles Button35.Click
        If diff_grundram_utgangsram(aktivtutgangssystem, 9, 3) = False Then
            diff_grundram_utgangsram(aktivtutgangssystem, 9, 3) = True
            Button35.BackColor = Color.Gold
        Else
            diff_grundram_utgangsram(aktivtutgangssystem, 9, 3) = False
            Button35.BackColor = Color.White
        End If
        Form2.Stopparedutgang()
    End Sub
    ''' <summary>
    ''' Row 10, sign "1" (y = 311); part of the block shown for spelobjekt &gt; 8.
    ''' </summary>
    Private Sub Button62_Click(sender As Object, e As EventArgs) Handles Button62.Click
        If diff_grundram_utgangsram(aktivtutgangssystem, 10, 1) = False Then
            diff_grundram_utgangsram(aktivtutgangssystem, 10, 1) = True
            Button62.BackColor = Color.Gold
        Else
            diff_grundram_utgangsram(aktivtutgangssystem, 10, 1) = False
            Button62.BackColor = Color.White
        End If
        Form2.Stopparedutgang()
    End Sub
    ''' <summary>
    ''' Row 10, sign X.
    ''' </summary>
    Private Sub Button48_Click(sender As Object, e As EventArgs) Handles Button48.Click
        If diff_grundram_utgangsram(aktivtutgangssystem, 10, 2) = False Then
            diff_grundram_utgangsram(aktivtutgangssystem, 10, 2) = True
            Button48.BackColor = Color.Gold
        Else
            diff_grundram_utgangsram(aktivtutgangssystem, 10, 2) = False
            Button48.BackColor = Color.White
        End If
        Form2.Stopparedutgang()
    End Sub
    ''' <summary>
    ''' Row 10, sign "2".
    ''' </summary>
    Private Sub Button34_Click(sender As Object, e As EventArgs) Handles Button34.Click
        If diff_grundram_utgangsram(aktivtutgangssystem, 10, 3) = False Then
            diff_grundram_utgangsram(aktivtutgangssystem, 10, 3) = True
            Button34.BackColor = Color.Gold
        Else
            diff_grundram_utgangsram(aktivtutgangssystem, 10, 3) = False
            Button34.BackColor = Color.White
        End If
        Form2.Stopparedutgang()
    End Sub
    ''' <summary>
    ''' Row 11, sign "1" (y = 336).
    ''' </summary>
    Private Sub Button61_Click(sender As Object, e As EventArgs) Handles Button61.Click
        If diff_grundram_utgangsram(aktivtutgangssystem, 11, 1) = False Then
            diff_grundram_utgangsram(aktivtutgangssystem, 11, 1) = True
            Button61.BackColor = Color.Gold
        Else
            diff_grundram_utgangsram(aktivtutgangssystem, 11, 1) = False
            Button61.BackColor = Color.White
        End If
        Form2.Stopparedutgang()
    End Sub
    ''' <summary>
    ''' Row 11, sign X.
    ''' </summary>
    Private Sub Button47_Click(sender As Object, e As EventArgs) Handles Button47.Click
        If diff_grundram_utgangsram(aktivtutgangssystem, 11, 2) = False Then
            diff_grundram_utgangsram(aktivtutgangssystem, 11, 2) = True
            Button47.BackColor = Color.Gold
        Else
            diff_grundram_utgangsram(aktivtutgangssystem, 11, 2) = False
            Button47.BackColor = Color.White
        End If
        Form2.Stopparedutgang()
    End Sub
    ''' <summary>
    ''' Row 11, sign "2".
    ''' </summary>
    Private Sub Button33_Click(sender As Object, e As EventArgs) Handles Button33.Click
        If diff_grundram_utgangsram(aktivtutgangssystem, 11, 3) = False Then
            diff_grundram_utgangsram(aktivtutgangssystem, 11, 3) = True
            Button33.BackColor = Color.Gold
        Else
            diff_grundram_utgangsram(aktivtutgangssystem, 11, 3) = False
            Button33.BackColor = Color.White
        End If
        Form2.Stopparedutgang()
    End Sub
    ''' <summary>
    ''' Row 12, sign "1" (y = 361).
    ''' </summary>
    Private Sub Button60_Click(sender As Object, e As EventArgs) Handles Button60.Click
        If diff_grundram_utgangsram(aktivtutgangssystem, 12, 1) = False Then
            diff_grundram_utgangsram(aktivtutgangssystem, 12, 1) = True
            Button60.BackColor = Color.Gold
        Else
            diff_grundram_utgangsram(aktivtutgangssystem, 12, 1) = False
            Button60.BackColor = Color.White
        End If
        Form2.Stopparedutgang()
    End Sub
    ''' <summary>
    ''' Row 12, sign X.
    ''' </summary>
    Private Sub Button46_Click(sender As Object, e As EventArgs) Handles Button46.Click
        If diff_grundram_utgangsram(aktivtutgangssystem, 12, 2) = False Then
            diff_grundram_utgangsram(aktivtutgangssystem, 12, 2) = True
            Button46.BackColor = Color.Gold
        Else
            diff_grundram_utgangsram(aktivtutgangssystem, 12, 2) = False
            Button46.BackColor = Color.White
        End If
        Form2.Stopparedutgang()
    End Sub
    ''' <summary>
    ''' Row 12, sign "2".
    ''' </summary>
    Private Sub Button32_Click(sender As Object, e As EventArgs) Handles Button32.Click
        If diff_grundram_utgangsram(aktivtutgangssystem, 12, 3) = False Then
            diff_grundram_utgangsram(aktivtutgangssystem, 12, 3) = True
            Button32.BackColor = Color.Gold
        Else
            diff_grundram_utgangsram(aktivtutgangssystem, 12, 3) = False
            Button32.BackColor = Color.White
        End If
        Form2.Stopparedutgang()
    End Sub
    ''' <summary>
    ''' Row 13, sign "1" (y = 386 = 86 + 12 × 25).
    ''' </summary>
    Private Sub Button59_Click(sender As Object, e As EventArgs) Handles Button59.Click
        If diff_grundram_utgangsram(aktivtutgangssystem, 13, 1) = False Then
            diff_grundram_utgangsram(aktivtutgangssystem, 13, 1) = True
            Button59.BackColor = Color.Gold
        Else
            diff_grundram_utgangsram(aktivtutgangssystem, 13, 1) = False
            Button59.BackColor = Color.White
        End If
        Form2.Stopparedutgang()
    End Sub
    ''' <summary>
    ''' Row 13, sign X.
    ''' </summary>
    Private Sub Button45_Click(sender As Object, e As EventArgs) Handles Button45.Click
        If diff_grundram_utgangsram(aktivtutgangssystem, 13, 2) = False Then
            diff_grundram_utgangsram(aktivtutgangssystem, 13, 2) = True
            Button45.BackColor = Color.Gold
        Else
            diff_grundram_utgangsram(aktivtutgangssystem, 13, 2) = False
            Button45.BackColor = Color.White
        End If
        Form2.Stopparedutgang()
    End Sub
    ''' <summary>
    ''' Row 13, sign "2", the last button of the block toggled by skapaantalspelobjekt.
    ''' </summary>
    Private Sub Button31_Click(sender As Object, e As EventArgs) Handles Button31.Click
        If diff_grundram_utgangsram(aktivtutgangssystem, 13, 3) = False Then
            diff_grundram_utgangsram(aktivtutgangssystem, 13, 3) = True
            Button31.BackColor = Color.Gold
        Else
            diff_grundram_utgangsram(aktivtutgangssystem, 13, 3) = False
            Button31.BackColor = Color.White
        End If
        Form2.Stopparedutgang()
    End Sub
    ''' <summary>
    ''' Row 14, sign "1" (y = 411). The designer starts it hidden, and no code in this form sets it
    ''' visible.
    ''' </summary>
    Private Sub Button58_Click(sender As Object, e As EventArgs) Handles Button58.Click
        If diff_grundram_utgangsram(aktivtutgangssystem, 14, 1) = False Then
            diff_grundram_utgangsram(aktivtutgangssystem, 14, 1) = True
            Button58.BackColor = Color.Gold
        Else
            diff_grundram_utgangsram(aktivtutgangssystem, 14, 1) = False
            Button58.BackColor = Color.White
        End If
        Form2.Stopparedutgang()
    End Sub
    ''' <summary>
    ''' Row 14, sign X; hidden from the designer on, like the rest of row 14.
    ''' </summary>
    Private Sub Button44_Click(sender As Object, e As EventArgs) Handles Button44.Click
        If diff_grundram_utgangsram(aktivtutgangssystem, 14, 2) = False Then
            diff_grundram_utgangsram(aktivtutgangssystem, 14, 2) = True
            Button44.BackColor = Color.Gold
        Else
            diff_grundram_utgangsram(aktivtutgangssystem, 14, 2) = False
            Button44.BackColor = Color.White
        End If
        Form2.Stopparedutgang()
    End Sub
    ''' <summary>
    ''' Row 14, sign "2". Rows 1 to 14 times three signs give the 42 sign handlers, each writing one
    ''' cell of diff_grundram_utgangsram.
    ''' </summary>
    Private Sub Button30_Click(sender As Object, e As EventArgs) Handles Button30.Click
        If diff_grundram_utgangsram(aktivtutgangssystem, 14, 3) = False Then
            diff_grundram_utgangsram(aktivtutgangssystem, 14, 3) = True
            Button30.BackColor = Color.Gold
        Else
            diff_grundram_utgangsram(aktivtutgangssystem, 14, 3) = False
            Button30.BackColor = Color.White
        End If
        Form2.Stopparedutgang()
    End Sub
    ''' <summary>
    ''' Label "-14", diff_diff index 0. For every difference button the index is the label plus 14:
    ''' -14 → 0, -1 → 13, 0 → 14, 13 → 27, 14 → 28. Unlike Button17 through Button14, this handler
    ''' skips the output-frame check. When it switches on, it also makes the filter mode active
    ''' itself instead of going through DomainUpDown1.
    ''' </summary>
    Private Sub Button16_Click(sender As Object, e As EventArgs) Handles Button16.Click
        If diff_diff(aktivtutgangssystem, 0) = False Then
            diff_diff(aktivtutgangssystem, 0) = True
            Button16.BackColor = Color.Gold
            ' The displayed text and, on the next line, the stored mode 1 are set together. The
            ' mode therefore becomes Aktiv even while DomainUpDown1 is still disabled from an
            ' earlier check_filter_ok.
            DomainUpDown1.Text = "Aktiv"
            utgangsfilter(aktivtutgangssystem, 16) = 1
            DomainUpDown1.BackColor = Color.Lime
        Else
            ' Switching off leaves utgangsfilter as it is. It drops back to 0 only through
            ' check_filter_ok, and only once no difference flag at all remains.
            diff_diff(aktivtutgangssystem, 0) = False
            Button16.BackColor = Color.White
        End If
        Form2.Stopparedutgang()
        ' Must follow the flag change. It recomputes antal_tvingat(16), then check_knappar_farg
        ' and check_filter_ok enable or disable the mode controls from the new set of flags.
        checH_diff()
    End Sub
    ''' <summary>
    ''' Label "-13", index 1. A guard runs first: the toggle is refused unless the active output
    ''' system has at least one sign set on some row from 1 to spelobjekt in utgangssystem.
    ''' </summary>
    Private Sub Button17_Click(sender As Object, e As EventArgs) Handles Button17.Click
        Dim k As Byte
        Dim kontrollix As Byte
        ' The loop does not stop early; it just leaves kontrollix at 1 once any row has sign 1, X
        ' or 2. If spelobjekt is 0, the body never runs and the warning is shown.
        For k = 1 To spelobjekt
            If utgangssystem(aktivtutgangssystem, k, 1) = True Or utgangssystem(aktivtutgangssystem, k, 2) = True Or utgangssystem(aktivtutgangssystem, k, 3) = True Then
                kontrollix = 1
            End If
        Next
        ' kontrollix is a new local Byte starting at 0, so 0 here means no row of the active
        ' output system has any sign set.
        If kontrollix = 0 Then
            MsgBox("Det finns ingen utgångsram", MsgBoxStyle.Exclamation, "Avsaknad av utgångsram")
            ' Leaving here skips the toggle, Stopparedutgang and checH_diff. A refused click
            ' changes no flag and no color.
            Exit Sub
        End If
        If diff_diff(aktivtutgangssystem, 1) = False Then
            diff_diff(aktivtutgangssystem, 1) = True
            Button17.BackColor = Color.Gold
        Else
            diff_diff(aktivtutgangssystem, 1) = False
            Button17.BackColor = Color.White
        End If
        ' Runs whether the flag was switched on or off, followed by the recount in checH_diff.
        Form2.Stopparedutgang()
        checH_diff()
    End Sub
    ''' <summary>
    ''' Label "-12", index 2 (-12 + 14). Same output-frame guard as Button17.
    ''' </summary>
    Private Sub Button18_Click(sender As Object, e As EventArgs) Handles Button18.Click
        Dim k As Byte
        Dim kontrollix As Byte
        For k = 1 To spelobjekt
            If utgangssystem(aktivtutgangssystem, k, 1) = True Or utgangssystem(aktivtutgangssystem, k, 2) = True Or utgangssystem(aktivtutgangssystem, k, 3) = True Then
                kontrollix = 1
            End If
        Next
        If kontrollix = 0 Then
            MsgBox("Det finns ingen utgångsram", MsgBoxStyle.Exclamation, "Avsaknad av utgångsram")
            Exit Sub
        End If
        If diff_diff(aktivtutgangssystem, 2) = False Then
            diff_diff(aktivtutgangssystem, 2) = True
            Button18.BackColor = Color.Gold
        Else
            diff_diff(aktivtutgangssystem, 2) = False
            Button18.BackColor = Color.White
        End If
        Form2.Stopparedutgang()
        checH_diff()
    End Sub
    ''' <summary>
    ''' Label "-11", index 3. Same guard and recount.
    ''' </summary>
    Private Sub Button19_Click(sender As Object, e As EventArgs) Handles Button19.Click
        Dim k As Byte
        Dim kontrollix As Byte
        For k = 1 To spelobjekt
            If utgangssystem(aktivtutgangssystem, k, 1) = True Or utgangssystem(aktivtutgangssystem, k, 2) = True Or utgangssystem(aktivtutgangssystem, k, 3) = True Then
                kontrollix = 1
            End If
        Next
        If kontrollix = 0 Then
            MsgBox("Det finns ingen utgångsram", MsgBoxStyle.Exclamation, "Avsaknad av utgångsram")
            Exit Sub
        End If
        If diff_diff(aktivtutgangssystem, 3) = False Then
            diff_diff(aktivtutgangssystem, 3) = True
            Button19.BackColor = Color.Gold
        Else
            diff_diff(aktivtutgangssystem, 3) = False
            Button19.BackColor = Color.White
        End If
        Form2.Stopparedutgang()
        checH_diff()
    End Sub
    ''' <summary>
    ''' Label "-10", index 4.
    ''' </summary>
    Private Sub Button20_Click(sender As Object, e As EventArgs) Handles Button20.Click
        Dim k As Byte
        Dim kontrollix As Byte
        For k = 1 To spelobjekt
            If utgangssystem(aktivtutgangssystem, k, 1) = True Or utgangssystem(aktivtutgangssystem, k, 2) = True Or utgangssystem(aktivtutgangssystem, k, 3) = True Then
                kontrollix = 1
            End If
        Next
        If kontrollix = 0 Then
            MsgBox("Det finns ingen utgångsram", MsgBoxStyle.Exclamation, "Avsaknad av utgångsram")
            Exit Sub
        End If
        If diff_diff(aktivtutgangssystem, 4) = False Then
            diff_diff(aktivtutgangssystem, 4) = True
            Button20.BackColor = Color.Gold
        Else
            diff_diff(aktivtutgangssystem, 4) = False
            Button20.BackColor = Color.White
        End If
        Form2.Stopparedutgang()
        checH_diff()
    End Sub
    ''' <summary>
    ''' Label "-9", index 5, the last of the negative buttons hidden unless spelobjekt &gt; 8.
    ''' </summary>
    Private Sub Button21_Click(sender As Object, e As EventArgs) Handles Button21.Click
        Dim k As Byte
        Dim kontrollix As Byte
        For k = 1 To spelobjekt
            If utgangssystem(aktivtutgangssystem, k, 1) = True Or utgangssystem(aktivtutgangssystem, k, 2) = True Or utgangssystem(aktivtutgangssystem, k, 3) = True Then
                kontrollix = 1
            End If
        Next
        If kontrollix = 0 Then
            MsgBox("Det finns ingen utgångsram", MsgBoxStyle.Exclamation, "Avsaknad av utgångsram")
            Exit Sub
        End If
        If diff_diff(aktivtutgangssystem, 5) = False Then
            diff_diff(aktivtutgangssystem, 5) = True
            Button21.BackColor = Color.Gold
        Else
            diff_diff(aktivtutgangssystem, 5) = False
            Button21.BackColor = Color.White
        End If
        Form2.Stopparedutgang()
        checH_diff()
    End Sub
    ''' <summary>
    ''' Label "-8", index 6, the first negative button that is always visible.
    ''' </summary>
    Private Sub Button22_Click(sender As Object, e As EventArgs) Handles Button22.Click
        Dim k As Byte
        Dim kontrollix As Byte
        For k = 1 To spelobjekt
            If utgangssystem(aktivtutgangssystem, k, 1) = True Or utgangssystem(aktivtutgangssystem, k, 2) = True Or utgangssystem(aktivtutgangssystem, k, 3) = True Then
                kontrollix = 1
            End If
        Next
        If kontrollix = 0 Then
            MsgBox("Det finns ingen utgångsram", MsgBoxStyle.Exclamation, "Avsaknad av utgångsram")
            Exit Sub
        End If
        If diff_diff(aktivtutgangssystem, 6) = False Then
            diff_diff(aktivtutgangssystem, 6) = True
            Button22.BackColor = Color.Gold
        Else
            diff_diff(aktivtutgangssystem, 6) = False
            Button22.BackColor = Color.White
        End If
        Form2.Stopparedutgang()
        checH_diff()
    End Sub
    ''' <summary>
    ''' Label "-7", index 7.
    ''' </summary>
    Private Sub Button23_Click(sender As Object, e As EventArgs) Handles Button23.Click
        Dim k As Byte
        Dim kontrollix As Byte
        For k = 1 To spelobjekt
            If utgangssystem(aktivtutgangssystem, k, 1) = True Or utgangssystem(aktivtutgangssystem, k, 2) = True Or utgangssystem(aktivtutgangssystem, k, 3) = True Then
                kontrollix = 1
            End If
        Next
        If kontrollix = 0 Then
            MsgBox("Det finns ingen utgångsram", MsgBoxStyle.Exclamation, "Avsaknad av utgångsram")
            Exit Sub
        End If
        If diff_diff(aktivtutgangssystem, 7) = False Then
            diff_diff(aktivtutgangssystem, 7) = True
            Button23.BackColor = Color.Gold
        Else
            diff_diff(aktivtutgangssystem, 7) = False
            Button23.BackColor = Color.White
        End If
        Form2.Stopparedutgang()
        checH_diff()
    End Sub
    ''' <summary>
    ''' Label "-6", index 8.
    ''' </summary>
    Private Sub Button24_Click(sender As Object, e As EventArgs) Handles Button24.Click
        Dim k As Byte
        Dim kontrollix As Byte
        For k = 1 To spelobjekt
            If utgangssystem(aktivtutgangssystem, k, 1) = True Or utgangssystem(aktivtutgangssystem, k, 2) = True Or utgangssystem(aktivtutgangssystem, k, 3) = True Then
                kontrollix = 1
            End If
        Next
        If kontrollix = 0 Then
            MsgBox("Det finns ingen utgångsram", MsgBoxStyle.Exclamation, "Avsaknad av utgångsram")
            Exit Sub
        End If
        If diff_diff(aktivtutgangssystem, 8) = False Then
            diff_diff(aktivtutgangssystem, 8) = True
            Button24.BackColor = Color.Gold
        Else
            diff_diff(aktivtutgangssystem, 8) = False
            Button24.BackColor = Color.White
        End If
        Form2.Stopparedutgang()
        checH_diff()
    End Sub
    ''' <summary>
    ''' Label "-5", index 9.
    ''' </summary>
    Private Sub Button25_Click(sender As Object, e As EventArgs) Handles Button25.Click
        Dim k As Byte
        Dim kontrollix As Byte
        For k = 1 To spelobjekt
            If utgangssystem(aktivtutgangssystem, k, 1) = True Or utgangssystem(aktivtutgangssystem, k, 2) = True Or utgangssystem(aktivtutgangssystem, k, 3) = True Then
                kontrollix = 1
            End If
        Next
        If kontrollix = 0 Then
            MsgBox("Det finns ingen utgångsram", MsgBoxStyle.Exclamation, "Avsaknad av utgångsram")
            Exit Sub
        End If
        If diff_diff(aktivtutgangssystem, 9) = False Then
            diff_diff(aktivtutgangssystem, 9) = True
            Button25.BackColor = Color.Gold
        Else
            diff_diff(aktivtutgangssystem, 9) = False
            Button25.BackColor = Color.White
        End If
        Form2.Stopparedutgang()
        checH_diff()
    End Sub
    ''' <summary>
    ''' Label "-4", index 10.
    ''' </summary>
    Private Sub Button26_Click(sender As Object, e As EventArgs) Handles Button26.Click
        Dim k As Byte
        Dim kontrollix As Byte
        For k = 1 To spelobjekt
            If utgangssystem(aktivtutgangssystem, k, 1) = True Or utgangssystem(aktivtutgangssystem, k, 2) = True Or utgangssystem(aktivtutgangssystem, k, 3) = True Then
                kontrollix = 1
            End If
        Next
        If kontrollix = 0 Then
            MsgBox("Det finns ingen utgångsram", MsgBoxStyle.Exclamation, "Avsaknad av utgångsram")
            Exit Sub
        End If
        If diff_diff(aktivtutgangssystem, 10) = False Then
            diff_diff(aktivtutgangssystem, 10) = True
            Button26.BackColor = Color.Gold
        Else
            diff_diff(aktivtutgangssystem, 10) = False
            Button26.BackColor = Color.White
        End If
        Form2.Stopparedutgang()
        checH_diff()
    End Sub
    ''' <summary>
    ''' Label "-3", index 11.
    ''' </summary>
    Private Sub Button27_Click(sender As Object, e As EventArgs) Handles Button27.Click
        Dim k As Byte
        Dim kontrollix As Byte
        For k = 1 To spelobjekt
            If utgangssystem(aktivtutgangssystem, k, 1) = True Or utgangssystem(aktivtutgangssystem, k, 2) = True Or utgangssystem(aktivtutgangssystem, k, 3) = True Then
                kontrollix = 1
            End If
        Next
        If kontrollix = 0 Then
            MsgBox("Det finns ingen utgångsram", MsgBoxStyle.Exclamation, "Avsaknad av utgångsram")
            Exit Sub
        End If
        If diff_diff(aktivtutgangssystem, 11) = False Then
            diff_diff(aktivtutgangssystem, 11) = True
            Button27.BackColor = Color.Gold
        Else
            diff_diff(aktivtutgangssystem, 11) = False
            Button27.BackColor = Color.White
        End If
        Form2.Stopparedutgang()
        checH_diff()
    End Sub
    ''' <summary>
    ''' Label "-2", index 12.
    ''' </summary>
    Private Sub Button28_Click(sender As Object, e As EventArgs) Handles Button28.Click
        Dim k As Byte
        Dim kontrollix As Byte
        For k = 1 To spelobjekt
            If utgangssystem(aktivtutgangssystem, k, 1) = True Or utgangssystem(aktivtutgangssystem, k, 2) = True Or utgangssystem(aktivtutgangssystem, k, 3) = True Then
                kontrollix = 1
            End If
        Next
        If kontrollix = 0 Then
            MsgBox("Det finns ingen utgångsram", MsgBoxStyle.Exclamation, "Avsaknad av utgångsram")
            Exit Sub
        End If
        If diff_diff(aktivtutgangssystem, 12) = False Then
            diff_diff(aktivtutgangssystem, 12) = True
            Button28.BackColor = Color.Gold
        Else
            diff_diff(aktivtutgangssystem, 12) = False
            Button28.BackColor = Color.White
        End If
        Form2.Stopparedutgang()
        checH_diff()
    End Sub
    ''' <summary>
    ''' Label "-1", index 13. The negative indices end here, directly below the zero button's index
    ''' 14.
    ''' </summary>
    Private Sub Button29_Click(sender As Object, e As EventArgs) Handles Button29.Click
        Dim k As Byte
        Dim kontrollix As Byte
        For k = 1 To spelobjekt
            If utgangssystem(aktivtutgangssystem, k, 1) = True Or utgangssystem(aktivtutgangssystem, k, 2) = True Or utgangssystem(aktivtutgangssystem, k, 3) = True Then
                kontrollix = 1
            End If
        Next
        If kontrollix = 0 Then
            MsgBox("Det finns ingen utgångsram", MsgBoxStyle.Exclamation, "Avsaknad av utgångsram")
            Exit Sub
        End If
        If diff_diff(aktivtutgangssystem, 13) = False Then
            diff_diff(aktivtutgangssystem, 13) = True
            Button29.BackColor = Color.Gold
        Else
            diff_diff(aktivtutgangssystem, 13) = False
            Button29.BackColor = Color.White
        End If
        Form2.Stopparedutgang()
        checH_diff()
    End Sub
    ''' <summary>
    ''' Label "0", index 14, the middle of the 0 to 28 range: no difference between the two counts
    ''' of outcomes. Same guard as the negative buttons.
    ''' </summary>
    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click
        Dim k As Byte
        Dim kontrollix As Byte
        For k = 1 To spelobjekt
            If utgangssystem(aktivtutgangssystem, k, 1) = True Or utgangssystem(aktivtutgangssystem, k, 2) = True Or utgangssystem(aktivtutgangssystem, k, 3) = True Then
                kontrollix = 1
            End If
        Next
        If kontrollix = 0 Then
            MsgBox("Det finns ingen utgångsram", MsgBoxStyle.Exclamation, "Avsaknad av utgångsram")
            Exit Sub
        End If
        If diff_diff(aktivtutgangssystem, 14) = False Then
            diff_diff(aktivtutgangssystem, 14) = True
            Button1.BackColor = Color.Gold
        Else
            diff_diff(aktivtutgangssystem, 14) = False
            Button1.BackColor = Color.White
        End If
        Form2.Stopparedutgang()
        checH_diff()
    End Sub
    ''' <summary>
    ''' Label "1", index 15.
    ''' </summary>
    Private Sub Button2_Click(sender As Object, e As EventArgs) Handles Button2.Click
        Dim k As Byte
        Dim kontrollix As Byte
        For k = 1 To spelobjekt
            If utgangssystem(aktivtutgangssystem, k, 1) = True Or utgangssystem(aktivtutgangssystem, k, 2) = True Or utgangssystem(aktivtutgangssystem, k, 3) = True Then
                kontrollix = 1
            End If
        Next
        If kontrollix = 0 Then
            MsgBox("Det finns ingen utgångsram", MsgBoxStyle.Exclamation, "Avsaknad av utgångsram")
            Exit Sub
        End If
        If diff_diff(aktivtutgangssystem, 15) = False Then
            diff_diff(aktivtutgangssystem, 15) = True
            Button2.BackColor = Color.Gold
        Else
            diff_diff(aktivtutgangssystem, 15) = False
            Button2.BackColor = Color.White
        End If
        Form2.Stopparedutgang()
        checH_diff()
    End Sub
    ''' <summary>
    ''' Label "2", index 16.
    ''' </summary>
    Private Sub Button3_Click(sender As Object, e As EventArgs) Handles Button3.Click
        Dim k As Byte
        Dim kontrollix As Byte
        For k = 1 To spelobjekt
            If utgangssystem(aktivtutgangssystem, k, 1) = True Or utgangssystem(aktivtutgangssystem, k, 2) = True Or utgangssystem(aktivtutgangssystem, k, 3) = True Then
                kontrollix = 1
            End If
        Next
        If kontrollix = 0 Then
            MsgBox("Det finns ingen utgångsram", MsgBoxStyle.Exclamation, "Avsaknad av utgångsram")
            Exit Sub
        End If
        If diff_diff(aktivtutgangssystem, 16) = False Then
            diff_diff(aktivtutgangssystem, 16) = True
            Button3.BackColor = Color.Gold
        Else
            diff_diff(aktivtutgangssystem, 16) = False
            Button3.BackColor = Color.White
        End If
        Form2.Stopparedutgang()
        checH_diff()
    End Sub
    ''' <summary>
    ''' Label "3", index 17.
    ''' </summary>
    Private Sub Button4_Click(sender As Object, e As EventArgs) Handles Button4.Click
        Dim k As Byte
        Dim kontrollix As Byte
        For k = 1 To spelobjekt
            If utgangssystem(aktivtutgangssystem, k, 1) = True Or utgangssystem(aktivtutgangssystem, k, 2) = True Or utgangssystem(aktivtutgangssystem, k, 3) = True Then
                kontrollix = 1
            End If
        Next
        If kontrollix = 0 Then
            MsgBox("Det finns ingen utgångsram", MsgBoxStyle.Exclamation, "Avsaknad av utgångsram")
            Exit Sub
        End If
        If diff_diff(aktivtutgangssystem, 17) = False Then
            diff_diff(aktivtutgangssystem, 17) = True
            Button4.BackColor = Color.Gold
        Else
            diff_diff(aktivtutgangssystem, 17) = False
            Button4.BackColor = Color.White
        End If
        Form2.Stopparedutgang()
        checH_diff()
    End Sub
    ''' <summary>
    ''' Label "4", index 18.
    ''' </summary>
    Private Sub Button5_Click(sender As Object, e As EventArgs) Handles Button5.Click
        Dim k As Byte
        Dim kontrollix As Byte
        For k = 1 To spelobjekt
            If utgangssystem(aktivtutgangssystem, k, 1) = True Or utgangssystem(aktivtutgangssystem, k, 2) = True Or utgangssystem(aktivtutgangssystem, k, 3) = True Then
                kontrollix = 1
            End If
        Next
        If kontrollix = 0 Then
            MsgBox("Det finns ingen utgångsram", MsgBoxStyle.Exclamation, "Avsaknad av utgångsram")
            Exit Sub
        End If
        If diff_diff(aktivtutgangssystem, 18) = False Then
            diff_diff(aktivtutgangssystem, 18) = True
            Button5.BackColor = Color.Gold
        Else
            diff_diff(aktivtutgangssystem, 18) = False
            Button5.BackColor = Color.White
        End If
        Form2.Stopparedutgang()
        checH_diff()
    End Sub
    ''' <summary>
    ''' Label "5", index 19.
    ''' </summary>
    Private Sub Button6_Click(sender As Object, e As EventArgs) Handles Button6.Click
        Dim k As Byte
        Dim kontrollix As Byte
        For k = 1 To spelobjekt
            If utgangssystem(aktivtutgangssystem, k, 1) = True Or utgangssystem(aktivtutgangssystem, k, 2) = True Or utgangssystem(aktivtutgangssystem, k, 3) = True Then
                kontrollix = 1
            End If
        Next
        If kontrollix = 0 Then
            MsgBox("Det finns ingen utgångsram", MsgBoxStyle.Exclamation, "Avsaknad av utgångsram")
            Exit Sub
        End If
        If diff_diff(aktivtutgangssystem, 19) = False Then
            diff_diff(aktivtutgangssystem, 19) = True
            Button6.BackColor = Color.Gold
        Else
            diff_diff(aktivtutgangssystem, 19) = False
            Button6.BackColor = Color.White
        End If
        Form2.Stopparedutgang()
        checH_diff()
    End Sub
    ''' <summary>
    ''' Label "6", index 20.
    ''' </summary>
    Private Sub Button7_Click(sender As Object, e As EventArgs) Handles Button7.Click
        Dim k As Byte
        Dim kontrollix As Byte
        For k = 1 To spelobjekt
            If utgangssystem(aktivtutgangssystem, k, 1) = True Or utgangssystem(aktivtutgangssystem, k, 2) = True Or utgangssystem(aktivtutgangssystem, k, 3) = True Then
                kontrollix = 1
            End If
        Next
        If kontrollix = 0 Then
            MsgBox("Det finns ingen utgångsram", MsgBoxStyle.Exclamation, "Avsaknad av utgångsram")
            Exit Sub
        End If
        If diff_diff(aktivtutgangssystem, 20) = False Then
            diff_diff(aktivtutgangssystem, 20) = True
            Button7.BackColor = Color.Gold
        Else
            diff_diff(aktivtutgangssystem, 20) = False
            Button7.BackColor = Color.White
        End If
        Form2.Stopparedutgang()
        checH_diff()
    End Sub
    ''' <summary>
    ''' Label "7", index 21.
    ''' </summary>
    Private Sub Button8_Click(sender As Object, e As EventArgs) Handles Button8.Click
        Dim k As Byte
        Dim kontrollix As Byte
        For k = 1 To spelobjekt
            If utgangssystem(aktivtutgangssystem, k, 1) = True Or utgangssystem(aktivtutgangssystem, k, 2) = True Or utgangssystem(aktivtutgangssystem, k, 3) = True Then
                kontrollix = 1
            End If
        Next
        If kontrollix = 0 Then
            MsgBox("Det finns ingen utgångsram", MsgBoxStyle.Exclamation, "Avsaknad av utgångsram")
            Exit Sub
        End If
        If diff_diff(aktivtutgangssystem, 21) = False Then
            diff_diff(aktivtutgangssystem, 21) = True
            Button8.BackColor = Color.Gold
        Else
            diff_diff(aktivtutgangssystem, 21) = False
            Button8.BackColor = Color.White
        End If
        Form2.Stopparedutgang()
        checH_diff()
    End Sub
    ''' <summary>
    ''' Label "8", index 22, the last positive button that is always visible.
    ''' </summary>
    Private Sub Button9_Click(sender As Object, e As EventArgs) Handles Button9.Click
        Dim k As Byte
        Dim kontrollix As Byte
        For k = 1 To spelobjekt
            If utgangssystem(aktivtutgangssystem, k, 1) = True Or utgangssystem(aktivtutgangssystem, k, 2) = True Or utgangssystem(aktivtutgangssystem, k, 3) = True Then
                kontrollix = 1
            End If
        Next
        If kontrollix = 0 Then
            MsgBox("Det finns ingen utgångsram", MsgBoxStyle.Exclamation, "Avsaknad av utgångsram")
            Exit Sub
        End If
        If diff_diff(aktivtutgangssystem, 22) = False Then
            diff_diff(aktivtutgangssystem, 22) = True
            Button9.BackColor = Color.Gold
        Else
            diff_diff(aktivtutgangssystem, 22) = False
            Button9.BackColor = Color.White
        End If
        Form2.Stopparedutgang()
        checH_diff()
    End Sub
    ''' <summary>
    ''' Label "9", index 23, the first positive button shown only when spelobjekt &gt; 8.
    ''' </summary>
    Private Sub Button10_Click(sender As Object, e As EventArgs) Handles Button10.Click
        Dim k As Byte
        Dim kontrollix As Byte
        For k = 1 To spelobjekt
            If utgangssystem(aktivtutgangssystem, k, 1) = True Or utgangssystem(aktivtutgangssystem, k, 2) = True Or utgangssystem(aktivtutgangssystem, k, 3) = True Then
                kontrollix = 1
            End If
        Next
        If kontrollix = 0 Then
            MsgBox("Det finns ingen utgångsram", MsgBoxStyle.Exclamation, "Avsaknad av utgångsram")
            Exit Sub
        End If
        If diff_diff(aktivtutgangssystem, 23) = False Then
            diff_diff(aktivtutgangssystem, 23) = True


            Button10.BackColor = Color.Gold
        Else
            diff_diff(aktivtutgangssystem, 23) = False
            Button10.BackColor = Color.White
        End If
        Form2.Stopparedutgang()
        checH_diff()
    End Sub
    ''' <summary>
    ''' Label "10", index 24.
    ''' </summary>
    Private Sub Button11_Click(sender As Object, e As EventArgs) Handles Button11.Click
        Dim k As Byte
        Dim kontrollix As Byte
        For k = 1 To spelobjekt
            If utgangssystem(aktivtutgangssystem, k, 1) = True Or utgangssystem(aktivtutgangssystem, k, 2) = True Or utgangssystem(aktivtutgangssystem, k, 3) = True Then
                kontrollix = 1
            End If
        Next
        If kontrollix = 0 Then
            MsgBox("Det finns ingen utgångsram", MsgBoxStyle.Exclamation, "Avsaknad av utgångsram")
            Exit Sub
        End If
        If diff_diff(aktivtutgangssystem, 24) = False Then
            diff_diff(aktivtutgangssystem, 24) = True

            Button11.BackColor = Color.Gold
        Else
            diff_diff(aktivtutgangssystem, 24) = False
            Button11.BackColor = Color.White
        End If
        Form2.Stopparedutgang()
        checH_diff()
    End Sub
    ''' <summary>
    ''' Label "11", index 25.
    ''' </summary>
    Private Sub Button12_Click(sender As Object, e As EventArgs) Handles Button12.Click
        Dim k As Byte
        Dim kontrollix As Byte
        For k = 1 To spelobjekt
            If utgangssystem(aktivtutgangssystem, k, 1) = True Or utgangssystem(aktivtutgangssystem, k, 2) = True Or utgangssystem(aktivtutgangssystem, k, 3) = True Then
                kontrollix = 1
            End If
        Next
        If kontrollix = 0 Then
            MsgBox("Det finns ingen utgångsram", MsgBoxStyle.Exclamation, "Avsaknad av utgångsram")
            Exit Sub
        End If
        If diff_diff(aktivtutgangssystem, 25) = False Then
            diff_diff(aktivtutgangssystem, 25) = True

            Button12.BackColor = Color.Gold
        Else
            diff_diff(aktivtutgangssystem, 25) = False
            Button12.BackColor = Color.White
        End If
        Form2.Stopparedutgang()
        checH_diff()
    End Sub
    ''' <summary>
    ''' Label "12", index 26.
    ''' </summary>
    Private Sub Button13_Click(sender As Object, e As EventArgs) Handles Button13.Click
        Dim k As Byte
        Dim kontrollix As Byte
        For k = 1 To spelobjekt
            If utgangssystem(aktivtutgangssystem, k, 1) = True Or utgangssystem(aktivtutgangssystem, k, 2) = True Or utgangssystem(aktivtutgangssystem, k, 3) = True Then
                kontrollix = 1
            End If
        Next
        If kontrollix = 0 Then
            MsgBox("Det finns ingen utgångsram", MsgBoxStyle.Exclamation, "Avsaknad av utgångsram")
            Exit Sub
        End If
        If diff_diff(aktivtutgangssystem, 26) = False Then
            diff_diff(aktivtutgangssystem, 26) = True

            Button13.BackColor = Color.Gold
        Else
            diff_diff(aktivtutgangssystem, 26) = False
            Button13.BackColor = Color.White
        End If
        Form2.Stopparedutgang()
        checH_diff()
    End Sub
    ''' <summary>
    ''' Label "13", index 27, the highest positive button that skapaantalspelobjekt can show.
    ''' </summary>
    Private Sub Button14_Click(sender As Object, e As EventArgs) Handles Button14.Click
        Dim k As Byte
        Dim kontrollix As Byte
        For k = 1 To spelobjekt
            If utgangssystem(aktivtutgangssystem, k, 1) = True Or utgangssystem(aktivtutgangssystem, k, 2) = True Or utgangssystem(aktivtutgangssystem, k, 3) = True Then
                kontrollix = 1
            End If
        Next
        If kontrollix = 0 Then
            MsgBox("Det finns ingen utgångsram", MsgBoxStyle.Exclamation, "Avsaknad av utgångsram")
            Exit Sub
        End If
        If diff_diff(aktivtutgangssystem, 27) = False Then
            diff_diff(aktivtutgangssystem, 27) = True

            Button14.BackColor = Color.Gold
        Else
            diff_diff(aktivtutgangssystem, 27) = False
            Button14.BackColor = Color.White
        End If
        Form2.Stopparedutgang()
        checH_diff()
    End Sub
    ''' <summary>
    ''' Label "14", index 28, the mirror of Button16. It has no output-frame guard, and unlike
    ''' Button16 it leaves the filter mode alone when switched on. It starts hidden in the designer.
    ''' </summary>
    Private Sub Button15_Click(sender As Object, e As EventArgs) Handles Button15.Click
        If diff_diff(aktivtutgangssystem, 28) = False Then
            diff_diff(aktivtutgangssystem, 28) = True


            Button15.BackColor = Color.Gold
        Else
            diff_diff(aktivtutgangssystem, 28) = False
            Button15.BackColor = Color.White
        End If
        Form2.Stopparedutgang()
        ' Recounts after the toggle, so index 28 takes part in the 0 to 29 scans like the others.
        checH_diff()
    End Sub
    ''' <summary>
    ''' Maps the three designer items onto utgangsfilter(…, 16): Inaktiv is 0 (Tomato), Aktiv is 1
    ''' (Lime), Grupp is 2 (Cyan). The match is on Text, so these strings must stay identical to the
    ''' items added in the designer.
    ''' TextChanged is joined too: when code sets the text, Mono raises only TextChanged and Windows
    ''' raises both, each storing the same mode.
    ''' </summary>
    Private Sub DomainUpDown1_SelectedItemChanged(sender As Object, e As EventArgs) Handles DomainUpDown1.SelectedItemChanged, DomainUpDown1.TextChanged
        ' The color is reset first. A text matching none of the three therefore leaves it Tomato,
        ' while utgangsfilter keeps its earlier value.
        DomainUpDown1.BackColor = Color.Tomato

        ' Tomato and 0 are set again here so the Inaktiv case does not depend on the reset above.
        If DomainUpDown1.Text = "Inaktiv" Then
            DomainUpDown1.BackColor = Color.Tomato
            utgangsfilter(aktivtutgangssystem, 16) = 0
        End If

        If DomainUpDown1.Text = "Aktiv" Then
            utgangsfilter(aktivtutgangssystem, 16) = 1
            DomainUpDown1.BackColor = Color.Lime
        End If

        ' This If/Else covers only Grupp. Any other mode hides NumericUpDown1, so the group count
        ' is editable only in group mode. Its stored value in utgangsfilter_grupp is kept while
        ' hidden.
        If DomainUpDown1.Text = "Grupp" Then
            NumericUpDown1.Visible = True
            utgangsfilter(aktivtutgangssystem, 16) = 2
            DomainUpDown1.BackColor = Color.Cyan
        Else
            NumericUpDown1.Visible = False
        End If

        ' check_filter_ok can overrule the choice. With no diff_diff flag set, it forces Inaktiv
        ' and 0, so a mode only sticks while at least one difference is selected.
        ' check_knappar_farg then updates Form18's indicator and runs check_filter_ok once more.
        check_filter_ok()
        check_knappar_farg()
    End Sub

    ''' <summary>
    ''' Sets antal_tvingat(16) to 255 when any diff_diff flag from 0 to 29 is set for the active
    ''' system, otherwise leaves it at 0. These are the only two values this method writes.
    ''' </summary>
    Sub checH_diff()

        antal_tvingat(16) = 0
        ' CheckIX is a Single used as an array index. It only takes whole values from 0 to 29, so
        ' each conversion to an integer index is exact.
        Dim CheckIX As Single = 0
        ' Loop Until tests after the body, so index 29 is read before CheckIX reaches 30 and the
        ' loop ends: 30 reads in all. Index 29 is scanned here, but no button in this form sets
        ' it.
        Do
            If diff_diff(aktivtutgangssystem, CheckIX) = True Then
                antal_tvingat(16) = 255
            End If
            CheckIX = CheckIX + 1
        Loop Until CheckIX > 29
        ' Chains into check_knappar_farg and from there into check_filter_ok. One call thus
        ' refreshes the forced-count value, Form18's indicator and the enabled state of the mode
        ' controls.
        check_knappar_farg()

    End Sub


    ''' <summary>
    ''' Enables the mode controls only when at least one diff_diff flag (index 0 to 29) is set.
    ''' Otherwise it disables them and forces the displayed mode to Inaktiv and utgangsfilter(…, 16)
    ''' to 0. This keeps any filter mode from outliving the last selected difference.
    ''' </summary>
    Sub check_filter_ok()

        ' Disabled up front; each branch below then sets the final enabled state of both controls.
        DomainUpDown1.Enabled = False
        Dim CheckIX As Integer = 0
        ' A Byte local starting at 0 that is only ever set to 1, so one set flag anywhere in the
        ' range is enough to enable the controls.
        Dim kollisk As Byte
        Do
            If diff_diff(aktivtutgangssystem, CheckIX) = True Then
                kollisk = 1
            End If
            CheckIX = CheckIX + 1
        Loop Until CheckIX > 29

        If kollisk = 1 Then
            DomainUpDown1.Enabled = True
            NumericUpDown1.Enabled = True
        Else
            DomainUpDown1.Enabled = False
            NumericUpDown1.Enabled = False
            ' The displayed text and the stored mode are reset together.
            DomainUpDown1.Text = "Inaktiv"
            utgangsfilter(aktivtutgangssystem, 16) = 0
        End If

    End Sub


    ''' <summary>
    ''' Paints Form18's Button13 Gold when the mode is Aktiv or Grupp (any value above 0) and
    ''' WhiteSmoke for Inaktiv. It then clears utgangsramsreduceringklar and re-checks the enabled
    ''' state through check_filter_ok.
    ''' </summary>
    Sub check_knappar_farg()
        If utgangsfilter(aktivtutgangssystem, 16) > 0 Then
            Form18.Button13.BackColor = Color.Gold
        Else
            Form18.Button13.BackColor = Color.WhiteSmoke
        End If

        ' Every change path on this form passes through here: checH_diff, SelectedItemChanged and
        ' both trash handlers. So the flag is False after each such change.
        utgangsramsreduceringklar = False

        ' Keeps the enabled state of DomainUpDown1 and NumericUpDown1 in step with the current
        ' diff_diff flags.
        check_filter_ok()

    End Sub
    ''' <summary>
    ''' Stores the group count straight into utgangsfilter_grupp. The value is a Decimal from 0 to
    ''' 30 (designer Maximum 30, default Minimum 0). Neither trash handler clears it, and this
    ''' handler calls neither check_knappar_farg nor Stopparedutgang.
    ''' </summary>
    Private Sub NumericUpDown1_ValueChanged(sender As Object, e As EventArgs) Handles NumericUpDown1.ValueChanged
        utgangsfilter_grupp(aktivtutgangssystem, 16) = NumericUpDown1.Value
    End Sub
    ''' <summary>
    ''' A click on the mode control only calls Form2.Stopparedutgang. The mode value itself is
    ''' written in SelectedItemChanged.
    ''' </summary>
    Private Sub DomainUpDown1_Click(sender As Object, e As EventArgs) Handles DomainUpDown1.Click
        Form2.Stopparedutgang()
    End Sub
    ''' <summary>
    ''' Likewise for the group count, whose value is stored in ValueChanged.
    ''' </summary>
    Private Sub NumericUpDown1_Click(sender As Object, e As EventArgs) Handles NumericUpDown1.Click
        Form2.Stopparedutgang()
    End Sub

    ''' <summary>
    ''' Full reset for the active system. It clears sign flags from row totalt_antal_grundramsfilter
    ''' through 13 and difference flags 0 to 29, whitens all 71 grid buttons and sets the mode to 0.
    ''' It then refreshes through check_knappar_farg and calls Stopparedutgang last.
    ''' </summary>
    Private Sub PictureBox1_Click(sender As Object, e As EventArgs) Handles PictureBox1.Click
        Dim k As Integer
        ' The first row comes from totalt_antal_grundramsfilter, not from 1; if that value is
        ' above 13, the loop body never runs. Row 14 lies outside the range either way.
        For k = totalt_antal_grundramsfilter To 13
            diff_grundram_utgangsram(aktivtutgangssystem, k, 1) = False
            diff_grundram_utgangsram(aktivtutgangssystem, k, 2) = False
            diff_grundram_utgangsram(aktivtutgangssystem, k, 3) = False

        Next
        ' Index 0, toggled by Button16, is inside this range and is cleared with the others.
        For k = 0 To 29
            diff_diff(aktivtutgangssystem, k) = False
        Next
        ' Every grid button is whitened, whatever rows the loops above covered.
        Button1.BackColor = Color.White
        Button2.BackColor = Color.White
        Button3.BackColor = Color.White
        Button4.BackColor = Color.White
        Button5.BackColor = Color.White
        Button6.BackColor = Color.White
        Button7.BackColor = Color.White
        Button8.BackColor = Color.White
        Button9.BackColor = Color.White
        Button10.BackColor = Color.White
        Button11.BackColor = Color.White
        Button12.BackColor = Color.White
        Button13.BackColor = Color.White
        Button14.BackColor = Color.White
        Button15.BackColor = Color.White
        Button16.BackColor = Color.White
        Button17.BackColor = Color.White
        Button18.BackColor = Color.White
        Button19.BackColor = Color.White
        Button20.BackColor = Color.White
        Button21.BackColor = Color.White
        Button22.BackColor = Color.White
        Button23.BackColor = Color.White
        Button24.BackColor = Color.White
        Button25.BackColor = Color.White
        Button26.BackColor = Color.White
        Button27.BackColor = Color.White
        Button28.BackColor = Color.White
        Button29.BackColor = Color.White
        Button30.BackColor = Color.White
        Button31.BackColor = Color.White
        Button32.BackColor = Color.White
        Button33.BackColor = Color.White
        Button34.BackColor = Color.White
        Button35.BackColor = Color.White
        Button36.BackColor = Color.White
        Button37.BackColor = Color.White
        Button38.BackColor = Color.White
        Button39.BackColor = Color.White
        Button40.BackColor = Color.White
        Button41.BackColor = Color.White
        Button42.BackColor = Color.White
        Button43.BackColor = Color.White
        Button44.BackColor = Color.White
        Button45.BackColor = Color.White
        Button46.BackColor = Color.White
        Button47.BackColor = Color.White
        Button48.BackColor = Color.White
        Button49.BackColor = Color.White
        Button50.BackColor = Color.White
        Button51.BackColor = Color.White
        Button52.BackColor = Color.White
        Button53.BackColor = Color.White
        Button54.BackColor = Color.White
        Button55.BackColor = Color.White
        Button56.BackColor = Color.White
        Button57.BackColor = Color.White
        Button58.BackColor = Color.White
        Button59.BackColor = Color.White
        Button60.BackColor = Color.White
        Button61.BackColor = Color.White
        Button62.BackColor = Color.White
        Button63.BackColor = Color.White
        Button64.BackColor = Color.White
        Button65.BackColor = Color.White
        Button66.BackColor = Color.White
        Button67.BackColor = Color.White
        Button68.BackColor = Color.White
        Button69.BackColor = Color.White
        Button70.BackColor = Color.White
        Button71.BackColor = Color.White
        DomainUpDown1.BackColor = Color.Tomato
        ' The stored mode is cleared directly, while DomainUpDown1.Text is left as is.
        ' check_filter_ok changes the text to Inaktiv only when no diff_diff flag remains.
        utgangsfilter(aktivtutgangssystem, 16) = 0
        ' Refreshes before calling Stopparedutgang, the reverse of the order in PictureBox2_Click.
        check_knappar_farg()
        Form2.Stopparedutgang()
    End Sub

    ''' <summary>
    ''' Clears only the difference selection: diff_diff indices 0 to 29 and the Panel1 colors. Sign
    ''' flags in diff_grundram_utgangsram and the Panel2 button colors are left untouched.
    ''' </summary>
    Private Sub PictureBox2_Click(sender As Object, e As EventArgs) Handles PictureBox2.Click
        ' Called first here, before any state changes, unlike the other handlers on this form.
        Form2.Stopparedutgang()
        Dim k As Integer
        ' Same 0 to 29 range as PictureBox1_Click, so index 0 is cleared as well.
        For k = 0 To 29
            diff_diff(aktivtutgangssystem, k) = False
        Next
        Button1.BackColor = Color.White
        Button2.BackColor = Color.White
        Button3.BackColor = Color.White
        Button4.BackColor = Color.White
        Button5.BackColor = Color.White
        Button6.BackColor = Color.White
        Button7.BackColor = Color.White
        Button8.BackColor = Color.White
        Button9.BackColor = Color.White
        Button10.BackColor = Color.White
        Button11.BackColor = Color.White
        Button12.BackColor = Color.White
        Button13.BackColor = Color.White
        Button14.BackColor = Color.White
        Button15.BackColor = Color.White
        Button16.BackColor = Color.White
        Button17.BackColor = Color.White
        Button18.BackColor = Color.White
        Button19.BackColor = Color.White
        Button20.BackColor = Color.White
        Button21.BackColor = Color.White
        Button22.BackColor = Color.White
        Button23.BackColor = Color.White
        Button24.BackColor = Color.White
        Button25.BackColor = Color.White
        Button26.BackColor = Color.White
        Button27.BackColor = Color.White
        Button28.BackColor = Color.White
        Button29.BackColor = Color.White

        ' The mode is shown and stored as inactive without going through DomainUpDown1's items.
        DomainUpDown1.BackColor = Color.Tomato
        utgangsfilter(aktivtutgangssystem, 16) = 0

        ' With indices 0 to 29 cleared, check_filter_ok disables the mode controls and resets the
        ' text.
        check_knappar_farg()
    End Sub
End Class
