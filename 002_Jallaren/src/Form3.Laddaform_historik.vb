Imports System.IO
Imports System.Data.OleDb
Imports System.Object
Imports System.Math
Imports System.Threading.Timer
Imports Newtonsoft.Json
Imports System.Drawing
Imports System.Windows.Forms

Partial Public Class Form3
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Hides the form before laying it out, adds empty grid rows and fixes the column widths of
    ''' DataGridView4, then loads both data files. The count left in
    ''' statistik_antalet_kombinationer_grundram at the end is the result other code reads.
    ''' </summary>
    Public Sub laddaform80()

        Form80.Hide()

        Form80.Top = 347
        Form80.Left = 140

        Form80.DataGridView1.Rows.Add(140)
        Form80.DataGridView3.Rows.Add(4)
        Form80.DataGridView4.Rows.Add(13)
        ' Columns 8, 12, 16, 20, 24 and 28 are only 5 pixels wide, so they act as thin gaps; from
        ' column 9 on they split the wider columns into groups of three.
        Form80.DataGridView4.Columns(0).Width = 40
        Form80.DataGridView4.Columns(1).Width = 120
        Form80.DataGridView4.Columns(2).Width = 120
        Form80.DataGridView4.Columns(3).Width = 55
        Form80.DataGridView4.Columns(4).Width = 55
        Form80.DataGridView4.Columns(5).Width = 55
        Form80.DataGridView4.Columns(6).Width = 50
        Form80.DataGridView4.Columns(7).Width = 50
        Form80.DataGridView4.Columns(8).Width = 5
        Form80.DataGridView4.Columns(9).Width = 50
        Form80.DataGridView4.Columns(10).Width = 50
        Form80.DataGridView4.Columns(11).Width = 50
        Form80.DataGridView4.Columns(12).Width = 5
        Form80.DataGridView4.Columns(13).Width = 52
        Form80.DataGridView4.Columns(14).Width = 52
        Form80.DataGridView4.Columns(15).Width = 52
        Form80.DataGridView4.Columns(16).Width = 5
        Form80.DataGridView4.Columns(17).Width = 58
        Form80.DataGridView4.Columns(18).Width = 58
        Form80.DataGridView4.Columns(19).Width = 58
        Form80.DataGridView4.Columns(20).Width = 5
        Form80.DataGridView4.Columns(21).Width = 58
        Form80.DataGridView4.Columns(22).Width = 58
        Form80.DataGridView4.Columns(23).Width = 58
        Form80.DataGridView4.Columns(24).Width = 5

        Form80.DataGridView4.Columns(25).Width = 65
        Form80.DataGridView4.Columns(26).Width = 65
        Form80.DataGridView4.Columns(27).Width = 65
        Form80.DataGridView4.Columns(28).Width = 5
        Form80.DataGridView4.Columns(29).Width = 65
        Form80.DataGridView4.Columns(30).Width = 65
        Form80.DataGridView4.Columns(31).Width = 65

        Dim rad, i, h As Integer
        ' Writes the match number, padded with four leading spaces, into the first cell of
        ' thirteen rows, so row 0 shows "    1" and row 12 shows "    13".
        For i = 1 To 13
            Form80.DataGridView4.Rows(i - 1).Cells(0).Value = "    " & i
        Next

        Dim strS As String
        Dim bb As Single
        Dim aa(30), cc(20) As String
        Dim tt_sk As Byte
        ' Only the Stryktipset result table is blanked here, for rows 1 to 5000; Europatipset
        ' results are not cleared, so any rows set before this call still count at the end.
        For i = 1 To 5000
            For h = 1 To 13
                statistik_rattrad_stryktipset(i, h) = ""
            Next
        Next

        rad = 1

        Using sr As StreamReader = File.OpenText(exePath + "\databas\Resultat_databas1.txt")
            While sr.EndOfStream = False

                'ENDOMRADE TABORT ALLA RAD PA KUPONGNAMN
                For i = 1 To 19
                    ' Fields 1 to 19 are emptied for every line because the splitter appends
                    ' characters to them. Without this, a short line would keep text from the line
                    ' before.
                    aa(i) = ""
                Next

                bb = 1
                strS = sr.ReadLine()

                ' Splits the line on semicolons by walking it one character at a time. bb is the
                ' 1-based field number, and characters of field 20 or later are dropped. For
                ' "STRYKTIPSET;12;x;3;..." this gives aa(1) "STRYKTIPSET", aa(2) "12" and aa(4)
                ' "3".
                For i = 1 To Len(strS)

                    If Mid(strS, i, 1) = ";" Then
                        bb = bb + 1
                    Else
                        If bb < 20 Then
                            aa(bb) += Mid(strS, i, 1)
                        End If
                    End If
                Next

                ' Val returns 0 when the text does not start with a number, so such a line lands
                ' in row 0 or match 0. A match field outside 0 to 255 throws an OverflowException
                ' when it is stored in the Byte tt_sk.
                rad = Val(aa(2))                'POSTNR
                tt_sk = Val(aa(4))              'MAC
                ' Resetting the counter on every line means it is zero when the final counting
                ' loop starts, as long as the results file has at least one line. With an empty
                ' file the old value is kept and added to.
                statistik_antalet_kombinationer_grundram = 0



                ' The coupon name is compared in upper case, so any casing in the file matches; a
                ' line naming neither coupon stores nothing.
                If UCase(aa(1)) = "STRYKTIPSET" Then
                    statistik_postnr_stryktipset(rad) = rad
                    statistik_vecka_stryktipset(rad) = aa(3)
                    statistik_stryktipset_hemmalag(rad, tt_sk) = aa(5)
                    statistik_stryktipset_bortalag(rad, tt_sk) = aa(6)
                    statistik_stryktipset_hemmalag_mal(rad, tt_sk) = aa(7)
                    statistik_stryktipset_bortalag_mal(rad, tt_sk) = aa(8)
                    statistik_rattrad_stryktipset(rad, tt_sk) = aa(9)

                    ' Each match keeps three values per table, indexed 1 to 3, taken from fields
                    ' 10 to 12, 13 to 15 and 16 to 18 in turn.
                    statistik_ODDS_Stryktipset(rad, tt_sk, 1) = aa(10)
                    statistik_ODDS_Stryktipset(rad, tt_sk, 2) = aa(11)
                    statistik_ODDS_Stryktipset(rad, tt_sk, 3) = aa(12)

                    statistik_SFT_stryktipset(rad, tt_sk, 1) = aa(13)
                    statistik_SFT_stryktipset(rad, tt_sk, 2) = aa(14)
                    statistik_SFT_stryktipset(rad, tt_sk, 3) = aa(15)

                    statistik_STARTODDS_stryktipset(rad, tt_sk, 1) = aa(16)
                    statistik_STARTODDS_stryktipset(rad, tt_sk, 2) = aa(17)
                    statistik_STARTODDS_stryktipset(rad, tt_sk, 3) = aa(18)

                    ' The row number of the last line read wins, not the largest one, so file
                    ' order decides statistik_stryktipset_sista; row 0 never replaces it.
                    If rad > 0 Then statistik_stryktipset_sista = rad

                End If

                If UCase(aa(1)) = "EUROPATIPSET" Then
                    statistik_postnr_europatipset(rad) = rad
                    statistik_vecka_europatipset(rad) = aa(3)
                    statistik_europatipset_hemmalag(rad, tt_sk) = aa(5)
                    statistik_europatipset_bortalag(rad, tt_sk) = aa(6)
                    statistik_europatipset_hemmalag_mal(rad, tt_sk) = aa(7)
                    statistik_europatipset_bortalag_mal(rad, tt_sk) = aa(8)
                    statistik_rattrad_europatipset(rad, tt_sk) = aa(9)

                    statistik_ODDS_europatipset(rad, tt_sk, 1) = aa(10)
                    statistik_ODDS_europatipset(rad, tt_sk, 2) = aa(11)
                    statistik_ODDS_europatipset(rad, tt_sk, 3) = aa(12)

                    statistik_SFT_europatipset(rad, tt_sk, 1) = aa(13)
                    statistik_SFT_europatipset(rad, tt_sk, 2) = aa(14)
                    statistik_SFT_europatipset(rad, tt_sk, 3) = aa(15)

                    statistik_STARTODDS_europatipset(rad, tt_sk, 1) = aa(16)
                    statistik_STARTODDS_europatipset(rad, tt_sk, 2) = aa(17)
                    statistik_STARTODDS_europatipset(rad, tt_sk, 3) = aa(18)

                    If rad > 0 Then statistik_europatipset_sista = rad

                End If

                If tt_sk >= 13 Then tt_sk = 0

            End While
        End Using
        ' The payout file has its own layout. Field 1 is the row number, field 3 the coupon name
        ' and field 5 the turnover. Fields 6 to 9 hold four payout values and fields 10 to 13 the
        ' four matching counts.
        Using sr As StreamReader = File.OpenText(exePath + "\databas\UTDELNING1.txt")
            While sr.EndOfStream = False

                'ENDOMRADE TABORT ALLA RAD PA KUPONGNAMN
                For i = 1 To 19
                    cc(i) = ""
                Next

                bb = 1
                strS = sr.ReadLine()

                For i = 1 To Len(strS)

                    If Mid(strS, i, 1) = ";" Then
                        bb = bb + 1
                    Else
                        If bb < 20 Then
                            cc(bb) += Mid(strS, i, 1)
                        End If
                    End If
                Next

                ' Payout lines link to result rows only through this number, so a payout line is
                ' stored even when no results line has the same row.
                rad = Val(cc(1))                'POSTNR

                If UCase(cc(3)) = "STRYKTIPSET" Then
                    statistik_utdelning_stryktipset(rad, 1) = cc(6)
                    statistik_utdelning_stryktipset(rad, 2) = cc(7)
                    statistik_utdelning_stryktipset(rad, 3) = cc(8)
                    statistik_utdelning_stryktipset(rad, 4) = cc(9)


                    statistik_utdelning_stryktipset_antal(rad, 1) = cc(10)
                    statistik_utdelning_stryktipset_antal(rad, 2) = cc(11)
                    statistik_utdelning_stryktipset_antal(rad, 3) = cc(12)
                    statistik_utdelning_stryktipset_antal(rad, 4) = cc(13)

                    statistik_omsattning_stryktipset(rad) = cc(5)

                End If

                If UCase(cc(3)) = "EUROPATIPSET" Then
                    statistik_utdelning_europatipset(rad, 1) = cc(6)
                    statistik_utdelning_europatipset(rad, 2) = cc(7)
                    statistik_utdelning_europatipset(rad, 3) = cc(8)
                    statistik_utdelning_europatipset(rad, 4) = cc(9)

                    statistik_utdelning_europatipset_antal(rad, 1) = cc(10)
                    statistik_utdelning_europatipset_antal(rad, 2) = cc(11)
                    statistik_utdelning_europatipset_antal(rad, 3) = cc(12)
                    statistik_utdelning_europatipset_antal(rad, 4) = cc(13)

                    statistik_omsattning_europatipset(rad) = cc(5)

                End If

            End While
        End Using

        ' Counts rows whose first match has a result for the active coupon. The And operator
        ' evaluates both sides, so both result tables are read at every index up to 6000 whatever
        ' the coupon is, and each table must have at least 6001 rows. If aktivkupongnamn is
        ' neither name, the count stays as reset above.
        For i = 1 To 6000

            If UCase(aktivkupongnamn) = "EUROPATIPSET" And statistik_rattrad_europatipset(i, 1) <> "" Then
                statistik_antalet_kombinationer_grundram = statistik_antalet_kombinationer_grundram + 1
            End If
            If UCase(aktivkupongnamn) = "STRYKTIPSET" And statistik_rattrad_stryktipset(i, 1) <> "" Then
                statistik_antalet_kombinationer_grundram = statistik_antalet_kombinationer_grundram + 1
            End If

        Next

    End Sub
    ''' <summary>
    ''' Uses the same position and sets the same shared value as Laddaform82, so
    ''' antal_poang_aktiv_tabell_grundram ends at 1 whichever of the two runs.
    ''' </summary>
    Public Sub Laddaform81()

        Form81.Top = 347
        Form81.Left = 917

        antal_poang_aktiv_tabell_grundram = 1

    End Sub
    Public Sub Laddaform82()

        Form82.Top = 347
        Form82.Left = 917

        antal_poang_aktiv_tabell_grundram = 1

    End Sub


    ''' <summary>
    ''' Form95 is placed at the top of the screen. Button colours follow sannolikhet_aktiverat on
    ''' Form95.Button1 and Form6.Button27 together, gold when it is on and white when it is off.
    ''' </summary>
    Public Sub laddaform95()

        Form95.Hide()

        Form95.Top = 0
        Form95.Left = 140

        ' SendToBack only changes the stacking order, so without this licence the button stays
        ' enabled but can be covered by other controls on Form6.
        If licens_sannolikhet = False Then Form6.Button27.SendToBack()

        If sannolikhet_aktiverat = True Then
            Form95.Button1.BackColor = Color.Gold
            Form6.Button27.BackColor = Color.Gold
        Else
            Form95.Button1.BackColor = Color.White
            Form6.Button27.BackColor = Color.White
        End If

        ' Licence values "2", "3" and "4" lock the feature after the colours are set: the Form6
        ' button is disabled and relabelled, and Form95 and its Panel2 are disabled. Any other
        ' licence value leaves them as they were.
        If licensen = "2" Or licensen = "3" Or licensen = "4" Then
            Form6.Button27.Enabled = False
            Form6.Button27.Text = "AI-Låst"
            Form95.Panel2.Enabled = False
            Form95.Enabled = False
        End If

    End Sub
    ''' <summary>
    ''' Only hides Form96 and moves it to the top of the screen, 140 pixels from the left, the same
    ''' spot laddaform95, laddaform97 and laddaform98 use.
    ''' </summary>
    Public Sub laddaform96()

        Form96.Hide()

        Form96.Top = 0
        Form96.Left = 140


    End Sub
    Public Sub laddaform97()

        Form97.Hide()

        Form97.Top = 0
        Form97.Left = 140


    End Sub
    Public Sub laddaform98()

        Form98.Hide()

        Form98.Top = 0
        Form98.Left = 140


    End Sub

    ''' <summary>
    ''' Unlike the other routines here, this one sets the position before hiding the form.
    ''' </summary>
    Public Sub laddaform99()

        Form99.Top = 197
        Form99.Left = 500
        Form99.Hide()


    End Sub
    ''' <summary>
    ''' Hides six buttons for a 13-match game and shows them for a 14-match game; any other
    ''' spelobjekt value leaves their visibility unchanged.
    ''' </summary>
    Public Sub Laddaform55()

        If spelobjekt = 13 Then

            Form55.Button106.Visible = False
            Form55.Button58.Visible = False
            Form55.Button44.Visible = False
            Form55.Button30.Visible = False
            Form55.Button15.Visible = False
            Form55.Button16.Visible = False

        End If

        If spelobjekt = 14 Then

            Form55.Button106.Visible = True
            Form55.Button58.Visible = True
            Form55.Button44.Visible = True
            Form55.Button30.Visible = True
            Form55.Button15.Visible = True
            Form55.Button16.Visible = True

        End If

    End Sub
    ''' <summary>
    ''' Form9 gets the same position as Form80.
    ''' </summary>
    Public Sub Laddaform9()

        Form9.Top = 347
        Form9.Left = 140

    End Sub
    ''' <summary>
    ''' Resets the per-match tables for matches 1 to 14 and outcomes 1 to 3: team names become empty
    ''' and Odds, TTT and SFT become 0. It then lets the user add rows to Form7.DataGridView1.
    ''' </summary>
    Public Sub SLACKFORM4()

        For i = 1 To 14
            hemmalag(i) = ""
            bortalag(i) = ""
            For w = 1 To 3
                Odds(i, w) = 0
                TTT(i, w) = 0
                SFT(i, w) = 0
            Next
        Next
        Form7.DataGridView1.AllowUserToAddRows = True
    End Sub


End Class
