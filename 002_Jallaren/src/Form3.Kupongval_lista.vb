Imports Newtonsoft.Json.Linq

Partial Public Class Form3
    Inherits Form



    ''' <summary>
    ''' Handles a new choice in ListBox2. The body picks one of six fetch branches by spelbolag and
    ''' SelectedIndex, reads the chosen draw from the JSON service into a local matchdata table, and
    ''' copies that table into shared 1-based arrays (hemmalag, bortalag, Odds, SFT, TTT, lottade,
    ''' matchstart). It then writes turnover and pool figures to Form73, reloads every window
    ''' through the Laddaform routines, hides those flagged in aktivtformular, lays out the main
    ''' windows and has Form16 build coupons. All state passes through module-level variables rather
    ''' than parameters.
    ''' </summary>
    Private Sub ListBox2_SelectedIndexChanged(sender As Object, e As EventArgs) Handles ListBox2.SelectedIndexChanged
        Exit Sub


        ' Cleared first so that, when no branch below matches, none of the aktivkupongnamn tests
        ' near the end succeed and all four Form4 picture boxes stay hidden.
        aktivkupongnamn = ""
        Call SLACKFORM4()
        Dim r As Byte


        ' Reset to 0 before a branch sets it to the number of matches that branch read: 13 for the
        ' two 13-event branches and 8 for the four eight-event branches.
        spelobjekt = 0


        ' From here on, any runtime error skips to the next statement instead of leaving the
        ' handler. Examples are a failed download, a JSON path that does not exist, or Mid called
        ' with a start below 1. A partly read coupon therefore leaves the affected slots at their
        ' earlier or cleared values.
        On Error Resume Next


        ' Clears lottade for slots 1 to 13 and columns 1 to 3 before new values are cut from
        ' eventTypeDescription further down.
        For x = 1 To 13
            For y = 1 To 3
                lottade(x, y) = 0
            Next
        Next



        ' The three Form73 amount boxes start at "0 kr" and tipset_tillganligt is emptied. A
        ' selection that matches no branch therefore shows zero amounts instead of the previous
        ' coupon's figures.
        tipset_tillganligt = ""
        Form73.TextBox41.Text = "0 kr"
        Form73.TextBox45.Text = "0 kr"
        Form73.TextBox42.Text = "0 kr"

        ' InStr returns the 1-based position of the text, or 0, and the two results are combined
        ' with a bitwise Or, so any non-zero position counts as true. The two patterns differ only
        ' in the number of spaces between the words. A list row showing the two headings with
        ' nothing between them, in either spacing, is treated as a closed game, and the handler
        ' stops after the message, before any download.
        If InStr(ListBox2.Items.Item(ListBox2.SelectedIndex), "Spelstart            Spelstopp") Or InStr(ListBox2.Items.Item(ListBox2.SelectedIndex), "Spelstart             Spelstopp") Then
            MsgBox("Spelet är stängt")
            Exit Sub
        End If







        ' The branches below are mutually exclusive: index 0, 1, 2, 3, 4 and anything above 4 each
        ' select one game, although they appear in the order 0, 1, >4, 2, 3, 4. And evaluates both
        ' sides without short-circuiting. Every branch also requires spelbolag to equal the same
        ' string, so any other value skips all downloading.
        If spelbolag = "Svenskaspel" And ListBox2.SelectedIndex = 0 Then
            ' Local table with rows 0 to 30 and columns 0 to 13; the row is the field and the
            ' column is the 0-based match index. Rows: 0 description, 1-3 odds home/draw/away, 4-6
            ' distribution, 7-9 newspaperAdvice, 10-11 participant ids, 12-13 participant types,
            ' 14-15 participant names, 17 sportEventId, 18 sportEventStart, 19
            ' eventTypeDescription, 20-22 startOdds.
            Dim matchdata(30, 13) As String
            ' Form71 serves as the progress window: its label gets a status word and its
            ' ProgressBar1 is advanced as matches are read. DoEvents lets the window repaint while
            ' the download and the parsing run on the UI thread.
            Form71.Show()
            Form71.Label1.Text = "Hämtar"
            Application.DoEvents()

            Dim json As String = "https://api.spela.svenskaspel.se/external/1/draw/stryktipset/draws/result?accesskey=YOUR_ACCESS_KEY"

            ' GetJsonObject receives the request URL and yields the parsed response.
            ' GetJsonSection then reads single values from that response by a path such as
            ' draws[0].drawNumber.
            Dim obj As JObject = JsonHandler.GetJsonObject(json)


            ' Values for the draw as a whole come from the first element of draws. The draw number
            ' is also copied to omgang, and closeTime is shown on Form2's Label8.
            kupong_drawnr = JsonHandler.GetJsonSection(obj, $"draws[0].drawNumber")
            starttid = JsonHandler.GetJsonSection(obj, $"draws[0].closeTime")
            Form2.Label8.Text = starttid
            omgang = kupong_drawnr
            omsattning_hamta = JsonHandler.GetJsonSection(obj, $"draws[0].turnover")
            jackpotItems_hamta = JsonHandler.GetJsonSection(obj, $"draws[0].jackpotitems")
            Form73.TextBox45.Text = omsattning_hamta
            omsattning = omsattning_hamta
            ' The interpolation {0} inserts a literal zero, so this path is the same draws[0] used
            ' on the lines above; the same holds for every draws[{0}] below.
            tipset_tillganligt = JsonHandler.GetJsonSection(obj, $"draws[{0}].drawState")
            If kupong_drawnr < 4768 Then

                MsgBox("Fel inläsning av kupongnumret", MsgBoxStyle.Information, "Fel")
            End If


            ' Reads 13 events, index 0 to 12. The progress bar rises by 5 per event and reaches 60
            ' on the last one.
            For index = 0 To 12
                Form71.ProgressBar1.Value = index * 5
                Application.DoEvents()



                ' Odds, distribution and newspaperAdvice each have home, draw and away keys. They
                ' are stored in three consecutive rows, so rows 1+k, 4+k and 7+k hold outcome k,
                ' where 0 is home, 1 is draw and 2 is away.
                matchdata(1, index) = JsonHandler.GetJsonSection(obj, $"draws[{0}].events[{index}].odds['home']")
                matchdata(2, index) = JsonHandler.GetJsonSection(obj, $"draws[{0}].events[{index}].odds['draw']")
                matchdata(3, index) = JsonHandler.GetJsonSection(obj, $"draws[{0}].events[{index}].odds['away']")


                matchdata(4, index) = JsonHandler.GetJsonSection(obj, $"draws[{0}].events[{index}].distribution['home']")
                matchdata(5, index) = JsonHandler.GetJsonSection(obj, $"draws[{0}].events[{index}].distribution['draw']")
                matchdata(6, index) = JsonHandler.GetJsonSection(obj, $"draws[{0}].events[{index}].distribution['away']")


                matchdata(7, index) = JsonHandler.GetJsonSection(obj, $"draws[{0}].events[{index}].newspaperAdvice['home']")
                matchdata(8, index) = JsonHandler.GetJsonSection(obj, $"draws[{0}].events[{index}].newspaperAdvice['draw']")
                matchdata(9, index) = JsonHandler.GetJsonSection(obj, $"draws[{0}].events[{index}].newspaperAdvice['away']")


                ' Participant 0 fills the even rows 10, 12 and 14, and participant 1 fills the odd
                ' rows 11, 13 and 15. Further down, rows 14 and 15 are read as the home and away
                ' names.
                matchdata(10, index) = JsonHandler.GetJsonSection(obj, $"draws[{0}].events[{index}].participants[{0}].id")
                matchdata(12, index) = JsonHandler.GetJsonSection(obj, $"draws[{0}].events[{index}].participants[{0}].type")
                matchdata(14, index) = JsonHandler.GetJsonSection(obj, $"draws[{0}].events[{index}].participants[{0}].name")
                matchdata(11, index) = JsonHandler.GetJsonSection(obj, $"draws[{0}].events[{index}].participants[{1}].id")
                matchdata(13, index) = JsonHandler.GetJsonSection(obj, $"draws[{0}].events[{index}].participants[{1}].type")
                matchdata(15, index) = JsonHandler.GetJsonSection(obj, $"draws[{0}].events[{index}].participants[{1}].name")

                matchdata(17, index) = JsonHandler.GetJsonSection(obj, $"draws[{0}].events[{index}].sportEventId")
                matchdata(18, index) = JsonHandler.GetJsonSection(obj, $"draws[{0}].events[{index}].sportEventStart")

                matchdata(20, index) = JsonHandler.GetJsonSection(obj, $"draws[{0}].events[{index}].startOdds['home']")
                matchdata(21, index) = JsonHandler.GetJsonSection(obj, $"draws[{0}].events[{index}].startOdds['draw']")
                matchdata(22, index) = JsonHandler.GetJsonSection(obj, $"draws[{0}].events[{index}].startOdds['away']")
                matchdata(19, index) = JsonHandler.GetJsonSection(obj, $"draws[{0}].events[{index}].eventTypeDescription")

                ' matchstart is 1-based, so event 0 goes to slot 1; the start value is stored with
                ' four leading spaces.
                matchstart(index + 1) = "    " & matchdata(18, index)


            Next
            ' aktivkupongnamn is the key tested at the end to decide which Form4 picture box
            ' becomes visible.
            aktivkupongnamn = "STRYKTIPSET"
            spelobjekt = 13

            ' Copies each of the 13 events from its 0-based matchdata column into the shared
            ' 1-based arrays at slot matchnamn + 1.
            For matchnamn = 0 To 12
                Dim bokstav As Byte = 0
                ' Scans eventTypeDescription for hyphens and cuts pieces around the first two.
                ' With "xx-yy-zz" the first hyphen is at 3, so lottade(n,1) = Mid(s,1,2) = "xx".
                ' The second is at 6, giving lottade(n,2) = Mid(s,4,2) = "yy" and lottade(n,3) =
                ' Mid(s,7,2) = "zz". Later hyphens only raise bokstav. A hyphen at position 1 or 2
                ' gives Mid a start below 1, and the error is skipped. An empty value has length
                ' 0, so the loop body does not run.
                For ordlängd As Integer = 1 To Len(matchdata(19, matchnamn))
                    If Mid(matchdata(19, matchnamn), ordlängd, 1) = "-" Then
                        bokstav += 1
                        If bokstav = 1 Then lottade(matchnamn + 1, bokstav) = Mid(matchdata(19, matchnamn), ordlängd - 2, 2)
                        If bokstav = 2 Then
                            lottade(matchnamn + 1, 2) = Mid(matchdata(19, matchnamn), ordlängd - 2, 2)
                            lottade(matchnamn + 1, 3) = Mid(matchdata(19, matchnamn), ordlängd + 1, 2)
                        End If
                    End If
                Next
                ' In this branch the team names come directly from the participant names in rows
                ' 14 and 15, rather than from splitting the description as the other branches do.
                hemmalag(matchnamn + 1) = matchdata(14, matchnamn)
                bortalag(matchnamn + 1) = matchdata(15, matchnamn)
                ' Odds columns 1, 2 and 3 hold home, draw and away, taken from matchdata rows 1 to
                ' 3.
                Odds(matchnamn + 1, 1) = matchdata(1, matchnamn)
                Odds(matchnamn + 1, 2) = matchdata(2, matchnamn)
                Odds(matchnamn + 1, 3) = matchdata(3, matchnamn)
                ' Val turns the distribution text into a number: it reads the leading digits and
                ' gives 0 for empty or non-numeric text.
                SFT(matchnamn + 1, 1) = Val(matchdata(4, matchnamn))
                SFT(matchnamn + 1, 2) = Val(matchdata(5, matchnamn))
                SFT(matchnamn + 1, 3) = Val(matchdata(6, matchnamn))
                ' TTT receives the startOdds in the same home, draw, away column order as Odds.
                TTT(matchnamn + 1, 1) = matchdata(20, matchnamn)
                TTT(matchnamn + 1, 2) = matchdata(21, matchnamn)
                TTT(matchnamn + 1, 3) = matchdata(22, matchnamn)
            Next


            ' TextBox41 shows a dash, which Val reads as 0 wherever the box text is summed.
            Form73.TextBox41.Text = "-"

            ' The fetched value is used as a condition: when it is false or zero, the box shows a
            ' dash instead.
            If jackpotItems_hamta Then
                Form73.TextBox43.Text = jackpotItems_hamta & " kr:"
            Else
                Form73.TextBox43.Text = "-"
            End If

            Form73.TextBox45.Text = omsattning & " kr:"
            Form73.TextBox42.Text = Int(Val(Form73.TextBox45.Text) * 0.65) + Val(Form73.TextBox43.Text) & " kr:"


        End If


        If spelbolag = "Svenskaspel" And ListBox2.SelectedIndex = 1 Then
            Dim matchdata(30, 13) As String
            Form71.Show()
            Form71.Label1.Text = "Hämtar"
            Application.DoEvents()

            ' Same steps as the index-0 branch, with its own URL and a 13-event read.
            Dim json As String = "https://api.spela.svenskaspel.se/external/1/draw/europatipset/draws/result?accesskey=YOUR_ACCESS_KEY"

            Dim obj As JObject = JsonHandler.GetJsonObject(json)

            kupong_drawnr = JsonHandler.GetJsonSection(obj, $"draws[0].drawNumber")
            starttid = JsonHandler.GetJsonSection(obj, $"draws[0].closeTime")
            Form2.Label8.Text = starttid
            omgang = kupong_drawnr
            omsattning_hamta = JsonHandler.GetJsonSection(obj, $"draws[0].turnover")
            jackpotItems_hamta = JsonHandler.GetJsonSection(obj, $"draws[0].jackpotitems")
            tipset_tillganligt = JsonHandler.GetJsonSection(obj, $"draws[{0}].drawState")
            If kupong_drawnr > 4760 Then

                MsgBox("Fel inläsning av kupongnumret", MsgBoxStyle.Information, "Fel")
            End If

            For index = 0 To 12

                Form71.ProgressBar1.Value = index * 5
                Application.DoEvents()

                ' Unlike the index-0 branch, row 0 keeps the event description, which is later
                ' split into the home and away names.
                matchdata(0, index) = JsonHandler.GetJsonSection(obj, $"draws[{0}].events[{index}].description")
                matchdata(1, index) = JsonHandler.GetJsonSection(obj, $"draws[{0}].events[{index}].odds['home']")
                matchdata(2, index) = JsonHandler.GetJsonSection(obj, $"draws[{0}].events[{index}].odds['draw']")
                matchdata(3, index) = JsonHandler.GetJsonSection(obj, $"draws[{0}].events[{index}].odds['away']")


                matchdata(4, index) = JsonHandler.GetJsonSection(obj, $"draws[{0}].events[{index}].distribution['home']")
                matchdata(5, index) = JsonHandler.GetJsonSection(obj, $"draws[{0}].events[{index}].distribution['draw']")
                matchdata(6, index) = JsonHandler.GetJsonSection(obj, $"draws[{0}].events[{index}].distribution['away']")


                matchdata(7, index) = JsonHandler.GetJsonSection(obj, $"draws[{0}].events[{index}].newspaperAdvice['home']")
                matchdata(8, index) = JsonHandler.GetJsonSection(obj, $"draws[{0}].events[{index}].newspaperAdvice['draw']")
                matchdata(9, index) = JsonHandler.GetJsonSection(obj, $"draws[{0}].events[{index}].newspaperAdvice['away']")

                ' namn 0 and 1 write the participant pair into rows 10/11, 12/13 and 14/15, the
                ' same layout the index-0 branch writes field by field.
                For namn = 0 To 1
                    matchdata(10 + namn, index) = JsonHandler.GetJsonSection(obj, $"draws[{0}].events[{index}].participants[{namn}].id")
                    matchdata(12 + namn, index) = JsonHandler.GetJsonSection(obj, $"draws[{0}].events[{index}].participants[{namn}].type")
                    matchdata(14 + namn, index) = JsonHandler.GetJsonSection(obj, $"draws[{0}].events[{index}].participants[{namn}].name")
                Next
                matchdata(17, index) = JsonHandler.GetJsonSection(obj, $"draws[{0}].events[{index}].sportEventId")
                matchdata(18, index) = JsonHandler.GetJsonSection(obj, $"draws[{0}].events[{index}].sportEventStart")
                matchdata(20, index) = JsonHandler.GetJsonSection(obj, $"draws[{0}].events[{index}].startOdds['home']")
                matchdata(21, index) = JsonHandler.GetJsonSection(obj, $"draws[{0}].events[{index}].startOdds['draw']")
                matchdata(22, index) = JsonHandler.GetJsonSection(obj, $"draws[{0}].events[{index}].startOdds['away']")
                matchdata(19, index) = JsonHandler.GetJsonSection(obj, $"draws[{0}].events[{index}].eventTypeDescription")

                matchstart(index + 1) = "    " & matchdata(18, index)

            Next
            ' After the 13 events, with the bar at 60, the bar is set to 70 to mark the end of
            ' reading.
            Form71.ProgressBar1.Value = 70
            Application.DoEvents()
            aktivkupongnamn = "EUROPATIPSET"
            spelobjekt = 13

            ' Same per-event copy as the index-0 branch, except that the names come from splitting
            ' the description.
            For matchnamn = 0 To 12
                Dim bokstav As Byte = 0
                For ordlängd As Integer = 1 To Len(matchdata(19, matchnamn))
                    If Mid(matchdata(19, matchnamn), ordlängd, 1) = "-" Then
                        bokstav += 1
                        If bokstav = 1 Then lottade(matchnamn + 1, bokstav) = Mid(matchdata(19, matchnamn), ordlängd - 2, 2)
                        If bokstav = 2 Then
                            lottade(matchnamn + 1, 2) = Mid(matchdata(19, matchnamn), ordlängd - 2, 2)
                            lottade(matchnamn + 1, 3) = Mid(matchdata(19, matchnamn), ordlängd + 1, 2)
                        End If
                    End If
                Next
                ' Splits the description at a hyphen into home and away names. Every hyphen
                ' overwrites the pair, so the last one wins. For "Aa-Bb" the hyphen is at 3,
                ' giving home = Mid(s,1,2) = "Aa" and away = Mid(s,4,5-3) = "Bb". For "A-B-C" the
                ' result is "A-B" and "C". Without a hyphen, the earlier hemmalag and bortalag
                ' values for that slot are kept.
                For ordlängd As Integer = 1 To Len(matchdata(0, matchnamn))
                    If Mid(matchdata(0, matchnamn), ordlängd, 1) = "-" Then
                        hemmalag(matchnamn + 1) = Mid(matchdata(0, matchnamn), 1, ordlängd - 1)
                        bortalag(matchnamn + 1) = Mid(matchdata(0, matchnamn), ordlängd + 1, Len(matchdata(0, matchnamn)) - (ordlängd))
                    End If
                Next
                Odds(matchnamn + 1, 1) = matchdata(1, matchnamn)
                Odds(matchnamn + 1, 2) = matchdata(2, matchnamn)
                Odds(matchnamn + 1, 3) = matchdata(3, matchnamn)
                SFT(matchnamn + 1, 1) = Val(matchdata(4, matchnamn))
                SFT(matchnamn + 1, 2) = Val(matchdata(5, matchnamn))
                SFT(matchnamn + 1, 3) = Val(matchdata(6, matchnamn))
                TTT(matchnamn + 1, 1) = matchdata(20, matchnamn)
                TTT(matchnamn + 1, 2) = matchdata(21, matchnamn)
                TTT(matchnamn + 1, 3) = matchdata(22, matchnamn)
            Next

            ' Only TextBox43 and the turnover feed the sum below; TextBox41 is shown as a dash.
            Form73.TextBox41.Text = "-"
            If jackpotItems_hamta Then
                Form73.TextBox43.Text = jackpotItems_hamta & " kr:"
            Else
                Form73.TextBox43.Text = "-"
            End If
            Form73.TextBox45.Text = omsattning_hamta & " kr:"


            ' Val reads only the leading number, so "2000000 kr:" gives 2000000 and "-" gives 0.
            ' Example: a turnover box of "2000000 kr:" and a TextBox43 of "-" give Int(2000000 *
            ' 0.65) + 0 = 1300000, shown as "1300000 kr:". For positive values Int drops the
            ' fraction.
            Form73.TextBox42.Text = Int(Val(Form73.TextBox45.Text) * 0.65) + Val(Form73.TextBox43.Text) & " kr:"
        End If


        ' Indexes 5 and above take their draw number from drawnr: index 5 maps to drawnr(0), index
        ' 6 to drawnr(1), and so on. drawnr must therefore already hold those numbers when this
        ' branch runs.
        If spelbolag = "Svenskaspel" And ListBox2.SelectedIndex > 4 Then



            Dim matchdata(30, 13) As String
            Form71.Show()
            Form71.Label1.Text = "Hämtar"
            Application.DoEvents()

            Dim json As String = "https://api.www.svenskaspel.se/external/1/draw/topptipset/draws/" & drawnr(ListBox2.SelectedIndex - 5) & "?accesskey=YOUR_ACCESS_KEY"

            Dim obj As JObject = JsonHandler.GetJsonObject(json)


            ' This response is read as one draw object, so the draw-level paths start at draw
            ' rather than draws[0].
            kupong_drawnr = JsonHandler.GetJsonSection(obj, $"draw.drawNumber")
            starttid = JsonHandler.GetJsonSection(obj, $"draw.closeTime")
            Form2.Label8.Text = starttid
            omgang = kupong_drawnr
            tipset_tillganligt = JsonHandler.GetJsonSection(obj, $"draw.drawState")
            omsattning_hamta = JsonHandler.GetJsonSection(obj, $"draw.turnover")

            ' The fund values go into slot 1 of rolloverIn and extraMoney. They feed both the
            ' Form73 display and the sum below.
            rolloverIn(1) = JsonHandler.GetJsonSection(obj, $"draw.fund.rolloverIn")
            extraMoney(1) = JsonHandler.GetJsonSection(obj, $"draw.fund.extraMoney")

            ' Reads eight events, index 0 to 7; the progress bar reaches 35 on the last one.
            For index = 0 To 7
                Form71.ProgressBar1.Value = index * 5
                Application.DoEvents()

                drawnr(index) = JsonHandler.GetJsonSection(obj, $"draw[{index}].drawNumber")
                openTime(index) = JsonHandler.GetJsonSection(obj, $"draw[{index}].openTime")
                closeTime(index) = JsonHandler.GetJsonSection(obj, $"draw[{index}].closeTime")
                matchdata(0, index) = JsonHandler.GetJsonSection(obj, $"draw.events[{index}].description")
                matchdata(1, index) = JsonHandler.GetJsonSection(obj, $"draw.events[{index}].odds['home']")
                matchdata(2, index) = JsonHandler.GetJsonSection(obj, $"draw.events[{index}].odds['draw']")
                matchdata(3, index) = JsonHandler.GetJsonSection(obj, $"draw.events[{index}].odds['away']")
                matchdata(4, index) = JsonHandler.GetJsonSection(obj, $"draw.events[{index}].distribution['home']")
                matchdata(5, index) = JsonHandler.GetJsonSection(obj, $"draw.events[{index}].distribution['draw']")
                matchdata(6, index) = JsonHandler.GetJsonSection(obj, $"draw.events[{index}].distribution['away']")
                For namn = 0 To 1
                    matchdata(10 + namn, index) = JsonHandler.GetJsonSection(obj, $"draw.events[{index}].participants[{namn}].id")
                    matchdata(12 + namn, index) = JsonHandler.GetJsonSection(obj, $"draw.events[{index}].participants[{namn}].type")
                    matchdata(14 + namn, index) = JsonHandler.GetJsonSection(obj, $"draw.events[{index}].participants[{namn}].name")
                Next
                matchdata(17, index) = JsonHandler.GetJsonSection(obj, $"draw.events[{index}].sportEventId")
                matchdata(18, index) = JsonHandler.GetJsonSection(obj, $"draw.events[{index}].sportEventStart")
                matchdata(17, index) = JsonHandler.GetJsonSection(obj, $"draw.events[{index}].sportEventId")
                matchdata(18, index) = JsonHandler.GetJsonSection(obj, $"draw.events[{index}].sportEventStart")
                matchdata(20, index) = JsonHandler.GetJsonSection(obj, $"draw.events[{index}].startOdds['home']")
                matchdata(21, index) = JsonHandler.GetJsonSection(obj, $"draw.events[{index}].startOdds['draw']")
                matchdata(22, index) = JsonHandler.GetJsonSection(obj, $"draw.events[{index}].startOdds['away']")
                matchdata(19, index) = JsonHandler.GetJsonSection(obj, $"draw.events[{index}].eventTypeDescription")
                matchstart(index + 1) = "    " & matchdata(18, index)
            Next
            ' TextBox43 shows the rollover amount and TextBox41 the extra money, each with the "
            ' kr:" suffix.
            Form73.TextBox43.Text = rolloverIn(1) & " kr:"
            Form73.TextBox41.Text = extraMoney(1) & " kr:"
            Form73.TextBox45.Text = omsattning_hamta & " kr:"


            ' Example: turnover "1000000", extra money "50000" and rollover "0" give Int(725000) +
            ' 50000 + 0 = 775000, shown as "775000 kr:". Val turns empty fund values into 0. With
            ' turnover "1234567" the product is 895061.075, and Int keeps 895061.
            Form73.TextBox42.Text = Int(Val(omsattning_hamta) * 0.725) + Val(extraMoney(1)) + Val(rolloverIn(1)) & " kr:"


            Form71.ProgressBar1.Value = 70
            Application.DoEvents()
            aktivkupongnamn = "TOPPTIPSET"
            spelobjekt = 8


            ' Same copy step as in the 13-event branches, limited to slots 1 to 8. SFT here
            ' receives the raw distribution text without Val.
            For matchnamn = 0 To 7

                Dim bokstav As Byte = 0
                For ordlängd As Integer = 1 To Len(matchdata(19, matchnamn))

                    If Mid(matchdata(19, matchnamn), ordlängd, 1) = "-" Then
                        bokstav += 1
                        If bokstav = 1 Then lottade(matchnamn + 1, bokstav) = Mid(matchdata(19, matchnamn), ordlängd - 2, 2)
                        If bokstav = 2 Then
                            lottade(matchnamn + 1, 2) = Mid(matchdata(19, matchnamn), ordlängd - 2, 2)
                            lottade(matchnamn + 1, 3) = Mid(matchdata(19, matchnamn), ordlängd + 1, 2)
                        End If
                    End If
                Next
                For ordlängd As Integer = 1 To Len(matchdata(0, matchnamn))
                    If Mid(matchdata(0, matchnamn), ordlängd, 1) = "-" Then
                        hemmalag(matchnamn + 1) = Mid(matchdata(0, matchnamn), 1, ordlängd - 1)
                        bortalag(matchnamn + 1) = Mid(matchdata(0, matchnamn), ordlängd + 1, Len(matchdata(0, matchnamn)) - (ordlängd))
                    End If
                Next
                Odds(matchnamn + 1, 1) = matchdata(1, matchnamn)
                Odds(matchnamn + 1, 2) = matchdata(2, matchnamn)
                Odds(matchnamn + 1, 3) = matchdata(3, matchnamn)
                SFT(matchnamn + 1, 1) = matchdata(4, matchnamn)
                SFT(matchnamn + 1, 2) = matchdata(5, matchnamn)
                SFT(matchnamn + 1, 3) = matchdata(6, matchnamn)
                TTT(matchnamn + 1, 1) = matchdata(20, matchnamn)
                TTT(matchnamn + 1, 2) = matchdata(21, matchnamn)
                TTT(matchnamn + 1, 3) = matchdata(22, matchnamn)
            Next
        End If


        ' Index 2 reads eight events from the first element of the draws array, with the same
        ' field layout as the other branches.
        If spelbolag = "Svenskaspel" And ListBox2.SelectedIndex = 2 Then


            Dim matchdata(30, 13) As String

            Form71.Show()
            Form71.Label1.Text = "Hämtar"
            Application.DoEvents()


            Dim json As String = "https://api.www.svenskaspel.se/external/1/draw/topptipsetstryk/draws?accesskey=YOUR_ACCESS_KEY"


            Dim obj As JObject = JsonHandler.GetJsonObject(json)

            kupong_drawnr = JsonHandler.GetJsonSection(obj, $"draws[0].drawNumber")
            starttid = JsonHandler.GetJsonSection(obj, $"draws[0].closeTime")
            tipset_tillganligt = JsonHandler.GetJsonSection(obj, $"draws[{0}].drawState")

            Form2.Label8.Text = starttid
            omgang = kupong_drawnr
            omsattning_hamta = JsonHandler.GetJsonSection(obj, $"draws[0].turnover")
            jackpotItems_hamta = JsonHandler.GetJsonSection(obj, $"draws[0].jackpotitems")
            ' Both boxes are written here and again after the dash test below, so the later values
            ' are the ones shown.
            Form73.TextBox45.Text = omsattning_hamta
            Form73.TextBox43.Text = jackpotItems_hamta


            ' Eight events, with the bar rising by 5 per event up to 35 before it is set to 70.
            For index = 0 To 7
                Form71.ProgressBar1.Value = index * 5
                Application.DoEvents()
                matchdata(0, index) = JsonHandler.GetJsonSection(obj, $"draws[{0}].events[{index}].description")
                matchdata(1, index) = JsonHandler.GetJsonSection(obj, $"draws[{0}].events[{index}].odds['home']")
                matchdata(2, index) = JsonHandler.GetJsonSection(obj, $"draws[{0}].events[{index}].odds['draw']")
                matchdata(3, index) = JsonHandler.GetJsonSection(obj, $"draws[{0}].events[{index}].odds['away']")
                matchdata(4, index) = JsonHandler.GetJsonSection(obj, $"draws[{0}].events[{index}].distribution['home']")
                matchdata(5, index) = JsonHandler.GetJsonSection(obj, $"draws[{0}].events[{index}].distribution['draw']")
                matchdata(6, index) = JsonHandler.GetJsonSection(obj, $"draws[{0}].events[{index}].distribution['away']")
                matchdata(7, index) = JsonHandler.GetJsonSection(obj, $"draws[{0}].events[{index}].newspaperAdvice['home']")
                matchdata(8, index) = JsonHandler.GetJsonSection(obj, $"draws[{0}].events[{index}].newspaperAdvice['draw']")
                matchdata(9, index) = JsonHandler.GetJsonSection(obj, $"draws[{0}].events[{index}].newspaperAdvice['away']")
                For namn = 0 To 1
                    matchdata(10 + namn, index) = JsonHandler.GetJsonSection(obj, $"draws[{0}].events[{index}].participants[{namn}].id")
                    matchdata(12 + namn, index) = JsonHandler.GetJsonSection(obj, $"draws[{0}].events[{index}].participants[{namn}].type")
                    matchdata(14 + namn, index) = JsonHandler.GetJsonSection(obj, $"draws[{0}].events[{index}].participants[{namn}].name")
                Next
                matchdata(17, index) = JsonHandler.GetJsonSection(obj, $"draws[{0}].events[{index}].sportEventId")
                matchdata(18, index) = JsonHandler.GetJsonSection(obj, $"draws[{0}].events[{index}].sportEventStart")
                matchdata(17, index) = JsonHandler.GetJsonSection(obj, $"draws[{0}].events[{index}].sportEventId")
                matchdata(18, index) = JsonHandler.GetJsonSection(obj, $"draws[{0}].events[{index}].sportEventStart")
                matchdata(20, index) = JsonHandler.GetJsonSection(obj, $"draws[{0}].events[{index}].startOdds['home']")
                matchdata(21, index) = JsonHandler.GetJsonSection(obj, $"draws[{0}].events[{index}].startOdds['draw']")
                matchdata(22, index) = JsonHandler.GetJsonSection(obj, $"draws[{0}].events[{index}].startOdds['away']")
                matchdata(19, index) = JsonHandler.GetJsonSection(obj, $"draws[{0}].events[{index}].eventTypeDescription")
                matchstart(index + 1) = "    " & matchdata(18, index)
            Next
            Form71.ProgressBar1.Value = 70
            Application.DoEvents()
            aktivkupongnamn = "TOPPTIPSETSTRYK"
            spelobjekt = 8
            ' TextBox41 is set to "-" before the sum, so it adds 0 there.
            Form73.TextBox41.Text = "-"

            ' Same dash rule as in the other branches, except that no " kr:" suffix is added to
            ' TextBox43 here.
            If jackpotItems_hamta Then
                Form73.TextBox43.Text = jackpotItems_hamta
            Else
                Form73.TextBox43.Text = "-"
            End If

            Form73.TextBox45.Text = omsattning_hamta & " kr:"


            ' The sum is Int(turnover * 0.725) plus the numeric start of TextBox41 (0 for the
            ' dash) and of TextBox43. For example, turnover "400000" with TextBox43 "-" gives
            ' 290000 + 0 + 0 = 290000, shown as "290000 kr:".
            Form73.TextBox42.Text = Int(Val(omsattning_hamta) * 0.725) + Val(Form73.TextBox41.Text) + Val(Form73.TextBox43.Text) & " kr:"

            ' Same hyphen parsing and description split as the 13-event branches, for slots 1 to
            ' 8.
            For matchnamn = 0 To 7

                Dim bokstav As Byte = 0
                For ordlängd As Integer = 1 To Len(matchdata(19, matchnamn))

                    If Mid(matchdata(19, matchnamn), ordlängd, 1) = "-" Then
                        bokstav += 1
                        If bokstav = 1 Then lottade(matchnamn + 1, bokstav) = Mid(matchdata(19, matchnamn), ordlängd - 2, 2)
                        If bokstav = 2 Then
                            lottade(matchnamn + 1, 2) = Mid(matchdata(19, matchnamn), ordlängd - 2, 2)
                            lottade(matchnamn + 1, 3) = Mid(matchdata(19, matchnamn), ordlängd + 1, 2)
                        End If
                    End If
                Next
                For ordlängd As Integer = 1 To Len(matchdata(0, matchnamn))
                    If Mid(matchdata(0, matchnamn), ordlängd, 1) = "-" Then
                        hemmalag(matchnamn + 1) = Mid(matchdata(0, matchnamn), 1, ordlängd - 1)
                        bortalag(matchnamn + 1) = Mid(matchdata(0, matchnamn), ordlängd + 1, Len(matchdata(0, matchnamn)) - (ordlängd))
                    End If
                Next
                Odds(matchnamn + 1, 1) = matchdata(1, matchnamn)
                Odds(matchnamn + 1, 2) = matchdata(2, matchnamn)
                Odds(matchnamn + 1, 3) = matchdata(3, matchnamn)
                SFT(matchnamn + 1, 1) = matchdata(4, matchnamn)
                SFT(matchnamn + 1, 2) = matchdata(5, matchnamn)
                SFT(matchnamn + 1, 3) = matchdata(6, matchnamn)
                TTT(matchnamn + 1, 1) = matchdata(20, matchnamn)
                TTT(matchnamn + 1, 2) = matchdata(21, matchnamn)
                TTT(matchnamn + 1, 3) = matchdata(22, matchnamn)
            Next
        End If


        ' Index 3 repeats the index-2 steps with its own URL and its own name in aktivkupongnamn.
        If spelbolag = "Svenskaspel" And ListBox2.SelectedIndex = 3 Then


            Dim matchdata(30, 13) As String
            Form71.Show()
            Form71.Label1.Text = "Hämtar"
            Application.DoEvents()


            Dim json As String = "https://api.www.svenskaspel.se/external/1/draw/topptipseteuropa/draws?accesskey=YOUR_ACCESS_KEY"


            Dim obj As JObject = JsonHandler.GetJsonObject(json)

            kupong_drawnr = JsonHandler.GetJsonSection(obj, $"draws[0].drawNumber")
            starttid = JsonHandler.GetJsonSection(obj, $"draws[0].closeTime")
            tipset_tillganligt = JsonHandler.GetJsonSection(obj, $"draws[{0}].drawState")

            Form2.Label8.Text = starttid
            omgang = kupong_drawnr
            omsattning_hamta = JsonHandler.GetJsonSection(obj, $"draws[0].turnover")
            jackpotItems_hamta = JsonHandler.GetJsonSection(obj, $"draws[0].jackpotitems")


            Form73.TextBox45.Text = omsattning_hamta
            Form73.TextBox43.Text = jackpotItems_hamta

            ' Eight events read from the first draw, with the same rows as index 2.
            For index = 0 To 7

                Form71.ProgressBar1.Value = index * 5
                Application.DoEvents()
                matchdata(0, index) = JsonHandler.GetJsonSection(obj, $"draws[{0}].events[{index}].description")
                matchdata(1, index) = JsonHandler.GetJsonSection(obj, $"draws[{0}].events[{index}].odds['home']")
                matchdata(2, index) = JsonHandler.GetJsonSection(obj, $"draws[{0}].events[{index}].odds['draw']")
                matchdata(3, index) = JsonHandler.GetJsonSection(obj, $"draws[{0}].events[{index}].odds['away']")
                matchdata(4, index) = JsonHandler.GetJsonSection(obj, $"draws[{0}].events[{index}].distribution['home']")
                matchdata(5, index) = JsonHandler.GetJsonSection(obj, $"draws[{0}].events[{index}].distribution['draw']")
                matchdata(6, index) = JsonHandler.GetJsonSection(obj, $"draws[{0}].events[{index}].distribution['away']")
                matchdata(7, index) = JsonHandler.GetJsonSection(obj, $"draws[{0}].events[{index}].newspaperAdvice['home']")
                matchdata(8, index) = JsonHandler.GetJsonSection(obj, $"draws[{0}].events[{index}].newspaperAdvice['draw']")
                matchdata(9, index) = JsonHandler.GetJsonSection(obj, $"draws[{0}].events[{index}].newspaperAdvice['away']")
                For namn = 0 To 1
                    matchdata(10 + namn, index) = JsonHandler.GetJsonSection(obj, $"draws[{0}].events[{index}].participants[{namn}].id")
                    matchdata(12 + namn, index) = JsonHandler.GetJsonSection(obj, $"draws[{0}].events[{index}].participants[{namn}].type")
                    matchdata(14 + namn, index) = JsonHandler.GetJsonSection(obj, $"draws[{0}].events[{index}].participants[{namn}].name")
                Next
                matchdata(17, index) = JsonHandler.GetJsonSection(obj, $"draws[{0}].events[{index}].sportEventId")
                matchdata(18, index) = JsonHandler.GetJsonSection(obj, $"draws[{0}].events[{index}].sportEventStart")
                matchdata(17, index) = JsonHandler.GetJsonSection(obj, $"draws[{0}].events[{index}].sportEventId")
                matchdata(18, index) = JsonHandler.GetJsonSection(obj, $"draws[{0}].events[{index}].sportEventStart")
                matchdata(20, index) = JsonHandler.GetJsonSection(obj, $"draws[{0}].events[{index}].startOdds['home']")
                matchdata(21, index) = JsonHandler.GetJsonSection(obj, $"draws[{0}].events[{index}].startOdds['draw']")
                matchdata(22, index) = JsonHandler.GetJsonSection(obj, $"draws[{0}].events[{index}].startOdds['away']")
                matchdata(19, index) = JsonHandler.GetJsonSection(obj, $"draws[{0}].events[{index}].eventTypeDescription")
                matchstart(index + 1) = "    " & matchdata(18, index)
            Next


            Form71.ProgressBar1.Value = 70
            Application.DoEvents()
            aktivkupongnamn = "TOPPTIPSETEUROPA"
            spelobjekt = 8



            Form73.TextBox41.Text = "-"
            ' A false or zero fetched value again shows a dash, which adds 0 to the sum below.
            If jackpotItems_hamta Then
                Form73.TextBox43.Text = jackpotItems_hamta
            Else
                Form73.TextBox43.Text = "-"
            End If
            Form73.TextBox45.Text = omsattning_hamta & " kr:"


            ' Same sum as the index-2 branch: the truncated turnover share plus the leading
            ' numbers of TextBox41 and TextBox43.
            Form73.TextBox42.Text = Int(Val(omsattning_hamta) * 0.725) + Val(Form73.TextBox41.Text) + Val(Form73.TextBox43.Text) & " kr:"

            ' Copies the eight events into the shared slots 1 to 8 with the same parsing as the
            ' index-2 branch.
            For matchnamn = 0 To 7

                Dim bokstav As Byte = 0
                For ordlängd As Integer = 1 To Len(matchdata(19, matchnamn))

                    If Mid(matchdata(19, matchnamn), ordlängd, 1) = "-" Then
                        bokstav += 1
                        If bokstav = 1 Then lottade(matchnamn + 1, bokstav) = Mid(matchdata(19, matchnamn), ordlängd - 2, 2)
                        If bokstav = 2 Then
                            lottade(matchnamn + 1, 2) = Mid(matchdata(19, matchnamn), ordlängd - 2, 2)
                            lottade(matchnamn + 1, 3) = Mid(matchdata(19, matchnamn), ordlängd + 1, 2)
                        End If
                    End If
                Next
                For ordlängd As Integer = 1 To Len(matchdata(0, matchnamn))
                    If Mid(matchdata(0, matchnamn), ordlängd, 1) = "-" Then
                        hemmalag(matchnamn + 1) = Mid(matchdata(0, matchnamn), 1, ordlängd - 1)
                        bortalag(matchnamn + 1) = Mid(matchdata(0, matchnamn), ordlängd + 1, Len(matchdata(0, matchnamn)) - (ordlängd))
                    End If
                Next
                Odds(matchnamn + 1, 1) = matchdata(1, matchnamn)
                Odds(matchnamn + 1, 2) = matchdata(2, matchnamn)
                Odds(matchnamn + 1, 3) = matchdata(3, matchnamn)
                SFT(matchnamn + 1, 1) = matchdata(4, matchnamn)
                SFT(matchnamn + 1, 2) = matchdata(5, matchnamn)
                SFT(matchnamn + 1, 3) = matchdata(6, matchnamn)
                TTT(matchnamn + 1, 1) = matchdata(20, matchnamn)
                TTT(matchnamn + 1, 2) = matchdata(21, matchnamn)
                TTT(matchnamn + 1, 3) = matchdata(22, matchnamn)

            Next
            omgang = kupong_drawnr
        End If


        ' Index 4 uses the same eight-event layout. It writes the Form73 amounts only after the
        ' copy loop has run.
        If spelbolag = "Svenskaspel" And ListBox2.SelectedIndex = 4 Then


            Dim matchdata(30, 13) As String
            Form71.Show()
            Form71.Label1.Text = "Hämtar"
            Application.DoEvents()


            Dim json As String = "https://api.www.svenskaspel.se/external/1/draw/powerplay/draws?accesskey=YOUR_ACCESS_KEY"


            Dim obj As JObject = JsonHandler.GetJsonObject(json)

            kupong_drawnr = JsonHandler.GetJsonSection(obj, $"draws[0].drawNumber")
            starttid = JsonHandler.GetJsonSection(obj, $"draws[0].closeTime")

            Form2.Label8.Text = starttid
            tipset_tillganligt = JsonHandler.GetJsonSection(obj, $"draws[{0}].drawState")

            omgang = kupong_drawnr
            omsattning_hamta = JsonHandler.GetJsonSection(obj, $"draws[0].turnover")

            jackpotItems_hamta = JsonHandler.GetJsonSection(obj, $"draws[0].jackpotitems")

            ' Eight events, index 0 to 7, with progress rising by 5 per event.
            For index = 0 To 7

                Form71.ProgressBar1.Value = index * 5
                Application.DoEvents()
                matchdata(0, index) = JsonHandler.GetJsonSection(obj, $"draws[{0}].events[{index}].description")
                matchdata(1, index) = JsonHandler.GetJsonSection(obj, $"draws[{0}].events[{index}].odds['home']")
                matchdata(2, index) = JsonHandler.GetJsonSection(obj, $"draws[{0}].events[{index}].odds['draw']")
                matchdata(3, index) = JsonHandler.GetJsonSection(obj, $"draws[{0}].events[{index}].odds['away']")
                matchdata(4, index) = JsonHandler.GetJsonSection(obj, $"draws[{0}].events[{index}].distribution['home']")
                matchdata(5, index) = JsonHandler.GetJsonSection(obj, $"draws[{0}].events[{index}].distribution['draw']")
                matchdata(6, index) = JsonHandler.GetJsonSection(obj, $"draws[{0}].events[{index}].distribution['away']")
                matchdata(7, index) = JsonHandler.GetJsonSection(obj, $"draws[{0}].events[{index}].newspaperAdvice['home']")
                matchdata(8, index) = JsonHandler.GetJsonSection(obj, $"draws[{0}].events[{index}].newspaperAdvice['draw']")
                matchdata(9, index) = JsonHandler.GetJsonSection(obj, $"draws[{0}].events[{index}].newspaperAdvice['away']")
                For namn = 0 To 1
                    matchdata(10 + namn, index) = JsonHandler.GetJsonSection(obj, $"draws[{0}].events[{index}].participants[{namn}].id")
                    matchdata(12 + namn, index) = JsonHandler.GetJsonSection(obj, $"draws[{0}].events[{index}].participants[{namn}].type")
                    matchdata(14 + namn, index) = JsonHandler.GetJsonSection(obj, $"draws[{0}].events[{index}].participants[{namn}].name")
                Next
                matchdata(17, index) = JsonHandler.GetJsonSection(obj, $"draws[{0}].events[{index}].sportEventId")
                matchdata(18, index) = JsonHandler.GetJsonSection(obj, $"draws[{0}].events[{index}].sportEventStart")
                matchdata(20, index) = JsonHandler.GetJsonSection(obj, $"draws[{0}].events[{index}].startOdds['home']")
                matchdata(21, index) = JsonHandler.GetJsonSection(obj, $"draws[{0}].events[{index}].startOdds['draw']")
                matchdata(22, index) = JsonHandler.GetJsonSection(obj, $"draws[{0}].events[{index}].startOdds['away']")
                matchdata(19, index) = JsonHandler.GetJsonSection(obj, $"draws[{0}].events[{index}].eventTypeDescription")
                matchstart(index + 1) = "    " & matchdata(18, index)
            Next
            Form71.ProgressBar1.Value = 70
            Application.DoEvents()
            aktivkupongnamn = "POWERPLAY"
            spelobjekt = 8

            ' Same hyphen parsing, description split and copy into slots 1 to 8 as the other
            ' eight-event branches.
            For matchnamn = 0 To 7

                Dim bokstav As Byte = 0
                For ordlängd As Integer = 1 To Len(matchdata(19, matchnamn))

                    If Mid(matchdata(19, matchnamn), ordlängd, 1) = "-" Then
                        bokstav += 1
                        If bokstav = 1 Then lottade(matchnamn + 1, bokstav) = Mid(matchdata(19, matchnamn), ordlängd - 2, 2)
                        If bokstav = 2 Then
                            lottade(matchnamn + 1, 2) = Mid(matchdata(19, matchnamn), ordlängd - 2, 2)
                            lottade(matchnamn + 1, 3) = Mid(matchdata(19, matchnamn), ordlängd + 1, 2)
                        End If
                    End If
                Next
                For ordlängd As Integer = 1 To Len(matchdata(0, matchnamn))
                    If Mid(matchdata(0, matchnamn), ordlängd, 1) = "-" Then
                        hemmalag(matchnamn + 1) = Mid(matchdata(0, matchnamn), 1, ordlängd - 1)
                        bortalag(matchnamn + 1) = Mid(matchdata(0, matchnamn), ordlängd + 1, Len(matchdata(0, matchnamn)) - (ordlängd))
                    End If
                Next
                Odds(matchnamn + 1, 1) = matchdata(1, matchnamn)
                Odds(matchnamn + 1, 2) = matchdata(2, matchnamn)
                Odds(matchnamn + 1, 3) = matchdata(3, matchnamn)
                SFT(matchnamn + 1, 1) = matchdata(4, matchnamn)
                SFT(matchnamn + 1, 2) = matchdata(5, matchnamn)
                SFT(matchnamn + 1, 3) = matchdata(6, matchnamn)
                TTT(matchnamn + 1, 1) = matchdata(20, matchnamn)
                TTT(matchnamn + 1, 2) = matchdata(21, matchnamn)
                TTT(matchnamn + 1, 3) = matchdata(22, matchnamn)
                matchstart(matchnamn + 1) = "    " & matchdata(18, matchnamn)
            Next


            Form73.TextBox45.Text = omsattning_hamta

            If jackpotItems_hamta Then
                Form73.TextBox43.Text = jackpotItems_hamta
            Else
                Form73.TextBox43.Text = "-"
            End If

            Form73.TextBox41.Text = "-"
            ' In this branch only the turnover share and TextBox43 are added. TextBox41 is shown
            ' as a dash and left out of the sum.
            Form73.TextBox42.Text = Int(Val(omsattning_hamta) * 0.725) + Val(Form73.TextBox43.Text) & " kr:"

        End If

1:
        ' The selection window hides itself before the other windows are reloaded.
        Me.Hide()

        ' Continues only when the shared xstegvarde_graf_FT is non-zero. Otherwise the fetched
        ' data stays in the shared arrays, and no window is reloaded, hidden or shown.
        If xstegvarde_graf_FT = 0 Then Exit Sub


        ' Reads the turnover back from its display box. Val stops at the first non-numeric
        ' character, so "1500000 kr:" becomes 1500000.
        omsattning_hamta = Val(Form73.TextBox45.Text)

        ' The Laddaform routines load each window in turn, after the shared arrays have been
        ' filled. Form16 is hidden here rather than loaded; its coupon routines run at the very
        ' end. The progress bar moves from 75 to 100 between groups of loads.
        LADDAFORM4()

        Laddaform5()
        Laddaform6()
        Laddaform7()
        Laddaform8()
        Laddaform9()
        Laddaform10()
        Laddaform11()
        Laddaform12()
        Laddaform13()
        Laddaform14()
        Laddaform15()
        Form16.Hide()
        Laddaform17()
        Form71.ProgressBar1.Value = 75
        Application.DoEvents()


        Laddaform18()
        Laddaform19()
        Laddaform20()
        Laddaform21()
        Laddaform22()
        Laddaform23()
        Laddaform24()
        Form71.ProgressBar1.Value = 80
        Application.DoEvents()
        Laddaform25()
        Laddaform26()
        Laddaform27()
        Laddaform28()
        Laddaform29()
        Laddaform30()
        Laddaform32()
        Form71.ProgressBar1.Value = 85
        Application.DoEvents()

        Laddaform33()
        Laddaform34()
        Laddaform35()
        Laddaform36()
        Laddaform37()
        Laddaform39()
        Form71.ProgressBar1.Value = 90
        Application.DoEvents()
        Laddaform40()
        Laddaform41()
        Laddaform52()
        Laddaform54()
        Laddaform55()

        Laddaform72()
        Laddaform73()
        Laddaform68()
        Laddaform70()
        Form71.ProgressBar1.Value = 100
        Application.DoEvents()
        ' Once loading is done, the progress window is hidden and its label is set to "Sparar" for
        ' its next use.
        Form71.Hide()
        Form71.Label1.Text = "Sparar"
        ' Selects the top-left cell of Form7's grid. If the grid has no rows, the resulting error
        ' is skipped under On Error Resume Next.
        Form7.DataGridView1.CurrentCell = Form7.DataGridView1(0, 0)


        ' Each aktivtformular index belongs to the form with the same number, and a set flag marks
        ' that form as open. Each open form is hidden here and its flag cleared. Both statements
        ' on a line run together whatever their order, so the order on each line has no effect.
        If aktivtformular(3) Then aktivtformular(3) = False : Me.Hide()

        If aktivtformular(8) Then aktivtformular(8) = False : Form8.Hide()
        If aktivtformular(9) Then Form9.Hide() : aktivtformular(9) = False
        If aktivtformular(10) Then Form10.Hide() : aktivtformular(10) = False
        If aktivtformular(11) Then Form11.Hide() : aktivtformular(11) = False
        If aktivtformular(12) Then Form12.Hide() : aktivtformular(12) = False
        If aktivtformular(13) Then Form13.Hide() : aktivtformular(13) = False
        If aktivtformular(14) Then Form14.Hide() : aktivtformular(14) = False
        If aktivtformular(15) Then Form15.Hide() : aktivtformular(15) = False
        If aktivtformular(16) Then Form16.Hide() : aktivtformular(16) = False
        If aktivtformular(17) Then Form17.Hide() : aktivtformular(17) = False

        If aktivtformular(19) Then aktivtformular(19) = False : Form19.Hide()
        If aktivtformular(20) Then Form20.Hide() : aktivtformular(20) = False
        If aktivtformular(21) Then Form21.Hide() : aktivtformular(21) = False
        If aktivtformular(22) Then Form22.Hide() : aktivtformular(22) = False
        If aktivtformular(23) Then aktivtformular(23) = False : Form23.Hide()
        If aktivtformular(24) Then aktivtformular(24) = False : Form24.Hide()
        If aktivtformular(25) Then Form25.Hide() : aktivtformular(25) = False
        If aktivtformular(26) Then Form26.Hide() : aktivtformular(26) = False
        If aktivtformular(27) Then aktivtformular(27) = False : Form27.Hide()
        If aktivtformular(28) Then Form28.Hide() : aktivtformular(28) = False
        If aktivtformular(29) Then aktivtformular(29) = False : Form29.Hide()
        If aktivtformular(30) Then Form30.Hide() : aktivtformular(30) = False
        If aktivtformular(31) Then Form31.Hide() : aktivtformular(31) = False
        If aktivtformular(32) Then Form32.Hide() : aktivtformular(32) = False
        If aktivtformular(33) Then Form33.Hide() : aktivtformular(33) = False
        If aktivtformular(34) Then Form34.Hide() : aktivtformular(34) = False
        If aktivtformular(35) Then Form35.Hide() : aktivtformular(35) = False
        If aktivtformular(36) Then Form36.Hide() : aktivtformular(36) = False
        If aktivtformular(37) Then Form37.Hide() : aktivtformular(37) = False
        If aktivtformular(39) Then Form39.Hide() : aktivtformular(39) = False
        If aktivtformular(41) Then Form41.Hide() : aktivtformular(41) = False
        If aktivtformular(42) Then Form42.Hide() : aktivtformular(42) = False
        If aktivtformular(43) Then Form43.Hide() : aktivtformular(43) = False
        If aktivtformular(44) Then Form44.Hide() : aktivtformular(44) = False
        If aktivtformular(45) Then Form45.Hide() : aktivtformular(45) = False
        If aktivtformular(46) Then Form46.Hide() : aktivtformular(46) = False
        If aktivtformular(47) Then aktivtformular(47) = False : Form47.Hide()
        If aktivtformular(48) Then Form48.Hide() : aktivtformular(48) = False
        If aktivtformular(49) Then Form49.Hide() : aktivtformular(49) = False
        If aktivtformular(50) Then aktivtformular(50) = False : Form50.Hide()
        If aktivtformular(51) Then Form51.Hide() : aktivtformular(51) = False
        If aktivtformular(52) Then aktivtformular(52) = False : Form52.Hide()
        If aktivtformular(53) Then Form53.Hide() : aktivtformular(53) = False
        If aktivtformular(54) Then Form54.Hide() : aktivtformular(54) = False
        If aktivtformular(55) Then aktivtformular(55) = False : Form55.Hide()
        If aktivtformular(56) Then aktivtformular(56) = False : Form56.Hide()
        If aktivtformular(57) Then aktivtformular(57) = False : Form57.Hide()
        If aktivtformular(58) Then aktivtformular(58) = False : Form58.Hide()
        If aktivtformular(59) Then aktivtformular(59) = False : Form59.Hide()
        If aktivtformular(60) Then aktivtformular(60) = False : Form60.Hide()
        If aktivtformular(61) Then aktivtformular(61) = False : Form61.Hide()
        If aktivtformular(62) Then aktivtformular(62) = False : Form62.Hide()
        If aktivtformular(63) Then aktivtformular(63) = False : Form63.Hide()
        If aktivtformular(64) Then aktivtformular(64) = False : Form64.Hide()
        If aktivtformular(65) Then Form65.Hide() : aktivtformular(65) = False
        If aktivtformular(66) Then aktivtformular(66) = False : Form66.Hide()
        If aktivtformular(71) Then aktivtformular(71) = False : Form71.Hide()
        ' formular72 is cleared while the windows are being closed, and set again just before
        ' Form72 is shown.
        formular72 = False
        If aktivtformular(70) Then aktivtformular(70) = False : Form70.Hide()

        If aktivtformular(73) Then aktivtformular(73) = False : Form73.Hide()
        If aktivtformular(76) Then aktivtformular(76) = False : Form76.Hide()
        If aktivtformular(77) Then aktivtformular(77) = False : Form77.Hide()
        If aktivtformular(19) Then aktivtformular(19) = False : Form19.Hide()


        ' Fixed layout in pixels. Form4, Form5 and Form6 stack in a column at x 140, at y 0, 347
        ' and 876. Form7 and Form18 form a second column at x 917, at y 0 and 876.
        Form4.Top = 0
        Form4.Left = 140

        Form5.Top = 347
        Form5.Left = 140
        Form5.Show()
        Form6.Top = 876
        Form6.Left = 140
        Form6.Show()
        Form7.Top = 0
        Form7.Left = 917
        Form7.Show()
        Form18.Top = 876
        Form18.Left = 917
        Form18.Show()

        formular72 = True
        Form72.Show()


        ' Form4 is sized 778 by 350 before it is shown. All four picture boxes are hidden first,
        ' and then the one matching aktivkupongnamn is made visible; the three eight-event names
        ' TOPPTIPSET, TOPPTIPSETSTRYK and TOPPTIPSETEUROPA all use PictureBox3. An empty
        ' aktivkupongnamn leaves all four hidden.
        Form4.Height = 350
        Form4.Width = 778
        Form4.Show()
        Form4.PictureBox1.Visible = False
        Form4.PictureBox2.Visible = False
        Form4.PictureBox3.Visible = False
        Form4.PictureBox4.Visible = False
        If aktivkupongnamn = "STRYKTIPSET" Then Form4.PictureBox2.Visible = True
        If aktivkupongnamn = "EUROPATIPSET" Then Form4.PictureBox1.Visible = True
        If aktivkupongnamn = "TOPPTIPSET" Then Form4.PictureBox3.Visible = True
        If aktivkupongnamn = "TOPPTIPSETSTRYK" Then Form4.PictureBox3.Visible = True
        If aktivkupongnamn = "TOPPTIPSETEUROPA" Then Form4.PictureBox3.Visible = True
        If aktivkupongnamn = "POWERPLAY" Then Form4.PictureBox4.Visible = True
        ' Marks the windows just shown as open, so that the next selection hides them through the
        ' checks above.
        aktivtformular(3) = True
        aktivtformular(4) = True
        aktivtformular(5) = True
        aktivtformular(6) = True
        aktivtformular(7) = True
        aktivtformular(18) = True
        aktivtformular(72) = True

        ' Runs only after the windows are open and spelobjekt and the match arrays are filled.
        ' Form40 and Form5 build their per-match controls. Form16 then reads the coupon data,
        ' builds the coupons and loads the two filter sets, in that order.
        Form40.skapaantalspelobjekt()
        Form5.Skapaantalspelobjekt()
        Form16.hämtakupongdata()
        Form16.skapakupongerna()
        Form16.laddagrundramsfilter()
        Form16.laddaugangsfilter()
        Exit Sub


        Form71.Hide()
        Form71.Label1.Text = "Sparar"
        Form7.DataGridView1.CurrentCell = Form7.DataGridView1(0, 0)


        If aktivtformular(3) Then aktivtformular(3) = False : Me.Hide()

        If aktivtformular(8) Then aktivtformular(8) = False : Form8.Hide()
        If aktivtformular(9) Then Form9.Hide() : aktivtformular(9) = False
        If aktivtformular(10) Then Form10.Hide() : aktivtformular(10) = False
        If aktivtformular(11) Then Form11.Hide() : aktivtformular(11) = False
        If aktivtformular(12) Then Form12.Hide() : aktivtformular(12) = False
        If aktivtformular(13) Then Form13.Hide() : aktivtformular(13) = False
        If aktivtformular(14) Then Form14.Hide() : aktivtformular(14) = False
        If aktivtformular(15) Then Form15.Hide() : aktivtformular(15) = False
        If aktivtformular(16) Then Form16.Hide() : aktivtformular(16) = False
        If aktivtformular(17) Then Form17.Hide() : aktivtformular(17) = False

        If aktivtformular(19) Then aktivtformular(19) = False : Form19.Hide()
        If aktivtformular(20) Then Form20.Hide() : aktivtformular(20) = False
        If aktivtformular(21) Then Form21.Hide() : aktivtformular(21) = False
        If aktivtformular(22) Then Form22.Hide() : aktivtformular(22) = False
        If aktivtformular(23) Then aktivtformular(23) = False : Form23.Hide()
        If aktivtformular(24) Then aktivtformular(24) = False : Form24.Hide()
        If aktivtformular(25) Then Form25.Hide() : aktivtformular(25) = False
        If aktivtformular(26) Then Form26.Hide() : aktivtformular(26) = False
        If aktivtformular(27) Then aktivtformular(27) = False : Form27.Hide()
        If aktivtformular(28) Then Form28.Hide() : aktivtformular(28) = False
        If aktivtformular(29) Then aktivtformular(29) = False : Form29.Hide()
        If aktivtformular(30) Then Form30.Hide() : aktivtformular(30) = False
        If aktivtformular(31) Then Form31.Hide() : aktivtformular(31) = False
        If aktivtformular(32) Then Form32.Hide() : aktivtformular(32) = False
        If aktivtformular(33) Then Form33.Hide() : aktivtformular(33) = False
        If aktivtformular(34) Then Form34.Hide() : aktivtformular(34) = False
        If aktivtformular(35) Then Form35.Hide() : aktivtformular(35) = False
        If aktivtformular(36) Then Form36.Hide() : aktivtformular(36) = False
        If aktivtformular(37) Then Form37.Hide() : aktivtformular(37) = False
        If aktivtformular(39) Then Form39.Hide() : aktivtformular(39) = False
        If aktivtformular(41) Then Form41.Hide() : aktivtformular(41) = False
        If aktivtformular(42) Then Form42.Hide() : aktivtformular(42) = False
        If aktivtformular(43) Then Form43.Hide() : aktivtformular(43) = False
        If aktivtformular(44) Then Form44.Hide() : aktivtformular(44) = False
        If aktivtformular(45) Then Form45.Hide() : aktivtformular(45) = False
        If aktivtformular(46) Then Form46.Hide() : aktivtformular(46) = False
        If aktivtformular(47) Then aktivtformular(47) = False : Form47.Hide()
        If aktivtformular(48) Then Form48.Hide() : aktivtformular(48) = False
        If aktivtformular(49) Then Form49.Hide() : aktivtformular(49) = False
        If aktivtformular(50) Then aktivtformular(50) = False : Form50.Hide()
        If aktivtformular(51) Then Form51.Hide() : aktivtformular(51) = False
        If aktivtformular(52) Then aktivtformular(52) = False : Form52.Hide()
        If aktivtformular(53) Then Form53.Hide() : aktivtformular(53) = False
        If aktivtformular(54) Then Form54.Hide() : aktivtformular(54) = False
        If aktivtformular(55) Then aktivtformular(55) = False : Form55.Hide()
        If aktivtformular(56) Then aktivtformular(56) = False : Form56.Hide()
        If aktivtformular(57) Then aktivtformular(57) = False : Form57.Hide()
        If aktivtformular(58) Then aktivtformular(58) = False : Form58.Hide()
        If aktivtformular(59) Then aktivtformular(59) = False : Form59.Hide()
        If aktivtformular(60) Then aktivtformular(60) = False : Form60.Hide()
        If aktivtformular(61) Then aktivtformular(61) = False : Form61.Hide()
        If aktivtformular(62) Then aktivtformular(62) = False : Form62.Hide()
        If aktivtformular(63) Then aktivtformular(63) = False : Form63.Hide()
        If aktivtformular(64) Then aktivtformular(64) = False : Form64.Hide()
        If aktivtformular(65) Then Form65.Hide() : aktivtformular(65) = False
        If aktivtformular(66) Then aktivtformular(66) = False : Form66.Hide()
        If aktivtformular(71) Then aktivtformular(71) = False : Form71.Hide()
        formular72 = False
        If aktivtformular(70) Then aktivtformular(70) = False : Form70.Hide()


        If aktivtformular(76) Then aktivtformular(76) = False : Form76.Hide()
        If aktivtformular(77) Then aktivtformular(77) = False : Form77.Hide()
        If aktivtformular(19) Then aktivtformular(19) = False : Form19.Hide()

        Top = 0
        Left = 0
        Me.Show()
        Form4.Top = 0
        Form4.Left = 140

        Form5.Top = 347
        Form5.Left = 140
        Form5.Show()
        Form6.Top = 876
        Form6.Left = 140
        Form6.Show()
        Form7.Top = 0
        Form7.Left = 917
        Form7.Show()
        Form71.Hide()
        Form40.Top = 347
        Form40.Left = 917
        Form40.Show()

        Form18.Top = 876
        Form18.Left = 917
        Form18.Show()
        formular72 = True
        Form72.Show()

        Form4.Height = 364
        Form4.Width = 773
        Form4.Show()
        Form4.PictureBox1.Visible = False
        Form4.PictureBox2.Visible = False
        Form4.PictureBox3.Visible = False
        Form4.PictureBox4.Visible = False
        If aktivkupongnamn = "STRYKTIPSET" Then Form4.PictureBox1.Visible = True
        If aktivkupongnamn = "EUROPATIPSET" Then Form4.PictureBox2.Visible = True
        If aktivkupongnamn = "TOPPTIPSET" Then Form4.PictureBox3.Visible = True
        If aktivkupongnamn = "TOPPTIPSETSTRYK" Then Form4.PictureBox3.Visible = True
        If aktivkupongnamn = "TOPPTIPSETEUROPA" Then Form4.PictureBox3.Visible = True
        If aktivkupongnamn = "POWERPLAY" Then Form4.PictureBox4.Visible = True
        aktivtformular(3) = True
        aktivtformular(4) = True
        aktivtformular(5) = True
        aktivtformular(6) = True
        aktivtformular(7) = True
        aktivtformular(18) = True
        aktivtformular(40) = True
        aktivtformular(72) = True


        Exit Sub
        Form16.skapakupongerna()
        Form16.TextBox1.Text = ""
        Form16.laddagrundramsfilter()
        Form16.laddaugangsfilter()

        On Error Resume Next

    End Sub


End Class
