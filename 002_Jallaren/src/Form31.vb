''' <summary>
''' Result check of the reduced rows. Form3.Laddaform31 fills DataGridView1 with the matches and
''' the correct result (rattresultat(i, 1) and (i, 2) in columns 22 and 23), captions Label18 to
''' Label31 "13 Rätt" ... "0 Rätt" and calls Laddarattrad. Laddarattrad turns the result into the
''' correct row, counts for every row the engine left in filtreraderader_kopia how many matches it
''' has right, and shows the tally beside each caption and in DataGridView6. DataGridView2 shows
''' the rows 30 at a time; HScrollBar1 pages through them.
''' </summary>
Public Class Form31

    ''' <summary>
    ''' Rows shown per page in DataGridView2 (columns 2 to 31).
    ''' </summary>
    Private Const rader_per_sida As Integer = 30

    ''' <summary>
    ''' Sign of the correct result of each match in the row code the engine uses ("1" home win,
    ''' "2" draw, "3" away win); empty while the match has no result.
    ''' </summary>
    Private rattecken(14) As String

    ''' <summary>
    ''' Fetches the result of the active draw (kupong_drawnr of the game aktivkupongnamn, whose
    ''' lower-case name is the game's path in the draw API) into rattresultat: for each match the
    ''' score "home-away" gives the home goals (column 1) and the away goals (column 2). A match
    ''' without a score, or a draw without a result (404, where GetJsonSection gives "0"), is left
    ''' without a result.
    ''' </summary>
    Public Sub Hamtaresultat()
        Dim jObj As Newtonsoft.Json.Linq.JObject = JsonHandler.GetJsonObject(JsonHandler.GetresultJsonurl(LCase(aktivkupongnamn)))
        For i = 1 To spelobjekt
            Dim mal() As String = Split(JsonHandler.GetJsonSection(jObj, $"result.events[{i - 1}].score"), "-")
            rattresultat(i, 1) = If(mal.Length = 2, mal(0), "")
            rattresultat(i, 2) = If(mal.Length = 2, mal(1), "")
        Next
    End Sub

    ''' <summary>
    ''' Builds the correct row from rattresultat, counts the hits of every reduced row and shows the
    ''' tally: the label for N right reads "N Rätt" followed by the number of rows with N right.
    ''' </summary>
    Public Sub Laddarattrad()
        Dim i, k As Integer
        Dim traffar(14) As Single

        ratta_rattrad = ""
        For i = 1 To spelobjekt
            rattecken(i) = ""
            If IsNumeric(rattresultat(i, 1)) And IsNumeric(rattresultat(i, 2)) Then
                If Val(rattresultat(i, 1)) > Val(rattresultat(i, 2)) Then rattecken(i) = "1"
                If Val(rattresultat(i, 1)) = Val(rattresultat(i, 2)) Then rattecken(i) = "2"
                If Val(rattresultat(i, 1)) < Val(rattresultat(i, 2)) Then rattecken(i) = "3"
            End If
            If rattecken(i) = "" Then ratta_rattrad = ratta_rattrad & "0" Else ratta_rattrad = ratta_rattrad & rattecken(i)
            ' Columns 25 to 27 of the match grid mark the correct sign as 1, X or 2.
            If DataGridView1.ColumnCount > 27 And i <= DataGridView1.Rows.Count Then
                DataGridView1.Rows(i - 1).Cells(25).Value = IIf(rattecken(i) = "1", "1", "")
                DataGridView1.Rows(i - 1).Cells(26).Value = IIf(rattecken(i) = "2", "X", "")
                DataGridView1.Rows(i - 1).Cells(27).Value = IIf(rattecken(i) = "3", "2", "")
            End If
        Next

        ProgressBar1.Value = 0
        ProgressBar1.Maximum = Math.Max(1, CInt(antalfiltreraderader_kopia))
        For r As Integer = 1 To CInt(antalfiltreraderader_kopia)
            Dim antal_ratt As Integer = 0
            For i = 1 To spelobjekt
                If rattecken(i) <> "" And Mid(filtreraderader_kopia(r), i, 1) = rattecken(i) Then antal_ratt = antal_ratt + 1
            Next
            traffar(antal_ratt) = traffar(antal_ratt) + 1
            If r Mod 1000 = 0 Then ProgressBar1.Value = r
        Next
        ProgressBar1.Value = ProgressBar1.Maximum

        ' Label18 is the top score (spelobjekt right), Label19 one less, and so on down to 0 right.
        If DataGridView6.Rows.Count < spelobjekt + 1 Then DataGridView6.Rows.Add(spelobjekt + 1 - DataGridView6.Rows.Count)
        For k = 0 To spelobjekt
            Me.Controls("Label" & (18 + k)).Text = (spelobjekt - k) & " Rätt   " & traffar(spelobjekt - k)
            DataGridView6.Rows(k).Cells(0).Value = traffar(spelobjekt - k)
        Next

        HScrollBar1.Minimum = 0
        HScrollBar1.Maximum = Math.Max(0, CInt(Int((antalfiltreraderader_kopia - 1) / rader_per_sida)))
        HScrollBar1.Value = 0
        Visa_kupong(0)
    End Sub

    ''' <summary>
    ''' Shows page sida of the reduced rows in DataGridView2: row sida * 30 + n goes to column n + 1,
    ''' a sign the result has right in gold.
    ''' </summary>
    Private Sub Visa_kupong(ByVal sida As Integer)
        If DataGridView2.ColumnCount < rader_per_sida + 2 Then Exit Sub
        For n As Integer = 1 To rader_per_sida
            Dim r As Integer = sida * rader_per_sida + n
            For i As Integer = 1 To Math.Min(spelobjekt, DataGridView2.Rows.Count)
                Dim tecken As String = ""
                If r <= antalfiltreraderader_kopia Then tecken = Mid(filtreraderader_kopia(r), i, 1)
                Dim cell As DataGridViewCell = DataGridView2.Rows(i - 1).Cells(n + 1)
                If tecken = "1" Then cell.Value = "1"
                If tecken = "2" Then cell.Value = "X"
                If tecken = "3" Then cell.Value = "2"
                If tecken = "" Then cell.Value = ""
                If tecken <> "" And tecken = rattecken(i) Then
                    cell.Style.BackColor = Color.Gold
                Else
                    cell.Style.BackColor = Color.White
                End If
            Next
        Next
        Label2.Text = "Kupong nr:" & (sida + 1) & " av " & antalfiltreraderader_kopia & " enkelrader"
    End Sub

    Private Sub HScrollBar1_Scroll(ByVal sender As Object, ByVal e As System.Windows.Forms.ScrollEventArgs) Handles HScrollBar1.Scroll
        Visa_kupong(e.NewValue)
    End Sub

End Class
