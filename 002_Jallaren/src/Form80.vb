''' <summary>
''' Historic results and payouts. Form3.laddaform80 places the form, adds the rows of its three
''' grids (DataGridView1 the draws, DataGridView3 the payouts, DataGridView4 the matches with the
''' match numbers in column 0) and reads the historic files into the statistik_* arrays.
''' "Statistik" on Form2 lists the draws (Laddaomgangar); a click on a draw shows its matches and
''' payouts.
''' </summary>
Public Class Form80

    Private Sub Form80_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Rubriker(DataGridView1, "Spel", "Omgång", "Vecka", "Omsättning", "Rätt rad")
        Rubriker(DataGridView3, "Rätt", "Utdelning", "Antal")
        Rubriker(DataGridView4, "Match", "Hemmalag", "Bortalag", "HM", "BM", "R", "", "", "", "1", "X", "2", "", _
                 "S1", "SX", "S2", "", "Start 1", "Start X", "Start 2")
    End Sub

    Private Sub Rubriker(ByVal grid As DataGridView, ByVal ParamArray text() As String)
        For k As Integer = 0 To text.Length - 1
            grid.Columns(k).HeaderText = text(k)
        Next
    End Sub

    ''' <summary>
    ''' Lists in DataGridView1 the historic draws of the active game, or of both games when the
    ''' active one is neither Stryktipset nor Europatipset (as at the start): game, draw number,
    ''' week, turnover and the correct row. The match and payout grids are emptied, the match
    ''' numbers kept.
    ''' </summary>
    Public Sub Laddaomgangar()
        DataGridView1.Rows.Clear()
        For Each rad As DataGridViewRow In DataGridView4.Rows
            For k As Integer = 1 To rad.Cells.Count - 1
                rad.Cells(k).Value = Nothing
            Next
        Next
        For Each rad As DataGridViewRow In DataGridView3.Rows
            For Each cell As DataGridViewCell In rad.Cells
                cell.Value = Nothing
            Next
        Next
        If UCase(aktivkupongnamn) <> "EUROPATIPSET" Then
            Listaomgangar("STRYKTIPSET", statistik_postnr_stryktipset, statistik_vecka_stryktipset, statistik_omsattning_stryktipset, statistik_rattrad_stryktipset)
        End If
        If UCase(aktivkupongnamn) <> "STRYKTIPSET" Then
            Listaomgangar("EUROPATIPSET", statistik_postnr_europatipset, statistik_vecka_europatipset, statistik_omsattning_europatipset, statistik_rattrad_europatipset)
        End If
    End Sub

    Private Sub Listaomgangar(ByVal spel As String, ByVal postnr() As String, ByVal vecka() As String, ByVal omsattning() As String, ByVal rattrad(,) As String)
        For rad As Integer = 1 To 6000
            If postnr(rad) <> "" Then
                Dim tecken As String = ""
                For match As Integer = 1 To 13
                    tecken &= rattrad(rad, match)
                Next
                DataGridView1.Rows.Add(spel, postnr(rad), vecka(rad), omsattning(rad), tecken)
            End If
        Next
    End Sub

    ''' <summary>
    ''' The chosen draw (column 0 its game, column 1 its number) shows its thirteen matches in
    ''' DataGridView4: teams, goals, result sign, odds, SFT and start odds, each three in its group
    ''' of columns; and its payouts and winners for 13 to 10 right in DataGridView3.
    ''' </summary>
    Private Sub DataGridView1_CellClick(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles DataGridView1.CellClick
        If e.RowIndex < 0 Then Exit Sub
        Dim europa As Boolean = (DataGridView1.Rows(e.RowIndex).Cells(0).Value = "EUROPATIPSET")
        Dim omgang As Integer = Val(DataGridView1.Rows(e.RowIndex).Cells(1).Value)

        Dim hemmalaget(,) As String = If(europa, statistik_europatipset_hemmalag, statistik_stryktipset_hemmalag)
        Dim bortalaget(,) As String = If(europa, statistik_europatipset_bortalag, statistik_stryktipset_bortalag)
        Dim hemmamal(,) As String = If(europa, statistik_europatipset_hemmalag_mal, statistik_stryktipset_hemmalag_mal)
        Dim bortamal(,) As String = If(europa, statistik_europatipset_bortalag_mal, statistik_stryktipset_bortalag_mal)
        Dim rattrad(,) As String = If(europa, statistik_rattrad_europatipset, statistik_rattrad_stryktipset)
        Dim oddsen(,,) As String = If(europa, statistik_ODDS_europatipset, statistik_ODDS_Stryktipset)
        Dim sften(,,) As String = If(europa, statistik_SFT_europatipset, statistik_SFT_stryktipset)
        Dim startoddsen(,,) As String = If(europa, statistik_STARTODDS_europatipset, statistik_STARTODDS_stryktipset)
        Dim utdelning(,) As String = If(europa, statistik_utdelning_europatipset, statistik_utdelning_stryktipset)
        Dim vinnare(,) As String = If(europa, statistik_utdelning_europatipset_antal, statistik_utdelning_stryktipset_antal)

        For match As Integer = 1 To 13
            With DataGridView4.Rows(match - 1)
                .Cells(1).Value = hemmalaget(omgang, match)
                .Cells(2).Value = bortalaget(omgang, match)
                .Cells(3).Value = hemmamal(omgang, match)
                .Cells(4).Value = bortamal(omgang, match)
                .Cells(5).Value = rattrad(omgang, match)
                For s As Integer = 1 To 3
                    .Cells(8 + s).Value = oddsen(omgang, match, s)
                    .Cells(12 + s).Value = sften(omgang, match, s)
                    .Cells(16 + s).Value = startoddsen(omgang, match, s)
                Next
            End With
        Next
        For k As Integer = 1 To 4
            DataGridView3.Rows(k - 1).Cells(0).Value = (14 - k) & " rätt"
            DataGridView3.Rows(k - 1).Cells(1).Value = utdelning(omgang, k)
            DataGridView3.Rows(k - 1).Cells(2).Value = vinnare(omgang, k)
        Next
    End Sub

End Class
