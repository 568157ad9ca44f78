Partial Public Class Form69
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Loads a template the user picks and reads it from file number 1 in strict order: a header,
    ''' fourteen flag lines, then a list of stored lines. It colours the 13×3 match grid and the
    ''' U_RAD_0 to U_RAD_13 boxes from that data and shows the header values in labels. It then
    ''' either stops with a warning, when the template's and the file's hedges together exceed
    ''' spelobjekt, or runs berakna, bygg, bygga and visamall_bygg. Everything read goes into
    ''' shared fields, so those fields change even when the warning path exits early.
    ''' </summary>
    Private Sub Button404_Click(sender As System.Object, e As System.EventArgs) Handles Button404.Click
        ' Closing number 1 first stops a file left open by an earlier click from blocking the
        ' FileOpen on number 1 below, for example when that click stopped partway after a
        ' conversion failed.
        FileClose(1)
        ' Receives the first line of the template and is shown unchanged in Label291.
        Dim dollar As String
        ' Second line of the file: how many matches, counted from match 1, get all three cells (1,
        ' X and 2) coloured by their letter. As a Byte it accepts 0 to 255. Text that is not a
        ' whole number in that range makes the assignment from LineInput throw, with file 1 still
        ' open.
        Dim raderbyggda As Byte
        ' Third line of the file: how many matches after those get only their 1 and X cells
        ' coloured.
        Dim raderefterbyggda As Byte
        ' Fifth line of the file, shown in Label9.
        Dim dollar2 As String
        ' Match counter shared by both colouring loops. It starts at 0 on every click and is never
        ' reset between the loops, so the second loop carries on at the match after the last one
        ' the first loop painted.
        Dim raknare As Byte
        ' A Single used as a whole-number pass counter and as an array index in the three loops
        ' below. It is set again before each loop.
        Dim numericupdow1Second As Single

        ' Called with the mallar folder under exePath before the dialog is shown, and the dialog
        ' opens in that folder.
        DirCreate(exePath & "\mallar")
        OpenFileDialog1.InitialDirectory = exePath & "\mallar"
        ' Both branches set the same filter, so whatever licensen holds, the dialog lists only
        ' files ending in .txt.
        If licensen = "4" Then
            OpenFileDialog1.Filter = "mall(*.txt)|*.txt"
        Else
            OpenFileDialog1.Filter = "mall(*.txt)|*.txt"
        End If

        OpenFileDialog1.FilterIndex = 2
        ' RestoreDirectory makes the dialog put the process's current directory back after it
        ' closes, so browsing to another folder does not change where relative paths resolve
        ' later.
        OpenFileDialog1.RestoreDirectory = True

        ' Any result other than Cancel goes on to read the file. A cancelled dialog leaves every
        ' shared field and control as it was.
        If OpenFileDialog1.ShowDialog() <> System.Windows.Forms.DialogResult.Cancel Then
            ' File number 1 ties this open to every LineInput(1) and FileClose(1) in the method.
            ' Lines are read strictly in sequence, so each read below must stay in its place or
            ' every later value shifts by one line.
            FileOpen(1, OpenFileDialog1.FileName, OpenMode.Input)
            Dim dollar3 As String = OpenFileDialog1.FileName
            dollar = LineInput(1)
            raderbyggda = LineInput(1)
            raderefterbyggda = LineInput(1)
            ' Kept in a shared field. It bounds the final read loop and is shown in Label292.
            rader_mall_fil = LineInput(1)
            dollar2 = LineInput(1)
            ' Holds one character per match, read by position 1 to 13 with Mid in the loops below.
            ' Only the letters M, U, R and S change any colours.
            utgangs_gardering_mall = LineInput(1)
            ' Starts at 0 because the flag array is filled from index 0.
            numericupdow1Second = 0

            Do
                ' Each entry is kept as raw text and later compared against the word True to
                ' colour one U_RAD box.
                utgangs_intervallgardering_mall(numericupdow1Second) = LineInput(1)
                numericupdow1Second += 1
            Loop While numericupdow1Second <= 13

            ' Every row is first reset to the base look: the 1 cell LightBlue, the X and 2 cells
            ' Gainsboro. This removes colours left by a previously loaded template. Matches that
            ' neither loop reaches keep exactly this look.
            rad_mall_1_1.BackColor = Color.LightBlue
            rad_mall_1_X.BackColor = Color.Gainsboro
            rad_mall_1_2.BackColor = Color.Gainsboro
            rad_mall_2_1.BackColor = Color.LightBlue
            rad_mall_2_X.BackColor = Color.Gainsboro
            rad_mall_2_2.BackColor = Color.Gainsboro
            rad_mall_3_1.BackColor = Color.LightBlue
            rad_mall_3_X.BackColor = Color.Gainsboro
            rad_mall_3_2.BackColor = Color.Gainsboro
            rad_mall_4_1.BackColor = Color.LightBlue
            rad_mall_4_X.BackColor = Color.Gainsboro
            rad_mall_4_2.BackColor = Color.Gainsboro
            rad_mall_5_1.BackColor = Color.LightBlue
            rad_mall_5_X.BackColor = Color.Gainsboro
            rad_mall_5_2.BackColor = Color.Gainsboro
            rad_mall_6_1.BackColor = Color.LightBlue
            rad_mall_6_X.BackColor = Color.Gainsboro
            rad_mall_6_2.BackColor = Color.Gainsboro
            rad_mall_7_1.BackColor = Color.LightBlue
            rad_mall_7_X.BackColor = Color.Gainsboro
            rad_mall_7_2.BackColor = Color.Gainsboro
            rad_mall_8_1.BackColor = Color.LightBlue
            rad_mall_8_X.BackColor = Color.Gainsboro
            rad_mall_8_2.BackColor = Color.Gainsboro
            rad_mall_9_1.BackColor = Color.LightBlue
            rad_mall_9_X.BackColor = Color.Gainsboro
            rad_mall_9_2.BackColor = Color.Gainsboro
            rad_mall_10_1.BackColor = Color.LightBlue
            rad_mall_10_X.BackColor = Color.Gainsboro
            rad_mall_10_2.BackColor = Color.Gainsboro
            rad_mall_11_1.BackColor = Color.LightBlue
            rad_mall_11_X.BackColor = Color.Gainsboro
            rad_mall_11_2.BackColor = Color.Gainsboro
            rad_mall_12_1.BackColor = Color.LightBlue
            rad_mall_12_X.BackColor = Color.Gainsboro
            rad_mall_12_2.BackColor = Color.Gainsboro
            rad_mall_13_1.BackColor = Color.LightBlue
            rad_mall_13_X.BackColor = Color.Gainsboro
            rad_mall_13_2.BackColor = Color.Gainsboro

            ' All fourteen boxes are greyed first, and each one's final colour is then set by its
            ' own flag below.
            U_RAD_0.BackColor = Color.Gainsboro
            U_RAD_1.BackColor = Color.Gainsboro
            U_RAD_2.BackColor = Color.Gainsboro
            U_RAD_3.BackColor = Color.Gainsboro
            U_RAD_4.BackColor = Color.Gainsboro
            U_RAD_5.BackColor = Color.Gainsboro
            U_RAD_6.BackColor = Color.Gainsboro
            U_RAD_7.BackColor = Color.Gainsboro
            U_RAD_8.BackColor = Color.Gainsboro
            U_RAD_9.BackColor = Color.Gainsboro
            U_RAD_10.BackColor = Color.Gainsboro
            U_RAD_11.BackColor = Color.Gainsboro
            U_RAD_12.BackColor = Color.Gainsboro
            U_RAD_13.BackColor = Color.Gainsboro

            If utgangs_intervallgardering_mall(0) = ("True") Then
                U_RAD_0.BackColor = Color.Yellow
            Else
                U_RAD_0.BackColor = Color.Gainsboro
            End If

            If utgangs_intervallgardering_mall(1) = ("True") Then
                U_RAD_1.BackColor = Color.Yellow
            Else
                U_RAD_1.BackColor = Color.Gainsboro
            End If

            If utgangs_intervallgardering_mall(2) = ("True") Then
                U_RAD_2.BackColor = Color.Yellow
            Else
                U_RAD_2.BackColor = Color.Gainsboro
            End If

            If utgangs_intervallgardering_mall(3) = ("True") Then
                U_RAD_3.BackColor = Color.Yellow
            Else
                U_RAD_3.BackColor = Color.Gainsboro
            End If

            If utgangs_intervallgardering_mall(4) = ("True") Then
                U_RAD_4.BackColor = Color.Yellow
            Else
                U_RAD_4.BackColor = Color.Gainsboro
            End If

            If utgangs_intervallgardering_mall(5) = ("True") Then
                U_RAD_5.BackColor = Color.Yellow
            Else
                U_RAD_5.BackColor = Color.Gainsboro
            End If

            If utgangs_intervallgardering_mall(6) = ("True") Then
                U_RAD_6.BackColor = Color.Yellow
            Else
                U_RAD_6.BackColor = Color.Gainsboro
            End If

            If utgangs_intervallgardering_mall(7) = ("True") Then
                U_RAD_7.BackColor = Color.Yellow
            Else
                U_RAD_7.BackColor = Color.Gainsboro
            End If

            If utgangs_intervallgardering_mall(8) = ("True") Then
                U_RAD_8.BackColor = Color.Yellow
            Else
                U_RAD_8.BackColor = Color.Gainsboro
            End If

            If utgangs_intervallgardering_mall(9) = ("True") Then
                U_RAD_9.BackColor = Color.Yellow
            Else
                U_RAD_9.BackColor = Color.Gainsboro
            End If

            If utgangs_intervallgardering_mall(10) = ("True") Then
                U_RAD_10.BackColor = Color.Yellow
            Else
                U_RAD_10.BackColor = Color.Gainsboro
            End If

            If utgangs_intervallgardering_mall(11) = ("True") Then
                U_RAD_11.BackColor = Color.Yellow
            Else
                U_RAD_11.BackColor = Color.Gainsboro
            End If

            If utgangs_intervallgardering_mall(12) = ("True") Then
                U_RAD_12.BackColor = Color.Yellow
            Else
                U_RAD_12.BackColor = Color.Gainsboro
            End If

            If utgangs_intervallgardering_mall(13) = ("True") Then
                U_RAD_13.BackColor = Color.Yellow
            Else
                U_RAD_13.BackColor = Color.Gainsboro
            End If

            ' Counts passes from 1, so the loop below runs exactly raderbyggda times. With
            ' raderbyggda 0 it does not run at all and raknare stays 0.
            numericupdow1Second = 1

            ' Each pass adds one to raknare, so pass k handles match k and only the block whose
            ' number equals raknare runs. With raderbyggda 4 and letters MUUR…, matches 1 to 4
            ' become LightBlue, Yellow, Yellow and LightGreen across all three cells.
            Do Until numericupdow1Second > raderbyggda
                raknare += 1
                If raknare = 1 Then
                    ' The letter at position 1 picks the colour of all three cells of match 1: M
                    ' LightBlue, U Yellow, R LightGreen, S LightCoral. Any other letter, or a
                    ' string too short to reach that position, leaves the base colours from the
                    ' reset. On a full row, M changes only the X and 2 cells, since the 1 cell is
                    ' already LightBlue.
                    If Mid(utgangs_gardering_mall, 1, 1) = "M" Then
                        rad_mall_1_1.BackColor = Color.LightBlue
                        rad_mall_1_X.BackColor = Color.LightBlue
                        rad_mall_1_2.BackColor = Color.LightBlue
                    End If

                    If Mid(utgangs_gardering_mall, 1, 1) = "U" Then
                        rad_mall_1_1.BackColor = Color.Yellow
                        rad_mall_1_X.BackColor = Color.Yellow
                        rad_mall_1_2.BackColor = Color.Yellow
                    End If

                    If Mid(utgangs_gardering_mall, 1, 1) = "R" Then
                        rad_mall_1_1.BackColor = Color.LightGreen
                        rad_mall_1_X.BackColor = Color.LightGreen
                        rad_mall_1_2.BackColor = Color.LightGreen
                    End If

                    If Mid(utgangs_gardering_mall, 1, 1) = "S" Then
                        rad_mall_1_1.BackColor = Color.LightCoral
                        rad_mall_1_X.BackColor = Color.LightCoral
                        rad_mall_1_2.BackColor = Color.LightCoral
                    End If
                End If

                ' Match 2 reads position 2 of the same string with the same four-letter mapping.
                ' Every later block repeats this pattern with its own row and position.
                If raknare = 2 Then
                    If Mid(utgangs_gardering_mall, 2, 1) = "M" Then
                        rad_mall_2_1.BackColor = Color.LightBlue
                        rad_mall_2_X.BackColor = Color.LightBlue
                        rad_mall_2_2.BackColor = Color.LightBlue
                    End If

                    If Mid(utgangs_gardering_mall, 2, 1) = "U" Then
                        rad_mall_2_1.BackColor = Color.Yellow
                        rad_mall_2_X.BackColor = Color.Yellow
                        rad_mall_2_2.BackColor = Color.Yellow
                    End If

                    If Mid(utgangs_gardering_mall, 2, 1) = "R" Then
                        rad_mall_2_1.BackColor = Color.LightGreen
                        rad_mall_2_X.BackColor = Color.LightGreen
                        rad_mall_2_2.BackColor = Color.LightGreen
                    End If

                    If Mid(utgangs_gardering_mall, 2, 1) = "S" Then
                        rad_mall_2_1.BackColor = Color.LightCoral
                        rad_mall_2_X.BackColor = Color.LightCoral
                        rad_mall_2_2.BackColor = Color.LightCoral
                    End If
                End If

                If raknare = 3 Then
                    If Mid(utgangs_gardering_mall, 3, 1) = "M" Then
                        rad_mall_3_1.BackColor = Color.LightBlue
                        rad_mall_3_X.BackColor = Color.LightBlue
                        rad_mall_3_2.BackColor = Color.LightBlue
                    End If

                    If Mid(utgangs_gardering_mall, 3, 1) = "U" Then
                        rad_mall_3_1.BackColor = Color.Yellow
                        rad_mall_3_X.BackColor = Color.Yellow
                        rad_mall_3_2.BackColor = Color.Yellow
                    End If

                    If Mid(utgangs_gardering_mall, 3, 1) = "R" Then
                        rad_mall_3_1.BackColor = Color.LightGreen
                        rad_mall_3_X.BackColor = Color.LightGreen
                        rad_mall_3_2.BackColor = Color.LightGreen
                    End If

                    If Mid(utgangs_gardering_mall, 3, 1) = "S" Then
                        rad_mall_3_1.BackColor = Color.LightCoral
                        rad_mall_3_X.BackColor = Color.LightCoral
                        rad_mall_3_2.BackColor = Color.LightCoral
                    End If
                End If

                If raknare = 4 Then
                    If Mid(utgangs_gardering_mall, 4, 1) = "M" Then
                        rad_mall_4_1.BackColor = Color.LightBlue
                        rad_mall_4_X.BackColor = Color.LightBlue
                        rad_mall_4_2.BackColor = Color.LightBlue
                    End If

                    If Mid(utgangs_gardering_mall, 4, 1) = "U" Then
                        rad_mall_4_1.BackColor = Color.Yellow
                        rad_mall_4_X.BackColor = Color.Yellow
                        rad_mall_4_2.BackColor = Color.Yellow
                    End If

                    If Mid(utgangs_gardering_mall, 4, 1) = "R" Then
                        rad_mall_4_1.BackColor = Color.LightGreen
                        rad_mall_4_X.BackColor = Color.LightGreen
                        rad_mall_4_2.BackColor = Color.LightGreen
                    End If

                    If Mid(utgangs_gardering_mall, 4, 1) = "S" Then
                        rad_mall_4_1.BackColor = Color.LightCoral
                        rad_mall_4_X.BackColor = Color.LightCoral
                        rad_mall_4_2.BackColor = Color.LightCoral
                    End If
                End If

                If raknare = 5 Then
                    If Mid(utgangs_gardering_mall, 5, 1) = "M" Then
                        rad_mall_5_1.BackColor = Color.LightBlue
                        rad_mall_5_X.BackColor = Color.LightBlue
                        rad_mall_5_2.BackColor = Color.LightBlue
                    End If

                    If Mid(utgangs_gardering_mall, 5, 1) = "U" Then
                        rad_mall_5_1.BackColor = Color.Yellow
                        rad_mall_5_X.BackColor = Color.Yellow
                        rad_mall_5_2.BackColor = Color.Yellow
                    End If

                    If Mid(utgangs_gardering_mall, 5, 1) = "R" Then
                        rad_mall_5_1.BackColor = Color.LightGreen
                        rad_mall_5_X.BackColor = Color.LightGreen
                        rad_mall_5_2.BackColor = Color.LightGreen
                    End If

                    If Mid(utgangs_gardering_mall, 5, 1) = "S" Then
                        rad_mall_5_1.BackColor = Color.LightCoral
                        rad_mall_5_X.BackColor = Color.LightCoral
                        rad_mall_5_2.BackColor = Color.LightCoral
                    End If
                End If

                ' Match 6 is painted here only when raderbyggda is at least 6. Otherwise its
                ' letter is used by the two-cell loop, or not at all when both counts together
                ' stay below 6.
                If raknare = 6 Then
                    If Mid(utgangs_gardering_mall, 6, 1) = "M" Then
                        rad_mall_6_1.BackColor = Color.LightBlue
                        rad_mall_6_X.BackColor = Color.LightBlue
                        rad_mall_6_2.BackColor = Color.LightBlue
                    End If

                    If Mid(utgangs_gardering_mall, 6, 1) = "U" Then
                        rad_mall_6_1.BackColor = Color.Yellow
                        rad_mall_6_X.BackColor = Color.Yellow
                        rad_mall_6_2.BackColor = Color.Yellow
                    End If

                    If Mid(utgangs_gardering_mall, 6, 1) = "R" Then
                        rad_mall_6_1.BackColor = Color.LightGreen
                        rad_mall_6_X.BackColor = Color.LightGreen
                        rad_mall_6_2.BackColor = Color.LightGreen
                    End If

                    If Mid(utgangs_gardering_mall, 6, 1) = "S" Then
                        rad_mall_6_1.BackColor = Color.LightCoral
                        rad_mall_6_X.BackColor = Color.LightCoral
                        rad_mall_6_2.BackColor = Color.LightCoral
                    End If
                End If

                If raknare = 7 Then
                    If Mid(utgangs_gardering_mall, 7, 1) = "M" Then
                        rad_mall_7_1.BackColor = Color.LightBlue
                        rad_mall_7_X.BackColor = Color.LightBlue
                        rad_mall_7_2.BackColor = Color.LightBlue
                    End If

                    If Mid(utgangs_gardering_mall, 7, 1) = "U" Then
                        rad_mall_7_1.BackColor = Color.Yellow
                        rad_mall_7_X.BackColor = Color.Yellow
                        rad_mall_7_2.BackColor = Color.Yellow
                    End If

                    If Mid(utgangs_gardering_mall, 7, 1) = "R" Then
                        rad_mall_7_1.BackColor = Color.LightGreen
                        rad_mall_7_X.BackColor = Color.LightGreen
                        rad_mall_7_2.BackColor = Color.LightGreen
                    End If

                    If Mid(utgangs_gardering_mall, 7, 1) = "S" Then
                        rad_mall_7_1.BackColor = Color.LightCoral
                        rad_mall_7_X.BackColor = Color.LightCoral
                        rad_mall_7_2.BackColor = Color.LightCoral
                    End If
                End If

                ' With raderbyggda 8 and an R at position 8, all three cells of match 8 turn
                ' LightGreen on the eighth pass.
                If raknare = 8 Then
                    If Mid(utgangs_gardering_mall, 8, 1) = "M" Then
                        rad_mall_8_1.BackColor = Color.LightBlue
                        rad_mall_8_X.BackColor = Color.LightBlue
                        rad_mall_8_2.BackColor = Color.LightBlue
                    End If

                    If Mid(utgangs_gardering_mall, 8, 1) = "U" Then
                        rad_mall_8_1.BackColor = Color.Yellow
                        rad_mall_8_X.BackColor = Color.Yellow
                        rad_mall_8_2.BackColor = Color.Yellow
                    End If

                    If Mid(utgangs_gardering_mall, 8, 1) = "R" Then
                        rad_mall_8_1.BackColor = Color.LightGreen
                        rad_mall_8_X.BackColor = Color.LightGreen
                        rad_mall_8_2.BackColor = Color.LightGreen
                    End If

                    If Mid(utgangs_gardering_mall, 8, 1) = "S" Then
                        rad_mall_8_1.BackColor = Color.LightCoral
                        rad_mall_8_X.BackColor = Color.LightCoral
                        rad_mall_8_2.BackColor = Color.LightCoral
                    End If
                End If

                If raknare = 9 Then
                    If Mid(utgangs_gardering_mall, 9, 1) = "M" Then
                        rad_mall_9_1.BackColor = Color.LightBlue
                        rad_mall_9_X.BackColor = Color.LightBlue
                        rad_mall_9_2.BackColor = Color.LightBlue
                    End If

                    If Mid(utgangs_gardering_mall, 9, 1) = "U" Then
                        rad_mall_9_1.BackColor = Color.Yellow
                        rad_mall_9_X.BackColor = Color.Yellow
                        rad_mall_9_2.BackColor = Color.Yellow
                    End If

                    If Mid(utgangs_gardering_mall, 9, 1) = "R" Then
                        rad_mall_9_1.BackColor = Color.LightGreen
                        rad_mall_9_X.BackColor = Color.LightGreen
                        rad_mall_9_2.BackColor = Color.LightGreen
                    End If

                    If Mid(utgangs_gardering_mall, 9, 1) = "S" Then
                        rad_mall_9_1.BackColor = Color.LightCoral
                        rad_mall_9_X.BackColor = Color.LightCoral
                        rad_mall_9_2.BackColor = Color.LightCoral
                    End If
                End If

                ' Position 10 is read only when the string is at least ten characters long; a
                ' shorter string leaves match 10 in its base colours.
                If raknare = 10 Then
                    If Mid(utgangs_gardering_mall, 10, 1) = "M" Then
                        rad_mall_10_1.BackColor = Color.LightBlue
                        rad_mall_10_X.BackColor = Color.LightBlue
                        rad_mall_10_2.BackColor = Color.LightBlue
                    End If

                    If Mid(utgangs_gardering_mall, 10, 1) = "U" Then
                        rad_mall_10_1.BackColor = Color.Yellow
                        rad_mall_10_X.BackColor = Color.Yellow
                        rad_mall_10_2.BackColor = Color.Yellow
                    End If

                    If Mid(utgangs_gardering_mall, 10, 1) = "R" Then
                        rad_mall_10_1.BackColor = Color.LightGreen
                        rad_mall_10_X.BackColor = Color.LightGreen
                        rad_mall_10_2.BackColor = Color.LightGreen
                    End If

                    If Mid(utgangs_gardering_mall, 10, 1) = "S" Then
                        rad_mall_10_1.BackColor = Color.LightCoral
                        rad_mall_10_X.BackColor = Color.LightCoral
                        rad_mall_10_2.BackColor = Color.LightCoral
                    End If
                End If

                If raknare = 11 Then
                    If Mid(utgangs_gardering_mall, 11, 1) = "M" Then
                        rad_mall_11_1.BackColor = Color.LightBlue
                        rad_mall_11_X.BackColor = Color.LightBlue
                        rad_mall_11_2.BackColor = Color.LightBlue
                    End If

                    If Mid(utgangs_gardering_mall, 11, 1) = "U" Then
                        rad_mall_11_1.BackColor = Color.Yellow
                        rad_mall_11_X.BackColor = Color.Yellow
                        rad_mall_11_2.BackColor = Color.Yellow
                    End If

                    If Mid(utgangs_gardering_mall, 11, 1) = "R" Then
                        rad_mall_11_1.BackColor = Color.LightGreen
                        rad_mall_11_X.BackColor = Color.LightGreen
                        rad_mall_11_2.BackColor = Color.LightGreen
                    End If

                    If Mid(utgangs_gardering_mall, 11, 1) = "S" Then
                        rad_mall_11_1.BackColor = Color.LightCoral
                        rad_mall_11_X.BackColor = Color.LightCoral
                        rad_mall_11_2.BackColor = Color.LightCoral
                    End If
                End If

                If raknare = 12 Then
                    If Mid(utgangs_gardering_mall, 12, 1) = "M" Then
                        rad_mall_12_1.BackColor = Color.LightBlue
                        rad_mall_12_X.BackColor = Color.LightBlue
                        rad_mall_12_2.BackColor = Color.LightBlue
                    End If

                    If Mid(utgangs_gardering_mall, 12, 1) = "U" Then
                        rad_mall_12_1.BackColor = Color.Yellow
                        rad_mall_12_X.BackColor = Color.Yellow
                        rad_mall_12_2.BackColor = Color.Yellow
                    End If

                    If Mid(utgangs_gardering_mall, 12, 1) = "R" Then
                        rad_mall_12_1.BackColor = Color.LightGreen
                        rad_mall_12_X.BackColor = Color.LightGreen
                        rad_mall_12_2.BackColor = Color.LightGreen
                    End If

                    If Mid(utgangs_gardering_mall, 12, 1) = "S" Then
                        rad_mall_12_1.BackColor = Color.LightCoral
                        rad_mall_12_X.BackColor = Color.LightCoral
                        rad_mall_12_2.BackColor = Color.LightCoral
                    End If
                End If

                ' Last row block. If raderbyggda is larger than 13, passes 14 onward still add to
                ' raknare but match no block, so they change nothing.
                If raknare = 13 Then
                    If Mid(utgangs_gardering_mall, 13, 1) = "M" Then
                        rad_mall_13_1.BackColor = Color.LightBlue
                        rad_mall_13_X.BackColor = Color.LightBlue
                        rad_mall_13_2.BackColor = Color.LightBlue
                    End If

                    If Mid(utgangs_gardering_mall, 13, 1) = "U" Then
                        rad_mall_13_1.BackColor = Color.Yellow
                        rad_mall_13_X.BackColor = Color.Yellow
                        rad_mall_13_2.BackColor = Color.Yellow
                    End If

                    If Mid(utgangs_gardering_mall, 13, 1) = "R" Then
                        rad_mall_13_1.BackColor = Color.LightGreen
                        rad_mall_13_X.BackColor = Color.LightGreen
                        rad_mall_13_2.BackColor = Color.LightGreen
                    End If

                    If Mid(utgangs_gardering_mall, 13, 1) = "S" Then
                        rad_mall_13_1.BackColor = Color.LightCoral
                        rad_mall_13_X.BackColor = Color.LightCoral
                        rad_mall_13_2.BackColor = Color.LightCoral
                    End If
                End If

                numericupdow1Second += 1
            Loop

            ' Restarting the pass counter, and not raknare, lets the second loop continue at the
            ' next match. After 4 full rows raknare is 4, so the first pass here handles match 5.
            numericupdow1Second = 1

            ' Uses the same letter-to-colour mapping, but paints only the 1 and X cells, so the 2
            ' cell keeps Gainsboro from the reset. With raderbyggda 4 and raderefterbyggda 2,
            ' matches 5 and 6 get two coloured cells each and matches 7 to 13 keep the base look.
            Do Until numericupdow1Second > raderefterbyggda
                raknare += 1
                ' Match 1 is reached in this loop only when raderbyggda is 0, because raknare then
                ' enters this loop at 0.
                If raknare = 1 Then
                    If Mid(utgangs_gardering_mall, 1, 1) = "M" Then
                        rad_mall_1_1.BackColor = Color.LightBlue
                        rad_mall_1_X.BackColor = Color.LightBlue
                    End If

                    If Mid(utgangs_gardering_mall, 1, 1) = "U" Then
                        rad_mall_1_1.BackColor = Color.Yellow
                        rad_mall_1_X.BackColor = Color.Yellow
                    End If

                    If Mid(utgangs_gardering_mall, 1, 1) = "R" Then
                        rad_mall_1_1.BackColor = Color.LightGreen
                        rad_mall_1_X.BackColor = Color.LightGreen
                    End If

                    ' An S at position 1 here gives match 1 a LightCoral 1 and X cell while its 2
                    ' cell stays Gainsboro.
                    If Mid(utgangs_gardering_mall, 1, 1) = "S" Then
                        rad_mall_1_1.BackColor = Color.LightCoral
                        rad_mall_1_X.BackColor = Color.LightCoral
                    End If
                End If

                If raknare = 2 Then
                    If Mid(utgangs_gardering_mall, 2, 1) = "M" Then
                        rad_mall_2_1.BackColor = Color.LightBlue
                        rad_mall_2_X.BackColor = Color.LightBlue
                    End If

                    If Mid(utgangs_gardering_mall, 2, 1) = "U" Then
                        rad_mall_2_1.BackColor = Color.Yellow
                        rad_mall_2_X.BackColor = Color.Yellow
                    End If

                    If Mid(utgangs_gardering_mall, 2, 1) = "R" Then
                        rad_mall_2_1.BackColor = Color.LightGreen
                        rad_mall_2_X.BackColor = Color.LightGreen
                    End If

                    If Mid(utgangs_gardering_mall, 2, 1) = "S" Then
                        rad_mall_2_1.BackColor = Color.LightCoral
                        rad_mall_2_X.BackColor = Color.LightCoral
                    End If
                End If

                If raknare = 3 Then
                    If Mid(utgangs_gardering_mall, 3, 1) = "M" Then
                        rad_mall_3_1.BackColor = Color.LightBlue
                        rad_mall_3_X.BackColor = Color.LightBlue
                    End If

                    If Mid(utgangs_gardering_mall, 3, 1) = "U" Then
                        rad_mall_3_1.BackColor = Color.Yellow
                        rad_mall_3_X.BackColor = Color.Yellow
                    End If

                    If Mid(utgangs_gardering_mall, 3, 1) = "R" Then
                        rad_mall_3_1.BackColor = Color.LightGreen
                        rad_mall_3_X.BackColor = Color.LightGreen
                    End If

                    If Mid(utgangs_gardering_mall, 3, 1) = "S" Then
                        rad_mall_3_1.BackColor = Color.LightCoral
                        rad_mall_3_X.BackColor = Color.LightCoral
                    End If
                End If

                If raknare = 4 Then
                    If Mid(utgangs_gardering_mall, 4, 1) = "M" Then
                        rad_mall_4_1.BackColor = Color.LightBlue
                        rad_mall_4_X.BackColor = Color.LightBlue
                    End If

                    If Mid(utgangs_gardering_mall, 4, 1) = "U" Then
                        rad_mall_4_1.BackColor = Color.Yellow
                        rad_mall_4_X.BackColor = Color.Yellow
                    End If

                    If Mid(utgangs_gardering_mall, 4, 1) = "R" Then
                        rad_mall_4_1.BackColor = Color.LightGreen
                        rad_mall_4_X.BackColor = Color.LightGreen
                    End If

                    If Mid(utgangs_gardering_mall, 4, 1) = "S" Then
                        rad_mall_4_1.BackColor = Color.LightCoral
                        rad_mall_4_X.BackColor = Color.LightCoral
                    End If
                End If

                If raknare = 5 Then
                    If Mid(utgangs_gardering_mall, 5, 1) = "M" Then
                        rad_mall_5_1.BackColor = Color.LightBlue
                        rad_mall_5_X.BackColor = Color.LightBlue
                    End If

                    If Mid(utgangs_gardering_mall, 5, 1) = "U" Then
                        rad_mall_5_1.BackColor = Color.Yellow
                        rad_mall_5_X.BackColor = Color.Yellow
                    End If

                    If Mid(utgangs_gardering_mall, 5, 1) = "R" Then
                        rad_mall_5_1.BackColor = Color.LightGreen
                        rad_mall_5_X.BackColor = Color.LightGreen
                    End If

                    If Mid(utgangs_gardering_mall, 5, 1) = "S" Then
                        rad_mall_5_1.BackColor = Color.LightCoral
                        rad_mall_5_X.BackColor = Color.LightCoral
                    End If
                End If

                ' With raderbyggda 3 and raderefterbyggda 3, the passes of this loop handle
                ' matches 4, 5 and 6, so this block is the last one painted.
                If raknare = 6 Then
                    If Mid(utgangs_gardering_mall, 6, 1) = "M" Then
                        rad_mall_6_1.BackColor = Color.LightBlue
                        rad_mall_6_X.BackColor = Color.LightBlue
                    End If

                    If Mid(utgangs_gardering_mall, 6, 1) = "U" Then
                        rad_mall_6_1.BackColor = Color.Yellow
                        rad_mall_6_X.BackColor = Color.Yellow
                    End If

                    If Mid(utgangs_gardering_mall, 6, 1) = "R" Then
                        rad_mall_6_1.BackColor = Color.LightGreen
                        rad_mall_6_X.BackColor = Color.LightGreen
                    End If

                    If Mid(utgangs_gardering_mall, 6, 1) = "S" Then
                        rad_mall_6_1.BackColor = Color.LightCoral
                        rad_mall_6_X.BackColor = Color.LightCoral
                    End If
                End If

                If raknare = 7 Then
                    If Mid(utgangs_gardering_mall, 7, 1) = "M" Then
                        rad_mall_7_1.BackColor = Color.LightBlue
                        rad_mall_7_X.BackColor = Color.LightBlue
                    End If

                    If Mid(utgangs_gardering_mall, 7, 1) = "U" Then
                        rad_mall_7_1.BackColor = Color.Yellow
                        rad_mall_7_X.BackColor = Color.Yellow
                    End If

                    If Mid(utgangs_gardering_mall, 7, 1) = "R" Then
                        rad_mall_7_1.BackColor = Color.LightGreen
                        rad_mall_7_X.BackColor = Color.LightGreen
                    End If

                    If Mid(utgangs_gardering_mall, 7, 1) = "S" Then
                        rad_mall_7_1.BackColor = Color.LightCoral
                        rad_mall_7_X.BackColor = Color.LightCoral
                    End If
                End If

                ' A U at position 8 turns the 1 and X cells of match 8 Yellow, while the 2 cell
                ' keeps the grey from the reset.
                If raknare = 8 Then
                    If Mid(utgangs_gardering_mall, 8, 1) = "M" Then
                        rad_mall_8_1.BackColor = Color.LightBlue
                        rad_mall_8_X.BackColor = Color.LightBlue
                    End If

                    If Mid(utgangs_gardering_mall, 8, 1) = "U" Then
                        rad_mall_8_1.BackColor = Color.Yellow
                        rad_mall_8_X.BackColor = Color.Yellow
                    End If

                    If Mid(utgangs_gardering_mall, 8, 1) = "R" Then
                        rad_mall_8_1.BackColor = Color.LightGreen
                        rad_mall_8_X.BackColor = Color.LightGreen
                    End If

                    If Mid(utgangs_gardering_mall, 8, 1) = "S" Then
                        rad_mall_8_1.BackColor = Color.LightCoral
                        rad_mall_8_X.BackColor = Color.LightCoral
                    End If
                End If

                If raknare = 9 Then
                    If Mid(utgangs_gardering_mall, 9, 1) = "M" Then
                        rad_mall_9_1.BackColor = Color.LightBlue
                        rad_mall_9_X.BackColor = Color.LightBlue
                    End If

                    If Mid(utgangs_gardering_mall, 9, 1) = "U" Then
                        rad_mall_9_1.BackColor = Color.Yellow
                        rad_mall_9_X.BackColor = Color.Yellow
                    End If

                    If Mid(utgangs_gardering_mall, 9, 1) = "R" Then
                        rad_mall_9_1.BackColor = Color.LightGreen
                        rad_mall_9_X.BackColor = Color.LightGreen
                    End If

                    If Mid(utgangs_gardering_mall, 9, 1) = "S" Then
                        rad_mall_9_1.BackColor = Color.LightCoral
                        rad_mall_9_X.BackColor = Color.LightCoral
                    End If
                End If

                If raknare = 10 Then
                    If Mid(utgangs_gardering_mall, 10, 1) = "M" Then
                        rad_mall_10_1.BackColor = Color.LightBlue
                        rad_mall_10_X.BackColor = Color.LightBlue
                    End If

                    If Mid(utgangs_gardering_mall, 10, 1) = "U" Then
                        rad_mall_10_1.BackColor = Color.Yellow
                        rad_mall_10_X.BackColor = Color.Yellow
                    End If

                    If Mid(utgangs_gardering_mall, 10, 1) = "R" Then
                        rad_mall_10_1.BackColor = Color.LightGreen
                        rad_mall_10_X.BackColor = Color.LightGreen
                    End If

                    If Mid(utgangs_gardering_mall, 10, 1) = "S" Then
                        rad_mall_10_1.BackColor = Color.LightCoral
                        rad_mall_10_X.BackColor = Color.LightCoral
                    End If
                End If

                ' Match 11 gets two cells only when the two counts together reach at least 11 and
                ' raderbyggda is below 11.
                If raknare = 11 Then
                    If Mid(utgangs_gardering_mall, 11, 1) = "M" Then
                        rad_mall_11_1.BackColor = Color.LightBlue
                        rad_mall_11_X.BackColor = Color.LightBlue
                    End If

                    If Mid(utgangs_gardering_mall, 11, 1) = "U" Then
                        rad_mall_11_1.BackColor = Color.Yellow
                        rad_mall_11_X.BackColor = Color.Yellow
                    End If

                    If Mid(utgangs_gardering_mall, 11, 1) = "R" Then
                        rad_mall_11_1.BackColor = Color.LightGreen
                        rad_mall_11_X.BackColor = Color.LightGreen
                    End If

                    If Mid(utgangs_gardering_mall, 11, 1) = "S" Then
                        rad_mall_11_1.BackColor = Color.LightCoral
                        rad_mall_11_X.BackColor = Color.LightCoral
                    End If
                End If

                If raknare = 12 Then
                    If Mid(utgangs_gardering_mall, 12, 1) = "M" Then
                        rad_mall_12_1.BackColor = Color.LightBlue
                        rad_mall_12_X.BackColor = Color.LightBlue
                    End If

                    If Mid(utgangs_gardering_mall, 12, 1) = "U" Then
                        rad_mall_12_1.BackColor = Color.Yellow
                        rad_mall_12_X.BackColor = Color.Yellow
                    End If

                    If Mid(utgangs_gardering_mall, 12, 1) = "R" Then
                        rad_mall_12_1.BackColor = Color.LightGreen
                        rad_mall_12_X.BackColor = Color.LightGreen
                    End If

                    If Mid(utgangs_gardering_mall, 12, 1) = "S" Then
                        rad_mall_12_1.BackColor = Color.LightCoral
                        rad_mall_12_X.BackColor = Color.LightCoral
                    End If
                End If

                ' Last block of this loop. When raderbyggda plus raderefterbyggda exceeds 13, the
                ' extra passes match no block.
                If raknare = 13 Then
                    If Mid(utgangs_gardering_mall, 13, 1) = "M" Then
                        rad_mall_13_1.BackColor = Color.LightBlue
                        rad_mall_13_X.BackColor = Color.LightBlue
                    End If

                    If Mid(utgangs_gardering_mall, 13, 1) = "U" Then
                        rad_mall_13_1.BackColor = Color.Yellow
                        rad_mall_13_X.BackColor = Color.Yellow
                    End If

                    If Mid(utgangs_gardering_mall, 13, 1) = "R" Then
                        rad_mall_13_1.BackColor = Color.LightGreen
                        rad_mall_13_X.BackColor = Color.LightGreen
                    End If

                    If Mid(utgangs_gardering_mall, 13, 1) = "S" Then
                        rad_mall_13_1.BackColor = Color.LightCoral
                        rad_mall_13_X.BackColor = Color.LightCoral
                    End If
                End If

                numericupdow1Second += 1
            Loop

            ' Set to 1 because the stored lines go into radnummer_mall_fil from index 1 upward.
            ' Index 0 is not written here.
            numericupdow1Second = 1

            Do Until numericupdow1Second > rader_mall_fil
                radnummer_mall_fil(numericupdow1Second) = LineInput(1)
                numericupdow1Second += 1
            Loop

            ' Header values reach the labels only after the whole file has been read. The numeric
            ' counts are turned into text by implicit conversion.
            Label9.Text = dollar2
            Label10.Text = raderbyggda
            Label13.Text = raderefterbyggda
            Label292.Text = rader_mall_fil
            Label291.Text = dollar

            ' Closed here, before the count check, so the early Exit Sub below does not leave
            ' number 1 open.
            FileClose(1)

            ' Compares with spelobjekt the hedge total bygga shows in Label55 and Label56: the
            ' template's two counts plus the two read from the file. Example: 3 and 2 from the
            ' template, 1 and 1 from the file and spelobjekt 6 give 7 > 6. The warning then shows
            ' and the build steps are skipped, although the grid, labels and shared fields
            ' already hold the new template.
            If NumericUpDown1.Value + raderbyggda + NumericUpDown2.Value + raderefterbyggda > spelobjekt Then
                ' The message includes the value of spelobjekt and asks the user to choose another
                ' template.
                MsgBox("Du kan endast skapa " & spelobjekt & "garderingar. Välj en annan mall.", MsgBoxStyle.Information, "För många garderingar")

                ' NumericUpDown1 is lowered only when the two NumericUpDown values also exceed
                ' spelobjekt, and by exactly one step per click. Values 5 and 3 with spelobjekt 6
                ' become 4 and 3, which is still over the limit. Going below the control's Minimum
                ' raises an exception.
                If NumericUpDown1.Value + NumericUpDown2.Value > spelobjekt Then
                    ' upDown refers to the same control, so changing its Value changes
                    ' NumericUpDown1 and raises that control's ValueChanged event.
                    Dim upDown As NumericUpDown = NumericUpDown1
                    upDown.Value -= 1
                End If

                ' Leaves without calling berakna, bygg, bygga or visamall_bygg.
                Exit Sub
            End If

            ' Reached only when the label sum is within spelobjekt. The four calls run in this
            ' order, after file 1 is closed and after every shared template field has been filled
            ' from the file.
            berakna()
            bygg()
            bygga()
            visamall_bygg()
        End If
    End Sub

End Class
