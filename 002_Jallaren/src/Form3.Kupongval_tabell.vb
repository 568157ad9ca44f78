Partial Public Class Form3
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Handles a click on the coupon grid. The clicked row picks one of six branches. Each branch
    ''' reads one draw from the draw API into a local globalref table and copies it into the shared
    ''' per-match arrays (team names, Odds, SFT, TTT, lottade). It also replaces zero odds using the
    ''' public distribution and writes turnover figures to Form73. After that, every window flagged
    ''' as active is hidden, the Laddaform calls load the windows again, and they are placed and
    ''' shown. Button27 stays enabled only when every loaded match has three non-zero start odds.
    ''' </summary>
    Private Sub DataGridView1_CellContentClick(sender As System.Object, e As System.Windows.Forms.DataGridViewCellEventArgs) Handles DataGridView1.CellContentClick

        ' With probability mode off, the remembered coupon name is cleared. Every branch below
        ' then sees a different name and sets sammakupong to False, even when the same coupon row
        ' is clicked again.
        If sannolikhet_aktiverat = False Then aktivkupongnamn = ""
        SLACKFORM4()
        ' The match count is zero until a branch sets it to 13 or 8. If the clicked row matches no
        ' branch, or its draw cannot be fetched, it stays 0, so the start-odds count at the end
        ' loops zero times and neither completeness check can disable the button.
        spelobjekt = 0

        ' From here on, every runtime error is skipped and execution continues with the next
        ' statement. An empty string given to CDbl or CInt therefore leaves the target variable
        ' with its previous value instead of stopping the load. A missing JSON field reads as "0";
        ' a failed request reads as draw number 0, and the branch then stops with a message and
        ' goes to 10 with no coupon.
        On Error Resume Next

        ' pos3 indexes the events inside the read loops, 0 to 12 at most; as a Byte it never goes
        ' negative.
        Dim pos3 As Byte
        ' c counts non-zero start odds at the very end; as a local Single it starts at 0 on every
        ' click.
        Dim c As Single

        ' The parsed outcome figures are cleared before any branch writes new ones, so a
        ' description without hyphens does not show the previous coupon's figures in the rows
        ' cleared here.
        For rad = 1 To 13
            For i = 1 To 3
                lottade(rad, i) = 0
            Next
        Next
        ' The draw state is blanked first, so a failed fetch does not keep the previous coupon's
        ' state.
        tipset_tillganligt = ""
        ' The three Form73 money boxes start as "0 kr". Each branch overwrites only the boxes it
        ' has data for. If no branch runs, the turnover read back later from the box gives 0.
        Form73.TextBox41.Text = "0 kr"
        Form73.TextBox45.Text = "0 kr"
        Form73.TextBox42.Text = "0 kr"
        ' Button27 stays disabled and blank until a branch finishes. Its final state is decided
        ' after the windows are loaded.
        Form6.Button27.Enabled = False
        Form6.Button27.Text = ""
        ' Correction flags for rows 1 to 13. Column 1 is set when a start odd was copied from the
        ' current odd. Column 2 is set when a current odd was derived from the distribution. Both
        ' columns are reset on every click, so flags never carry over from the previous coupon.
        For rad = 1 To 13
            korrigeradodds(rad, 1) = False
            korrigeradodds(rad, 2) = False
        Next
        ' filter(141) is cleared now and set again near the end from sannolikhet_aktiverat, once
        ' the probability routines have run.
        filter(141) = False
        ' The grid is disabled while loading because the DoEvents calls below let queued clicks
        ' run. It is enabled again after the windows have been placed.
        DataGridView1.Enabled = False

        'Svenska spel och 
        If spelbolag = "Svenskaspel" And e.RowIndex = 0 Then 'strytipset
            ' globalref holds the raw strings for one draw: the first index is the field, the
            ' second is the event index. It is local to the branch, so nothing from a previous
            ' click survives in it.
            Dim globalref(30, 13) As String
            ' Form71 is shown before the blocking request so the user sees that loading has
            ' started.
            Form71.Show()
            Form71.Label1.Text = "Hämtar"
            ' DoEvents lets the progress window paint, because the request and all the parsing
            ' below run on the UI thread.
            My.Application.DoEvents()
            Dim pos4 As Byte
            '"Länk till hemsidan. Klicka på datum och kupongnummer"
            Dim onlinelank As String = "https://api.www.svenskaspel.se/external/1/draw/stryktipset/draws?accesskey=YOUR_ACCESS_KEY"
            ' The whole response is read once into jObj. Every field below is picked from it by a
            ' JSON path, and this branch always uses the first entry of the draws list.
            Dim jObj As Newtonsoft.Json.Linq.JObject = JsonHandler.GetJsonObject(onlinelank)
            ' Info i toppchecklistan

            kupong_drawnr = CSng(JsonHandler.GetJsonSection(jObj, $"draws[0].drawNumber"))
            ' closeTime is kept as text exactly as read and shown unchanged on Form2.
            starttid = JsonHandler.GetJsonSection(jObj, $"draws[0].closeTime")
            Form2.Label8.Text = starttid
            ' omgang follows the draw number that was just read.
            omgang = kupong_drawnr
            If kupong_drawnr = 0 Then MsgBox("Fel inläsning av kupongnumret", MsgBoxStyle.Information, "Fel") : GoTo 10
            ' Turnover is stored both as the fetched value and in omsattning. omsattning is what
            ' the Form73 turnover box is filled from after the event loop.
            omsattning_hamta = CSng(JsonHandler.GetJsonSection(jObj, $"draws[0].turnover"))
            ' The jackpot figure is kept as a string. It is shown with a " kr:" suffix after the
            ' loop.
            jackpotItems_hamta = CStr(JsonHandler.GetJsonSection(jObj, $"draws[0].jackpotitems"))
            Form73.TextBox45.Text = omsattning_hamta
            omsattning = omsattning_hamta
            ' drawState is stored as text in tipset_tillganligt and is not examined anywhere in
            ' this handler.
            tipset_tillganligt = JsonHandler.GetJsonSection(jObj, $"draws[{0}].drawState")
            ' A draw number below 4768 only raises a message box. Loading continues with whatever
            ' was read.
            If kupong_drawnr < 4768 Then MsgBox("Fel inläsning av kupongnumret", MsgBoxStyle.Information, "Fel")

            'matchinfo översta play
            For pos3 = 0 To 12
                ' The bar moves 5 per event, so it stands at 60 when event 12 is read.
                Form71.ProgressBar1.Value = pos3 * 5
                My.Application.DoEvents()
                ' Field layout per event, each triple in the order home, draw, away. Rows 1 to 3
                ' are current odds, 4 to 6 the distribution, 7 to 9 newspaper advice. Rows 10 to
                ' 15 are participant ids, types and names, with the home side first. Row 17 is the
                ' event id, 18 the start time, 19 the outcome description, 20 to 22 the start
                ' odds, and 23 to 25 the random result probability.
                globalref(1, pos3) = JsonHandler.GetJsonSection(jObj, $"draws[{0}].events[{pos3}].odds['home']")  'odds 1
                globalref(2, pos3) = JsonHandler.GetJsonSection(jObj, $"draws[{0}].events[{pos3}].odds['draw']") 'odds X
                globalref(3, pos3) = JsonHandler.GetJsonSection(jObj, $"draws[{0}].events[{pos3}].odds['away']")  'odds 2
                globalref(4, pos3) = JsonHandler.GetJsonSection(jObj, $"draws[{0}].events[{pos3}].distribution['home']")  'SFT-procent 1  ny
                globalref(5, pos3) = JsonHandler.GetJsonSection(jObj, $"draws[{0}].events[{pos3}].distribution['draw']")  'SFT-procent X  ny
                globalref(6, pos3) = JsonHandler.GetJsonSection(jObj, $"draws[{0}].events[{pos3}].distribution['away']")  'SFT-procent 2  ny
                globalref(7, pos3) = JsonHandler.GetJsonSection(jObj, $"draws[{0}].events[{pos3}].newspaperAdvice['home']") 'Experttips 1 TT
                globalref(8, pos3) = JsonHandler.GetJsonSection(jObj, $"draws[{0}].events[{pos3}].newspaperAdvice['draw']") 'Experttips X  TT
                globalref(9, pos3) = JsonHandler.GetJsonSection(jObj, $"draws[{0}].events[{pos3}].newspaperAdvice['away']") 'Experttips 2  TT ny
                ' participants[0] is taken as the home side and participants[1] as the away side
                ' in every branch.
                globalref(10, pos3) = JsonHandler.GetJsonSection(jObj, $"draws[{0}].events[{pos3}].participants[{0}].id")  'Hemlag
                globalref(12, pos3) = JsonHandler.GetJsonSection(jObj, $"draws[{0}].events[{pos3}].participants[{0}].type")
                globalref(14, pos3) = JsonHandler.GetJsonSection(jObj, $"draws[{0}].events[{pos3}].participants[{0}].name")
                globalref(11, pos3) = JsonHandler.GetJsonSection(jObj, $"draws[{0}].events[{pos3}].participants[{1}].id")   'Bortalag
                globalref(13, pos3) = JsonHandler.GetJsonSection(jObj, $"draws[{0}].events[{pos3}].participants[{1}].type")   'B-lag
                globalref(15, pos3) = JsonHandler.GetJsonSection(jObj, $"draws[{0}].events[{pos3}].participants[{1}].name")  'b-lag
                globalref(17, pos3) = JsonHandler.GetJsonSection(jObj, $"draws[{0}].events[{pos3}].sportEventId")
                globalref(18, pos3) = JsonHandler.GetJsonSection(jObj, $"draws[{0}].events[{pos3}].sportEventStart") 'DB-start WM
                globalref(20, pos3) = JsonHandler.GetJsonSection(jObj, $"draws[{0}].events[{pos3}].startOdds['home']")  'startodds
                globalref(21, pos3) = JsonHandler.GetJsonSection(jObj, $"draws[{0}].events[{pos3}].startOdds['draw']")
                globalref(22, pos3) = JsonHandler.GetJsonSection(jObj, $"draws[{0}].events[{pos3}].startOdds['away']")
                globalref(19, pos3) = JsonHandler.GetJsonSection(jObj, $"draws[{0}].events[{pos3}].eventTypeDescription") ' ufall id
                ' matchstart is 1-based, so event 0 lands in slot 1; the four leading spaces are
                ' stored as part of the text.
                matchstart(pos3 + 1) = "    " & globalref(18, pos3)
                globalref(23, pos3) = JsonHandler.GetJsonSection(jObj, $"draws[{0}].events[{pos3}].randomResultProbability['home']")  ' slump % 1
                globalref(24, pos3) = JsonHandler.GetJsonSection(jObj, $"draws[{0}].events[{pos3}].randomResultProbability['draw']") ' slump % X
                globalref(25, pos3) = JsonHandler.GetJsonSection(jObj, $"draws[{0}].events[{pos3}].randomResultProbability['away']") ' slump % 2
            Next
            'experttips procent trixie --> Trixie_JackpotTV_API

            If aktivkupongnamn = "STRYKTIPSET" Then
                ' Clicking the same coupon again keeps sannolikhet_aktiverat. Switching to a
                ' different coupon clears it, so probability mode never carries over to another
                ' game.
                sammakupong = True
            Else
                sammakupong = False
                sannolikhet_aktiverat = False
            End If

            ' The name is stored only after the comparison above. Storing it earlier would make
            ' sammakupong True on every load.
            aktivkupongnamn = "STRYKTIPSET"
            ' spelobjekt is the match count that the count loop and the completeness checks at the
            ' end rely on; this game has 13.
            spelobjekt = 13
            ' x is the 0-based event index, while the shared arrays use x + 1, so rows 1 to 13 are
            ' filled here.
            For x = 0 To 12
                ' pos4 counts the hyphens seen so far in this event's outcome description and
                ' restarts at 0 for each event.
                pos4 = 0
                ' The description is scanned one character at a time. At the first hyphen, the two
                ' characters before it go to lottade column 1. At the second hyphen, a
                ' two-character slice starting two places before it goes to column 2, and the
                ' two characters after it go to column 3. Fewer hyphens leave the remaining
                ' columns untouched.
                For pos6 = 1 To Len(globalref(19, x))
                    If Mid(globalref(19, x), pos6, 1) = "-" Then
                        pos4 += 1
                        If pos4 = 1 Then lottade(x + 1, pos4) = Mid(globalref(19, x), pos6 - 2, 2)
                        If pos4 = 2 Then
                            lottade(x + 1, 2) = Mid(globalref(19, x), pos6 - 2, 2)
                            lottade(x + 1, 3) = Mid(globalref(19, x), pos6 + 1, 2)
                        End If
                    End If
                Next

                ' Team names come from the participants' name fields read above.
                hemmalag(x + 1) = globalref(14, x)
                bortalag(x + 1) = globalref(15, x)
                ' Odds keep the API strings as they are; zeros are replaced further down.
                Odds(x + 1, 1) = globalref(1, x)
                Odds(x + 1, 2) = globalref(2, x)
                Odds(x + 1, 3) = globalref(3, x)
                ' Val turns an empty or non-numeric distribution into 0 instead of raising an
                ' error, and CInt then rounds to the nearest even value on a tie, so "33.5"
                ' becomes 34.
                SFT(x + 1, 1) = CInt(Val(globalref(4, x)))
                SFT(x + 1, 2) = CInt(Val(globalref(5, x)))
                SFT(x + 1, 3) = CInt(Val(globalref(6, x)))
                ' strtodds_varde takes the random result probabilities, and only this branch fills
                ' it.
                strtodds_varde(x + 1, 1) = globalref(23, x)
                strtodds_varde(x + 1, 2) = globalref(24, x)
                ' The away share is computed so that the three values always sum to 100. For
                ' example, home 40 and draw 30 give away 100 - 40 - 30 = 30.
                strtodds_varde(x + 1, 3) = 100 - CDbl(globalref(23, x)) - CDbl(globalref(24, x))
                ' TTT holds the start odds as strings from the API; the steps below replace zeros.
                TTT(x + 1, 1) = globalref(20, x)
                TTT(x + 1, 2) = globalref(21, x)
                TTT(x + 1, 3) = globalref(22, x)

                'korregering av strto odds som är noll

                If CDbl(TTT(x + 1, 1)) = 0 Then
                    TTT(x + 1, 1) = Odds(x + 1, 1)
                    korrigeradodds(x + 1, 1) = True
                End If

                If CDbl(TTT(x + 1, 2)) = 0 Then
                    TTT(x + 1, 2) = Odds(x + 1, 2)
                    korrigeradodds(x + 1, 1) = True
                End If

                If CDbl(TTT(x + 1, 3)) = 0 Then
                    TTT(x + 1, 3) = Odds(x + 1, 3)
                    korrigeradodds(x + 1, 1) = True
                End If
                'Strtodds via SFT - kan vara bra om dom korrigerats
                If CDbl(TTT(x + 1, 1)) = 0 And CDbl(Odds(x + 1, 1)) = 0 Then TTT(x + 1, 1) = CStr(Int(1 / CDbl(globalref(4, x)) * 10000) / 100)
                If CDbl(TTT(x + 1, 2)) = 0 And CDbl(Odds(x + 1, 2)) = 0 Then TTT(x + 1, 2) = CStr(Int(1 / CDbl(globalref(5, x)) * 10000) / 100)
                If CDbl(TTT(x + 1, 3)) = 0 And CDbl(Odds(x + 1, 3)) = 0 Then TTT(x + 1, 3) = CStr(Int(1 / CDbl(globalref(6, x)) * 10000) / 100)
                'Odds via sft Om respektive odds noll
                If CDbl(Odds(x + 1, 1)) = 0 Then
                    Odds(x + 1, 1) = CStr(Int((1 / CDbl(globalref(4, x))) * 10000) / 100)
                    korrigeradodds(x + 1, 2) = True
                End If
                If CDbl(Odds(x + 1, 2)) = 0 Then
                    Odds(x + 1, 2) = CStr(Int((1 / CDbl(globalref(5, x))) * 10000) / 100)
                    korrigeradodds(x + 1, 2) = True
                End If
                If CDbl(Odds(x + 1, 3)) = 0 Then
                    Odds(x + 1, 3) = CStr(Int((1 / CDbl(globalref(6, x))) * 10000) / 100)
                    korrigeradodds(x + 1, 2) = True
                End If

            Next

            ' This game supplies no extra-money figure, so its box shows a dash instead of the "0
            ' kr" set at the start.
            Form73.TextBox41.Text = "-"
            If jackpotItems_hamta Then
                Form73.TextBox43.Text = jackpotItems_hamta & " kr:"
            Else
                Form73.TextBox43.Text = "-"
            End If

            ' Turnover is shown with a " kr:" suffix. Later, Val reads the number back from this
            ' box and stops at the space.
            Form73.TextBox45.Text = omsattning & " kr:"
            Form73.TextBox42.Text = Int(Val(Form73.TextBox45.Text) * 0.65) + Val(Form73.TextBox43.Text) & " kr:"
            '###########################################################################################################

            skapa_sannolikheterstryktipset()
            ' Enabled here for now; after loading it is checked again against the count of
            ' non-zero start odds and the licence value.
            Form6.Button27.Enabled = True
            Form6.Button27.Text = "AI-Matrix"
        End If

        ' Grid row 2 selects this branch. It reads the same 13 events and fields as row 0 from a
        ' different game path.
        If spelbolag = "Svenskaspel" And e.RowIndex = 2 Then 'europatipset
            ' A fresh local table for this draw, laid out as in the row 0 branch.
            Dim globalref(30, 13) As String
            Form71.Show()
            Form71.Label1.Text = "Hämtar"
            My.Application.DoEvents()
            Dim pos4 As Byte
            '"Länk till hemsidan. Klicka på datum och kupongnummer"
            Dim onlinelank As String = "https://api.www.svenskaspel.se/external/1/draw/europatipset/draws?accesskey=YOUR_ACCESS_KEY"
            ' The response has the same shape as in the row 0 branch: a draws list whose first
            ' entry is used.
            Dim jObj As Newtonsoft.Json.Linq.JObject = JsonHandler.GetJsonObject(onlinelank)
            ' Info i toppchecklistan

            kupong_drawnr = CSng(JsonHandler.GetJsonSection(jObj, $"draws[0].drawNumber"))
            ' The close time is shown on Form2 exactly as read.
            starttid = JsonHandler.GetJsonSection(jObj, $"draws[0].closeTime")
            Form2.Label8.Text = starttid
            omgang = kupong_drawnr
            If kupong_drawnr = 0 Then MsgBox("Fel inläsning av kupongnumret", MsgBoxStyle.Information, "Fel") : GoTo 10
            ' Unlike the row 0 branch, omsattning is not updated here; the box is filled from
            ' omsattning_hamta after the loop.
            omsattning_hamta = CSng(JsonHandler.GetJsonSection(jObj, $"draws[0].turnover"))
            jackpotItems_hamta = CStr(JsonHandler.GetJsonSection(jObj, $"draws[0].jackpotitems"))
            ' drawState is stored but not examined here.
            tipset_tillganligt = JsonHandler.GetJsonSection(jObj, $"draws[{0}].drawState")
            If kupong_drawnr > 4760 Then MsgBox("Fel inläsning av kupongnumret", MsgBoxStyle.Information, "Fel")

            'matchinfo översta play
            For pos3 = 0 To 12
                ' The bar steps 5 per event up to 60, then jumps to 70 once all events are read.
                Form71.ProgressBar1.Value = pos3 * 5
                My.Application.DoEvents()
                ' The field layout matches the row 0 branch, so the conversion loop below works on
                ' the same rows.
                globalref(1, pos3) = JsonHandler.GetJsonSection(jObj, $"draws[{0}].events[{pos3}].odds['home']")  'odds 1
                globalref(2, pos3) = JsonHandler.GetJsonSection(jObj, $"draws[{0}].events[{pos3}].odds['draw']") 'odds X
                globalref(3, pos3) = JsonHandler.GetJsonSection(jObj, $"draws[{0}].events[{pos3}].odds['away']")  'odds 2
                globalref(4, pos3) = JsonHandler.GetJsonSection(jObj, $"draws[{0}].events[{pos3}].distribution['home']")  'SFT-procent 1  ny
                globalref(5, pos3) = JsonHandler.GetJsonSection(jObj, $"draws[{0}].events[{pos3}].distribution['draw']")  'SFT-procent X  ny
                globalref(6, pos3) = JsonHandler.GetJsonSection(jObj, $"draws[{0}].events[{pos3}].distribution['away']")  'SFT-procent 2  ny
                globalref(7, pos3) = JsonHandler.GetJsonSection(jObj, $"draws[{0}].events[{pos3}].newspaperAdvice['home']") 'Experttips 1 TT
                globalref(8, pos3) = JsonHandler.GetJsonSection(jObj, $"draws[{0}].events[{pos3}].newspaperAdvice['draw']") 'Experttips X  TT
                globalref(9, pos3) = JsonHandler.GetJsonSection(jObj, $"draws[{0}].events[{pos3}].newspaperAdvice['away']") 'Experttips 2  TT ny
                globalref(10, pos3) = JsonHandler.GetJsonSection(jObj, $"draws[{0}].events[{pos3}].participants[{0}].id")  'Hemlag
                globalref(12, pos3) = JsonHandler.GetJsonSection(jObj, $"draws[{0}].events[{pos3}].participants[{0}].type")
                globalref(14, pos3) = JsonHandler.GetJsonSection(jObj, $"draws[{0}].events[{pos3}].participants[{0}].name")
                globalref(11, pos3) = JsonHandler.GetJsonSection(jObj, $"draws[{0}].events[{pos3}].participants[{1}].id")   'Bortalag
                globalref(13, pos3) = JsonHandler.GetJsonSection(jObj, $"draws[{0}].events[{pos3}].participants[{1}].type")   'B-lag
                globalref(15, pos3) = JsonHandler.GetJsonSection(jObj, $"draws[{0}].events[{pos3}].participants[{1}].name")  'b-lag
                globalref(17, pos3) = JsonHandler.GetJsonSection(jObj, $"draws[{0}].events[{pos3}].sportEventId")
                globalref(18, pos3) = JsonHandler.GetJsonSection(jObj, $"draws[{0}].events[{pos3}].sportEventStart") 'DB-start WM
                globalref(20, pos3) = JsonHandler.GetJsonSection(jObj, $"draws[{0}].events[{pos3}].startOdds['home']") 'startodds
                globalref(21, pos3) = JsonHandler.GetJsonSection(jObj, $"draws[{0}].events[{pos3}].startOdds['draw']")
                globalref(22, pos3) = JsonHandler.GetJsonSection(jObj, $"draws[{0}].events[{pos3}].startOdds['away']")
                globalref(19, pos3) = JsonHandler.GetJsonSection(jObj, $"draws[{0}].events[{pos3}].eventTypeDescription") ' ufall id
                globalref(23, pos3) = JsonHandler.GetJsonSection(jObj, $"draws[{0}].events[{pos3}].randomResultProbability['home']")  ' slump % 1
                globalref(24, pos3) = JsonHandler.GetJsonSection(jObj, $"draws[{0}].events[{pos3}].randomResultProbability['draw']") ' slump % X
                globalref(25, pos3) = JsonHandler.GetJsonSection(jObj, $"draws[{0}].events[{pos3}].randomResultProbability['away']") ' slump % 2
                ' matchstart is 1-based, so event 0 fills slot 1.
                matchstart(pos3 + 1) = "    " & globalref(18, pos3)
            Next
            ' Marks the end of reading; DoEvents lets the bar repaint.
            Form71.ProgressBar1.Value = 70
            My.Application.DoEvents()
            'experttips procent trixie --> Trixie_JackpotTV_API

            If aktivkupongnamn = "EUROPATIPSET" Then
                ' Reloading the same game keeps probability mode; any other previous game clears
                ' it.
                sammakupong = True
            Else
                sammakupong = False
                sannolikhet_aktiverat = False
            End If

            ' The name is stored after the comparison so that the next click can detect the same
            ' game.
            aktivkupongnamn = "EUROPATIPSET"
            ' 13 matches, so the count check at the end expects 39 start odds.
            spelobjekt = 13
            For x = 0 To 12
                pos4 = 0
                ' Same hyphen scan of the outcome description as in the row 0 branch.
                For pos6 = 1 To Len(globalref(19, x))
                    If Mid(globalref(19, x), pos6, 1) = "-" Then
                        pos4 += 1
                        If pos4 = 1 Then lottade(x + 1, pos4) = Mid(globalref(19, x), pos6 - 2, 2)
                        If pos4 = 2 Then
                            lottade(x + 1, 2) = Mid(globalref(19, x), pos6 - 2, 2)
                            lottade(x + 1, 3) = Mid(globalref(19, x), pos6 + 1, 2)
                        End If
                    End If
                Next

                ' Team names come from the participant name fields.
                hemmalag(x + 1) = globalref(14, x)
                bortalag(x + 1) = globalref(15, x)
                Odds(x + 1, 1) = globalref(1, x)
                Odds(x + 1, 2) = globalref(2, x)
                Odds(x + 1, 3) = globalref(3, x)
                ' Val makes an empty distribution 0 rather than raising an error.
                SFT(x + 1, 1) = CInt(Val(globalref(4, x)))
                SFT(x + 1, 2) = CInt(Val(globalref(5, x)))
                SFT(x + 1, 3) = CInt(Val(globalref(6, x)))
                ' This branch fills no strtodds_varde, so within this handler that array keeps
                ' whatever it held before.
                TTT(x + 1, 1) = globalref(20, x)
                TTT(x + 1, 2) = globalref(21, x)
                TTT(x + 1, 3) = globalref(22, x)

                'korregering av strto odds som är noll

                If CDbl(TTT(x + 1, 1)) = 0 Then
                    ' A zero start odd takes the current odd for the same outcome.
                    TTT(x + 1, 1) = Odds(x + 1, 1)
                    korrigeradodds(x + 1, 1) = True
                End If

                If CDbl(TTT(x + 1, 2)) = 0 Then
                    TTT(x + 1, 2) = Odds(x + 1, 2)
                    korrigeradodds(x + 1, 1) = True
                End If

                If CDbl(TTT(x + 1, 3)) = 0 Then
                    TTT(x + 1, 3) = Odds(x + 1, 3)
                    korrigeradodds(x + 1, 1) = True
                End If
                'Strtodds via SFT - kan vara bra om dom korrigerats
                If CDbl(TTT(x + 1, 1)) = 0 And CDbl(Odds(x + 1, 1)) = 0 Then TTT(x + 1, 1) = CStr(Int(1 / CDbl(globalref(4, x)) * 10000) / 100)
                If CDbl(TTT(x + 1, 2)) = 0 And CDbl(Odds(x + 1, 2)) = 0 Then TTT(x + 1, 2) = CStr(Int(1 / CDbl(globalref(5, x)) * 10000) / 100)
                If CDbl(TTT(x + 1, 3)) = 0 And CDbl(Odds(x + 1, 3)) = 0 Then TTT(x + 1, 3) = CStr(Int(1 / CDbl(globalref(6, x)) * 10000) / 100)
                'Odds via sft Om respektive odds noll
                If CDbl(Odds(x + 1, 1)) = 0 Then
                    ' A zero current odd is derived from the distribution; 50 percent gives Int(1
                    ' / 50 * 10000) / 100 = 2.
                    Odds(x + 1, 1) = CStr(Int((1 / CDbl(globalref(4, x))) * 10000) / 100)
                    korrigeradodds(x + 1, 2) = True
                End If
                If CDbl(Odds(x + 1, 2)) = 0 Then
                    Odds(x + 1, 2) = CStr(Int((1 / CDbl(globalref(5, x))) * 10000) / 100)
                    korrigeradodds(x + 1, 2) = True
                End If
                If CDbl(Odds(x + 1, 3)) = 0 Then
                    Odds(x + 1, 3) = CStr(Int((1 / CDbl(globalref(6, x))) * 10000) / 100)
                    korrigeradodds(x + 1, 2) = True
                End If

            Next

            ' A dash in TextBox41 reads as 0 through Val.
            Form73.TextBox41.Text = "-"
            If jackpotItems_hamta Then
                Form73.TextBox43.Text = jackpotItems_hamta & " kr:"
            Else
                Form73.TextBox43.Text = "-"
            End If

            ' TextBox45 gets the turnover with its suffix first, because the next line reads the
            ' number back with Val.
            Form73.TextBox45.Text = omsattning_hamta & " kr:"
            ' Val reads only the digits before " kr:". A turnover of 1000000 and a jackpot of
            ' 200000 give Int(1000000 * 0.65) + 200000 = "850000 kr:". A jackpot box holding "-"
            ' counts as 0.
            Form73.TextBox42.Text = Int(Val(Form73.TextBox45.Text) * 0.65) + Val(Form73.TextBox43.Text) & " kr:"
            '###########################################################################################################

            skapa_sannolikhetereuropatipset()
            Form6.Button27.Enabled = True
            Form6.Button27.Text = "AI-Matrix"
        End If

        ' Rows from 4 up to antalspelkuponger(5) + 3 each stand for one draw of this game. With
        ' antalspelkuponger(5) = 3, rows 4, 5 and 6 land here, and row 7 onward goes to the last
        ' branch.
        If spelbolag = "Svenskaspel" And e.RowIndex > 3 And e.RowIndex < antalspelkuponger(5) + 4 Then 'stryktipset topptipset stryk
            Dim globalref(30, 13) As String
            Form71.Show()
            Form71.Label1.Text = "Hämtar"
            My.Application.DoEvents()
            Dim pos4 As Byte
            '"Länk till hemsidan. Klicka på datum och kupongnummer"
            Dim onlinelank As String = "https://api.www.svenskaspel.se/external/1/draw/topptipset/draws/" & DataGridView1.Rows(e.RowIndex).Cells(7).Value & "?accesskey=YOUR_ACCESS_KEY"
            ' The draw number comes from cell 7 of the clicked row and is placed in the request
            ' path. The response holds a single draw object, so the fields below are read under
            ' "draw." rather than "draws[0].".
            Dim jObj As Newtonsoft.Json.Linq.JObject = JsonHandler.GetJsonObject(onlinelank)
            ' Info i toppchecklistan

            kupong_drawnr = CSng(JsonHandler.GetJsonSection(jObj, $"draw.drawNumber"))
            ' The close time of the single draw is shown on Form2.
            starttid = JsonHandler.GetJsonSection(jObj, $"draw.closeTime")
            Form2.Label8.Text = starttid
            ' omgang takes the draw number read from the single draw object.
            omgang = kupong_drawnr
            If kupong_drawnr = 0 Then MsgBox("Fel inläsning av kupongnumret", MsgBoxStyle.Information, "Fel") : GoTo 10
            '###########################################################################################################

            'matchinfo översta play
            tipset_tillganligt = JsonHandler.GetJsonSection(jObj, $"draw.drawState")
            ' Turnover, rollover and extra money come from the single draw and its fund;
            ' rolloverIn and extraMoney always use slot 1.
            omsattning_hamta = CSng(JsonHandler.GetJsonSection(jObj, $"draw.turnover"))
            rolloverIn(1) = JsonHandler.GetJsonSection(jObj, $"draw.fund.rolloverIn")
            extraMoney(1) = JsonHandler.GetJsonSection(jObj, $"draw.fund.extraMoney")
            '-----------------------------------------------------------------------------------------------------------
            'matchinfo översta play

            For pos3 = 0 To 7
                ' With 8 events the bar stops at 35 before the jump to 70.
                Form71.ProgressBar1.Value = pos3 * 5
                My.Application.DoEvents()
                'Första rutan
                drawnr(pos3) = JsonHandler.GetJsonSection(jObj, $"draw[{pos3}].drawNumber")
                openTime(pos3) = JsonHandler.GetJsonSection(jObj, $"draw[{pos3}].openTime")
                closeTime(pos3) = JsonHandler.GetJsonSection(jObj, $"draw[{pos3}].closeTime")
                ' Same layout as the 13-match branches but without newspaper advice, so globalref
                ' rows 7 to 9 stay empty in this branch.
                globalref(1, pos3) = JsonHandler.GetJsonSection(jObj, $"draw.events[{pos3}].odds['home']")  'odds 1
                globalref(2, pos3) = JsonHandler.GetJsonSection(jObj, $"draw.events[{pos3}].odds['draw']") 'odds X
                globalref(3, pos3) = JsonHandler.GetJsonSection(jObj, $"draw.events[{pos3}].odds['away']")  'odds 2
                globalref(4, pos3) = JsonHandler.GetJsonSection(jObj, $"draw.events[{pos3}].distribution['home']")  'SFT-procent 1  ny
                globalref(5, pos3) = JsonHandler.GetJsonSection(jObj, $"draw.events[{pos3}].distribution['draw']")  'SFT-procent X  ny
                globalref(6, pos3) = JsonHandler.GetJsonSection(jObj, $"draw.events[{pos3}].distribution['away']")  'SFT-procent 2  ny
                globalref(10, pos3) = JsonHandler.GetJsonSection(jObj, $"draw.events[{pos3}].participants[{0}].id")  'Hemlag
                globalref(12, pos3) = JsonHandler.GetJsonSection(jObj, $"draw.events[{pos3}].participants[{0}].type")
                globalref(14, pos3) = JsonHandler.GetJsonSection(jObj, $"draw.events[{pos3}].participants[{0}].name")
                globalref(11, pos3) = JsonHandler.GetJsonSection(jObj, $"draw.events[{pos3}].participants[{1}].id")   'Bortalag
                globalref(13, pos3) = JsonHandler.GetJsonSection(jObj, $"draw.events[{pos3}].participants[{1}].type")   'B-lag
                globalref(15, pos3) = JsonHandler.GetJsonSection(jObj, $"draw.events[{pos3}].participants[{1}].name")  'b-lag
                globalref(17, pos3) = JsonHandler.GetJsonSection(jObj, $"draw.events[{pos3}].sportEventId")
                globalref(18, pos3) = JsonHandler.GetJsonSection(jObj, $"draw.events[{pos3}].sportEventStart") 'DB-start WM
                globalref(17, pos3) = JsonHandler.GetJsonSection(jObj, $"draw.events[{pos3}].sportEventId")
                globalref(18, pos3) = JsonHandler.GetJsonSection(jObj, $"draw.events[{pos3}].sportEventStart") 'DB-start WM
                globalref(20, pos3) = JsonHandler.GetJsonSection(jObj, $"draw.events[{pos3}].startOdds['home']") 'startodds
                globalref(21, pos3) = JsonHandler.GetJsonSection(jObj, $"draw.events[{pos3}].startOdds['draw']")
                globalref(22, pos3) = JsonHandler.GetJsonSection(jObj, $"draw.events[{pos3}].startOdds['away']")
                globalref(19, pos3) = JsonHandler.GetJsonSection(jObj, $"draw.events[{pos3}].eventTypeDescription") ' ufall id
                globalref(23, pos3) = JsonHandler.GetJsonSection(jObj, $"draw.events[{pos3}].randomResultProbability['home']")  ' slump % 1
                globalref(24, pos3) = JsonHandler.GetJsonSection(jObj, $"draw.events[{pos3}].randomResultProbability['draw']") ' slump % X
                globalref(25, pos3) = JsonHandler.GetJsonSection(jObj, $"draw.events[{pos3}].randomResultProbability['away']") ' slump % 2
                ' Start times fill matchstart slots 1 to 8 only.
                matchstart(pos3 + 1) = "    " & globalref(18, pos3)
            Next
            ' Rollover and extra money go, with suffixes, into the two boxes that the 13-match
            ' branches use for the jackpot and the dash.
            Form73.TextBox43.Text = rolloverIn(1) & " kr:"
            Form73.TextBox41.Text = extraMoney(1) & " kr:"
            Form73.TextBox45.Text = omsattning_hamta & " kr:"
            ' This figure is computed from the fetched variables rather than from the boxes.
            ' Turnover 200000, extra money 10000 and rollover 5000 give Int(200000 * 0.725) +
            ' 10000 + 5000 = "160000 kr:".
            Form73.TextBox42.Text = Int(Val(omsattning_hamta) * 0.725) + Val(extraMoney(1)) + Val(rolloverIn(1)) & " kr:"
            'experttips procent trixie --> Trixie_JackpotTV_API
            Form71.ProgressBar1.Value = 70
            My.Application.DoEvents()
            If aktivkupongnamn = "TOPPTIPSET" Then
                ' Same game as last time keeps probability mode; otherwise it is switched off.
                sammakupong = True
            Else
                sammakupong = False
                sannolikhet_aktiverat = False
            End If

            aktivkupongnamn = "TOPPTIPSET"

            ' 8 matches, so the count check at the end expects 24 start odds.
            spelobjekt = 8
            ' Only rows 1 to 8 of the shared arrays are written here. Rows 9 to 13 keep earlier
            ' contents, which the count loop at the end, bounded by spelobjekt, does not read.
            For x = 0 To 7
                pos4 = 0
                For pos6 = 1 To Len(globalref(19, x))
                    If Mid(globalref(19, x), pos6, 1) = "-" Then
                        pos4 += 1
                        ' The first hyphen yields the two characters before it, as in the other
                        ' branches.
                        If pos4 = 1 Then lottade(x + 1, pos4) = Mid(globalref(19, x), pos6 - 2, 2)
                        If pos4 = 2 Then
                            lottade(x + 1, 2) = Mid(globalref(19, x), pos6 - 2, 2)
                            lottade(x + 1, 3) = Mid(globalref(19, x), pos6 + 1, 2)
                        End If
                    End If
                Next

                hemmalag(x + 1) = globalref(14, x)
                bortalag(x + 1) = globalref(15, x)
                Odds(x + 1, 1) = globalref(1, x)
                Odds(x + 1, 2) = globalref(2, x)
                Odds(x + 1, 3) = globalref(3, x)
                ' CInt converts the string directly. An empty or non-numeric distribution raises
                ' an error that On Error Resume Next skips, leaving that SFT cell unchanged.
                SFT(x + 1, 1) = CInt(globalref(4, x))
                SFT(x + 1, 2) = CInt(globalref(5, x))
                SFT(x + 1, 3) = CInt(globalref(6, x))
                TTT(x + 1, 1) = globalref(20, x)
                TTT(x + 1, 2) = globalref(21, x)
                TTT(x + 1, 3) = globalref(22, x)
                'korregering av strto odds som är noll
                If CDbl(TTT(x + 1, 1)) = 0 Then
                    ' A zero start odd takes the current odd.
                    TTT(x + 1, 1) = Odds(x + 1, 1)
                    korrigeradodds(x + 1, 1) = True
                End If

                If CDbl(TTT(x + 1, 2)) = 0 Then
                    TTT(x + 1, 2) = Odds(x + 1, 2)
                    korrigeradodds(x + 1, 1) = True
                End If

                If CDbl(TTT(x + 1, 3)) = 0 Then
                    TTT(x + 1, 3) = Odds(x + 1, 3)
                    korrigeradodds(x + 1, 1) = True
                End If
                'Strtodds via SFT - kan vara bra om dom korrigerats
                If CDbl(TTT(x + 1, 1)) = 0 And CDbl(Odds(x + 1, 1)) = 0 Then TTT(x + 1, 1) = CStr(Int(1 / CDbl(globalref(4, x)) * 10000) / 100)
                If CDbl(TTT(x + 1, 2)) = 0 And CDbl(Odds(x + 1, 2)) = 0 Then TTT(x + 1, 2) = CStr(Int(1 / CDbl(globalref(5, x)) * 10000) / 100)
                If CDbl(TTT(x + 1, 3)) = 0 And CDbl(Odds(x + 1, 3)) = 0 Then TTT(x + 1, 3) = CStr(Int(1 / CDbl(globalref(6, x)) * 10000) / 100)
                'Odds via sft Om respektive odds noll
                If CDbl(Odds(x + 1, 1)) = 0 Then
                    ' A zero current odd comes from the distribution; 20 percent gives 5.
                    Odds(x + 1, 1) = CStr(Int((1 / CDbl(globalref(4, x))) * 10000) / 100)
                    korrigeradodds(x + 1, 2) = True
                End If
                If CDbl(Odds(x + 1, 2)) = 0 Then
                    Odds(x + 1, 2) = CStr(Int((1 / CDbl(globalref(5, x))) * 10000) / 100)
                    korrigeradodds(x + 1, 2) = True
                End If
                If CDbl(Odds(x + 1, 3)) = 0 Then
                    Odds(x + 1, 3) = CStr(Int((1 / CDbl(globalref(6, x))) * 10000) / 100)
                    korrigeradodds(x + 1, 2) = True
                End If
            Next
            '###########################################################################################################

            skapa_sannolikhetereuropatipset()
            ' Enabled here, then checked again against the 24 expected start odds once loading is
            ' done.
            Form6.Button27.Enabled = True
            Form6.Button27.Text = "AI-Matrix"
        End If
        ' Row 1 reads an 8-event game through the draws list form, the same as rows 0 and 2.
        If spelbolag = "Svenskaspel" And e.RowIndex = 1 Then 'topptipsetstryk
            Dim globalref(30, 13) As String
            Form71.Show()
            Form71.Label1.Text = "Hämtar"
            My.Application.DoEvents()
            Dim pos4 As Byte
            '"Länk till hemsidan. Klicka på datum och kupongnummer"
            Dim onlinelank As String = "https://api.www.svenskaspel.se/external/1/draw/topptipsetstryk/draws?accesskey=YOUR_ACCESS_KEY"
            ' The first entry of the draws list is used, as in the 13-match branches.
            Dim jObj As Newtonsoft.Json.Linq.JObject = JsonHandler.GetJsonObject(onlinelank)
            ' Info i toppchecklistan
            kupong_drawnr = CSng(JsonHandler.GetJsonSection(jObj, $"draws[0].drawNumber"))
            ' The close time is also shown on Form2.
            starttid = JsonHandler.GetJsonSection(jObj, $"draws[0].closeTime")
            tipset_tillganligt = JsonHandler.GetJsonSection(jObj, $"draws[{0}].drawState")
            Form2.Label8.Text = starttid
            omgang = kupong_drawnr
            If kupong_drawnr = 0 Then MsgBox("Fel inläsning av kupongnumret", MsgBoxStyle.Information, "Fel") : GoTo 10
            ' Turnover and jackpot are read here; the boxes below get raw values first.
            omsattning_hamta = CSng(JsonHandler.GetJsonSection(jObj, $"draws[0].turnover"))
            jackpotItems_hamta = CStr(JsonHandler.GetJsonSection(jObj, $"draws[0].jackpotitems"))

            ' These two boxes are filled without suffixes, and TextBox45 is overwritten once the
            ' events are read.
            Form73.TextBox45.Text = omsattning_hamta
            Form73.TextBox43.Text = jackpotItems_hamta

            '###########################################################################################################

            'matchinfo översta play
            For pos3 = 0 To 7
                Form71.ProgressBar1.Value = pos3 * 5
                My.Application.DoEvents()
                ' This branch also keeps the event description in globalref row 0.
                globalref(0, pos3) = JsonHandler.GetJsonSection(jObj, $"draws[{0}].events[{pos3}].description")
                globalref(1, pos3) = JsonHandler.GetJsonSection(jObj, $"draws[{0}].events[{pos3}].odds['home']")  'odds 1
                globalref(2, pos3) = JsonHandler.GetJsonSection(jObj, $"draws[{0}].events[{pos3}].odds['draw']") 'odds X
                globalref(3, pos3) = JsonHandler.GetJsonSection(jObj, $"draws[{0}].events[{pos3}].odds['away']")  'odds 2
                globalref(4, pos3) = JsonHandler.GetJsonSection(jObj, $"draws[{0}].events[{pos3}].distribution['home']")  'SFT-procent 1  ny
                globalref(5, pos3) = JsonHandler.GetJsonSection(jObj, $"draws[{0}].events[{pos3}].distribution['draw']")  'SFT-procent X  ny
                globalref(6, pos3) = JsonHandler.GetJsonSection(jObj, $"draws[{0}].events[{pos3}].distribution['away']")  'SFT-procent 2  ny
                ' Newspaper advice is read here, unlike in the single-draw branches.
                globalref(7, pos3) = JsonHandler.GetJsonSection(jObj, $"draws[{0}].events[{pos3}].newspaperAdvice['home']") 'Experttips 1 TT
                globalref(8, pos3) = JsonHandler.GetJsonSection(jObj, $"draws[{0}].events[{pos3}].newspaperAdvice['draw']") 'Experttips X  TT
                globalref(9, pos3) = JsonHandler.GetJsonSection(jObj, $"draws[{0}].events[{pos3}].newspaperAdvice['away']") 'Experttips 2  TT ny
                globalref(10, pos3) = JsonHandler.GetJsonSection(jObj, $"draws[{0}].events[{pos3}].participants[{0}].id")  'Hemlag
                globalref(12, pos3) = JsonHandler.GetJsonSection(jObj, $"draws[{0}].events[{pos3}].participants[{0}].type")
                globalref(14, pos3) = JsonHandler.GetJsonSection(jObj, $"draws[{0}].events[{pos3}].participants[{0}].name")
                globalref(11, pos3) = JsonHandler.GetJsonSection(jObj, $"draws[{0}].events[{pos3}].participants[{1}].id")   'Bortalag
                globalref(13, pos3) = JsonHandler.GetJsonSection(jObj, $"draws[{0}].events[{pos3}].participants[{1}].type")   'B-lag
                globalref(15, pos3) = JsonHandler.GetJsonSection(jObj, $"draws[{0}].events[{pos3}].participants[{1}].name")  'b-lag
                globalref(17, pos3) = JsonHandler.GetJsonSection(jObj, $"draws[{0}].events[{pos3}].sportEventId")
                globalref(18, pos3) = JsonHandler.GetJsonSection(jObj, $"draws[{0}].events[{pos3}].sportEventStart") 'DB-start WM
                globalref(17, pos3) = JsonHandler.GetJsonSection(jObj, $"draws[{0}].events[{pos3}].sportEventId")
                globalref(18, pos3) = JsonHandler.GetJsonSection(jObj, $"draws[{0}].events[{pos3}].sportEventStart") 'DB-start WM
                globalref(20, pos3) = JsonHandler.GetJsonSection(jObj, $"draws[{0}].events[{pos3}].startOdds['home']") 'startodds
                globalref(21, pos3) = JsonHandler.GetJsonSection(jObj, $"draws[{0}].events[{pos3}].startOdds['draw']")
                globalref(22, pos3) = JsonHandler.GetJsonSection(jObj, $"draws[{0}].events[{pos3}].startOdds['away']")
                globalref(19, pos3) = JsonHandler.GetJsonSection(jObj, $"draws[{0}].events[{pos3}].eventTypeDescription") ' ufall id
                globalref(23, pos3) = JsonHandler.GetJsonSection(jObj, $"draws[{0}].events[{pos3}].randomResultProbability['home']")  ' slump % 1
                globalref(24, pos3) = JsonHandler.GetJsonSection(jObj, $"draws[{0}].events[{pos3}].randomResultProbability['draw']") ' slump % X
                globalref(25, pos3) = JsonHandler.GetJsonSection(jObj, $"draws[{0}].events[{pos3}].randomResultProbability['away']") ' slump % 2
                ' matchstart slots 1 to 8 get the start times.
                matchstart(pos3 + 1) = "    " & globalref(18, pos3)
            Next
            'experttips procent trixie --> Trixie_JackpotTV_API
            Form71.ProgressBar1.Value = 70
            My.Application.DoEvents()
            If aktivkupongnamn = "TOPPTIPSETSTRYK" Then
                ' Same game as before keeps probability mode.
                sammakupong = True
            Else
                sammakupong = False
                sannolikhet_aktiverat = False
            End If

            aktivkupongnamn = "TOPPTIPSETSTRYK"

            ' 8 matches.
            spelobjekt = 8
            ' The dash is written before the sum below, which reads this box back through Val as
            ' 0.
            Form73.TextBox41.Text = "-"
            If jackpotItems_hamta Then
                Form73.TextBox43.Text = jackpotItems_hamta
            Else
                Form73.TextBox43.Text = "-"
            End If

            ' Turnover gets its suffix now, after the loop.
            Form73.TextBox45.Text = omsattning_hamta & " kr:"
            ' Both boxes are read back with Val. With turnover 200000 and a jackpot box holding
            ' 50000, the result is Int(145000) + 0 + 50000 = "195000 kr:".
            Form73.TextBox42.Text = Int(Val(omsattning_hamta) * 0.725) + Val(Form73.TextBox41.Text) + Val(Form73.TextBox43.Text) & " kr:"

            '###########################################################################################################

            For x = 0 To 7
                ' The hyphen counter is reset for each event.
                pos4 = 0
                For pos6 = 1 To Len(globalref(19, x))
                    If Mid(globalref(19, x), pos6, 1) = "-" Then
                        pos4 += 1
                        If pos4 = 1 Then lottade(x + 1, pos4) = Mid(globalref(19, x), pos6 - 2, 2)
                        If pos4 = 2 Then
                            lottade(x + 1, 2) = Mid(globalref(19, x), pos6 - 2, 2)
                            lottade(x + 1, 3) = Mid(globalref(19, x), pos6 + 1, 2)
                        End If
                    End If
                Next

                ' Team names from the participants override nothing else here.
                hemmalag(x + 1) = globalref(14, x)
                bortalag(x + 1) = globalref(15, x)
                Odds(x + 1, 1) = globalref(1, x)
                Odds(x + 1, 2) = globalref(2, x)
                Odds(x + 1, 3) = globalref(3, x)
                ' Direct CInt conversion, so a non-numeric distribution leaves SFT unchanged
                ' through the error skip.
                SFT(x + 1, 1) = CInt(globalref(4, x))
                SFT(x + 1, 2) = CInt(globalref(5, x))
                SFT(x + 1, 3) = CInt(globalref(6, x))
                TTT(x + 1, 1) = globalref(20, x)
                TTT(x + 1, 2) = globalref(21, x)
                TTT(x + 1, 3) = globalref(22, x)
                'korregering av strto odds som är noll
                If CDbl(TTT(x + 1, 1)) = 0 Then
                    ' A zero start odd is replaced by the current odd and flagged.
                    TTT(x + 1, 1) = Odds(x + 1, 1)
                    korrigeradodds(x + 1, 1) = True
                End If

                If CDbl(TTT(x + 1, 2)) = 0 Then
                    TTT(x + 1, 2) = Odds(x + 1, 2)
                    korrigeradodds(x + 1, 1) = True
                End If

                If CDbl(TTT(x + 1, 3)) = 0 Then
                    TTT(x + 1, 3) = Odds(x + 1, 3)
                    korrigeradodds(x + 1, 1) = True
                End If
                'Strtodds via SFT - kan vara bra om dom korrigerats
                If CDbl(TTT(x + 1, 1)) = 0 And CDbl(Odds(x + 1, 1)) = 0 Then TTT(x + 1, 1) = CStr(Int(1 / CDbl(globalref(4, x)) * 10000) / 100)
                If CDbl(TTT(x + 1, 2)) = 0 And CDbl(Odds(x + 1, 2)) = 0 Then TTT(x + 1, 2) = CStr(Int(1 / CDbl(globalref(5, x)) * 10000) / 100)
                If CDbl(TTT(x + 1, 3)) = 0 And CDbl(Odds(x + 1, 3)) = 0 Then TTT(x + 1, 3) = CStr(Int(1 / CDbl(globalref(6, x)) * 10000) / 100)
                'Odds via sft Om respektive odds noll
                If CDbl(Odds(x + 1, 1)) = 0 Then
                    ' A zero current odd is derived from the distribution and flagged in column 2.
                    Odds(x + 1, 1) = CStr(Int((1 / CDbl(globalref(4, x))) * 10000) / 100)
                    korrigeradodds(x + 1, 2) = True
                End If
                If CDbl(Odds(x + 1, 2)) = 0 Then
                    Odds(x + 1, 2) = CStr(Int((1 / CDbl(globalref(5, x))) * 10000) / 100)
                    korrigeradodds(x + 1, 2) = True
                End If
                If CDbl(Odds(x + 1, 3)) = 0 Then
                    Odds(x + 1, 3) = CStr(Int((1 / CDbl(globalref(6, x))) * 10000) / 100)
                    korrigeradodds(x + 1, 2) = True
                End If
            Next


        End If
        ' Row 3 reads the other 8-event game through the draws list form.
        If spelbolag = "Svenskaspel" And e.RowIndex = 3 Then 'topptipseteuropa
            Dim globalref(30, 13) As String
            Form71.Show()
            Form71.Label1.Text = "Hämtar"
            My.Application.DoEvents()
            Dim pos4 As Byte
            '"Länk till hemsidan. Klicka på datum och kupongnummer"
            Dim onlinelank As String = "https://api.www.svenskaspel.se/external/1/draw/topptipseteuropa/draws?accesskey=YOUR_ACCESS_KEY"
            ' The first entry of the draws list is used.
            Dim jObj As Newtonsoft.Json.Linq.JObject = JsonHandler.GetJsonObject(onlinelank)
            ' Info i toppchecklistan
            kupong_drawnr = CSng(JsonHandler.GetJsonSection(jObj, $"draws[0].drawNumber"))
            starttid = JsonHandler.GetJsonSection(jObj, $"draws[0].closeTime")
            ' Draw state is stored as text.
            tipset_tillganligt = JsonHandler.GetJsonSection(jObj, $"draws[{0}].drawState")
            Form2.Label8.Text = starttid
            omgang = kupong_drawnr
            If kupong_drawnr = 0 Then MsgBox("Fel inläsning av kupongnumret", MsgBoxStyle.Information, "Fel") : GoTo 10
            ' Turnover and jackpot are read before the events.
            omsattning_hamta = CSng(JsonHandler.GetJsonSection(jObj, $"draws[0].turnover"))
            jackpotItems_hamta = CStr(JsonHandler.GetJsonSection(jObj, $"draws[0].jackpotitems"))

            Form73.TextBox45.Text = omsattning_hamta
            Form73.TextBox43.Text = jackpotItems_hamta

            '###########################################################################################################

            'matchinfo översta play
            For pos3 = 0 To 7
                Form71.ProgressBar1.Value = pos3 * 5
                My.Application.DoEvents()
                ' The event description is stored in globalref row 0.
                globalref(0, pos3) = JsonHandler.GetJsonSection(jObj, $"draws[{0}].events[{pos3}].description")
                globalref(1, pos3) = JsonHandler.GetJsonSection(jObj, $"draws[{0}].events[{pos3}].odds['home']")  'odds 1
                globalref(2, pos3) = JsonHandler.GetJsonSection(jObj, $"draws[{0}].events[{pos3}].odds['draw']") 'odds X
                globalref(3, pos3) = JsonHandler.GetJsonSection(jObj, $"draws[{0}].events[{pos3}].odds['away']")  'odds 2
                globalref(4, pos3) = JsonHandler.GetJsonSection(jObj, $"draws[{0}].events[{pos3}].distribution['home']")  'SFT-procent 1  ny
                globalref(5, pos3) = JsonHandler.GetJsonSection(jObj, $"draws[{0}].events[{pos3}].distribution['draw']")  'SFT-procent X  ny
                globalref(6, pos3) = JsonHandler.GetJsonSection(jObj, $"draws[{0}].events[{pos3}].distribution['away']")  'SFT-procent 2  ny
                globalref(7, pos3) = JsonHandler.GetJsonSection(jObj, $"draws[{0}].events[{pos3}].newspaperAdvice['home']") 'Experttips 1 TT
                globalref(8, pos3) = JsonHandler.GetJsonSection(jObj, $"draws[{0}].events[{pos3}].newspaperAdvice['draw']") 'Experttips X  TT
                globalref(9, pos3) = JsonHandler.GetJsonSection(jObj, $"draws[{0}].events[{pos3}].newspaperAdvice['away']") 'Experttips 2  TT ny
                globalref(10, pos3) = JsonHandler.GetJsonSection(jObj, $"draws[{0}].events[{pos3}].participants[{0}].id")  'Hemlag
                globalref(12, pos3) = JsonHandler.GetJsonSection(jObj, $"draws[{0}].events[{pos3}].participants[{0}].type")
                globalref(14, pos3) = JsonHandler.GetJsonSection(jObj, $"draws[{0}].events[{pos3}].participants[{0}].name")
                globalref(11, pos3) = JsonHandler.GetJsonSection(jObj, $"draws[{0}].events[{pos3}].participants[{1}].id")   'Bortalag
                globalref(13, pos3) = JsonHandler.GetJsonSection(jObj, $"draws[{0}].events[{pos3}].participants[{1}].type")   'B-lag
                globalref(15, pos3) = JsonHandler.GetJsonSection(jObj, $"draws[{0}].events[{pos3}].participants[{1}].name")  'b-lag
                globalref(17, pos3) = JsonHandler.GetJsonSection(jObj, $"draws[{0}].events[{pos3}].sportEventId")
                globalref(18, pos3) = JsonHandler.GetJsonSection(jObj, $"draws[{0}].events[{pos3}].sportEventStart") 'DB-start WM
                globalref(17, pos3) = JsonHandler.GetJsonSection(jObj, $"draws[{0}].events[{pos3}].sportEventId")
                globalref(18, pos3) = JsonHandler.GetJsonSection(jObj, $"draws[{0}].events[{pos3}].sportEventStart") 'DB-start WM
                globalref(20, pos3) = JsonHandler.GetJsonSection(jObj, $"draws[{0}].events[{pos3}].startOdds['home']") 'startodds
                globalref(21, pos3) = JsonHandler.GetJsonSection(jObj, $"draws[{0}].events[{pos3}].startOdds['draw']")
                globalref(22, pos3) = JsonHandler.GetJsonSection(jObj, $"draws[{0}].events[{pos3}].startOdds['away']")
                globalref(19, pos3) = JsonHandler.GetJsonSection(jObj, $"draws[{0}].events[{pos3}].eventTypeDescription") ' ufall id
                globalref(23, pos3) = JsonHandler.GetJsonSection(jObj, $"draws[{0}].events[{pos3}].randomResultProbability['home']")  ' slump % 1
                globalref(24, pos3) = JsonHandler.GetJsonSection(jObj, $"draws[{0}].events[{pos3}].randomResultProbability['draw']") ' slump % X
                globalref(25, pos3) = JsonHandler.GetJsonSection(jObj, $"draws[{0}].events[{pos3}].randomResultProbability['away']") ' slump % 2
                ' Start times fill matchstart slots 1 to 8.
                matchstart(pos3 + 1) = "    " & globalref(18, pos3)
            Next
            'experttips procent trixie --> Trixie_JackpotTV_API
            Form71.ProgressBar1.Value = 70
            My.Application.DoEvents()
            If aktivkupongnamn = "TOPPTIPSETEUROPA" Then
                ' Same game keeps probability mode; a different one clears it.
                sammakupong = True
            Else
                sammakupong = False
                sannolikhet_aktiverat = False
            End If

            aktivkupongnamn = "TOPPTIPSETEUROPA"

            ' 8 matches.
            spelobjekt = 8
            ' The dash reads as 0 in the sum below.
            Form73.TextBox41.Text = "-"
            If jackpotItems_hamta Then
                Form73.TextBox43.Text = jackpotItems_hamta
            Else
                Form73.TextBox43.Text = "-"
            End If

            Form73.TextBox45.Text = omsattning_hamta & " kr:"
            ' Same sum as the row 1 branch: Int(turnover * 0.725) plus the two boxes read through
            ' Val.
            Form73.TextBox42.Text = Int(Val(omsattning_hamta) * 0.725) + Val(Form73.TextBox41.Text) + Val(Form73.TextBox43.Text) & " kr:"

            '###########################################################################################################

            For x = 0 To 7
                ' The hyphen counter restarts for each event.
                pos4 = 0
                For pos6 = 1 To Len(globalref(19, x))
                    If Mid(globalref(19, x), pos6, 1) = "-" Then
                        pos4 += 1
                        If pos4 = 1 Then lottade(x + 1, pos4) = Mid(globalref(19, x), pos6 - 2, 2)
                        If pos4 = 2 Then
                            lottade(x + 1, 2) = Mid(globalref(19, x), pos6 - 2, 2)
                            lottade(x + 1, 3) = Mid(globalref(19, x), pos6 + 1, 2)
                        End If
                    End If
                Next
                For pos6 = 1 To Len(globalref(0, x))
                    If Mid(globalref(0, x), pos6, 1) = "-" Then
                        hemmalag(x + 1) = Mid(globalref(0, x), 1, pos6 - 1)
                        bortalag(x + 1) = Mid(globalref(0, x), pos6 + 1, Len(globalref(0, x)))
                    End If
                Next

                hemmalag(x + 1) = globalref(14, x)
                bortalag(x + 1) = globalref(15, x)
                Odds(x + 1, 1) = globalref(1, x)
                Odds(x + 1, 2) = globalref(2, x)
                Odds(x + 1, 3) = globalref(3, x)
                ' Direct CInt conversion of the distribution.
                SFT(x + 1, 1) = CInt(globalref(4, x))
                SFT(x + 1, 2) = CInt(globalref(5, x))
                SFT(x + 1, 3) = CInt(globalref(6, x))
                TTT(x + 1, 1) = globalref(20, x)
                TTT(x + 1, 2) = globalref(21, x)
                TTT(x + 1, 3) = globalref(22, x)
                'korregering av strto odds som är noll
                If CDbl(TTT(x + 1, 1)) = 0 Then
                    ' A zero start odd takes the current odd.
                    TTT(x + 1, 1) = Odds(x + 1, 1)
                    korrigeradodds(x + 1, 1) = True
                End If

                If CDbl(TTT(x + 1, 2)) = 0 Then
                    TTT(x + 1, 2) = Odds(x + 1, 2)
                    korrigeradodds(x + 1, 1) = True
                End If

                If CDbl(TTT(x + 1, 3)) = 0 Then
                    TTT(x + 1, 3) = Odds(x + 1, 3)
                    korrigeradodds(x + 1, 1) = True
                End If
                'Strtodds via SFT - kan vara bra om dom korrigerats
                If CDbl(TTT(x + 1, 1)) = 0 And CDbl(Odds(x + 1, 1)) = 0 Then TTT(x + 1, 1) = CStr(Int(1 / CDbl(globalref(4, x)) * 10000) / 100)
                If CDbl(TTT(x + 1, 2)) = 0 And CDbl(Odds(x + 1, 2)) = 0 Then TTT(x + 1, 2) = CStr(Int(1 / CDbl(globalref(5, x)) * 10000) / 100)
                If CDbl(TTT(x + 1, 3)) = 0 And CDbl(Odds(x + 1, 3)) = 0 Then TTT(x + 1, 3) = CStr(Int(1 / CDbl(globalref(6, x)) * 10000) / 100)
                'Odds via sft Om respektive odds noll
                If CDbl(Odds(x + 1, 1)) = 0 Then
                    ' A zero current odd is derived from the distribution.
                    Odds(x + 1, 1) = CStr(Int((1 / CDbl(globalref(4, x))) * 10000) / 100)
                    korrigeradodds(x + 1, 2) = True
                End If
                If CDbl(Odds(x + 1, 2)) = 0 Then
                    Odds(x + 1, 2) = CStr(Int((1 / CDbl(globalref(5, x))) * 10000) / 100)
                    korrigeradodds(x + 1, 2) = True
                End If
                If CDbl(Odds(x + 1, 3)) = 0 Then
                    Odds(x + 1, 3) = CStr(Int((1 / CDbl(globalref(6, x))) * 10000) / 100)
                    korrigeradodds(x + 1, 2) = True
                End If
            Next
            omgang = kupong_drawnr
            '-----------------------------------------------------------------------------------------------------------
        End If
        ' Every row after the last row of the per-draw game lands here, and cell 7 of that row
        ' again supplies the draw number for the path.
        If spelbolag = "Svenskaspel" And e.RowIndex > 3 + antalspelkuponger(5) Then 'powerplay
            Dim globalref(30, 13) As String
            Form71.Show()
            Form71.Label1.Text = "Hämtar"
            My.Application.DoEvents()
            Dim pos4 As Byte
            '"Länk till hemsidan. Klicka på datum och kupongnummer"
            Dim onlinelank As String = "https://api.www.svenskaspel.se/external/1/draw/powerplay/draws/" & DataGridView1.Rows(e.RowIndex).Cells(7).Value & "?accesskey=YOUR_ACCESS_KEY"
            ' The response holds a single draw object, read under "draw.".
            Dim jObj As Newtonsoft.Json.Linq.JObject = JsonHandler.GetJsonObject(onlinelank)
            ' Info i toppchecklistan
            kupong_drawnr = CSng(JsonHandler.GetJsonSection(jObj, $"draw.drawNumber"))
            ' The close time is shown on Form2.
            starttid = JsonHandler.GetJsonSection(jObj, $"draw.closeTime")
            Form2.Label8.Text = starttid
            omgang = kupong_drawnr
            If kupong_drawnr = 0 Then MsgBox("Fel inläsning av kupongnumret", MsgBoxStyle.Information, "Fel") : GoTo 10
            '###########################################################################################################
            'matchinfo översta play
            tipset_tillganligt = JsonHandler.GetJsonSection(jObj, $"draw.drawState")
            ' Turnover, rollover and extra money come from the single draw, as in the per-draw
            ' branch above.
            omsattning_hamta = CSng(JsonHandler.GetJsonSection(jObj, $"draw.turnover"))
            rolloverIn(1) = JsonHandler.GetJsonSection(jObj, $"draw.fund.rolloverIn")
            extraMoney(1) = JsonHandler.GetJsonSection(jObj, $"draw.fund.extraMoney")
            '-----------------------------------------------------------------------------------------------------------
            'matchinfo översta play

            For pos3 = 0 To 7
                ' The bar stops at 35 for 8 events, then jumps to 70.
                Form71.ProgressBar1.Value = pos3 * 5
                My.Application.DoEvents()
                'Första rutan
                drawnr(pos3) = JsonHandler.GetJsonSection(jObj, $"draw[{pos3}].drawNumber")
                openTime(pos3) = JsonHandler.GetJsonSection(jObj, $"draw[{pos3}].openTime")
                closeTime(pos3) = JsonHandler.GetJsonSection(jObj, $"draw[{pos3}].closeTime")

                ' Same layout as the other single-draw branch, with no newspaper advice.
                globalref(1, pos3) = JsonHandler.GetJsonSection(jObj, $"draw.events[{pos3}].odds['home']")  'odds 1
                globalref(2, pos3) = JsonHandler.GetJsonSection(jObj, $"draw.events[{pos3}].odds['draw']") 'odds X
                globalref(3, pos3) = JsonHandler.GetJsonSection(jObj, $"draw.events[{pos3}].odds['away']")  'odds 2
                globalref(4, pos3) = JsonHandler.GetJsonSection(jObj, $"draw.events[{pos3}].distribution['home']")  'SFT-procent 1  ny
                globalref(5, pos3) = JsonHandler.GetJsonSection(jObj, $"draw.events[{pos3}].distribution['draw']")  'SFT-procent X  ny
                globalref(6, pos3) = JsonHandler.GetJsonSection(jObj, $"draw.events[{pos3}].distribution['away']")  'SFT-procent 2  ny
                globalref(10, pos3) = JsonHandler.GetJsonSection(jObj, $"draw.events[{pos3}].participants[{0}].id")  'Hemlag
                globalref(12, pos3) = JsonHandler.GetJsonSection(jObj, $"draw.events[{pos3}].participants[{0}].type")
                globalref(14, pos3) = JsonHandler.GetJsonSection(jObj, $"draw.events[{pos3}].participants[{0}].name")
                globalref(11, pos3) = JsonHandler.GetJsonSection(jObj, $"draw.events[{pos3}].participants[{1}].id")   'Bortalag
                globalref(13, pos3) = JsonHandler.GetJsonSection(jObj, $"draw.events[{pos3}].participants[{1}].type")   'B-lag
                globalref(15, pos3) = JsonHandler.GetJsonSection(jObj, $"draw.events[{pos3}].participants[{1}].name")  'b-lag
                globalref(17, pos3) = JsonHandler.GetJsonSection(jObj, $"draw.events[{pos3}].sportEventId")
                globalref(18, pos3) = JsonHandler.GetJsonSection(jObj, $"draw.events[{pos3}].sportEventStart") 'DB-start WM
                globalref(17, pos3) = JsonHandler.GetJsonSection(jObj, $"draw.events[{pos3}].sportEventId")
                globalref(18, pos3) = JsonHandler.GetJsonSection(jObj, $"draw.events[{pos3}].sportEventStart") 'DB-start WM
                globalref(20, pos3) = JsonHandler.GetJsonSection(jObj, $"draw.events[{pos3}].startOdds['home']") 'startodds
                globalref(21, pos3) = JsonHandler.GetJsonSection(jObj, $"draw.events[{pos3}].startOdds['draw']")
                globalref(22, pos3) = JsonHandler.GetJsonSection(jObj, $"draw.events[{pos3}].startOdds['away']")
                globalref(19, pos3) = JsonHandler.GetJsonSection(jObj, $"draw.events[{pos3}].eventTypeDescription") ' ufall id
                globalref(23, pos3) = JsonHandler.GetJsonSection(jObj, $"draw.events[{pos3}].randomResultProbability['home']")  ' slump % 1
                globalref(24, pos3) = JsonHandler.GetJsonSection(jObj, $"draw.events[{pos3}].randomResultProbability['draw']") ' slump % X
                globalref(25, pos3) = JsonHandler.GetJsonSection(jObj, $"draw.events[{pos3}].randomResultProbability['away']") ' slump % 2
                ' matchstart slots 1 to 8.
                matchstart(pos3 + 1) = "    " & globalref(18, pos3)
            Next
            ' Rollover and extra money are shown with suffixes.
            Form73.TextBox43.Text = rolloverIn(1) & " kr:"
            Form73.TextBox41.Text = extraMoney(1) & " kr:"
            Form73.TextBox45.Text = omsattning_hamta & " kr:"
            ' Same sum as the other single-draw branch, computed from the variables rather than
            ' the boxes.
            Form73.TextBox42.Text = Int(Val(omsattning_hamta) * 0.725) + Val(extraMoney(1)) + Val(rolloverIn(1)) & " kr:"

            'experttips procent trixie --> Trixie_JackpotTV_API
            Form71.ProgressBar1.Value = 70
            My.Application.DoEvents()
            If aktivkupongnamn = "POWERPLAY" Then
                ' Same game keeps probability mode; otherwise it is cleared.
                sammakupong = True
            Else
                sammakupong = False
                sannolikhet_aktiverat = False
            End If

            aktivkupongnamn = "POWERPLAY"
            ' 8 matches, so 24 start odds are expected at the end.
            spelobjekt = 8
            For x = 0 To 7
                pos4 = 0
                For pos6 = 1 To Len(globalref(19, x))
                    If Mid(globalref(19, x), pos6, 1) = "-" Then
                        pos4 += 1
                        If pos4 = 1 Then lottade(x + 1, pos4) = Mid(globalref(19, x), pos6 - 2, 2)
                        If pos4 = 2 Then
                            lottade(x + 1, 2) = Mid(globalref(19, x), pos6 - 2, 2)
                            lottade(x + 1, 3) = Mid(globalref(19, x), pos6 + 1, 2)
                        End If
                    End If
                Next
                ' Team names from the participant name fields.
                hemmalag(x + 1) = globalref(14, x)
                bortalag(x + 1) = globalref(15, x)
                Odds(x + 1, 1) = globalref(1, x)
                Odds(x + 1, 2) = globalref(2, x)
                Odds(x + 1, 3) = globalref(3, x)

                ' Direct CInt conversion; a non-numeric value is skipped.
                SFT(x + 1, 1) = CInt(globalref(4, x))
                SFT(x + 1, 2) = CInt(globalref(5, x))
                SFT(x + 1, 3) = CInt(globalref(6, x))

                TTT(x + 1, 1) = globalref(20, x)
                TTT(x + 1, 2) = globalref(21, x)
                TTT(x + 1, 3) = globalref(22, x)

                'korregering av strto odds som är noll

                If CDbl(TTT(x + 1, 1)) = 0 Then
                    ' A zero start odd takes the current odd and is flagged in column 1.
                    TTT(x + 1, 1) = Odds(x + 1, 1)
                    korrigeradodds(x + 1, 1) = True
                End If

                If CDbl(TTT(x + 1, 2)) = 0 Then
                    TTT(x + 1, 2) = Odds(x + 1, 2)
                    korrigeradodds(x + 1, 1) = True
                End If

                If CDbl(TTT(x + 1, 3)) = 0 Then
                    TTT(x + 1, 3) = Odds(x + 1, 3)
                    korrigeradodds(x + 1, 1) = True
                End If
                'Strtodds via SFT - kan vara bra om dom korrigerats
                If CDbl(TTT(x + 1, 1)) = 0 And CDbl(Odds(x + 1, 1)) = 0 Then TTT(x + 1, 1) = CStr(Int(1 / CDbl(globalref(4, x)) * 10000) / 100)
                If CDbl(TTT(x + 1, 2)) = 0 And CDbl(Odds(x + 1, 2)) = 0 Then TTT(x + 1, 2) = CStr(Int(1 / CDbl(globalref(5, x)) * 10000) / 100)
                If CDbl(TTT(x + 1, 3)) = 0 And CDbl(Odds(x + 1, 3)) = 0 Then TTT(x + 1, 3) = CStr(Int(1 / CDbl(globalref(6, x)) * 10000) / 100)
                'Odds via sft Om respektive odds noll
                If CDbl(Odds(x + 1, 1)) = 0 Then
                    ' A zero current odd is derived from the distribution and flagged in column 2.
                    Odds(x + 1, 1) = CStr(Int((1 / CDbl(globalref(4, x))) * 10000) / 100)
                    korrigeradodds(x + 1, 2) = True
                End If
                If CDbl(Odds(x + 1, 2)) = 0 Then
                    Odds(x + 1, 2) = CStr(Int((1 / CDbl(globalref(5, x))) * 10000) / 100)
                    korrigeradodds(x + 1, 2) = True
                End If
                If CDbl(Odds(x + 1, 3)) = 0 Then
                    Odds(x + 1, 3) = CStr(Int((1 / CDbl(globalref(6, x))) * 10000) / 100)
                    korrigeradodds(x + 1, 2) = True
                End If
            Next
            ' The same probability routine is used here as in the row 2 branch and the per-draw
            ' branch.
            skapa_sannolikhetereuropatipset()
            Form6.Button27.Enabled = True
            ' The button is enabled with a blank-looking text in this branch.
            Form6.Button27.Text = " "
        End If

10:     Form72.Show()
        ' Form18 is shown together with Form72 straight after the branches (or where a branch
        ' whose draw could not be fetched jumps, leaving the coupon empty), before the early-exit
        ' check below.
        Form18.Show()

        ' The coupon grid window is hidden before the other windows load.
        Me.Hide()

        ' When xstegvarde_graf_FT is zero, the handler stops here, after Form72 and Form18 are
        ' shown, and none of the windows below are loaded or placed.
        If xstegvarde_graf_FT = 0 Then Exit Sub
        ' Turnover is read back from the Form73 box, so it matches whichever branch ran. Val drops
        ' the " kr:" suffix, and if no branch ran, the "0 kr" set at the start gives 0.
        omsattning_hamta = CSng(Val(Form73.TextBox45.Text))
        ' The load calls run in a fixed order after the shared arrays are filled. Between groups
        ' the bar steps through 75, 80, 85, 90 and 100, with DoEvents so it repaints.
        LADDAFORM4()
        ' Form4's label uses the draw number read by the branch.
        Form4.Label1.Text = "Kupong nr: " & CStr(kupong_drawnr)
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
        Laddaform16()
        ' Form16 is loaded but hidden straight away.
        Form16.Hide()
        Laddaform17()
        ' First progress step after the initial window loads.
        Form71.ProgressBar1.Value = 75
        My.Application.DoEvents()
        Laddaform18()
        Laddaform19()
        Laddaform20()
        Laddaform21()
        Laddaform22()
        Laddaform23()
        Laddaform24()
        Form71.ProgressBar1.Value = 80
        My.Application.DoEvents()
        Laddaform25()
        Laddaform26()
        Laddaform27()
        Laddaform28()
        Laddaform29()
        Laddaform30()
        Laddaform31()
        Laddaform32()
        Form71.ProgressBar1.Value = 85
        My.Application.DoEvents()
        Laddaform33()
        Laddaform34()
        Laddaform35()
        Laddaform36()
        Laddaform37()
        Laddaform39()
        Form71.ProgressBar1.Value = 90
        My.Application.DoEvents()
        Laddaform40()
        Laddaform41()
        Laddaform52()
        Laddaform54()
        Laddaform55()
        Laddaform67()
        Laddaform72()
        Laddaform73()
        Laddaform68()
        Laddaform70()
        Laddaform81()
        Laddaform82()

        LADDAFORM91()
        LADDAFORM92()
        LADDAFORM93()
        LADDAFORM94()
        ' All load calls have finished.
        Form71.ProgressBar1.Value = 100
        My.Application.DoEvents()
        ' The progress window is hidden and its label set to "Sparar" for its next use.
        Form71.Hide()
        Form71.Label1.Text = "Sparar"
        ' The first cell of Form7's grid becomes current.
        Form7.DataGridView1.CurrentCell = Form7.DataGridView1.Item(0, 0)
        ' From here on, every window flagged in aktivtformular is hidden and its flag cleared, so
        ' nothing from the previous layout stays on screen. The flags for the windows shown below
        ' are set again afterwards.
        If aktivtformular(3) = True Then
            aktivtformular(3) = False
            Me.Hide()
        End If

        If aktivtformular(8) = True Then
            aktivtformular(8) = False
            Form8.Hide()
        End If

        If aktivtformular(9) = True Then Form9.Hide() : aktivtformular(9) = False
        If aktivtformular(10) = True Then Form10.Hide() : aktivtformular(10) = False
        If aktivtformular(11) = True Then Form11.Hide() : aktivtformular(11) = False
        If aktivtformular(12) = True Then Form12.Hide() : aktivtformular(12) = False
        If aktivtformular(13) = True Then Form13.Hide() : aktivtformular(13) = False
        If aktivtformular(14) = True Then Form14.Hide() : aktivtformular(14) = False
        If aktivtformular(15) = True Then Form15.Hide() : aktivtformular(15) = False
        If aktivtformular(16) = True Then Form16.Hide() : aktivtformular(16) = False
        If aktivtformular(17) = True Then Form17.Hide() : aktivtformular(17) = False

        If aktivtformular(19) = True Then
            aktivtformular(19) = False
            Form19.Hide()
        End If

        If aktivtformular(20) = True Then Form20.Hide() : aktivtformular(20) = False
        If aktivtformular(21) = True Then Form21.Hide() : aktivtformular(21) = False
        If aktivtformular(22) = True Then Form22.Hide() : aktivtformular(22) = False

        If aktivtformular(23) = True Then
            aktivtformular(23) = False
            Form23.Hide()
        End If

        If aktivtformular(24) = True Then
            aktivtformular(24) = False
            Form24.Hide()
        End If

        If aktivtformular(25) = True Then Form25.Hide() : aktivtformular(25) = False
        If aktivtformular(26) = True Then Form26.Hide() : aktivtformular(26) = False

        If aktivtformular(27) = True Then
            aktivtformular(27) = False
            Form27.Hide()
        End If

        If aktivtformular(28) = True Then Form28.Hide() : aktivtformular(28) = False

        If aktivtformular(29) = True Then
            aktivtformular(29) = False
            Form29.Hide()
        End If

        If aktivtformular(30) = True Then Form30.Hide() : aktivtformular(30) = False
        If aktivtformular(31) = True Then Form31.Hide() : aktivtformular(31) = False
        If aktivtformular(32) = True Then Form32.Hide() : aktivtformular(32) = False
        If aktivtformular(33) = True Then Form33.Hide() : aktivtformular(33) = False
        If aktivtformular(34) = True Then Form34.Hide() : aktivtformular(34) = False
        If aktivtformular(35) = True Then Form35.Hide() : aktivtformular(35) = False
        If aktivtformular(36) = True Then Form36.Hide() : aktivtformular(36) = False
        If aktivtformular(37) = True Then Form37.Hide() : aktivtformular(37) = False
        If aktivtformular(39) = True Then Form39.Hide() : aktivtformular(39) = False
        If aktivtformular(41) = True Then Form41.Hide() : aktivtformular(41) = False
        If aktivtformular(42) = True Then Form42.Hide() : aktivtformular(42) = False
        If aktivtformular(43) = True Then Form43.Hide() : aktivtformular(43) = False
        If aktivtformular(44) = True Then Form44.Hide() : aktivtformular(44) = False
        If aktivtformular(45) = True Then Form45.Hide() : aktivtformular(45) = False
        If aktivtformular(46) = True Then Form46.Hide() : aktivtformular(46) = False

        If aktivtformular(47) = True Then
            aktivtformular(47) = False
            Form47.Hide()
        End If

        If aktivtformular(48) = True Then Form48.Hide() : aktivtformular(48) = False
        If aktivtformular(49) = True Then Form49.Hide() : aktivtformular(49) = False

        If aktivtformular(50) = True Then
            aktivtformular(50) = False
            Form50.Hide()
        End If

        If aktivtformular(51) = True Then Form51.Hide() : aktivtformular(51) = False

        If aktivtformular(52) = True Then
            aktivtformular(52) = False
            Form52.Hide()
        End If

        If aktivtformular(53) = True Then Form53.Hide() : aktivtformular(53) = False
        If aktivtformular(54) = True Then Form54.Hide() : aktivtformular(54) = False

        If aktivtformular(55) = True Then
            aktivtformular(55) = False
            Form55.Hide()
        End If

        If aktivtformular(56) = True Then
            aktivtformular(56) = False
            Form56.Hide()
        End If

        If aktivtformular(57) = True Then
            aktivtformular(57) = False
            Form57.Hide()
        End If

        If aktivtformular(58) = True Then
            aktivtformular(58) = False
            Form58.Hide()
        End If

        If aktivtformular(59) = True Then
            aktivtformular(59) = False
            Form59.Hide()
        End If

        If aktivtformular(60) = True Then
            aktivtformular(60) = False
            Form60.Hide()
        End If

        If aktivtformular(61) = True Then
            aktivtformular(61) = False
            Form61.Hide()
        End If

        If aktivtformular(62) = True Then
            aktivtformular(62) = False
            Form62.Hide()
        End If

        If aktivtformular(63) = True Then
            aktivtformular(63) = False
            Form63.Hide()
        End If

        If aktivtformular(64) = True Then
            aktivtformular(64) = False
            Form64.Hide()
        End If

        If aktivtformular(65) = True Then Form65.Hide() : aktivtformular(65) = False

        If aktivtformular(66) = True Then
            aktivtformular(66) = False
            Form66.Hide()
        End If

        If aktivtformular(71) = True Then
            aktivtformular(71) = False
            Form71.Hide()
        End If

        ' formular72 stays False while windows are hidden and is set True just before Form72 is
        ' shown again.
        formular72 = False
        If aktivtformular(70) = True Then
            aktivtformular(70) = False
            Form70.Hide()
        End If

        If aktivtformular(73) = True Then
            aktivtformular(73) = False
            Form73.Hide()
        End If

        If aktivtformular(76) = True Then
            aktivtformular(76) = False
            Form76.Hide()
        End If

        If aktivtformular(77) = True Then
            aktivtformular(77) = False
            Form77.Hide()
        End If
        If aktivtformular(19) = True Then
            aktivtformular(19) = False
            Form19.Hide()
        End If

        If aktivtformular(81) = True Then
            aktivtformular(81) = False
            Form81.Hide()
        End If

        ' Fixed layout: Form4 top left at left 140, with Form5 and Form6 below it at tops 347 and
        ' 876. Form7 and Form18 form a second column at left 917, with tops 0 and 876.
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
        ' The flag is set back before Form72 is shown.
        formular72 = True
        Form72.Show()


        ' Form4 is sized 778 by 350, so its bottom edge at 350 slightly overlaps Form5 at top 347.
        Form4.Height = 350
        Form4.Width = 778
        Form4.Show()
        ' All five logos are hidden first, then one is shown for the loaded game. The three
        ' per-draw variants share PictureBox3, and PictureBox5 is never shown here.
        Form4.PictureBox1.Visible = False
        Form4.PictureBox2.Visible = False
        Form4.PictureBox3.Visible = False
        Form4.PictureBox4.Visible = False
        Form4.PictureBox5.Visible = False
        If aktivkupongnamn = "STRYKTIPSET" Then Form4.PictureBox2.Visible = True
        If aktivkupongnamn = "EUROPATIPSET" Then Form4.PictureBox1.Visible = True
        If aktivkupongnamn = "TOPPTIPSET" Then Form4.PictureBox3.Visible = True
        If aktivkupongnamn = "TOPPTIPSETSTRYK" Then Form4.PictureBox3.Visible = True
        If aktivkupongnamn = "TOPPTIPSETEUROPA" Then Form4.PictureBox3.Visible = True
        If aktivkupongnamn = "POWERPLAY" Then Form4.PictureBox4.Visible = True
        ' These flags mark the windows now on screen, so the next click hides them in the section
        ' above.
        aktivtformular(3) = True
        aktivtformular(4) = True
        aktivtformular(5) = True
        aktivtformular(6) = True
        aktivtformular(7) = True
        aktivtformular(18) = True
        aktivtformular(40) = True
        aktivtformular(72) = True
        ' Called after spelobjekt has been set, so both forms use the match count of the coupon
        ' just loaded.
        Form40.skapaantalspelobjekt()
        Form5.Skapaantalspelobjekt()

        ' With probability mode off, both buttons are reset to white. The block below sets the
        ' final colour either way.
        If sannolikhet_aktiverat = False Then Form6.Button27.BackColor = Color.White
        If sannolikhet_aktiverat = False Then Form95.Button1.BackColor = Color.White
        ' Form16's filters are set up once the new coupon is in place.
        Form16.laddagrundramsfilter()
        Form16.laddaugangsfilter()
        ' The grid accepts clicks again.
        DataGridView1.Enabled = True
        Form71.Hide()
        ' Probability tables are built again only for the three names listed; the other names get
        ' no build at this point.
        If aktivkupongnamn = "TOPPTIPSET" Then skapa_sannolikhetertopptipset()
        If aktivkupongnamn = "STRYKTIPSET" Then skapa_sannolikheterstryktipset()
        If aktivkupongnamn = "EUROPATIPSET" Then skapa_sannolikhetereuropatipset()
        ' The probability state sets the button colours, Form95's label and filter(141), so all
        ' four always agree with sannolikhet_aktiverat after a load.
        If sannolikhet_aktiverat Then
            Form95.Button1.Text = "Aktiverad"
            Form95.Button1.BackColor = Color.Gold
            filter(141) = True
            Form6.Button27.BackColor = Color.Gold
        Else
            Form95.Button1.BackColor = Color.White
            filter(141) = False
            Form6.Button27.BackColor = Color.White
            Form95.Button1.Text = "Inaktiverad"
        End If

        ' Form2.Stoppared runs once loading is complete.
        Form2.Stoppared()
        ' Enabled here, then disabled again below if any start odd is missing or the licence value
        ' matches.
        Form6.Button27.Enabled = True

        ' Counts non-zero start odds over the loaded matches; a complete coupon has three per
        ' match.
        For pos4 = 1 To spelobjekt
            ' Comparing a string with 0 converts it to a number. An empty start odd raises a
            ' conversion error that is skipped, so it is not counted.
            If TTT(pos4, 1) <> 0 Then c = c + 1
            If TTT(pos4, 2) <> 0 Then c = c + 1
            If TTT(pos4, 3) <> 0 Then c = c + 1
        Next

        ' 13 matches need 13 × 3 = 39 non-zero start odds. A single zero, giving 38, turns the
        ' button tomato and disables it.
        If spelobjekt = 13 And c < 39 Then
            Form6.Button27.BackColor = Color.Tomato
            Form6.Button27.Enabled = False
        End If

        ' 8 matches need 8 × 3 = 24; 23 or fewer disable the button.
        If spelobjekt = 8 And c < 24 Then
            Form6.Button27.Enabled = False
            Form6.Button27.BackColor = Color.Tomato
        End If
        ' For licensen "2", "3" or "4", the button is blanked and disabled regardless of the
        ' checks above, and the handler ends.
        If licensen = "2" Or licensen = "3" Or licensen = "4" Then
            Form6.Button27.Text = ""
            Form6.Button27.Enabled = False
            Exit Sub
        End If
    End Sub

End Class
