Partial Public Class Form3
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Laddaform15 down to Laddaform10 only move their form to the shared spot at Top 347, Left
    ''' 140, so those forms open stacked on top of one another in the same place.
    ''' </summary>
    Sub Laddaform15()
        Form15.Top = 347
        Form15.Left = 140
    End Sub
    Sub Laddaform14()
        Form14.Top = 347
        Form14.Left = 140
    End Sub
    Sub Laddaform13()
        Form13.Top = 347
        Form13.Left = 140
        ' Each load also resets Form13 to its first radio option, so any earlier choice on that
        ' form is replaced.
        Form13.RadioButton1.Checked = True
    End Sub
    Sub Laddaform12()
        Form12.Top = 347
        Form12.Left = 140
    End Sub
    Sub Laddaform11()
        Form11.Top = 347
        Form11.Left = 140
    End Sub
    Sub Laddaform10()
        Form10.Top = 347
        Form10.Left = 140
    End Sub
    Sub Laddaform8()
        ' Left 917 puts Form8 in the same right-hand column as Form7, below Form7, which starts at
        ' Top 0.
        Form8.Top = 347
        Form8.Left = 917
    End Sub
    Sub Laddaform7()
        ' With this in force, a statement that fails is skipped and the routine goes on. For
        ' example, when spelobjekt is below 3, the lines that colour Rows(2) are passed over
        ' instead of stopping the load.
        On Error Resume Next
        Form7.Top = 0
        Form7.Left = 917

        Form7.DataGridView1.Rows.Clear()
        ' 252 columns means index 0 holds the home team, index 1 the away team, and indexes 2 to
        ' 251 hold the 250 base rows.
        Form7.DataGridView1.ColumnCount = 252

        ' Adds one grid row per match. The match arrays start at 1, so match rad goes in grid row
        ' rad - 1.
        Form7.DataGridView1.Rows.Add(spelobjekt)
        Form7.DataGridView1.Columns(0).Width = 100
        Form7.DataGridView1.Columns(1).Width = 100

        For rad = 1 To spelobjekt
            Form7.DataGridView1.Rows(rad - 1).Cells(0).Value = hemmalag(rad)
            Form7.DataGridView1.Rows(rad - 1).Cells(1).Value = bortalag(rad)

        Next
        For kolumn = 2 To 251
            Form7.DataGridView1.Columns(kolumn).Width = 30
        Next
        ' Base row k goes in column k + 1, so the header of column 2 reads 1. Turning sorting off
        ' keeps grid row order matched to match order.
        For kolumn = 1 To 250
            Form7.DataGridView1.Columns(kolumn + 1).HeaderText = kolumn
            Form7.DataGridView1.Columns(kolumn + 1).SortMode = DataGridViewColumnSortMode.NotSortable
        Next
        ' Shades zero-based rows 0–2, 6–8 and 12 across every column. Each later row is coloured
        ' only when spelobjekt is larger than the count tested before it.
        For fg = 0 To 251
            Form7.DataGridView1.Rows(0).Cells(fg).Style.BackColor = Color.Beige
            Form7.DataGridView1.Rows(1).Cells(fg).Style.BackColor = Color.Beige
            Form7.DataGridView1.Rows(2).Cells(fg).Style.BackColor = Color.Beige
            If spelobjekt > 6 Then
                Form7.DataGridView1.Rows(6).Cells(fg).Style.BackColor = Color.Beige
            End If
            If spelobjekt > 7 Then
                Form7.DataGridView1.Rows(7).Cells(fg).Style.BackColor = Color.Beige
            End If
            If spelobjekt > 8 Then
                Form7.DataGridView1.Rows(8).Cells(fg).Style.BackColor = Color.Beige
            End If
            If spelobjekt > 12 Then
                Form7.DataGridView1.Rows(12).Cells(fg).Style.BackColor = Color.Beige
            End If

        Next
        Form7.DataGridView1.AllowUserToAddRows = False
        For kolumn = 1 To 250

            For o = 1 To spelobjekt

                ' utgangssystem(kolumn, o, k) marks whether outcome k is chosen for match o in
                ' base row kolumn, where 1 is the home win, 2 the draw and 3 the away win. At most
                ' one of the seven tests can match. The padding spaces keep X and 2 in fixed
                ' places in the cell: 1 and 3 chosen gives "1  2". If no outcome is chosen, the
                ' cell stays empty.
                If utgangssystem(kolumn, o, 1) And utgangssystem(kolumn, o, 2) And utgangssystem(kolumn, o, 3) Then
                    Form7.DataGridView1.Rows(o - 1).Cells(kolumn + 1).Value = "1X2"
                End If
                If utgangssystem(kolumn, o, 1) And utgangssystem(kolumn, o, 2) And utgangssystem(kolumn, o, 3) = False Then
                    Form7.DataGridView1.Rows(o - 1).Cells(kolumn + 1).Value = "1X"
                End If
                If utgangssystem(kolumn, o, 1) And utgangssystem(kolumn, o, 2) = False And utgangssystem(kolumn, o, 3) Then
                    Form7.DataGridView1.Rows(o - 1).Cells(kolumn + 1).Value = "1  2"
                End If
                If utgangssystem(kolumn, o, 1) = False And utgangssystem(kolumn, o, 2) And utgangssystem(kolumn, o, 3) Then
                    Form7.DataGridView1.Rows(o - 1).Cells(kolumn + 1).Value = "  X2"
                End If
                If utgangssystem(kolumn, o, 1) And utgangssystem(kolumn, o, 2) = False And utgangssystem(kolumn, o, 3) = False Then
                    Form7.DataGridView1.Rows(o - 1).Cells(kolumn + 1).Value = "1"
                End If
                If utgangssystem(kolumn, o, 1) = False And utgangssystem(kolumn, o, 2) And utgangssystem(kolumn, o, 3) = False Then
                    Form7.DataGridView1.Rows(o - 1).Cells(kolumn + 1).Value = "  X"
                End If
                If utgangssystem(kolumn, o, 1) = False And utgangssystem(kolumn, o, 2) = False And utgangssystem(kolumn, o, 3) Then
                    Form7.DataGridView1.Rows(o - 1).Cells(kolumn + 1).Value = "     2"
                End If
            Next
        Next
        ' After the grid is rebuilt, base row 1 becomes the active one.
        aktivtutgangssystem = 1
        For rad = 1 To spelobjekt


            ' Str puts a leading space before positive numbers, so match 3 is labelled " 3".
            Form7.DataGridView1.Rows(rad - 1).HeaderCell.Value = Str(rad)
            Form7.DataGridView1.RowHeadersWidth = 55
        Next

        ' The form is only shown after the whole grid is filled.
        Form7.Show()
        Form7.Visible = True
    End Sub
    Sub Laddaform6()
        Form6.Show()
        ' Top 876 puts Form6 below the forms placed at Top 347.
        Form6.Top = 876
        Form6.Left = 140
        Form6.Visible = True
        ' Only the licence value "2" hides these controls, and this routine never makes them
        ' visible again. The hidden controls include Form6 buttons, Form18 buttons, one Form19
        ' option, and Form2's Button3 and Panel3.
        If licensen = "2" Then
            Form6.Button20.Visible = False
            Form6.Button13.Visible = False
            Form6.Button40.Visible = False
            Form6.Button39.Visible = False
            Form6.Button37.Visible = False
            Form6.Button32.Visible = False
            Form6.Button33.Visible = False
            Form6.Button29.Visible = False
            Form6.Button26.Visible = False
            Form6.Button28.Visible = False
            Form6.Button30.Visible = False
            Form6.Button19.Visible = False
            Form6.Button14.Visible = False
            Form6.Button7.Visible = False
            Form6.Button17.Visible = False
            Form6.Button10.Visible = False
            Form6.Button8.Visible = False
            Form6.Button12.Visible = False
            Form6.Button9.Visible = False
            Form6.Button38.Visible = False
            Form6.Button34.Visible = False
            Form18.Button33.Visible = False
            Form18.Button34.Visible = False
            Form18.Button35.Visible = False
            Form18.Button36.Visible = False
            Form18.Button61.Visible = False
            Form18.Button64.Visible = False
            Form18.Button65.Visible = False
            Form18.Button66.Visible = False
            Form18.Button67.Visible = False
            Form18.Button68.Visible = False
            Form18.Button69.Visible = False
            Form18.Button70.Visible = False
            Form18.Button71.Visible = False
            Form18.Button72.Visible = False
            Form18.Button39.Visible = False
            Form18.Button62.Visible = False
            Form18.Button8.Visible = False
            Form18.Button7.Visible = False
            Form18.Button4.Visible = False
            Form18.Button17.Visible = False
            Form18.Button16.Visible = False
            Form18.Button15.Visible = False
            Form18.Button14.Visible = False
            Form18.Button13.Visible = False
            Form18.Button63.Visible = False
            Form19.RadioButton6.Visible = False
            Form2.Button3.Visible = False
            Form2.Panel3.Visible = False
            ' With Button3 and Panel3 hidden, Button6 takes up 4–42 and Button9 takes up 44–82.
            ' That leaves a 2-pixel gap between the two buttons.
            Form2.Button6.Top = 4
            Form2.Button6.Height = 38
            Form2.Button9.Top = 44
            Form2.Button9.Height = 38
        End If
    End Sub

End Class
