Partial Public Class Form30
    Private strangen As String
    ''' <summary>
    ''' Checks the licence password typed into TextBox7 and records the result in losenord, which is
    ''' 1 when the password is accepted and 0 otherwise. It resets losenord to 0 first, so a failed
    ''' check never leaves an earlier success in place. It downloads the whole licence list before
    ''' it looks at the password, so every call needs network access. Only a match against the list
    ''' also enables TextBox1 and marks Form2 as licensed.
    ''' </summary>
    Public Sub kontrolleralosenord()
        losenord = 0
        Dim strurl As String
        Dim licenslista As String
        Dim Requestn As System.Net.HttpWebRequest
        Dim Responsen As System.Net.HttpWebResponse
        ' The request runs synchronously on the UI thread, so the window blocks until the server
        ' answers. GetResponse throws a WebException on a network or HTTP failure, and nothing
        ' here catches it, so the exception reaches whoever called this method.
        Requestn = System.Net.WebRequest.Create("Https://www.licens.example/libraries/legacy/error/strdl.dat")
        Responsen = Requestn.GetResponse
        ' The Using block closes the reader once the full response body has been read into
        ' licenslista as one string.
        Using sr As New System.IO.StreamReader(Responsen.GetResponseStream())
            licenslista = sr.ReadToEnd()
        End Using
        strurl = TextBox7.Text
        ' A password equal to this fixed string is accepted before the downloaded list is
        ' consulted. This path returns at once and leaves TextBox1 and Form2 as they are.
        If strurl = "<MASTER_PASSWORD>" Then
            losenord = 1
            Exit Sub
        End If

        losenord = 0
        ' Any StrCount result above zero for the typed text within the downloaded list counts as a
        ' valid licence. It enables TextBox1 and shows Form2 as licensed, in steel blue.
        If StrCount(licenslista, strurl) > 0 Then
            losenord = 1
            TextBox1.Enabled = True
            Form2.Label33.Text = "Licentierad"
            Form2.BackColor = Color.SteelBlue
            Exit Sub
        End If
        ' Reached only when neither check matched, so losenord stays 0. DoEvents lets the window
        ' repaint the hidden label before the method returns.
        Label4.Visible = False
        My.Application.DoEvents()
        losenord = 0
        Label4.Visible = False


    End Sub
    ''' <summary>
    ''' Writes the reduced single rows into one or more text files for the Svenska Spel games, one
    ''' file per row in the grid. The guards run in a fixed order: demo mode, the grid total
    ''' matching antalreduceraderader, at least one row, a file name of two or more characters, a
    ''' loaded coupon, and finally a Yes in the confirmation dialog. Any failed guard exits before a
    ''' file is touched. The grid supplies how many rows go into each file, and the rows are taken
    ''' in order from reduceradenkelrad.
    ''' </summary>
    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        Dim i As Integer
        Dim antalloperander As Integer
        Dim antaltipsraderdelat(24) As Single
        Dim accfrom As Single
        Dim accum As Single
        Dim yi As Single
        Dim ingangxi As Single
        Dim filratorfeel As Single
        Dim filtratororunda As Integer
        Dim xradrad As String
        Dim xradrad2 As String
        Dim xradk As String
        Dim raddialogen As DialogResult
        ' Closes file number 1 in case an earlier run left it open. FileOpen on a number that is
        ' still open raises an error, and every branch below reuses number 1.
        FileClose(1)



        ' In demo mode, shown by Form5's label, no file can be written at all.
        If Form5.Label5.Text = "DEMO" Then
            MsgBox("DEMO VERSION. DU KAN INTE SKAPA RADER")
            Exit Sub
        End If
        'Finns det några reducerade kombinationer i fönstret
        Dim xiantal As Single
        ' Adds up the Radantal column across all grid rows. Cell values that the user typed arrive
        ' as strings and are converted by late binding. An empty cell adds 0, and a non-numeric
        ' entry raises a conversion error here.
        xiantal = DataGridView1.Rows.Count
        For yi = 1 To xiantal
            ingangxi = ingangxi + DataGridView1.Rows(yi - 1).Cells(1).Value
        Next yi

        ' Label16 shows how many reduced rows are not yet assigned to a file. With 1000 rows and a
        ' grid of 334, 333 and 333 it shows 0. With 334, 333 and 300 it shows 33, and the click
        ' stops at the next check.
        Label16.Text = antalreduceraderader - ingangxi
        If antalreduceraderader <> ingangxi Then
            MsgBox("summan på spelfilernas radantal stämmer inte", MsgBoxStyle.Exclamation, "Fel radantal")
            Exit Sub
        End If


        ' The empty If branch is how this code states the rule: it continues only with at least
        ' one reduced row. Zero rows cannot pass the sum check above unless the grid also sums to
        ' zero, so this catches that case.
        If antalreduceraderader >= 1 Then
            'Kör rutinen
        Else
            MsgBox("du kan inte skapa någon spelfil. Det finns inga reducerade kombinationer. Reducera ditt spel först", MsgBoxStyle.Exclamation, "Inga redeucerade kombinationer")
            Exit Sub
        End If
        Dim utfoll As Boolean
        utfoll = False
        xradrad2 = ""

        ' TextBox2 holds at most 22 characters through its MaxLength, so only the lower bound is
        ' checked here. The red background is reset to white by TextBox2_TextChanged as soon as
        ' the user types.
        If Len(TextBox2.Text) < 2 Then
            MsgBox("Du måste ange filnamn, minst 2 tecken och max 22 tecken", MsgBoxStyle.Exclamation, "Avsaknad av filnamn")
            TextBox2.Focus()
            TextBox2.BackColor = Color.Red
            Exit Sub
        End If
        ' aktivkupongnamn selects the output format below, so an empty value means no coupon has
        ' been loaded and there is nothing to write.
        If aktivkupongnamn = "" Then
            MsgBox("Egna rader kan inte skapas då det krävs en hämtad kupong", MsgBoxStyle.Exclamation, "Avsaknad av kupong")
            Exit Sub
        End If

        ' Copies the per-file row counts from the grid into antaltipsraderdelat(1..n). Index 0
        ' stays unused, and the array's upper bound of 24 exceeds the NumericUpDown1 maximum of
        ' 14. This relies on the grid holding at least NumericUpDown1.Value rows, which laddainlas
        ' and the ValueChanged handler build.
        antalloperander = NumericUpDown1.Value
        For i = 1 To antalloperander
            antaltipsraderdelat(i) = DataGridView1.Rows(i - 1).Cells(1).Value
        Next i
        ' Only Yes goes on, setting utfoll. Both No and Cancel leave without writing, so the If
        ' blocks below always run with utfoll True.
        raddialogen = MessageBox.Show("Önskar du att dina " & antalreduceraderader & " stycken enkelrader" & Chr(13) & "fördelas på " & NumericUpDown1.Value & " spelfiler.", "Egna rader", MessageBoxButtons.YesNoCancel)
        If raddialogen = DialogResult.Yes Then
            utfoll = True

        End If

        If raddialogen = DialogResult.Cancel Then
            Exit Sub
        End If
        If raddialogen = DialogResult.No Then
            Exit Sub
        End If

        ' DirCreate is given the egnarader folder under exePath before any file is opened in it,
        ' and every file below goes into that folder.
        DirCreate(exePath + "\egnarader")

        ' Stryktipset format: each file starts with the coupon name as its first line, followed by
        ' one line per row. Each row line is "E" and then one comma-separated sign per match.
        If aktivkupongnamn = "STRYKTIPSET" Then


            ' With CheckBox1 ticked, the chosen game date is added to the name in the current
            ' culture's short date format, with any slash replaced by a hyphen, so the characters
            ' in the name depend on the Windows regional settings.
            If CheckBox1.Checked = True Then
                xradrad = TextBox2.Text + "_" + DateTimePicker1.Value.ToShortDateString.Replace("/", "-")
            Else
                xradrad = TextBox2.Text
            End If
            For i = 1 To antalloperander
                ' Str puts a leading space before a positive number, so file 2 becomes "_Filnr_
                ' 2_". CStr adds no space, so the row count follows directly, as in "_Rader_334".
                FileOpen(1, exePath + "\egnarader\Stryktipset_" + xradrad + "_Filnr_" + Str(i) + "_Rader_" + CStr(antaltipsraderdelat(i)) + ".txt", OpenMode.Output)
                PrintLine(1, aktivkupongnamn)

                ' With a single file every reduced row goes into it. The grid value is not used
                ' here, because the sum check already forced it to equal antalreduceraderader.
                If antalloperander = 1 And utfoll = True Then
                    For yi = 1 To antalreduceraderader
                        xradk = "E"
                        For ingangxi = 1 To spelobjekt
                            ' Each character of reduceradenkelrad is a digit 1, 2 or 3 for one
                            ' match, mapped to the signs 1, X and 2. For example "132" becomes
                            ' "E,1,2,X". Any other character adds nothing.
                            If Mid(reduceradenkelrad(yi), ingangxi, 1) = "1" Then xradk = xradk + ",1"

                            If Mid(reduceradenkelrad(yi), ingangxi, 1) = "2" Then xradk = xradk + ",X"
                            If Mid(reduceradenkelrad(yi), ingangxi, 1) = "3" Then xradk = xradk + ",2"
                        Next ingangxi

                        PrintLine(1, xradk)

                    Next yi

                End If
                ' With several files, each one takes the next consecutive block of rows. accum is
                ' the running total of the grid counts and accfrom is where the previous file
                ' stopped. For grid values 334, 333 and 333, file 1 gets rows 1 to 334, file 2
                ' rows 335 to 667, and file 3 rows 668 to 1000.
                If antalloperander > 1 And utfoll = True Then

                    accum = accum + antaltipsraderdelat(i)
                    For filratorfeel = accfrom + 1 To accum
                        xradk = "E"
                        For ingangxi = 1 To spelobjekt
                            If Mid(reduceradenkelrad(filratorfeel), ingangxi, 1) = "1" Then xradk = xradk + ",1"

                            If Mid(reduceradenkelrad(filratorfeel), ingangxi, 1) = "2" Then xradk = xradk + ",X"
                            If Mid(reduceradenkelrad(filratorfeel), ingangxi, 1) = "3" Then xradk = xradk + ",2"
                        Next ingangxi
                        ' A row line is written only when it is longer than the number of matches.
                        ' A line with k recognised signs has length 1 + 2k, so with 13 matches a
                        ' row needs at least 6 valid digits. A row with no valid digit, which is
                        ' just "E", is always left out.
                        If Len(xradk) > spelobjekt Then
                            PrintLine(1, xradk)
                        End If


                    Next filratorfeel
                    filtratororunda = filtratororunda + 1

                End If
                FileClose(1)
                ' accfrom moves to the end of this file's block, so the next iteration starts at
                ' the following row.
                accfrom = accum
            Next i
        End If
        ' Europatipset uses the same layout and the same row split as Stryktipset. Only the file
        ' name prefix differs, and the header line is again the coupon name.
        If aktivkupongnamn = "EUROPATIPSET" Then
            If CheckBox1.Checked = True Then
                xradrad = TextBox2.Text + "_" + DateTimePicker1.Value.ToShortDateString.Replace("/", "-")
            Else
                xradrad = TextBox2.Text
            End If
            For i = 1 To antalloperander
                FileOpen(1, exePath + "\egnarader\Europatipset_" + xradrad + "_Filnr_" + Str(i) + "_Rader_" + CStr(antaltipsraderdelat(i)) + ".txt", OpenMode.Output)
                PrintLine(1, aktivkupongnamn)

                If antalloperander = 1 And utfoll = True Then
                    For yi = 1 To antalreduceraderader
                        xradk = "E"
                        For ingangxi = 1 To spelobjekt
                            If Mid(reduceradenkelrad(yi), ingangxi, 1) = "1" Then xradk = xradk + ",1"

                            If Mid(reduceradenkelrad(yi), ingangxi, 1) = "2" Then xradk = xradk + ",X"
                            If Mid(reduceradenkelrad(yi), ingangxi, 1) = "3" Then xradk = xradk + ",2"
                        Next ingangxi

                        PrintLine(1, xradk)

                    Next yi

                End If
                If antalloperander > 1 And utfoll = True Then

                    accum = accum + antaltipsraderdelat(i)
                    For filratorfeel = accfrom + 1 To accum
                        xradk = "E"
                        For ingangxi = 1 To spelobjekt
                            If Mid(reduceradenkelrad(filratorfeel), ingangxi, 1) = "1" Then xradk = xradk + ",1"

                            If Mid(reduceradenkelrad(filratorfeel), ingangxi, 1) = "2" Then xradk = xradk + ",X"
                            If Mid(reduceradenkelrad(filratorfeel), ingangxi, 1) = "3" Then xradk = xradk + ",2"
                        Next ingangxi
                        If Len(xradk) > spelobjekt Then
                            PrintLine(1, xradk)
                        End If


                    Next filratorfeel
                End If
                accfrom = accum
                FileClose(1)
            Next i
        End If


        ' Rows in this format carry no "E" prefix. The first match sets the line and each later
        ' match appends a comma and a sign, so "132" becomes "1,2,X". PrintLine writes to file
        ' number 1 for every reduced row, with no split by grid row.
        If aktivkupongnamn = "VEIKKAUS" Then
            FileOpen(1, exePath + "\egnarader\" + TextBox2.Text + ".txt", OpenMode.Output)
            For yi = 1 To antalreduceraderader
                xradk = ""
                For ingangxi = 1 To spelobjekt
                    If ingangxi > 1 Then
                        If Mid(reduceradenkelrad(yi), ingangxi, 1) = "1" Then xradk = xradk + ",1"

                        If Mid(reduceradenkelrad(yi), ingangxi, 1) = "2" Then xradk = xradk + ",X"
                        If Mid(reduceradenkelrad(yi), ingangxi, 1) = "3" Then xradk = xradk + ",2"

                    Else

                        If Mid(reduceradenkelrad(yi), ingangxi, 1) = "1" Then xradk = "1"
                        If Mid(reduceradenkelrad(yi), ingangxi, 1) = "2" Then xradk = "X"
                        If Mid(reduceradenkelrad(yi), ingangxi, 1) = "3" Then xradk = "2"

                    End If

                Next ingangxi


                PrintLine(1, xradk)

            Next yi


        End If

        ' Same layout as the branch above, but with hyphens between the signs, so "132" becomes
        ' "1-2-X".
        If aktivkupongnamn = "EGET" Then
            FileOpen(1, exePath + "\egnarader\" + TextBox2.Text + ".txt", OpenMode.Output)
            For yi = 1 To antalreduceraderader
                xradk = ""
                For ingangxi = 1 To spelobjekt
                    If ingangxi > 1 Then
                        If Mid(reduceradenkelrad(yi), ingangxi, 1) = "1" Then xradk = xradk + "-1"

                        If Mid(reduceradenkelrad(yi), ingangxi, 1) = "2" Then xradk = xradk + "-X"
                        If Mid(reduceradenkelrad(yi), ingangxi, 1) = "3" Then xradk = xradk + "-2"

                    Else

                        If Mid(reduceradenkelrad(yi), ingangxi, 1) = "1" Then xradk = "1"
                        If Mid(reduceradenkelrad(yi), ingangxi, 1) = "2" Then xradk = "X"
                        If Mid(reduceradenkelrad(yi), ingangxi, 1) = "3" Then xradk = "2"

                    End If

                Next ingangxi


                PrintLine(1, xradk)

            Next yi


        End If
        ' Same comma-separated layout without a prefix as the VEIKKAUS branch, so "132" becomes
        ' "1,2,X".
        If aktivkupongnamn = "SUPERTOTO" Then
            FileOpen(1, exePath + "\egnarader\" + TextBox2.Text + ".txt", OpenMode.Output)
            For yi = 1 To antalreduceraderader
                xradk = ""
                For ingangxi = 1 To spelobjekt
                    If ingangxi > 1 Then
                        If Mid(reduceradenkelrad(yi), ingangxi, 1) = "1" Then xradk = xradk + ",1"

                        If Mid(reduceradenkelrad(yi), ingangxi, 1) = "2" Then xradk = xradk + ",X"
                        If Mid(reduceradenkelrad(yi), ingangxi, 1) = "3" Then xradk = xradk + ",2"

                    Else

                        If Mid(reduceradenkelrad(yi), ingangxi, 1) = "1" Then xradk = "1"
                        If Mid(reduceradenkelrad(yi), ingangxi, 1) = "2" Then xradk = "X"
                        If Mid(reduceradenkelrad(yi), ingangxi, 1) = "3" Then xradk = "2"

                    End If

                Next ingangxi


                PrintLine(1, xradk)

            Next yi


        End If

        ' Topptipset files start with a header line that carries the draw number kupong_drawnr and
        ' the stake per row, rather than the coupon name. The row lines that follow use the
        ' "E,sign,..." layout.
        If aktivkupongnamn = "TOPPTIPSET" Then
            If CheckBox1.Checked = True Then
                xradrad = TextBox2.Text + "_" + DateTimePicker1.Value.ToShortDateString.Replace("/", "-")
            Else
                xradrad = TextBox2.Text
            End If
            ' Exactly one radio button in GroupBox3 is checked at a time, so at most one of these
            ' assignments takes effect. The button texts 1, 2, 3, 5 and 10 match the Insats values
            ' written here.
            If RadioButton1.Checked = True Then
                xradrad2 = "Topptipset,Omg=" + CStr(kupong_drawnr) + ",Insats=1"
            End If
            If RadioButton2.Checked = True Then
                xradrad2 = "Topptipset,Omg=" + CStr(kupong_drawnr) + ",Insats=2"
            End If
            If RadioButton3.Checked = True Then
                xradrad2 = "Topptipset,Omg=" + CStr(kupong_drawnr) + ",Insats=3"
            End If
            If RadioButton4.Checked = True Then
                xradrad2 = "Topptipset,Omg=" + CStr(kupong_drawnr) + ",Insats=5"
            End If
            If RadioButton5.Checked = True Then
                xradrad2 = "Topptipset,Omg=" + CStr(kupong_drawnr) + ",Insats=10"
            End If
            For i = 1 To antalloperander
                ' The draw number is part of the file name as "_Omgang_<nr>", in addition to the
                ' optional date and the file and row numbers.
                FileOpen(1, exePath + "\egnarader\Topptipset" + xradrad + "_Omgang_" + CStr(kupong_drawnr) + "_Filnr_" + Str(i) + "_Rader_" + CStr(antaltipsraderdelat(i)) + ".txt", OpenMode.Output)
                PrintLine(1, xradrad2)

                If antalloperander = 1 And utfoll = True Then
                    For yi = 1 To antalreduceraderader
                        xradk = "E"
                        For ingangxi = 1 To spelobjekt
                            If Mid(reduceradenkelrad(yi), ingangxi, 1) = "1" Then xradk = xradk + ",1"

                            If Mid(reduceradenkelrad(yi), ingangxi, 1) = "2" Then xradk = xradk + ",X"
                            If Mid(reduceradenkelrad(yi), ingangxi, 1) = "3" Then xradk = xradk + ",2"
                        Next ingangxi

                        PrintLine(1, xradk)

                    Next yi

                End If
                If antalloperander > 1 And utfoll = True Then

                    accum = accum + antaltipsraderdelat(i)
                    For filratorfeel = accfrom + 1 To accum
                        xradk = "E"
                        For ingangxi = 1 To spelobjekt
                            If Mid(reduceradenkelrad(filratorfeel), ingangxi, 1) = "1" Then xradk = xradk + ",1"

                            If Mid(reduceradenkelrad(filratorfeel), ingangxi, 1) = "2" Then xradk = xradk + ",X"
                            If Mid(reduceradenkelrad(filratorfeel), ingangxi, 1) = "3" Then xradk = xradk + ",2"
                        Next ingangxi
                        If Len(xradk) > spelobjekt Then
                            PrintLine(1, xradk)
                        End If

                    Next filratorfeel

                End If
                accfrom = accum
                FileClose(1)
            Next i
        End If
        ' Same as the Topptipset branch, but the header adds "Stryk" after "Topptipset" and the
        ' file name prefix is Topptipsetstryk_.
        If aktivkupongnamn = "TOPPTIPSETSTRYK" Then
            If CheckBox1.Checked = True Then
                xradrad = TextBox2.Text + "_" + DateTimePicker1.Value.ToShortDateString.Replace("/", "-")
            Else
                xradrad = TextBox2.Text
            End If
            If RadioButton1.Checked = True Then
                xradrad2 = "Topptipset,Stryk,Omg=" + CStr(kupong_drawnr) + ",Insats=1"
            End If
            If RadioButton2.Checked = True Then
                xradrad2 = "Topptipset,Stryk,Omg=" + CStr(kupong_drawnr) + ",Insats=2"
            End If
            If RadioButton3.Checked = True Then
                xradrad2 = "Topptipset,Stryk,Omg=" + CStr(kupong_drawnr) + ",Insats=3"
            End If
            If RadioButton4.Checked = True Then
                xradrad2 = "Topptipset,Stryk,Omg=" + CStr(kupong_drawnr) + ",Insats=5"
            End If
            If RadioButton5.Checked = True Then
                xradrad2 = "Topptipset,Stryk,Omg=" + CStr(kupong_drawnr) + ",Insats=10"
            End If
            For i = 1 To antalloperander
                FileOpen(1, exePath + "\egnarader\Topptipsetstryk_" + xradrad + "_Filnr_" + Str(i) + "_Rader_" + CStr(antaltipsraderdelat(i)) + ".txt", OpenMode.Output)
                PrintLine(1, xradrad2)

                If antalloperander = 1 And utfoll = True Then
                    For yi = 1 To antalreduceraderader
                        xradk = "E"
                        For ingangxi = 1 To spelobjekt
                            If Mid(reduceradenkelrad(yi), ingangxi, 1) = "1" Then xradk = xradk + ",1"

                            If Mid(reduceradenkelrad(yi), ingangxi, 1) = "2" Then xradk = xradk + ",X"
                            If Mid(reduceradenkelrad(yi), ingangxi, 1) = "3" Then xradk = xradk + ",2"
                        Next ingangxi

                        PrintLine(1, xradk)

                    Next yi

                End If
                If antalloperander > 1 And utfoll = True Then

                    accum = accum + antaltipsraderdelat(i)
                    For filratorfeel = accfrom + 1 To accum
                        xradk = "E"
                        For ingangxi = 1 To spelobjekt
                            If Mid(reduceradenkelrad(filratorfeel), ingangxi, 1) = "1" Then xradk = xradk + ",1"

                            If Mid(reduceradenkelrad(filratorfeel), ingangxi, 1) = "2" Then xradk = xradk + ",X"
                            If Mid(reduceradenkelrad(filratorfeel), ingangxi, 1) = "3" Then xradk = xradk + ",2"
                        Next ingangxi
                        If Len(xradk) > spelobjekt Then
                            PrintLine(1, xradk)
                        End If

                    Next filratorfeel

                End If
                accfrom = accum
                FileClose(1)
            Next i
        End If
        ' Same as the Topptipset branch, but the header adds "Europa" and the file name prefix is
        ' TopptipsetEuropa_.
        If aktivkupongnamn = "TOPPTIPSETEUROPA" Then
            If CheckBox1.Checked = True Then
                xradrad = TextBox2.Text + "_" + DateTimePicker1.Value.ToShortDateString.Replace("/", "-")
            Else
                xradrad = TextBox2.Text
            End If
            If RadioButton1.Checked = True Then
                xradrad2 = "Topptipset,Europa,Omg=" + CStr(kupong_drawnr) + ",Insats=1"
            End If
            If RadioButton2.Checked = True Then
                xradrad2 = "Topptipset,Europa,Omg=" + CStr(kupong_drawnr) + ",Insats=2"
            End If
            If RadioButton3.Checked = True Then
                xradrad2 = "Topptipset,Europa,Omg=" + CStr(kupong_drawnr) + ",Insats=3"
            End If
            If RadioButton4.Checked = True Then
                xradrad2 = "Topptipset,Europa,Omg=" + CStr(kupong_drawnr) + ",Insats=5"
            End If
            If RadioButton5.Checked = True Then
                xradrad2 = "Topptipset,Europa,Omg=" + CStr(kupong_drawnr) + ",Insats=10"
            End If
            For i = 1 To antalloperander
                FileOpen(1, exePath + "\egnarader\TopptipsetEuropa_" + xradrad + "_Filnr_" + Str(i) + "_Rader_" + CStr(antaltipsraderdelat(i)) + ".txt", OpenMode.Output)
                PrintLine(1, xradrad2)

                If antalloperander = 1 And utfoll = True Then
                    For yi = 1 To antalreduceraderader
                        xradk = "E"
                        For ingangxi = 1 To spelobjekt
                            If Mid(reduceradenkelrad(yi), ingangxi, 1) = "1" Then xradk = xradk + ",1"

                            If Mid(reduceradenkelrad(yi), ingangxi, 1) = "2" Then xradk = xradk + ",X"
                            If Mid(reduceradenkelrad(yi), ingangxi, 1) = "3" Then xradk = xradk + ",2"
                        Next ingangxi

                        PrintLine(1, xradk)

                    Next yi

                End If
                If antalloperander > 1 And utfoll = True Then

                    accum = accum + antaltipsraderdelat(i)
                    For filratorfeel = accfrom + 1 To accum
                        xradk = "E"
                        For ingangxi = 1 To spelobjekt
                            If Mid(reduceradenkelrad(filratorfeel), ingangxi, 1) = "1" Then xradk = xradk + ",1"

                            If Mid(reduceradenkelrad(filratorfeel), ingangxi, 1) = "2" Then xradk = xradk + ",X"
                            If Mid(reduceradenkelrad(filratorfeel), ingangxi, 1) = "3" Then xradk = xradk + ",2"
                        Next ingangxi
                        If Len(xradk) > spelobjekt Then
                            PrintLine(1, xradk)
                        End If

                    Next filratorfeel

                End If
                accfrom = accum
                FileClose(1)
            Next i
        End If
        ' Powerplay follows the Topptipset layout, with a "Powerplay,Omg=<nr>,Insats=<n>" header
        ' and "E,sign,..." rows split across files by the grid counts.
        If aktivkupongnamn = "POWERPLAY" Then
            If CheckBox1.Checked = True Then
                xradrad = TextBox2.Text + "_" + DateTimePicker1.Value.ToShortDateString.Replace("/", "-")
            Else
                xradrad = TextBox2.Text
            End If
            If RadioButton1.Checked = True Then
                xradrad2 = "Powerplay,Omg=" + CStr(kupong_drawnr) + ",Insats=1"
            End If
            If RadioButton2.Checked = True Then
                xradrad2 = "Powerplay,Omg=" + CStr(kupong_drawnr) + ",Insats=2"
            End If

            If RadioButton4.Checked = True Then
                xradrad2 = "Powerplay,Omg=" + CStr(kupong_drawnr) + ",Insats=5"
            End If
            If RadioButton5.Checked = True Then
                xradrad2 = "Powerplay,Omg=" + CStr(kupong_drawnr) + ",Insats=10"
            End If
            For i = 1 To antalloperander
                FileOpen(1, exePath + "\egnarader\Powerplay_" + xradrad + "Filnr_" + Str(i) + "_Rader_" + CStr(antaltipsraderdelat(i)) + ".txt", OpenMode.Output)
                PrintLine(1, xradrad2)

                If antalloperander = 1 And utfoll = True Then
                    For yi = 1 To antalreduceraderader
                        xradk = "E"
                        For ingangxi = 1 To spelobjekt
                            If Mid(reduceradenkelrad(yi), ingangxi, 1) = "1" Then xradk = xradk + ",1"

                            If Mid(reduceradenkelrad(yi), ingangxi, 1) = "2" Then xradk = xradk + ",X"
                            If Mid(reduceradenkelrad(yi), ingangxi, 1) = "3" Then xradk = xradk + ",2"
                        Next ingangxi

                        PrintLine(1, xradk)

                    Next yi

                End If
                If antalloperander > 1 And utfoll = True Then

                    accum = accum + antaltipsraderdelat(i)
                    For filratorfeel = accfrom + 1 To accum
                        xradk = "E"
                        For ingangxi = 1 To spelobjekt
                            If Mid(reduceradenkelrad(filratorfeel), ingangxi, 1) = "1" Then xradk = xradk + ",1"

                            If Mid(reduceradenkelrad(filratorfeel), ingangxi, 1) = "2" Then xradk = xradk + ",X"
                            If Mid(reduceradenkelrad(filratorfeel), ingangxi, 1) = "3" Then xradk = xradk + ",2"
                        Next ingangxi
                        If Len(xradk) > spelobjekt Then
                            PrintLine(1, xradk)
                        End If

                    Next filratorfeel

                End If
                accfrom = accum
                FileClose(1)
            Next i
        End If
        ' A final close so that no branch leaves file number 1 open when the method returns.
        FileClose(1)
        ' Reports the number of rows, the coupon and a path built from the folder and
        ' TextBox2.Text.
        MsgBox(antalreduceraderader & " rader har skapats för spelkupong " & aktivkupongnamn & " med filnamnet " & exePath & "\egnarader\" & TextBox2.Text & ".txt")



    End Sub

    ''' <summary>
    ''' Writes every reduced row into a single XML file, egnarader.xml, with one root element, one
    ''' spel element and one rad element per row. It uses no split into several files and no grid
    ''' counts. The attribute values are joined in as text, and nothing in them is escaped.
    ''' </summary>
    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)

        FileClose(1)
        ' From here on, any runtime error is skipped and execution continues with the next
        ' statement. A failure to open or write the file therefore ends silently and can leave a
        ' partial or empty file.
        On Error Resume Next
        Dim _klient As String
        Dim _spelkort As String
        Dim _produkt As String
        Dim _produktnamn As String
        Dim _egnarader As String
        Dim _rad As String
        Dim _ombud As String
        _produktnamn = "stryktipset"

        ' _produkt is a String, so the integer 1 is stored as "1". Coupons other than the two
        ' named below keep product 1, stryktipset.
        _produkt = 1

        DirCreate(exePath + "\egnarader")

        ' The file name is fixed, so OpenMode.Output replaces the previous egnarader.xml on every
        ' run.
        FileOpen(1, exePath + "\egnarader\egnarader.xml", OpenMode.Output)


        _klient = "Tipsklient"
        _spelkort = TextBox1.Text

        If aktivkupongnamn = "STRYKTIPSET" Then
            _produkt = 1
            _produktnamn = "stryktipset"
        End If
        If aktivkupongnamn = "EUROPATIPSET" Then
            _produkt = 2
            _produktnamn = "europatipset"
        End If
        _ombud = ""


        Dim probe, probe2, egnarader As String
        Dim i As Single
        Dim ii, jj, kk As Integer
        Dim xp As Integer


        ' Root element with klient fixed to Tipsklient, spelkort taken from TextBox1 and an empty
        ' ombud attribute, for example <egnarader klient="Tipsklient" spelkort="123456789" ombud =
        ' "">.
        probe = "<" + "egnarader" _
            + " " + "klient" + "=" + Chr(34) + _klient + Chr(34) _
            + " " + "spelkort" + "=" + Chr(34) + _spelkort + Chr(34) _
            + " " + "ombud" + " " + "=" + " " + Chr(34) + Chr(34) + ">"


        PrintLine(1, probe)


        ' The product element, for example <spel produkt="2" produktnamn="europatipset"> for
        ' Europatipset.
        probe = "<" + "spel" _
            + " " + "produkt" + "=" + Chr(34) + _produkt + Chr(34) _
            + " " + "produktnamn" + "=" + Chr(34) + _produktnamn + Chr(34) + ">"


        PrintLine(1, probe)

        ' i is a Single used as an array index. VB rounds it to an integer, which is exact for any
        ' row count below about 16 million.
        For i = 1 To antalreduceraderader

            egnarader = ""
            ' Every match except the last gets a trailing comma, so the sign list has no separator
            ' at the end.
            For ii = 1 To spelobjekt - 1
                If Mid(reduceradenkelrad(i), ii, 1) = "1" Then egnarader = egnarader + "1" + ","
                If Mid(reduceradenkelrad(i), ii, 1) = "2" Then egnarader = egnarader + "X" + ","
                If Mid(reduceradenkelrad(i), ii, 1) = "3" Then egnarader = egnarader + "2" + ","
            Next ii

            ' The last match is added without a comma. For "132" the list becomes "1,2,X".
            If Mid(reduceradenkelrad(i), spelobjekt, 1) = "1" Then egnarader = egnarader + "1"
            If Mid(reduceradenkelrad(i), spelobjekt, 1) = "2" Then egnarader = egnarader + "X"
            If Mid(reduceradenkelrad(i), spelobjekt, 1) = "3" Then egnarader = egnarader + "2"


            ' Each row becomes one line such as <rad system="E">1,2,X</rad>.
            _egnarader = "<" + "rad" + " " + "system" + "=" + Chr(34) + "E" + Chr(34) + ">" + egnarader + "</rad>"

            PrintLine(1, _egnarader)


        Next i

        ' Closes spel before egnarader, so the tags nest in the order they were opened.
        probe2 = "</" + "spel" + ">"
        PrintLine(1, probe2)
        probe2 = "</" + "egnarader" + ">"
        PrintLine(1, probe2)



        FileClose(1)
    End Sub


    ''' <summary>
    ''' Clears the red warning colour that the create buttons set when the name is too short.
    ''' </summary>
    Private Sub TextBox2_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox2.TextChanged
        TextBox2.BackColor = Color.White
    End Sub

    Private Sub GroupBox2_Enter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles GroupBox2.Enter

    End Sub

    Private Sub NumericUpDown1_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs)


    End Sub


    ''' <summary>
    ''' Rebuilds the split grid whenever the number of files changes. temp is the integer quotient
    ''' of rows by files. The first lastfiles rows, where lastfiles is the remainder, get temp + 1
    ''' rows and the rest get temp, so the column always sums to antalreduceraderader. With 1000
    ''' rows and 3 files, temp is 333 and the remainder is 1, so the grid shows 334, 333 and 333.
    ''' </summary>
    Private Sub NumericUpDown1_ValueChanged_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles NumericUpDown1.ValueChanged
        Dim i As Byte
        Dim lastfiles As Byte
        Dim temp As Single
        lastfiles = 0
        ' Int truncates, and NumericUpDown1.Value is a Decimal of at least 1, so this never
        ' divides by zero.
        temp = Int(antalreduceraderader / NumericUpDown1.Value)
        ' Label6 receives the largest count any file gets, which is temp when the division is
        ' exact and temp + 1 otherwise. lastfiles is a Byte, which is enough because the remainder
        ' is below the maximum of 14 files.
        If antalreduceraderader Mod NumericUpDown1.Value = 0 Then

            Label6.Text = temp

        Else

            Label6.Text = temp + 1
            lastfiles = antalreduceraderader Mod NumericUpDown1.Value
        End If

        ' Rows.Clear drops the earlier split before new rows are added. Each value assigned below
        ' raises CellValueChanged, which recomputes Label16 and Button2 from the partial sums, and
        ' the last assignment leaves them matching the full split.
        DataGridView1.Rows.Clear()
        DataGridView1.ColumnCount = 2
        DataGridView1.Columns(0).Name = "Filnamn"
        DataGridView1.Columns(1).Name = "Radantal"
        DataGridView1.Font = New System.Drawing.Font("times", 10.0F)

        ' i is a Byte loop counter, which fits the NumericUpDown1 range of 1 to 14.
        If NumericUpDown1.Value > 1 Then

            For i = 1 To NumericUpDown1.Value

                DataGridView1.Rows.Add()

                ' The name cell repeats the coupon, the typed name, the optional date and a
                ' running number. It is only a label in the grid, while the real file names are
                ' built when the files are written.
                If CheckBox1.Checked = True Then
                    DataGridView1.Rows(i - 1).Cells(0).Value = aktivkupongnamn + "_" + TextBox2.Text + "_" + DateTimePicker1.Value.ToShortDateString + " nr: " + CStr(i)
                    ' Rows 1 to lastfiles take the extra row from the remainder. With 10 rows and
                    ' 4 files, temp is 2 and lastfiles is 2, so the grid holds 3, 3, 2 and 2.
                    If lastfiles > 0 Then
                        If i <= lastfiles Then
                            DataGridView1.Rows(i - 1).Cells(1).Value = temp + 1
                        Else
                            DataGridView1.Rows(i - 1).Cells(1).Value = temp

                        End If
                    Else

                        DataGridView1.Rows(i - 1).Cells(1).Value = temp

                    End If

                Else
                    DataGridView1.Rows(i - 1).Cells(0).Value = aktivkupongnamn + " " + TextBox2.Text + " nr: " + CStr(i)
                    If lastfiles > 0 Then
                        If i <= lastfiles Then
                            DataGridView1.Rows(i - 1).Cells(1).Value = temp + 1
                        Else
                            DataGridView1.Rows(i - 1).Cells(1).Value = temp

                        End If
                    Else

                        DataGridView1.Rows(i - 1).Cells(1).Value = temp

                    End If

                End If
            Next
        Else

            ' With one file, the remainder of any count divided by 1 is 0, so lastfiles stays 0
            ' and this single row always gets temp, which is the full row count.
            DataGridView1.Rows.Add()

            If CheckBox1.Checked = True Then
                DataGridView1.Rows(0).Cells(0).Value = aktivkupongnamn + "_" + TextBox2.Text + "_" + DateTimePicker1.Value.ToShortDateString
                If lastfiles > 0 Then
                    If i <= lastfiles Then
                        DataGridView1.Rows(0).Cells(1).Value = temp + 1
                    Else
                        DataGridView1.Rows(0).Cells(1).Value = temp

                    End If
                Else

                    DataGridView1.Rows(0).Cells(1).Value = temp

                End If
            Else
                DataGridView1.Rows(0).Cells(0).Value = aktivkupongnamn + " " + TextBox2.Text
                If lastfiles > 0 Then
                    If i <= lastfiles Then
                        DataGridView1.Rows(0).Cells(1).Value = temp + 1
                    Else
                        DataGridView1.Rows(0).Cells(1).Value = temp

                    End If
                Else

                    DataGridView1.Rows(0).Cells(1).Value = temp

                End If
            End If

        End If
        ' Label9 and Label10 hold the quotient and remainder and are hidden at design time.
        Label9.Text = Int(antalreduceraderader / NumericUpDown1.Value)
        Label10.Text = antalreduceraderader Mod NumericUpDown1.Value
        DataGridView1.Columns(0).Width = 500
        DataGridView1.Visible = True
    End Sub

    Private Sub GroupBox3_Enter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles GroupBox3.Enter

    End Sub

    Private Sub CheckBox1_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBox1.CheckedChanged

    End Sub

    Private Sub DateTimePicker1_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles DateTimePicker1.ValueChanged

    End Sub

    ''' <summary>
    ''' Builds the split grid and applies the licence state as soon as the window opens.
    ''' </summary>
    Private Sub Form30_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        laddainlas()

    End Sub
    ''' <summary>
    ''' Does the same work as NumericUpDown1_ValueChanged_1 on the current control values, then
    ''' shows or hides the create buttons by licence. It is Public so other code can refresh the
    ''' window after antalreduceraderader or aktivkupongnamn change.
    ''' </summary>
    Public Sub laddainlas()
        Dim ir As Byte
        Dim lastfiles As Byte
        Dim temp As Single
        lastfiles = 0
        temp = Int(antalreduceraderader / NumericUpDown1.Value)
        If antalreduceraderader Mod NumericUpDown1.Value = 0 Then

            Label6.Text = temp

        Else

            Label6.Text = temp + 1
            lastfiles = antalreduceraderader Mod NumericUpDown1.Value
        End If

        DataGridView1.Rows.Clear()
        DataGridView1.ColumnCount = 2
        DataGridView1.Columns(0).Name = "Filnamn"
        DataGridView1.Columns(1).Name = "Radantal"
        DataGridView1.Font = New System.Drawing.Font("times", 10.0F)

        If NumericUpDown1.Value > 1 Then

            For ir = 1 To NumericUpDown1.Value

                DataGridView1.Rows.Add()

                If CheckBox1.Checked = True Then
                    DataGridView1.Rows(ir - 1).Cells(0).Value = aktivkupongnamn + "_" + TextBox2.Text + "_" + DateTimePicker1.Value.ToShortDateString + " nr: " + CStr(ir)
                    If lastfiles > 0 Then
                        If ir <= lastfiles Then
                            DataGridView1.Rows(ir - 1).Cells(1).Value = temp + 1
                        Else
                            DataGridView1.Rows(ir - 1).Cells(1).Value = temp

                        End If
                    Else

                        DataGridView1.Rows(ir - 1).Cells(1).Value = temp

                    End If

                Else
                    DataGridView1.Rows(ir - 1).Cells(0).Value = aktivkupongnamn + " " + TextBox2.Text + " nr: " + CStr(ir)
                    If lastfiles > 0 Then
                        If ir <= lastfiles Then
                            DataGridView1.Rows(ir - 1).Cells(1).Value = temp + 1
                        Else
                            DataGridView1.Rows(ir - 1).Cells(1).Value = temp

                        End If
                    Else

                        DataGridView1.Rows(ir - 1).Cells(1).Value = temp

                    End If

                End If
            Next
        Else

            DataGridView1.Rows.Add()

            If CheckBox1.Checked = True Then
                DataGridView1.Rows(0).Cells(0).Value = aktivkupongnamn + "_" + TextBox2.Text + "_" + DateTimePicker1.Value.ToShortDateString
                If lastfiles > 0 Then
                    If ir <= lastfiles Then
                        DataGridView1.Rows(0).Cells(1).Value = temp + 1
                    Else
                        DataGridView1.Rows(0).Cells(1).Value = temp

                    End If
                Else

                    DataGridView1.Rows(0).Cells(1).Value = temp

                End If
            Else
                DataGridView1.Rows(0).Cells(0).Value = aktivkupongnamn + " " + TextBox2.Text
                If lastfiles > 0 Then
                    If ir <= lastfiles Then
                        DataGridView1.Rows(0).Cells(1).Value = temp + 1
                    Else
                        DataGridView1.Rows(0).Cells(1).Value = temp

                    End If
                Else

                    DataGridView1.Rows(0).Cells(1).Value = temp

                End If
            End If

        End If
        Label9.Text = Int(antalreduceraderader / NumericUpDown1.Value)
        Label10.Text = antalreduceraderader Mod NumericUpDown1.Value
        DataGridView1.Columns(0).Width = 500
        DataGridView1.Visible = True
        Button2.Visible = True
        Button3.Visible = True
        Label17.Visible = False
        ' When licensen is "4", both text-file buttons are hidden and Label17 shows the unverified
        ' licence message in their place. Any other value leaves them visible.
        If licensen = "4" Then
            Button2.Visible = False
            Button3.Visible = False
            Label17.Visible = True

        End If

    End Sub

    Private Sub GroupBox4_Enter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles GroupBox4.Enter

    End Sub

    ''' <summary>
    ''' Label13 shows the stake cost as row count times stake, in the ":-" currency style. With 1000
    ''' rows this shows 1000:-, and the handlers below give 2000, 3000, 5000 and 10000 for stakes 2,
    ''' 3, 5 and 10.
    ''' </summary>
    Private Sub RadioButton1_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButton1.CheckedChanged

        Label13.Text = CStr(antalreduceraderader) + ":-"

    End Sub

    Private Sub RadioButton2_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButton2.CheckedChanged

        Label13.Text = CStr(antalreduceraderader * 2) + ":-"


    End Sub

    Private Sub RadioButton3_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButton3.CheckedChanged


        Label13.Text = CStr(antalreduceraderader * 3) + ":-"

    End Sub

    Private Sub RadioButton4_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButton4.CheckedChanged

        Label13.Text = CStr(antalreduceraderader * 5) + ":-"

    End Sub

    Private Sub RadioButton5_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButton5.CheckedChanged


        Label13.Text = CStr(antalreduceraderader * 10) + ":-"

    End Sub

    ''' <summary>
    ''' Filters what can be typed into the name, because it becomes part of file names. It accepts
    ''' digits, ASCII letters, six further character codes above 127, backspace and space. Asc
    ''' compares codes in the current ANSI code page. Only typed keys pass through here, so pasted
    ''' text is not filtered.
    ''' </summary>
    Private Sub TextBox2_KeyPress(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles TextBox2.KeyPress
        Dim Acceptera As Byte
        Acceptera = 0
        'sifror 48-57
        'Versaler 65-90
        'gemener 97-122
        If Asc(e.KeyChar) > 47 And Asc(e.KeyChar) < 58 Then Acceptera = 1
        If Asc(e.KeyChar) > 64 And Asc(e.KeyChar) < 91 Then Acceptera = 1
        If Asc(e.KeyChar) > 96 And Asc(e.KeyChar) < 123 Then Acceptera = 1
        If Asc(e.KeyChar) = 229 Then Acceptera = 1
        If Asc(e.KeyChar) = 228 Then Acceptera = 1
        If Asc(e.KeyChar) = 197 Then Acceptera = 1
        If Asc(e.KeyChar) = 196 Then Acceptera = 1
        If Asc(e.KeyChar) = 214 Then Acceptera = 1
        If Asc(e.KeyChar) = 246 Then Acceptera = 1
        If Asc(e.KeyChar) = 8 Then Acceptera = 1
        If Asc(e.KeyChar) = 32 Then Acceptera = 1
        ' Escape clears the field. Its own key code is not accepted, so the keystroke itself is
        ' also suppressed below.
        If Asc(e.KeyChar) = 27 Then
            TextBox2.Text = ""
        End If

        ' Replacing KeyChar with Chr(0) stops the TextBox from inserting the rejected character.
        If Acceptera = 0 Then
            e.KeyChar = Chr(0)
        End If
        '127 Delete
        '8 Backspace
        '27 ESC






    End Sub

    Private Sub DataGridView1_KeyPress(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles DataGridView1.KeyPress

    End Sub

    Private Sub GroupBox5_Enter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles GroupBox5.Enter

    End Sub

    Private Sub DataGridView1_Leave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles DataGridView1.Leave

    End Sub

    Private Sub DataGridView1_KeyUp(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles DataGridView1.KeyUp

    End Sub

    Private Sub DataGridView1_LostFocus(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles DataGridView1.LostFocus



    End Sub

    ''' <summary>
    ''' Enables the Svenska Spel button only when Label16 shows exactly "0", meaning every reduced
    ''' row is assigned to a file. The demo licence check runs last and overrides that.
    ''' </summary>
    Private Sub Label16_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label16.Click
        If Label16.Text = "0" Then
            Button2.Enabled = True
        Else
            Button2.Enabled = False
        End If
        If licensen = "4" Then
            Button2.Text = "<DEMOVERSION> Du kan inte skapa fil för inlämning till Svsnakspel"
            Button2.Enabled = False
        End If
    End Sub

    ''' <summary>
    ''' After any edit in the grid, re-sums the Radantal column and enables Button2 only when the
    ''' total equals antalreduceraderader. For example, changing 334 to 300 with 1000 rows leaves 34
    ''' unassigned and disables the button.
    ''' </summary>
    Private Sub DataGridView1_CellValueChanged(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles DataGridView1.CellValueChanged
        Dim i As Integer
        Dim acc As Single
        For i = 1 To DataGridView1.Rows.Count
            ' Typed cell values are strings and are converted to numbers by late binding. An empty
            ' cell counts as 0, and non-numeric text raises a conversion error from this handler.
            acc = acc + DataGridView1.Rows(i - 1).Cells(1).Value
        Next i

        Label16.Text = antalreduceraderader - acc
        If antalreduceraderader - acc = 0 Then
            Button2.Enabled = True
        Else
            Button2.Enabled = False
        End If
        If licensen = "4" Then
            Button2.Text = "<DEMOVERSION> Du kan inte skapa fil för inlämning till Svsnakspel"
            Button2.Enabled = False
        End If
    End Sub

    Private Sub DataGridView1_CellContentClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles DataGridView1.CellContentClick

    End Sub

    ''' <summary>
    ''' Repeats the sum check from CellValueChanged whenever a cell gains focus, so the button state
    ''' also follows moves around the grid.
    ''' </summary>
    Private Sub DataGridView1_CellEnter(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles DataGridView1.CellEnter
        Dim i As Integer
        Dim acc As Single

        For i = 1 To DataGridView1.Rows.Count
            acc = acc + DataGridView1.Rows(i - 1).Cells(1).Value
        Next i

        Label16.Text = antalreduceraderader - acc
        If antalreduceraderader - acc = 0 Then
            Button2.Enabled = True
        Else
            Button2.Enabled = False
        End If
        If licensen = "4" Then
            Button2.Text = "<DEMOVERSION> Du kan inte skapa fil för inlämning till Svsnakspel"
            Button2.Enabled = False
        End If
    End Sub

    ''' <summary>
    ''' Repeats the same sum check when a row gains focus.
    ''' </summary>
    Private Sub DataGridView1_RowEnter(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles DataGridView1.RowEnter
        Dim i As Integer
        Dim acc As Single

        For i = 1 To DataGridView1.Rows.Count
            acc = acc + DataGridView1.Rows(i - 1).Cells(1).Value
        Next i

        Label16.Text = antalreduceraderader - acc
        If antalreduceraderader - acc = 0 Then
            Button2.Enabled = True
        Else
            Button2.Enabled = False
        End If
        If licensen = "4" Then
            Button2.Text = "<DEMOVERSION> Du kan inte skapa fil för inlämning till Svsnakspel"
            Button2.Enabled = False
        End If
    End Sub

    Private Sub Label1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label1.Click

    End Sub

    ''' <summary>
    ''' Writes the rows for the tipsrader.se format. It runs the same checks, confirmation and split
    ''' by grid counts as Button2_Click, except the demo check. In the split branches each row is
    ''' written as one line per match, with a single sign on each line, so a file of 334 rows over
    ''' 13 matches has 4342 lines.
    ''' </summary>
    Private Sub Button3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button3.Click
        FileClose(1)
        Dim i As Integer
        Dim antalloperander As Integer
        Dim antaltipsraderdelat(24) As Single
        Dim accfrom As Single
        Dim accum As Single
        Dim yi As Single
        Dim ingangxi As Single
        Dim filratorfeel As Single
        Dim filingangxi As Single
        Dim filtratororunda As Integer
        Dim xradrad As String
        Dim xradrad2 As String
        Dim xradk As String
        Dim raddialogen As DialogResult

        'Finns det några reducerade kombinationer i fönstret
        Dim xiantal As Single
        xiantal = DataGridView1.Rows.Count
        For yi = 1 To xiantal
            ingangxi = ingangxi + DataGridView1.Rows(yi - 1).Cells(1).Value
        Next yi


        Label16.Text = antalreduceraderader - ingangxi
        If antalreduceraderader <> ingangxi Then
            MsgBox("summan på spelfilernas radantal stämmer inte", MsgBoxStyle.Exclamation, "Fel radantal")
            Exit Sub
        End If


        If antalreduceraderader >= 1 Then
            'Kör rutinen
        Else
            MsgBox("du kan inte skapa någon spelfil. Det finns inga reducerade kombinationer. Reducera ditt spel först", MsgBoxStyle.Exclamation, "Inga redeucerade kombinationer")
            Exit Sub
        End If

        Dim utfoll As Boolean
        utfoll = False

        If Len(TextBox2.Text) < 2 Then
            MsgBox("Du måste ange filnamn, minst 2 tecken och max 22 tecken", MsgBoxStyle.Exclamation, "Avsaknad av filnamn")
            TextBox2.Focus()
            TextBox2.BackColor = Color.Red
            Exit Sub
        End If
        If aktivkupongnamn = "" Then
            MsgBox("Egna rader kan inte skapas då det krävs en hämtad kupong", MsgBoxStyle.Exclamation, "Avsaknad av kupong")
            Exit Sub
        End If

        antalloperander = NumericUpDown1.Value
        For i = 1 To antalloperander

            antaltipsraderdelat(i) = DataGridView1.Rows(i - 1).Cells(1).Value
        Next i
        raddialogen = MessageBox.Show("Önskar du att dina " & antalreduceraderader & " stycken enkelrader" & Chr(13) & "fördelas på " & NumericUpDown1.Value & " spelfiler.", "Egna rader", MessageBoxButtons.YesNoCancel)
        If raddialogen = DialogResult.Yes Then
            utfoll = True

        End If

        If raddialogen = DialogResult.Cancel Then
            Exit Sub
        End If
        If raddialogen = DialogResult.No Then
            Exit Sub
        End If
        DirCreate(exePath + "\egnarader")
        xradk = ""
        If aktivkupongnamn = "STRYKTIPSET" Then


            If CheckBox1.Checked = True Then
                xradrad = TextBox2.Text + "_" + DateTimePicker1.Value.ToShortDateString.Replace("/", "-")
            Else
                xradrad = TextBox2.Text
            End If
            For i = 1 To antalloperander
                ' Names use hyphens, for example "Tipsrader-Stryktipset-<name>-Filnr-
                ' 1-Rader-334.txt". Str again adds a space before the file number.
                FileOpen(1, exePath + "\egnarader\Tipsrader-Stryktipset-" + xradrad + "-Filnr-" + Str(i) + "-Rader-" + CStr(antaltipsraderdelat(i)) + ".txt", OpenMode.Output)
                xradk = ""
                ' With one file every reduced row is written, one sign per line and with no header
                ' line. For "132" the lines are 1, 2 and X.
                If antalloperander = 1 And utfoll = True Then
                    For yi = 1 To antalreduceraderader
                        xradk = ""
                        For ingangxi = 1 To spelobjekt
                            If Mid(reduceradenkelrad(yi), ingangxi, 1) = "1" Then PrintLine(1, "1")

                            If Mid(reduceradenkelrad(yi), ingangxi, 1) = "2" Then PrintLine(1, "X")
                            If Mid(reduceradenkelrad(yi), ingangxi, 1) = "3" Then PrintLine(1, "2")
                        Next ingangxi


                    Next yi

                End If
                If antalloperander > 1 And utfoll = True Then
                    accum = accum + antaltipsraderdelat(i)
                    xradk = ""
                    ' The file's block runs from accfrom + 1 to accum, as in Button2_Click.
                    For filratorfeel = accfrom + 1 To accum
                        For filingangxi = 1 To spelobjekt
                            If Mid(reduceradenkelrad(filratorfeel), filingangxi, 1) = "1" Then PrintLine(1, "1")

                            If Mid(reduceradenkelrad(filratorfeel), filingangxi, 1) = "2" Then PrintLine(1, "X")
                            If Mid(reduceradenkelrad(filratorfeel), filingangxi, 1) = "3" Then PrintLine(1, "2")
                        Next filingangxi
                        If Len(xradk) > spelobjekt Then
                            PrintLine(1, xradk)
                        End If

                    Next filratorfeel
                    filtratororunda = filtratororunda + 1

                End If
                FileClose(1)
                accfrom = accum
            Next i
        End If
        If aktivkupongnamn = "EUROPATIPSET" Then
            If CheckBox1.Checked = True Then
                xradrad = TextBox2.Text + "_" + DateTimePicker1.Value.ToShortDateString.Replace("/", "-")
            Else
                xradrad = TextBox2.Text
            End If
            For i = 1 To antalloperander
                FileOpen(1, exePath + "\egnarader\Tipsrader-Europatipset-" + xradrad + "-Filnr-" + Str(i) + "-Rader-" + CStr(antaltipsraderdelat(i)) + ".txt", OpenMode.Output)
                xradk = ""
                If antalloperander = 1 And utfoll = True Then
                    For yi = 1 To antalreduceraderader
                        xradk = ""
                        For ingangxi = 1 To spelobjekt
                            If Mid(reduceradenkelrad(yi), ingangxi, 1) = "1" Then PrintLine(1, "1")

                            If Mid(reduceradenkelrad(yi), ingangxi, 1) = "2" Then PrintLine(1, "X")
                            If Mid(reduceradenkelrad(yi), ingangxi, 1) = "3" Then PrintLine(1, "2")
                        Next ingangxi


                    Next yi

                End If
                If antalloperander > 1 And utfoll = True Then
                    accum = accum + antaltipsraderdelat(i)
                    xradk = ""
                    For filratorfeel = accfrom + 1 To accum
                        For filingangxi = 1 To spelobjekt
                            If Mid(reduceradenkelrad(filratorfeel), filingangxi, 1) = "1" Then PrintLine(1, "1")

                            If Mid(reduceradenkelrad(filratorfeel), filingangxi, 1) = "2" Then PrintLine(1, "X")
                            If Mid(reduceradenkelrad(filratorfeel), filingangxi, 1) = "3" Then PrintLine(1, "2")
                        Next filingangxi
                        If Len(xradk) > spelobjekt Then
                            PrintLine(1, xradk)
                        End If

                    Next filratorfeel
                    filtratororunda = filtratororunda + 1
                End If


                accfrom = accum
                FileClose(1)
            Next i
        End If



        ' Same comma-separated layout without a prefix as the VEIKKAUS branch in Button2_Click.
        If aktivkupongnamn = "VEIKKAUS" Then
            FileOpen(1, exePath + "\egnarader\" + TextBox2.Text + ".txt", OpenMode.Output)
            For yi = 1 To antalreduceraderader
                xradk = ""
                For ingangxi = 1 To spelobjekt
                    If ingangxi > 1 Then
                        If Mid(reduceradenkelrad(yi), ingangxi, 1) = "1" Then xradk = xradk + ",1"

                        If Mid(reduceradenkelrad(yi), ingangxi, 1) = "2" Then xradk = xradk + ",X"
                        If Mid(reduceradenkelrad(yi), ingangxi, 1) = "3" Then xradk = xradk + ",2"

                    Else

                        If Mid(reduceradenkelrad(yi), ingangxi, 1) = "1" Then xradk = "1"
                        If Mid(reduceradenkelrad(yi), ingangxi, 1) = "2" Then xradk = "X"
                        If Mid(reduceradenkelrad(yi), ingangxi, 1) = "3" Then xradk = "2"

                    End If

                Next ingangxi


                PrintLine(1, xradk)

            Next yi


        End If

        If aktivkupongnamn = "EGET" Then
            FileOpen(1, exePath + "\egnarader\" + TextBox2.Text + ".txt", OpenMode.Output)
            For yi = 1 To antalreduceraderader
                xradk = ""
                For ingangxi = 1 To spelobjekt
                    If ingangxi > 1 Then
                        If Mid(reduceradenkelrad(yi), ingangxi, 1) = "1" Then xradk = xradk + "-1"

                        If Mid(reduceradenkelrad(yi), ingangxi, 1) = "2" Then xradk = xradk + "-X"
                        If Mid(reduceradenkelrad(yi), ingangxi, 1) = "3" Then xradk = xradk + "-2"

                    Else

                        If Mid(reduceradenkelrad(yi), ingangxi, 1) = "1" Then xradk = "1"
                        If Mid(reduceradenkelrad(yi), ingangxi, 1) = "2" Then xradk = "X"
                        If Mid(reduceradenkelrad(yi), ingangxi, 1) = "3" Then xradk = "2"

                    End If

                Next ingangxi


                PrintLine(1, xradk)

            Next yi


        End If
        If aktivkupongnamn = "SUPERTOTO" Then
            FileOpen(1, exePath + "\egnarader\" + TextBox2.Text + ".txt", OpenMode.Output)
            For yi = 1 To antalreduceraderader
                xradk = ""
                For ingangxi = 1 To spelobjekt
                    If ingangxi > 1 Then
                        If Mid(reduceradenkelrad(yi), ingangxi, 1) = "1" Then xradk = xradk + ",1"

                        If Mid(reduceradenkelrad(yi), ingangxi, 1) = "2" Then xradk = xradk + ",X"
                        If Mid(reduceradenkelrad(yi), ingangxi, 1) = "3" Then xradk = xradk + ",2"

                    Else

                        If Mid(reduceradenkelrad(yi), ingangxi, 1) = "1" Then xradk = "1"
                        If Mid(reduceradenkelrad(yi), ingangxi, 1) = "2" Then xradk = "X"
                        If Mid(reduceradenkelrad(yi), ingangxi, 1) = "3" Then xradk = "2"

                    End If

                Next ingangxi


                PrintLine(1, xradk)

            Next yi


        End If

        If aktivkupongnamn = "TOPPTIPSET" Then
            If CheckBox1.Checked = True Then
                xradrad = TextBox2.Text + "_" + DateTimePicker1.Value.ToShortDateString.Replace("/", "-")
            Else
                xradrad = TextBox2.Text
            End If
            If RadioButton1.Checked = True Then
                xradrad2 = "Topptipset,Omg=" + CStr(kupong_drawnr) + ",Insats=1"
            End If
            If RadioButton2.Checked = True Then
                xradrad2 = "Topptipset,Omg=" + CStr(kupong_drawnr) + ",Insats=2"
            End If
            If RadioButton3.Checked = True Then
                xradrad2 = "Topptipset,Omg=" + CStr(kupong_drawnr) + ",Insats=3"
            End If
            If RadioButton4.Checked = True Then
                xradrad2 = "Topptipset,Omg=" + CStr(kupong_drawnr) + ",Insats=5"
            End If
            If RadioButton5.Checked = True Then
                xradrad2 = "Topptipset,Omg=" + CStr(kupong_drawnr) + ",Insats=10"
            End If
            For i = 1 To antalloperander
                FileOpen(1, exePath + "\egnarader\Tipsrader-Topptipset" + xradrad + "-Omgang-" + CStr(kupong_drawnr) + "-Filnr-" + Str(i) + "-Rader-" + CStr(antaltipsraderdelat(i)) + ".txt", OpenMode.Output)
                xradk = ""
                If antalloperander = 1 And utfoll = True Then
                    For yi = 1 To antalreduceraderader
                        xradk = ""
                        For ingangxi = 1 To spelobjekt
                            If Mid(reduceradenkelrad(yi), ingangxi, 1) = "1" Then PrintLine(1, "1")

                            If Mid(reduceradenkelrad(yi), ingangxi, 1) = "2" Then PrintLine(1, "X")
                            If Mid(reduceradenkelrad(yi), ingangxi, 1) = "3" Then PrintLine(1, "2")
                        Next ingangxi


                    Next yi

                End If
                If antalloperander > 1 And utfoll = True Then
                    accum = accum + antaltipsraderdelat(i)
                    xradk = ""
                    For filratorfeel = accfrom + 1 To accum

                        For filingangxi = 1 To spelobjekt
                            If Mid(reduceradenkelrad(filratorfeel), filingangxi, 1) = "1" Then PrintLine(1, "1")

                            If Mid(reduceradenkelrad(filratorfeel), filingangxi, 1) = "2" Then PrintLine(1, "X")
                            If Mid(reduceradenkelrad(filratorfeel), filingangxi, 1) = "3" Then PrintLine(1, "2")
                        Next filingangxi
                        If Len(xradk) > spelobjekt Then
                            PrintLine(1, xradk)
                        End If

                    Next filratorfeel
                    filtratororunda = filtratororunda + 1

                End If
                accfrom = accum
                FileClose(1)
            Next i
        End If
        If aktivkupongnamn = "TOPPTIPSETSTRYK" Then
            If CheckBox1.Checked = True Then
                xradrad = TextBox2.Text + "_" + DateTimePicker1.Value.ToShortDateString.Replace("/", "-")
            Else
                xradrad = TextBox2.Text
            End If
            If RadioButton1.Checked = True Then
                xradrad2 = "Topptipset,Stryk,Omg=" + CStr(kupong_drawnr) + ",Insats=1"
            End If
            If RadioButton2.Checked = True Then
                xradrad2 = "Topptipset,Stryk,Omg=" + CStr(kupong_drawnr) + ",Insats=2"
            End If
            If RadioButton3.Checked = True Then
                xradrad2 = "Topptipset,Stryk,Omg=" + CStr(kupong_drawnr) + ",Insats=3"
            End If
            If RadioButton4.Checked = True Then
                xradrad2 = "Topptipset,Stryk,Omg=" + CStr(kupong_drawnr) + ",Insats=5"
            End If
            If RadioButton5.Checked = True Then
                xradrad2 = "Topptipset,Stryk,Omg=" + CStr(kupong_drawnr) + ",Insats=10"
            End If
            For i = 1 To antalloperander
                FileOpen(1, exePath + "\egnarader\Tipsrader-Topptipsetstryk-" + xradrad + "-Filnr-" + Str(i) + "-Rader-" + CStr(antaltipsraderdelat(i)) + ".txt", OpenMode.Output)
                ' This variant alone starts each file with the line "topptipset" before the signs.
                ' The other Topptipset variants here write no header.
                PrintLine(1, "topptipset")
                xradk = ""
                If antalloperander = 1 And utfoll = True Then
                    For yi = 1 To antalreduceraderader
                        xradk = ""
                        For ingangxi = 1 To spelobjekt
                            If Mid(reduceradenkelrad(yi), ingangxi, 1) = "1" Then PrintLine(1, "1")

                            If Mid(reduceradenkelrad(yi), ingangxi, 1) = "2" Then PrintLine(1, "X")
                            If Mid(reduceradenkelrad(yi), ingangxi, 1) = "3" Then PrintLine(1, "2")
                        Next ingangxi


                    Next yi

                End If
                If antalloperander > 1 And utfoll = True Then
                    accum = accum + antaltipsraderdelat(i)
                    xradk = ""
                    For filratorfeel = accfrom + 1 To accum

                        For filingangxi = 1 To spelobjekt
                            If Mid(reduceradenkelrad(filratorfeel), filingangxi, 1) = "1" Then PrintLine(1, "1")

                            If Mid(reduceradenkelrad(filratorfeel), filingangxi, 1) = "2" Then PrintLine(1, "X")
                            If Mid(reduceradenkelrad(filratorfeel), filingangxi, 1) = "3" Then PrintLine(1, "2")
                        Next filingangxi
                        If Len(xradk) > spelobjekt Then
                            PrintLine(1, xradk)
                        End If

                    Next filratorfeel
                    filtratororunda = filtratororunda + 1

                End If
                accfrom = accum
                FileClose(1)
            Next i
        End If
        If aktivkupongnamn = "TOPPTIPSETEUROPA" Then
            If CheckBox1.Checked = True Then
                xradrad = TextBox2.Text + "_" + DateTimePicker1.Value.ToShortDateString.Replace("/", "-")
            Else
                xradrad = TextBox2.Text
            End If
            If RadioButton1.Checked = True Then
                xradrad2 = "Topptipset,Europa,Omg=" + CStr(kupong_drawnr) + ",Insats=1"
            End If
            If RadioButton2.Checked = True Then
                xradrad2 = "Topptipset,Europa,Omg=" + CStr(kupong_drawnr) + ",Insats=2"
            End If
            If RadioButton3.Checked = True Then
                xradrad2 = "Topptipset,Europa,Omg=" + CStr(kupong_drawnr) + ",Insats=3"
            End If
            If RadioButton4.Checked = True Then
                xradrad2 = "Topptipset,Europa,Omg=" + CStr(kupong_drawnr) + ",Insats=5"
            End If
            If RadioButton5.Checked = True Then
                xradrad2 = "Topptipset,Europa,Omg=" + CStr(kupong_drawnr) + ",Insats=10"
            End If
            For i = 1 To antalloperander
                FileOpen(1, exePath + "\egnarader\Tipsrader-TopptipsetEuropa-" + xradrad + "-Filnr-" + Str(i) + "-Rader-" + CStr(antaltipsraderdelat(i)) + ".txt", OpenMode.Output)
                xradk = ""
                If antalloperander = 1 And utfoll = True Then
                    For yi = 1 To antalreduceraderader
                        xradk = ""
                        For ingangxi = 1 To spelobjekt
                            If Mid(reduceradenkelrad(yi), ingangxi, 1) = "1" Then PrintLine(1, "1")

                            If Mid(reduceradenkelrad(yi), ingangxi, 1) = "2" Then PrintLine(1, "X")
                            If Mid(reduceradenkelrad(yi), ingangxi, 1) = "3" Then PrintLine(1, "2")
                        Next ingangxi


                    Next yi

                End If
                If antalloperander > 1 And utfoll = True Then
                    accum = accum + antaltipsraderdelat(i)
                    xradk = ""
                    For filratorfeel = accfrom + 1 To accum

                        For filingangxi = 1 To spelobjekt
                            If Mid(reduceradenkelrad(filratorfeel), filingangxi, 1) = "1" Then PrintLine(1, "1")

                            If Mid(reduceradenkelrad(filratorfeel), filingangxi, 1) = "2" Then PrintLine(1, "X")
                            If Mid(reduceradenkelrad(filratorfeel), filingangxi, 1) = "3" Then PrintLine(1, "2")
                        Next filingangxi
                        If Len(xradk) > spelobjekt Then
                            PrintLine(1, xradk)
                        End If

                    Next filratorfeel
                    filtratororunda = filtratororunda + 1

                End If
                accfrom = accum
                FileClose(1)
            Next i
        End If
        If aktivkupongnamn = "POWERPLAY" Then
            If CheckBox1.Checked = True Then
                xradrad = TextBox2.Text + "_" + DateTimePicker1.Value.ToShortDateString.Replace("/", "-")
            Else
                xradrad = TextBox2.Text
            End If
            If RadioButton1.Checked = True Then
                xradrad2 = "Powerplay,Omg=" + CStr(kupong_drawnr) + ",Insats=1"
            End If
            If RadioButton2.Checked = True Then
                xradrad2 = "Powerplay,Omg=" + CStr(kupong_drawnr) + ",Insats=2"
            End If

            If RadioButton4.Checked = True Then
                xradrad2 = "Powerplay,Omg=" + CStr(kupong_drawnr) + ",Insats=5"
            End If
            If RadioButton5.Checked = True Then
                xradrad2 = "Powerplay,Omg=" + CStr(kupong_drawnr) + ",Insats=10"
            End If
            ' Powerplay rows are written one sign per line like the other games in this method,
            ' into Tipsrader-Powerplay- files.
            For i = 1 To antalloperander
                FileOpen(1, exePath + "\egnarader\Tipsrader-Powerplay-" + xradrad + "Filnr-" + Str(i) + "-Rader-" + CStr(antaltipsraderdelat(i)) + ".txt", OpenMode.Output)
                xradk = ""
                If antalloperander = 1 And utfoll = True Then
                    For yi = 1 To antalreduceraderader
                        xradk = ""
                        For ingangxi = 1 To spelobjekt
                            If Mid(reduceradenkelrad(yi), ingangxi, 1) = "1" Then PrintLine(1, "1")

                            If Mid(reduceradenkelrad(yi), ingangxi, 1) = "2" Then PrintLine(1, "X")
                            If Mid(reduceradenkelrad(yi), ingangxi, 1) = "3" Then PrintLine(1, "2")
                        Next ingangxi


                    Next yi

                End If
                If antalloperander > 1 And utfoll = True Then
                    accum = accum + antaltipsraderdelat(i)
                    xradk = ""
                    For filratorfeel = accfrom + 1 To accum

                        For filingangxi = 1 To spelobjekt
                            If Mid(reduceradenkelrad(filratorfeel), filingangxi, 1) = "1" Then PrintLine(1, "1")

                            If Mid(reduceradenkelrad(filratorfeel), filingangxi, 1) = "2" Then PrintLine(1, "X")
                            If Mid(reduceradenkelrad(filratorfeel), filingangxi, 1) = "3" Then PrintLine(1, "2")
                        Next filingangxi
                        If Len(xradk) > spelobjekt Then
                            PrintLine(1, xradk)
                        End If

                    Next filratorfeel
                    filtratororunda = filtratororunda + 1

                End If
                accfrom = accum
                FileClose(1)
            Next i
        End If
        ' Ensures file number 1 is closed whichever branch ran.
        FileClose(1)
        MsgBox(antalreduceraderader & " rader har skapats för spelkupong " & aktivkupongnamn & " med filnamnet " & exePath & "\egnarader\" & TextBox2.Text & ".txt")
    End Sub

    Private Sub TextBox7_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox7.TextChanged

    End Sub

    ''' <summary>
    ''' Writes the MGM-Tipset text file. It runs the same checks and confirmation as Button2_Click,
    ''' including the demo check. The file starts with the draw number, and each row is written as
    ''' "E" followed by comma-separated signs.
    ''' </summary>
    Private Sub Button1_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        FileClose(1)
        If Form5.Label5.Text = "DEMO" Then
            MsgBox("DEMO VERSION. DU KAN INTE SKAPA RADER")
            Exit Sub
        End If
        Dim i As Integer
        Dim antalloperander As Integer
        Dim antaltipsraderdelat(24) As Single
        Dim accfrom As Single
        Dim accum As Single
        Dim yi As Single
        Dim ingangxi As Single
        Dim filratorfeel As Single
        Dim filtratororunda As Integer
        Dim xradrad As String
        Dim xradk As String
        Dim raddialogen As DialogResult
        Dim sftiporderproduktid As String

        'Finns det några reducerade kombinationer i fönstret
        Dim xiantal As Single
        xiantal = DataGridView1.Rows.Count
        For yi = 1 To xiantal
            ingangxi = ingangxi + DataGridView1.Rows(yi - 1).Cells(1).Value
        Next yi


        Label16.Text = antalreduceraderader - ingangxi
        If antalreduceraderader <> ingangxi Then
            MsgBox("summan på spelfilernas radantal stämmer inte", MsgBoxStyle.Exclamation, "Fel radantal")
            Exit Sub
        End If


        If antalreduceraderader >= 1 Then
            'Kör rutinen
        Else
            MsgBox("du kan inte skapa någon spelfil. Det finns inga reducerade kombinationer. Reducera ditt spel först", MsgBoxStyle.Exclamation, "Inga redeucerade kombinationer")
            Exit Sub
        End If

        Dim utfoll As Boolean
        utfoll = False

        If Len(TextBox2.Text) < 2 Then
            MsgBox("Du måste ange filnamn, minst 2 tecken och max 22 tecken", MsgBoxStyle.Exclamation, "Avsaknad av filnamn")
            TextBox2.Focus()
            TextBox2.BackColor = Color.Red
            Exit Sub
        End If
        If aktivkupongnamn = "" Then
            MsgBox("Egna rader kan inte skapas då det krävs en hämtad kupong", MsgBoxStyle.Exclamation, "Avsaknad av kupong")
            Exit Sub
        End If

        antalloperander = NumericUpDown1.Value
        For i = 1 To antalloperander

            antaltipsraderdelat(i) = DataGridView1.Rows(i - 1).Cells(1).Value
        Next i
        raddialogen = MessageBox.Show("Önskar du att dina " & antalreduceraderader & " stycken enkelrader" & Chr(13) & "fördelas på " & NumericUpDown1.Value & " spelfiler.", "Egna rader", MessageBoxButtons.YesNoCancel)
        If raddialogen = DialogResult.Yes Then
            utfoll = True

        End If

        If raddialogen = DialogResult.Cancel Then
            Exit Sub
        End If
        If raddialogen = DialogResult.No Then
            Exit Sub
        End If
        DirCreate(exePath + "\egnarader")


        ' The draw number is the file's first line, converted to text once here before the loop.
        sftiporderproduktid = CStr(kupong_drawnr)

        ' The branch runs only when aktivkupongnamn is exactly "MGM Tipset", with the space and
        ' this capitalisation. Any other coupon writes nothing but still reaches the Hide call at
        ' the end.
        If aktivkupongnamn = "MGM Tipset" Then


            If CheckBox1.Checked = True Then
                xradrad = TextBox2.Text + "_" + DateTimePicker1.Value.ToShortDateString.Replace("/", "-")
            Else
                xradrad = TextBox2.Text
            End If
            For i = 1 To antalloperander
                ' The path depends on the name and the optional date, and with several files also
                ' on the file number, so each FileOpen in Output mode writes its own file.
                FileOpen(1, exePath + "\egnarader\MGM" + xradrad + CStr(IIf(antalloperander > 1, "_Filnr_" + CStr(i), "")) + ".txt", OpenMode.Output)
                PrintLine(1, sftiporderproduktid)

                If antalloperander = 1 And utfoll = True Then
                    For yi = 1 To antalreduceraderader
                        xradk = "E"
                        For ingangxi = 1 To spelobjekt
                            If Mid(reduceradenkelrad(yi), ingangxi, 1) = "1" Then xradk = xradk + ",1"

                            If Mid(reduceradenkelrad(yi), ingangxi, 1) = "2" Then xradk = xradk + ",X"
                            If Mid(reduceradenkelrad(yi), ingangxi, 1) = "3" Then xradk = xradk + ",2"
                        Next ingangxi


                        PrintLine(1, xradk)

                    Next yi

                End If
                ' Splits rows into blocks by the grid counts and drops short rows by length, with
                ' the same running totals as the Button2_Click branches.
                If antalloperander > 1 And utfoll = True Then
                    accum = accum + antaltipsraderdelat(i)
                    For filratorfeel = accfrom + 1 To accum
                        xradk = "E"
                        For ingangxi = 1 To spelobjekt
                            If Mid(reduceradenkelrad(filratorfeel), ingangxi, 1) = "1" Then xradk = xradk + ",1"

                            If Mid(reduceradenkelrad(filratorfeel), ingangxi, 1) = "2" Then xradk = xradk + ",X"
                            If Mid(reduceradenkelrad(filratorfeel), ingangxi, 1) = "3" Then xradk = xradk + ",2"
                        Next ingangxi
                        If Len(xradk) > spelobjekt Then
                            PrintLine(1, xradk)
                        End If


                    Next filratorfeel
                    filtratororunda = filtratororunda + 1

                End If
                FileClose(1)
                accfrom = accum
            Next i
        End If

        ' Form99 is hidden after every run that passes the confirmation, whether or not a file was
        ' written.
        Form99.Hide()

    End Sub
End Class
