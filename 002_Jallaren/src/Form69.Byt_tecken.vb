Imports System.Data.OleDb
Imports Newtonsoft.Json

Partial Public Class Form69
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Walks every template row from the lower up-down bound to the upper one, inclusive. In each
    ''' of the thirteen match columns of radnummer_mall it reads the coded outcome stored in the
    ''' cell. It then swaps that code for the code of the choice shown in the combo box tied to that
    ''' column and that outcome. Codes are strings: 1 for home, 2 for draw and 3 for away, and a
    ''' hedge is the digits of its covered outcomes in home, draw, away order, so 1X is stored as 12
    ''' and 1X2 as 123. Only the array is written; the combo boxes and up-down controls are only
    ''' read. After the last row, visamall_bygg runs once so the template is drawn from the updated
    ''' array.
    ''' </summary>
    Sub bytut()

        ' Both bounds come from the up-down controls as Decimal, and the loop variable takes that
        ' type. Each use of it as an array index is turned into a whole number. The range includes
        ' both ends, so bounds of 5 and 8 rewrite rows 5, 6, 7 and 8, four rows in all.
        Dim fromrad As Decimal = NumericUpDown5.Value
        Dim torad As Decimal = NumericUpDown6.Value
        ' If the lower bound is greater than the upper one, the body never runs. No cell changes,
        ' and only the redraw after the loop takes place. When both bounds are equal, exactly one
        ' row is processed.
        For i = fromrad To torad

            ' Column 1 cells that hold the home code take their new value from ComboBox4. Cells
            ' holding any other value skip this block and are left to the draw and away tests
            ' below.
            If radnummer_mall(i, 1) = "1" Then
                ' A home cell with the home choice is written back with the same code, so the cell
                ' ends up unchanged. The choice is still handled, so every one of the seven
                ' choices has a branch.
                If ComboBox4.Text = "1" Then
                    radnummer_mall(i, 1) = "1"

                End If

                ' X is the draw sign on the form, but it is stored as the digit 2. The grid
                ' therefore never holds the letter X, only digits.
                If ComboBox4.Text = "X" Then
                    radnummer_mall(i, 1) = "2"


                End If
                ' The away choice shows as 2 on the form but is stored as 3. A 2 read from a combo
                ' box and a 2 stored in a cell do not mean the same outcome.
                If ComboBox4.Text = "2" Then
                    radnummer_mall(i, 1) = "3"


                End If
                ' Hedged choices store each covered outcome's digit in home, draw, away order. 1X
                ' covers home and draw, so it becomes 12.
                If ComboBox4.Text = "1X" Then
                    radnummer_mall(i, 1) = "12"


                End If
                ' On the form, 12 means home or away, so it is stored as 13. The stored 12 is kept
                ' for 1X, so a form 12 is never copied into a cell unchanged.
                If ComboBox4.Text = "12" Then
                    radnummer_mall(i, 1) = "13"


                End If
                ' X2 covers draw and away, so the digits 2 and 3 give 23.
                If ComboBox4.Text = "X2" Then
                    radnummer_mall(i, 1) = "23"


                End If
                ' The full cover of all three outcomes is stored as 123, the longest code this
                ' method writes.
                If ComboBox4.Text = "1X2" Then
                    radnummer_mall(i, 1) = "123"


                End If


            ' Column 1 cells holding the draw code read ComboBox5. The seven choices and their
            ' stored codes match the home block above. The tests are separate Ifs rather than
            ' ElseIf, but the box text can equal only one of the seven strings, so at most one
            ' branch writes.
            ElseIf radnummer_mall(i, 1) = "2" Then

                ' The box text must match one of the seven strings exactly, spaces included. An
                ' empty box or hand-typed text matches nothing and leaves the cell as it was.
                If ComboBox5.Text = "1" Then
                    radnummer_mall(i, 1) = "1"
                End If
                If ComboBox5.Text = "X" Then
                    radnummer_mall(i, 1) = "2"
                End If
                If ComboBox5.Text = "2" Then
                    radnummer_mall(i, 1) = "3"
                End If
                If ComboBox5.Text = "1X" Then
                    radnummer_mall(i, 1) = "12"
                End If
                If ComboBox5.Text = "12" Then
                    radnummer_mall(i, 1) = "13"
                End If
                If ComboBox5.Text = "X2" Then
                    radnummer_mall(i, 1) = "23"
                End If

                If ComboBox5.Text = "1X2" Then
                    radnummer_mall(i, 1) = "123"
                End If


            ' Column 1 cells holding the away code read ComboBox6. A cell holding a multi-digit
            ' hedge such as 12, or anything other than 1, 2 or 3, matches none of the three
            ' outcome tests and is not touched.
            ElseIf radnummer_mall(i, 1) = "3" Then

                If ComboBox6.Text = "1" Then
                    radnummer_mall(i, 1) = "1"
                End If
                If ComboBox6.Text = "X" Then
                    radnummer_mall(i, 1) = "2"
                End If
                If ComboBox6.Text = "2" Then
                    radnummer_mall(i, 1) = "3"
                End If
                If ComboBox6.Text = "1X" Then
                    radnummer_mall(i, 1) = "12"
                End If
                If ComboBox6.Text = "12" Then
                    radnummer_mall(i, 1) = "13"
                End If
                If ComboBox6.Text = "X2" Then
                    radnummer_mall(i, 1) = "23"
                End If

                ' Example: a column 1 cell holding 3 with ComboBox6 showing 1X2 becomes 123. That
                ' value matches none of the three outcome tests.
                If ComboBox6.Text = "1X2" Then
                    radnummer_mall(i, 1) = "123"
                End If

            End If


            ' From column 2 onward, the boxes for each column run downward. For column c, the home
            ' cell reads ComboBox number 3c+3, the draw cell 3c+2 and the away cell 3c+1. With c =
            ' 2 this gives 9, 8 and 7. Only column 1 runs upward, with 4, 5 and 6.
            If radnummer_mall(i, 2) = "1" Then
                If ComboBox9.Text = "1" Then
                    radnummer_mall(i, 2) = "1"

                End If

                ' Within this block, as in column 1, X becomes 2 and the away choice 2 becomes 3.
                If ComboBox9.Text = "X" Then
                    radnummer_mall(i, 2) = "2"


                End If
                If ComboBox9.Text = "2" Then
                    radnummer_mall(i, 2) = "3"


                End If
                If ComboBox9.Text = "1X" Then
                    radnummer_mall(i, 2) = "12"


                End If
                If ComboBox9.Text = "12" Then
                    radnummer_mall(i, 2) = "13"


                End If
                If ComboBox9.Text = "X2" Then
                    radnummer_mall(i, 2) = "23"


                End If
                If ComboBox9.Text = "1X2" Then
                    radnummer_mall(i, 2) = "123"


                End If


            ' Column 2 draw cells read ComboBox8, which is 3c+2 with c = 2.
            ElseIf radnummer_mall(i, 2) = "2" Then

                If ComboBox8.Text = "1" Then
                    radnummer_mall(i, 2) = "1"
                End If
                If ComboBox8.Text = "X" Then
                    radnummer_mall(i, 2) = "2"
                End If
                If ComboBox8.Text = "2" Then
                    radnummer_mall(i, 2) = "3"
                End If
                If ComboBox8.Text = "1X" Then
                    radnummer_mall(i, 2) = "12"
                End If
                If ComboBox8.Text = "12" Then
                    radnummer_mall(i, 2) = "13"
                End If
                If ComboBox8.Text = "X2" Then
                    radnummer_mall(i, 2) = "23"
                End If

                If ComboBox8.Text = "1X2" Then
                    radnummer_mall(i, 2) = "123"
                End If


            ' Column 2 away cells read ComboBox7. If the wrong box is picked here, the away pick
            ' of one match changes a different outcome or a different match.
            ElseIf radnummer_mall(i, 2) = "3" Then

                If ComboBox7.Text = "1" Then
                    radnummer_mall(i, 2) = "1"
                End If
                If ComboBox7.Text = "X" Then
                    radnummer_mall(i, 2) = "2"
                End If
                If ComboBox7.Text = "2" Then
                    radnummer_mall(i, 2) = "3"
                End If
                If ComboBox7.Text = "1X" Then
                    radnummer_mall(i, 2) = "12"
                End If
                If ComboBox7.Text = "12" Then
                    radnummer_mall(i, 2) = "13"
                End If
                If ComboBox7.Text = "X2" Then
                    radnummer_mall(i, 2) = "23"
                End If

                If ComboBox7.Text = "1X2" Then
                    radnummer_mall(i, 2) = "123"
                End If

            End If

            ' Column 3 takes c = 3 in the box formula. Home reads ComboBox12, draw reads 11 and
            ' away reads 10.
            If radnummer_mall(i, 3) = "1" Then

                If ComboBox12.Text = "1" Then
                    radnummer_mall(i, 3) = "1"
                End If
                If ComboBox12.Text = "X" Then
                    radnummer_mall(i, 3) = "2"
                End If
                If ComboBox12.Text = "2" Then
                    radnummer_mall(i, 3) = "3"
                End If
                If ComboBox12.Text = "1X" Then
                    radnummer_mall(i, 3) = "12"
                End If
                If ComboBox12.Text = "12" Then
                    radnummer_mall(i, 3) = "13"
                End If
                If ComboBox12.Text = "X2" Then
                    radnummer_mall(i, 3) = "23"
                End If

                If ComboBox12.Text = "1X2" Then
                    radnummer_mall(i, 3) = "123"
                End If

            ' Column 3 draw cells read ComboBox11. Example: a draw cell with ComboBox11 set to X2
            ' becomes 23.
            ElseIf radnummer_mall(i, 3) = "2" Then

                If ComboBox11.Text = "1" Then
                    radnummer_mall(i, 3) = "1"
                End If
                If ComboBox11.Text = "X" Then
                    radnummer_mall(i, 3) = "2"
                End If
                If ComboBox11.Text = "2" Then
                    radnummer_mall(i, 3) = "3"
                End If
                If ComboBox11.Text = "1X" Then
                    radnummer_mall(i, 3) = "12"
                End If
                If ComboBox11.Text = "12" Then
                    radnummer_mall(i, 3) = "13"
                End If
                If ComboBox11.Text = "X2" Then
                    radnummer_mall(i, 3) = "23"
                End If

                If ComboBox11.Text = "1X2" Then
                    radnummer_mall(i, 3) = "123"
                End If


            ' Column 3 away cells read ComboBox10. Every block of choices maps the same seven
            ' strings to the same seven codes; only the box that is read differs.
            ElseIf radnummer_mall(i, 3) = "3" Then

                If ComboBox10.Text = "1" Then
                    radnummer_mall(i, 3) = "1"
                End If
                If ComboBox10.Text = "X" Then
                    radnummer_mall(i, 3) = "2"
                End If
                If ComboBox10.Text = "2" Then
                    radnummer_mall(i, 3) = "3"
                End If
                If ComboBox10.Text = "1X" Then
                    radnummer_mall(i, 3) = "12"
                End If
                If ComboBox10.Text = "12" Then
                    radnummer_mall(i, 3) = "13"
                End If
                If ComboBox10.Text = "X2" Then
                    radnummer_mall(i, 3) = "23"
                End If

                If ComboBox10.Text = "1X2" Then
                    radnummer_mall(i, 3) = "123"
                End If

            End If


            ' Column 4 uses ComboBox15, 14 and 13 for home, draw and away, which is c = 4 in the
            ' formula.
            If radnummer_mall(i, 4) = "1" Then
                If ComboBox15.Text = "1" Then
                    radnummer_mall(i, 4) = "1"

                End If

                If ComboBox15.Text = "X" Then
                    radnummer_mall(i, 4) = "2"


                End If
                If ComboBox15.Text = "2" Then
                    radnummer_mall(i, 4) = "3"


                End If
                If ComboBox15.Text = "1X" Then
                    radnummer_mall(i, 4) = "12"


                End If
                If ComboBox15.Text = "12" Then
                    radnummer_mall(i, 4) = "13"


                End If
                If ComboBox15.Text = "X2" Then
                    radnummer_mall(i, 4) = "23"


                End If
                If ComboBox15.Text = "1X2" Then
                    radnummer_mall(i, 4) = "123"


                End If


            ' Column 4 draw cells read ComboBox14. Example: row 7, column 4 holding 2 with
            ' ComboBox14 showing 1X2 becomes 123.
            ElseIf radnummer_mall(i, 4) = "2" Then

                If ComboBox14.Text = "1" Then
                    radnummer_mall(i, 4) = "1"
                End If
                If ComboBox14.Text = "X" Then
                    radnummer_mall(i, 4) = "2"
                End If
                If ComboBox14.Text = "2" Then
                    radnummer_mall(i, 4) = "3"
                End If
                If ComboBox14.Text = "1X" Then
                    radnummer_mall(i, 4) = "12"
                End If
                If ComboBox14.Text = "12" Then
                    radnummer_mall(i, 4) = "13"
                End If
                If ComboBox14.Text = "X2" Then
                    radnummer_mall(i, 4) = "23"
                End If

                If ComboBox14.Text = "1X2" Then
                    radnummer_mall(i, 4) = "123"
                End If


            ' Column 4 away cells read ComboBox13, the lowest-numbered of that column's three
            ' boxes.
            ElseIf radnummer_mall(i, 4) = "3" Then

                If ComboBox13.Text = "1" Then
                    radnummer_mall(i, 4) = "1"
                End If
                If ComboBox13.Text = "X" Then
                    radnummer_mall(i, 4) = "2"
                End If
                If ComboBox13.Text = "2" Then
                    radnummer_mall(i, 4) = "3"
                End If
                If ComboBox13.Text = "1X" Then
                    radnummer_mall(i, 4) = "12"
                End If
                If ComboBox13.Text = "12" Then
                    radnummer_mall(i, 4) = "13"
                End If
                If ComboBox13.Text = "X2" Then
                    radnummer_mall(i, 4) = "23"
                End If

                If ComboBox13.Text = "1X2" Then
                    radnummer_mall(i, 4) = "123"
                End If

            End If


            ' Column 5 gives 3·5+3 = 18 for home, 17 for draw and 16 for away.
            If radnummer_mall(i, 5) = "1" Then
                If ComboBox18.Text = "1" Then
                    radnummer_mall(i, 5) = "1"

                End If

                If ComboBox18.Text = "X" Then
                    radnummer_mall(i, 5) = "2"


                End If
                If ComboBox18.Text = "2" Then
                    radnummer_mall(i, 5) = "3"


                End If
                If ComboBox18.Text = "1X" Then
                    radnummer_mall(i, 5) = "12"


                End If
                If ComboBox18.Text = "12" Then
                    radnummer_mall(i, 5) = "13"


                End If
                If ComboBox18.Text = "X2" Then
                    radnummer_mall(i, 5) = "23"


                End If
                If ComboBox18.Text = "1X2" Then
                    radnummer_mall(i, 5) = "123"


                End If


            ' Column 5 draw cells read ComboBox17. The combo text is compared, not its list index,
            ' so the list order in the box does not affect the mapping.
            ElseIf radnummer_mall(i, 5) = "2" Then

                If ComboBox17.Text = "1" Then
                    radnummer_mall(i, 5) = "1"
                End If
                If ComboBox17.Text = "X" Then
                    radnummer_mall(i, 5) = "2"
                End If
                If ComboBox17.Text = "2" Then
                    radnummer_mall(i, 5) = "3"
                End If
                If ComboBox17.Text = "1X" Then
                    radnummer_mall(i, 5) = "12"
                End If
                If ComboBox17.Text = "12" Then
                    radnummer_mall(i, 5) = "13"
                End If
                If ComboBox17.Text = "X2" Then
                    radnummer_mall(i, 5) = "23"
                End If

                If ComboBox17.Text = "1X2" Then
                    radnummer_mall(i, 5) = "123"
                End If


            ' Column 5 away cells read ComboBox16. Example: with the box set to 1, an away cell
            ' becomes 1, which flips the match to a home pick.
            ElseIf radnummer_mall(i, 5) = "3" Then

                If ComboBox16.Text = "1" Then
                    radnummer_mall(i, 5) = "1"
                End If
                If ComboBox16.Text = "X" Then
                    radnummer_mall(i, 5) = "2"
                End If
                If ComboBox16.Text = "2" Then
                    radnummer_mall(i, 5) = "3"
                End If
                If ComboBox16.Text = "1X" Then
                    radnummer_mall(i, 5) = "12"
                End If
                If ComboBox16.Text = "12" Then
                    radnummer_mall(i, 5) = "13"
                End If
                If ComboBox16.Text = "X2" Then
                    radnummer_mall(i, 5) = "23"
                End If

                If ComboBox16.Text = "1X2" Then
                    radnummer_mall(i, 5) = "123"
                End If

            End If


            ' Column 6 uses ComboBox21, 20 and 19 for home, draw and away.
            If radnummer_mall(i, 6) = "1" Then
                If ComboBox21.Text = "1" Then
                    radnummer_mall(i, 6) = "1"

                End If

                If ComboBox21.Text = "X" Then
                    radnummer_mall(i, 6) = "2"


                End If
                If ComboBox21.Text = "2" Then
                    radnummer_mall(i, 6) = "3"


                End If
                If ComboBox21.Text = "1X" Then
                    radnummer_mall(i, 6) = "12"


                End If
                If ComboBox21.Text = "12" Then
                    radnummer_mall(i, 6) = "13"


                End If
                If ComboBox21.Text = "X2" Then
                    radnummer_mall(i, 6) = "23"


                End If
                If ComboBox21.Text = "1X2" Then
                    radnummer_mall(i, 6) = "123"


                End If


            ' Column 6 draw cells read ComboBox20. A draw cell with the choice X is rewritten to
            ' its own value.
            ElseIf radnummer_mall(i, 6) = "2" Then

                If ComboBox20.Text = "1" Then
                    radnummer_mall(i, 6) = "1"
                End If
                If ComboBox20.Text = "X" Then
                    radnummer_mall(i, 6) = "2"
                End If
                If ComboBox20.Text = "2" Then
                    radnummer_mall(i, 6) = "3"
                End If
                If ComboBox20.Text = "1X" Then
                    radnummer_mall(i, 6) = "12"
                End If
                If ComboBox20.Text = "12" Then
                    radnummer_mall(i, 6) = "13"
                End If
                If ComboBox20.Text = "X2" Then
                    radnummer_mall(i, 6) = "23"
                End If

                If ComboBox20.Text = "1X2" Then
                    radnummer_mall(i, 6) = "123"
                End If


            ' Column 6 away cells read ComboBox19.
            ElseIf radnummer_mall(i, 6) = "3" Then

                If ComboBox19.Text = "1" Then
                    radnummer_mall(i, 6) = "1"
                End If
                If ComboBox19.Text = "X" Then
                    radnummer_mall(i, 6) = "2"
                End If
                If ComboBox19.Text = "2" Then
                    radnummer_mall(i, 6) = "3"
                End If
                If ComboBox19.Text = "1X" Then
                    radnummer_mall(i, 6) = "12"
                End If
                If ComboBox19.Text = "12" Then
                    radnummer_mall(i, 6) = "13"
                End If
                If ComboBox19.Text = "X2" Then
                    radnummer_mall(i, 6) = "23"
                End If

                If ComboBox19.Text = "1X2" Then
                    radnummer_mall(i, 6) = "123"
                End If

            End If


            ' Column 7 takes c = 7 in the formula. Home reads ComboBox24, draw 23 and away 22.
            If radnummer_mall(i, 7) = "1" Then
                If ComboBox24.Text = "1" Then
                    radnummer_mall(i, 7) = "1"

                End If

                If ComboBox24.Text = "X" Then
                    radnummer_mall(i, 7) = "2"


                End If
                If ComboBox24.Text = "2" Then
                    radnummer_mall(i, 7) = "3"


                End If
                If ComboBox24.Text = "1X" Then
                    radnummer_mall(i, 7) = "12"


                End If
                If ComboBox24.Text = "12" Then
                    radnummer_mall(i, 7) = "13"


                End If
                If ComboBox24.Text = "X2" Then
                    radnummer_mall(i, 7) = "23"


                End If
                If ComboBox24.Text = "1X2" Then
                    radnummer_mall(i, 7) = "123"


                End If


            ' Column 7 draw cells read ComboBox23. Example: a choice of 12 turns the draw cell
            ' into 13, covering home and away but no longer the draw.
            ElseIf radnummer_mall(i, 7) = "2" Then

                If ComboBox23.Text = "1" Then
                    radnummer_mall(i, 7) = "1"
                End If
                If ComboBox23.Text = "X" Then
                    radnummer_mall(i, 7) = "2"
                End If
                If ComboBox23.Text = "2" Then
                    radnummer_mall(i, 7) = "3"
                End If
                If ComboBox23.Text = "1X" Then
                    radnummer_mall(i, 7) = "12"
                End If
                If ComboBox23.Text = "12" Then
                    radnummer_mall(i, 7) = "13"
                End If
                If ComboBox23.Text = "X2" Then
                    radnummer_mall(i, 7) = "23"
                End If

                If ComboBox23.Text = "1X2" Then
                    radnummer_mall(i, 7) = "123"
                End If


            ' Column 7 away cells read ComboBox22.
            ElseIf radnummer_mall(i, 7) = "3" Then

                If ComboBox22.Text = "1" Then
                    radnummer_mall(i, 7) = "1"
                End If
                If ComboBox22.Text = "X" Then
                    radnummer_mall(i, 7) = "2"
                End If
                If ComboBox22.Text = "2" Then
                    radnummer_mall(i, 7) = "3"
                End If
                If ComboBox22.Text = "1X" Then
                    radnummer_mall(i, 7) = "12"
                End If
                If ComboBox22.Text = "12" Then
                    radnummer_mall(i, 7) = "13"
                End If
                If ComboBox22.Text = "X2" Then
                    radnummer_mall(i, 7) = "23"
                End If

                If ComboBox22.Text = "1X2" Then
                    radnummer_mall(i, 7) = "123"
                End If

            End If


            ' Column 8 uses ComboBox27, 26 and 25 for home, draw and away.
            If radnummer_mall(i, 8) = "1" Then
                If ComboBox27.Text = "1" Then
                    radnummer_mall(i, 8) = "1"

                End If

                If ComboBox27.Text = "X" Then
                    radnummer_mall(i, 8) = "2"


                End If
                If ComboBox27.Text = "2" Then
                    radnummer_mall(i, 8) = "3"


                End If
                If ComboBox27.Text = "1X" Then
                    radnummer_mall(i, 8) = "12"


                End If
                If ComboBox27.Text = "12" Then
                    radnummer_mall(i, 8) = "13"


                End If
                If ComboBox27.Text = "X2" Then
                    radnummer_mall(i, 8) = "23"


                End If
                If ComboBox27.Text = "1X2" Then
                    radnummer_mall(i, 8) = "123"


                End If


            ' Column 8 draw cells read ComboBox26.
            ElseIf radnummer_mall(i, 8) = "2" Then

                If ComboBox26.Text = "1" Then
                    radnummer_mall(i, 8) = "1"
                End If
                If ComboBox26.Text = "X" Then
                    radnummer_mall(i, 8) = "2"
                End If
                If ComboBox26.Text = "2" Then
                    radnummer_mall(i, 8) = "3"
                End If
                If ComboBox26.Text = "1X" Then
                    radnummer_mall(i, 8) = "12"
                End If
                If ComboBox26.Text = "12" Then
                    radnummer_mall(i, 8) = "13"
                End If
                If ComboBox26.Text = "X2" Then
                    radnummer_mall(i, 8) = "23"
                End If

                If ComboBox26.Text = "1X2" Then
                    radnummer_mall(i, 8) = "123"
                End If


            ' Column 8 away cells read ComboBox25. The same box applies to every row in the range
            ' that holds an away code in this column.
            ElseIf radnummer_mall(i, 8) = "3" Then

                If ComboBox25.Text = "1" Then
                    radnummer_mall(i, 8) = "1"
                End If
                If ComboBox25.Text = "X" Then
                    radnummer_mall(i, 8) = "2"
                End If
                If ComboBox25.Text = "2" Then
                    radnummer_mall(i, 8) = "3"
                End If
                If ComboBox25.Text = "1X" Then
                    radnummer_mall(i, 8) = "12"
                End If
                If ComboBox25.Text = "12" Then
                    radnummer_mall(i, 8) = "13"
                End If
                If ComboBox25.Text = "X2" Then
                    radnummer_mall(i, 8) = "23"
                End If

                If ComboBox25.Text = "1X2" Then
                    radnummer_mall(i, 8) = "123"
                End If

            End If


            ' Column 9 gives 3·9+3 = 30 for home, 29 for draw and 28 for away.
            If radnummer_mall(i, 9) = "1" Then
                If ComboBox30.Text = "1" Then
                    radnummer_mall(i, 9) = "1"

                End If

                If ComboBox30.Text = "X" Then
                    radnummer_mall(i, 9) = "2"


                End If
                If ComboBox30.Text = "2" Then
                    radnummer_mall(i, 9) = "3"


                End If
                If ComboBox30.Text = "1X" Then
                    radnummer_mall(i, 9) = "12"


                End If
                If ComboBox30.Text = "12" Then
                    radnummer_mall(i, 9) = "13"


                End If
                If ComboBox30.Text = "X2" Then
                    radnummer_mall(i, 9) = "23"


                End If
                If ComboBox30.Text = "1X2" Then
                    radnummer_mall(i, 9) = "123"


                End If


            ' Column 9 draw cells read ComboBox29.
            ElseIf radnummer_mall(i, 9) = "2" Then

                If ComboBox29.Text = "1" Then
                    radnummer_mall(i, 9) = "1"
                End If
                If ComboBox29.Text = "X" Then
                    radnummer_mall(i, 9) = "2"
                End If
                If ComboBox29.Text = "2" Then
                    radnummer_mall(i, 9) = "3"
                End If
                If ComboBox29.Text = "1X" Then
                    radnummer_mall(i, 9) = "12"
                End If
                If ComboBox29.Text = "12" Then
                    radnummer_mall(i, 9) = "13"
                End If
                If ComboBox29.Text = "X2" Then
                    radnummer_mall(i, 9) = "23"
                End If

                If ComboBox29.Text = "1X2" Then
                    radnummer_mall(i, 9) = "123"
                End If


            ' Column 9 away cells read ComboBox28.
            ElseIf radnummer_mall(i, 9) = "3" Then

                If ComboBox28.Text = "1" Then
                    radnummer_mall(i, 9) = "1"
                End If
                If ComboBox28.Text = "X" Then
                    radnummer_mall(i, 9) = "2"
                End If
                If ComboBox28.Text = "2" Then
                    radnummer_mall(i, 9) = "3"
                End If
                If ComboBox28.Text = "1X" Then
                    radnummer_mall(i, 9) = "12"
                End If
                If ComboBox28.Text = "12" Then
                    radnummer_mall(i, 9) = "13"
                End If
                If ComboBox28.Text = "X2" Then
                    radnummer_mall(i, 9) = "23"
                End If

                If ComboBox28.Text = "1X2" Then
                    radnummer_mall(i, 9) = "123"
                End If

            End If


            ' Column 10 uses ComboBox33, 32 and 31 for home, draw and away.
            If radnummer_mall(i, 10) = "1" Then
                If ComboBox33.Text = "1" Then
                    radnummer_mall(i, 10) = "1"

                End If

                If ComboBox33.Text = "X" Then
                    radnummer_mall(i, 10) = "2"


                End If
                If ComboBox33.Text = "2" Then
                    radnummer_mall(i, 10) = "3"


                End If
                If ComboBox33.Text = "1X" Then
                    radnummer_mall(i, 10) = "12"


                End If
                If ComboBox33.Text = "12" Then
                    radnummer_mall(i, 10) = "13"


                End If
                If ComboBox33.Text = "X2" Then
                    radnummer_mall(i, 10) = "23"


                End If
                If ComboBox33.Text = "1X2" Then
                    radnummer_mall(i, 10) = "123"


                End If


            ' Column 10 draw cells read ComboBox32.
            ElseIf radnummer_mall(i, 10) = "2" Then

                If ComboBox32.Text = "1" Then
                    radnummer_mall(i, 10) = "1"
                End If
                If ComboBox32.Text = "X" Then
                    radnummer_mall(i, 10) = "2"
                End If
                If ComboBox32.Text = "2" Then
                    radnummer_mall(i, 10) = "3"
                End If
                If ComboBox32.Text = "1X" Then
                    radnummer_mall(i, 10) = "12"
                End If
                If ComboBox32.Text = "12" Then
                    radnummer_mall(i, 10) = "13"
                End If
                If ComboBox32.Text = "X2" Then
                    radnummer_mall(i, 10) = "23"
                End If

                If ComboBox32.Text = "1X2" Then
                    radnummer_mall(i, 10) = "123"
                End If


            ' Column 10 away cells read ComboBox31. Example: an away cell with the box set to 12
            ' becomes 13.
            ElseIf radnummer_mall(i, 10) = "3" Then

                If ComboBox31.Text = "1" Then
                    radnummer_mall(i, 10) = "1"
                End If
                If ComboBox31.Text = "X" Then
                    radnummer_mall(i, 10) = "2"
                End If
                If ComboBox31.Text = "2" Then
                    radnummer_mall(i, 10) = "3"
                End If
                If ComboBox31.Text = "1X" Then
                    radnummer_mall(i, 10) = "12"
                End If
                If ComboBox31.Text = "12" Then
                    radnummer_mall(i, 10) = "13"
                End If
                If ComboBox31.Text = "X2" Then
                    radnummer_mall(i, 10) = "23"
                End If

                If ComboBox31.Text = "1X2" Then
                    radnummer_mall(i, 10) = "123"
                End If

            End If

            ' Column 11 takes c = 11 in the formula. Home reads ComboBox36, draw 35 and away 34.
            If radnummer_mall(i, 11) = "1" Then
                If ComboBox36.Text = "1" Then
                    radnummer_mall(i, 11) = "1"

                End If

                If ComboBox36.Text = "X" Then
                    radnummer_mall(i, 11) = "2"


                End If
                If ComboBox36.Text = "2" Then
                    radnummer_mall(i, 11) = "3"


                End If
                If ComboBox36.Text = "1X" Then
                    radnummer_mall(i, 11) = "12"


                End If
                If ComboBox36.Text = "12" Then
                    radnummer_mall(i, 11) = "13"


                End If
                If ComboBox36.Text = "X2" Then
                    radnummer_mall(i, 11) = "23"


                End If
                If ComboBox36.Text = "1X2" Then
                    radnummer_mall(i, 11) = "123"


                End If


            ' Column 11 draw cells read ComboBox35.
            ElseIf radnummer_mall(i, 11) = "2" Then

                If ComboBox35.Text = "1" Then
                    radnummer_mall(i, 11) = "1"
                End If
                If ComboBox35.Text = "X" Then
                    radnummer_mall(i, 11) = "2"
                End If
                If ComboBox35.Text = "2" Then
                    radnummer_mall(i, 11) = "3"
                End If
                If ComboBox35.Text = "1X" Then
                    radnummer_mall(i, 11) = "12"
                End If
                If ComboBox35.Text = "12" Then
                    radnummer_mall(i, 11) = "13"
                End If
                If ComboBox35.Text = "X2" Then
                    radnummer_mall(i, 11) = "23"
                End If

                If ComboBox35.Text = "1X2" Then
                    radnummer_mall(i, 11) = "123"
                End If


            ' Column 11 away cells read ComboBox34.
            ElseIf radnummer_mall(i, 11) = "3" Then

                If ComboBox34.Text = "1" Then
                    radnummer_mall(i, 11) = "1"
                End If
                If ComboBox34.Text = "X" Then
                    radnummer_mall(i, 11) = "2"
                End If
                If ComboBox34.Text = "2" Then
                    radnummer_mall(i, 11) = "3"
                End If
                If ComboBox34.Text = "1X" Then
                    radnummer_mall(i, 11) = "12"
                End If
                If ComboBox34.Text = "12" Then
                    radnummer_mall(i, 11) = "13"
                End If
                If ComboBox34.Text = "X2" Then
                    radnummer_mall(i, 11) = "23"
                End If

                If ComboBox34.Text = "1X2" Then
                    radnummer_mall(i, 11) = "123"
                End If

            End If

            ' Column 12 uses ComboBox39, 38 and 37 for home, draw and away.
            If radnummer_mall(i, 12) = "1" Then
                If ComboBox39.Text = "1" Then
                    radnummer_mall(i, 12) = "1"

                End If

                If ComboBox39.Text = "X" Then
                    radnummer_mall(i, 12) = "2"


                End If
                If ComboBox39.Text = "2" Then
                    radnummer_mall(i, 12) = "3"


                End If
                If ComboBox39.Text = "1X" Then
                    radnummer_mall(i, 12) = "12"


                End If
                If ComboBox39.Text = "12" Then
                    radnummer_mall(i, 12) = "13"


                End If
                If ComboBox39.Text = "X2" Then
                    radnummer_mall(i, 12) = "23"


                End If
                If ComboBox39.Text = "1X2" Then
                    radnummer_mall(i, 12) = "123"


                End If


            ' Column 12 draw cells read ComboBox38.
            ElseIf radnummer_mall(i, 12) = "2" Then

                If ComboBox38.Text = "1" Then
                    radnummer_mall(i, 12) = "1"
                End If
                If ComboBox38.Text = "X" Then
                    radnummer_mall(i, 12) = "2"
                End If
                If ComboBox38.Text = "2" Then
                    radnummer_mall(i, 12) = "3"
                End If
                If ComboBox38.Text = "1X" Then
                    radnummer_mall(i, 12) = "12"
                End If
                If ComboBox38.Text = "12" Then
                    radnummer_mall(i, 12) = "13"
                End If
                If ComboBox38.Text = "X2" Then
                    radnummer_mall(i, 12) = "23"
                End If

                If ComboBox38.Text = "1X2" Then
                    radnummer_mall(i, 12) = "123"
                End If


            ' Column 12 away cells read ComboBox37.
            ElseIf radnummer_mall(i, 12) = "3" Then

                If ComboBox37.Text = "1" Then
                    radnummer_mall(i, 12) = "1"
                End If
                If ComboBox37.Text = "X" Then
                    radnummer_mall(i, 12) = "2"
                End If
                If ComboBox37.Text = "2" Then
                    radnummer_mall(i, 12) = "3"
                End If
                If ComboBox37.Text = "1X" Then
                    radnummer_mall(i, 12) = "12"
                End If
                If ComboBox37.Text = "12" Then
                    radnummer_mall(i, 12) = "13"
                End If
                If ComboBox37.Text = "X2" Then
                    radnummer_mall(i, 12) = "23"
                End If

                If ComboBox37.Text = "1X2" Then
                    radnummer_mall(i, 12) = "123"
                End If

            End If

            ' Column 13 is the last column this method touches. With c = 13 the formula gives
            ' ComboBox42 for home, 41 for draw and 40 for away. Any array columns past 13, and
            ' column 0, are neither read nor written here.
            If radnummer_mall(i, 13) = "1" Then
                If ComboBox42.Text = "1" Then
                    radnummer_mall(i, 13) = "1"

                End If

                If ComboBox42.Text = "X" Then
                    radnummer_mall(i, 13) = "2"


                End If
                If ComboBox42.Text = "2" Then
                    radnummer_mall(i, 13) = "3"


                End If
                If ComboBox42.Text = "1X" Then
                    radnummer_mall(i, 13) = "12"


                End If
                If ComboBox42.Text = "12" Then
                    radnummer_mall(i, 13) = "13"


                End If
                If ComboBox42.Text = "X2" Then
                    radnummer_mall(i, 13) = "23"


                End If
                If ComboBox42.Text = "1X2" Then
                    radnummer_mall(i, 13) = "123"


                End If


            ' Column 13 draw cells read ComboBox41.
            ElseIf radnummer_mall(i, 13) = "2" Then

                If ComboBox41.Text = "1" Then
                    radnummer_mall(i, 13) = "1"
                End If
                If ComboBox41.Text = "X" Then
                    radnummer_mall(i, 13) = "2"
                End If
                If ComboBox41.Text = "2" Then
                    radnummer_mall(i, 13) = "3"
                End If
                If ComboBox41.Text = "1X" Then
                    radnummer_mall(i, 13) = "12"
                End If
                If ComboBox41.Text = "12" Then
                    radnummer_mall(i, 13) = "13"
                End If
                If ComboBox41.Text = "X2" Then
                    radnummer_mall(i, 13) = "23"
                End If

                If ComboBox41.Text = "1X2" Then
                    radnummer_mall(i, 13) = "123"
                End If


            ' Column 13 away cells read ComboBox40, the last box read for each row before the loop
            ' moves on.
            ElseIf radnummer_mall(i, 13) = "3" Then

                If ComboBox40.Text = "1" Then
                    radnummer_mall(i, 13) = "1"
                End If
                If ComboBox40.Text = "X" Then
                    radnummer_mall(i, 13) = "2"
                End If
                If ComboBox40.Text = "2" Then
                    radnummer_mall(i, 13) = "3"
                End If
                If ComboBox40.Text = "1X" Then
                    radnummer_mall(i, 13) = "12"
                End If
                If ComboBox40.Text = "12" Then
                    radnummer_mall(i, 13) = "13"
                End If
                If ComboBox40.Text = "X2" Then
                    radnummer_mall(i, 13) = "23"
                End If

                If ComboBox40.Text = "1X2" Then
                    radnummer_mall(i, 13) = "123"
                End If

            End If

        Next i



        ' The redraw runs once, after every row in the range has been rewritten, not once per row.
        ' It is reached even when the loop body never ran.
        visamall_bygg()


    End Sub
End Class
