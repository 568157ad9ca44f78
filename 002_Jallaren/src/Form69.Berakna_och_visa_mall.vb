Partial Public Class Form69
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Rebuilds the grid and loads the template chosen by ComboBox1 and the two hedge counts into
    ''' radnummer_mall_golay, with rader_mall_golay set to its row count. It then shades fixed grid
    ''' rows and colours the thirteen triplets of hedge buttons. visamall_golay and visa_mall_fil
    ''' call it before drawing, so every display starts from this freshly built grid.
    ''' </summary>
    Public Sub berakna()
        ' Clearing first and then adding spelobjekt rows discards all earlier cell values and
        ' styles. Column 0 holds the match label and columns 1 to 40 hold one template row each.
        DataGridView1.Rows.Clear()
        DataGridView1.ColumnCount = 41 'lista med koder 
        DataGridView1.Rows.Add(spelobjekt) 'lista med koder 
        DataGridView1.Columns(0).Width = 62
        ' Resets the grid to its first page of 40 rows, so callers that read the scroll value
        ' afterwards get 1.
        HScrollBar1.Value = 1
        For J = 1 To 40 'lista med koder 
            DataGridView1.Columns(J).Width = 41
        Next

        ' Assumes spelobjekt is at least 13, because rows 0 to 12 are labelled Match 1 to Match
        ' 13.
        For J = 0 To 12 'lista med koder 
            DataGridView1.Rows(J).Cells(0).Value = "Match " & J + 1
        Next
        ' Stays "0" when ComboBox1 shows "--" or any text other than the three sizes below, since
        ' no branch then runs.
        Label6.Text = "0"

        ' The three sizes pick the last index of mall: "  12" uses 3, "  11" uses 2 and "  10"
        ' uses 1. The first two indexes are the NumericUpDown1 and NumericUpDown2 values.
        If ComboBox1.Text = "  12" Then
            ' Each template row is a 14-character block in one string, so the row count is the
            ' length divided by 14. For example, a string of 280 characters gives 20 rows.
            Label6.Text = Len(mall(NumericUpDown1.Value, NumericUpDown2.Value, 3)) / 14
            rader_mall_golay = Len(mall(NumericUpDown1.Value, NumericUpDown2.Value, 3)) / 14
            ' rader_mall_golay already holds the oversized count when this exits. Shading and
            ' button colouring below are skipped, so the buttons keep their previous colours.
            If rader_mall_golay > 32000 Then
                MsgBox("Modulen hanterar endast mallar upp till 32000 rader. Den mall du valt innehåller " & rader_mall_golay & " rader.", MsgBoxStyle.Exclamation, " För många kombinationer ")
                Exit Sub
            End If
            ' Row JJ starts at character JJ*14-13. Row 1 is characters 1 to 14 and row 2 is
            ' characters 15 to 28.
            For JJ = 1 To rader_mall_golay
                radnummer_mall_golay(JJ) = Mid(mall(NumericUpDown1.Value, NumericUpDown2.Value, 3), JJ * 14 - 13, 14)
            Next JJ
        End If

        ' Same steps as the "  12" branch, but it reads the template at index 2.
        If ComboBox1.Text = "  11" Then
            Label6.Text = Len(mall(NumericUpDown1.Value, NumericUpDown2.Value, 2)) / 14
            rader_mall_golay = Len(mall(NumericUpDown1.Value, NumericUpDown2.Value, 2)) / 14
            If rader_mall_golay > 32000 Then
                MsgBox("Modulen hanterar endast mallar upp till 32000 rader. Den mall du valt innehåller " & rader_mall_golay & " rader.", MsgBoxStyle.Exclamation, " För många kombinationer ")
                Exit Sub
            End If
            For JJ = 1 To rader_mall_golay
                radnummer_mall_golay(JJ) = Mid(mall(NumericUpDown1.Value, NumericUpDown2.Value, 2), JJ * 14 - 13, 14)
            Next JJ
        End If

        ' Same steps again for index 1.
        If ComboBox1.Text = "  10" Then
            Label6.Text = Len(mall(NumericUpDown1.Value, NumericUpDown2.Value, 1)) / 14
            rader_mall_golay = Len(mall(NumericUpDown1.Value, NumericUpDown2.Value, 1)) / 14
            If rader_mall_golay > 32000 Then
                MsgBox("Modulen hanterar endast mallar upp till 32000 rader. Den mall du valt innehåller " & rader_mall_golay & " rader.", MsgBoxStyle.Exclamation, " För många kombinationer ")
                Exit Sub
            End If
            For JJ = 1 To rader_mall_golay
                radnummer_mall_golay(JJ) = Mid(mall(NumericUpDown1.Value, NumericUpDown2.Value, 1), JJ * 14 - 13, 14)
            Next JJ
        End If

        For J = 0 To 12  'lista med koder 
            DataGridView1.Rows(J).Cells(0).Value = "Match " & J + 1
        Next

        ' Headers 1 to 40 are placeholders here; the display routines overwrite them with real
        ' template row numbers. Rows 0 to 2 are always shaded, and rows 6, 7, 8 and 12 only when
        ' spelobjekt exceeds the threshold on each line.
        For J = 0 To 40 'lista med koder 
            If J > 0 Then DataGridView1.Columns(J).HeaderText = J
            DataGridView1.Rows(0).Cells(J).Style.BackColor = Color.Beige
            DataGridView1.Rows(1).Cells(J).Style.BackColor = Color.Beige
            DataGridView1.Rows(2).Cells(J).Style.BackColor = Color.Beige
            If spelobjekt > 3 Then DataGridView1.Rows(6).Cells(J).Style.BackColor = Color.Beige
            If spelobjekt > 7 Then DataGridView1.Rows(7).Cells(J).Style.BackColor = Color.Beige
            If spelobjekt > 8 Then DataGridView1.Rows(8).Cells(J).Style.BackColor = Color.Beige
            If spelobjekt > 12 Then DataGridView1.Rows(12).Cells(J).Style.BackColor = Color.Beige
        Next

        ' Buttons 7 to 45 form thirteen groups of three, one group per match in order. Button7 to
        ' Button9 are match 1, Button10 to Button12 are match 2, and so on. All start grey before
        ' the two passes below.
        Button7.BackColor = Color.Gainsboro
        Button8.BackColor = Color.Gainsboro
        Button9.BackColor = Color.Gainsboro
        Button10.BackColor = Color.Gainsboro
        Button11.BackColor = Color.Gainsboro
        Button12.BackColor = Color.Gainsboro
        Button13.BackColor = Color.Gainsboro
        Button14.BackColor = Color.Gainsboro
        Button15.BackColor = Color.Gainsboro
        Button16.BackColor = Color.Gainsboro
        Button17.BackColor = Color.Gainsboro
        Button18.BackColor = Color.Gainsboro
        Button19.BackColor = Color.Gainsboro
        Button20.BackColor = Color.Gainsboro
        Button21.BackColor = Color.Gainsboro
        Button22.BackColor = Color.Gainsboro
        Button23.BackColor = Color.Gainsboro
        Button24.BackColor = Color.Gainsboro
        Button25.BackColor = Color.Gainsboro
        Button26.BackColor = Color.Gainsboro
        Button27.BackColor = Color.Gainsboro
        Button28.BackColor = Color.Gainsboro
        Button29.BackColor = Color.Gainsboro
        Button30.BackColor = Color.Gainsboro
        Button31.BackColor = Color.Gainsboro
        Button32.BackColor = Color.Gainsboro
        Button33.BackColor = Color.Gainsboro
        Button34.BackColor = Color.Gainsboro
        Button35.BackColor = Color.Gainsboro
        Button36.BackColor = Color.Gainsboro
        Button37.BackColor = Color.Gainsboro
        Button38.BackColor = Color.Gainsboro
        Button39.BackColor = Color.Gainsboro
        Button40.BackColor = Color.Gainsboro
        Button41.BackColor = Color.Gainsboro
        Button42.BackColor = Color.Gainsboro
        Button43.BackColor = Color.Gainsboro
        Button44.BackColor = Color.Gainsboro
        Button45.BackColor = Color.Gainsboro

        Dim n1 As Integer = NumericUpDown1.Value
        Dim n2 As Integer = NumericUpDown2.Value

        ' First pass: each of the first n1+n2 matches gets its first two buttons gold and its
        ' third grey, which marks a two-way hedge.
        If n1 + n2 > 0 Then Button7.BackColor = Color.Gold
        If n1 + n2 > 0 Then Button8.BackColor = Color.Gold
        If n1 + n2 > 0 Then Button9.BackColor = Color.Gainsboro
        If n1 + n2 > 1 Then Button10.BackColor = Color.Gold
        If n1 + n2 > 1 Then Button11.BackColor = Color.Gold
        If n1 + n2 > 1 Then Button12.BackColor = Color.Gainsboro
        If n1 + n2 > 2 Then Button13.BackColor = Color.Gold
        If n1 + n2 > 2 Then Button14.BackColor = Color.Gold
        If n1 + n2 > 2 Then Button15.BackColor = Color.Gainsboro
        If n1 + n2 > 3 Then Button16.BackColor = Color.Gold
        If n1 + n2 > 3 Then Button17.BackColor = Color.Gold
        If n1 + n2 > 3 Then Button18.BackColor = Color.Gainsboro
        If n1 + n2 > 4 Then Button19.BackColor = Color.Gold
        If n1 + n2 > 4 Then Button20.BackColor = Color.Gold
        If n1 + n2 > 4 Then Button21.BackColor = Color.Gainsboro
        If n1 + n2 > 5 Then Button22.BackColor = Color.Gold
        If n1 + n2 > 5 Then Button23.BackColor = Color.Gold
        If n1 + n2 > 5 Then Button24.BackColor = Color.Gainsboro
        If n1 + n2 > 6 Then Button25.BackColor = Color.Gold
        If n1 + n2 > 6 Then Button26.BackColor = Color.Gold
        If n1 + n2 > 6 Then Button27.BackColor = Color.Gainsboro
        If n1 + n2 > 7 Then Button28.BackColor = Color.Gold
        If n1 + n2 > 7 Then Button29.BackColor = Color.Gold
        If n1 + n2 > 7 Then Button30.BackColor = Color.Gainsboro
        If n1 + n2 > 8 Then Button31.BackColor = Color.Gold
        If n1 + n2 > 8 Then Button32.BackColor = Color.Gold
        If n1 + n2 > 8 Then Button33.BackColor = Color.Gainsboro
        If n1 + n2 > 9 Then Button34.BackColor = Color.Gold
        If n1 + n2 > 9 Then Button35.BackColor = Color.Gold
        If n1 + n2 > 9 Then Button36.BackColor = Color.Gainsboro
        If n1 + n2 > 10 Then Button37.BackColor = Color.Gold
        If n1 + n2 > 10 Then Button38.BackColor = Color.Gold
        If n1 + n2 > 10 Then Button39.BackColor = Color.Gainsboro
        If n1 + n2 > 11 Then Button40.BackColor = Color.Gold
        If n1 + n2 > 11 Then Button41.BackColor = Color.Gold
        If n1 + n2 > 11 Then Button42.BackColor = Color.Gainsboro
        If n1 + n2 > 12 Then Button43.BackColor = Color.Gold
        If n1 + n2 > 12 Then Button44.BackColor = Color.Gold
        If n1 + n2 > 12 Then Button45.BackColor = Color.Gainsboro

        ' Second pass: it must run after the first, because it turns the third button gold for the
        ' first n1 matches only. With n1=2 and n2=3, matches 1 and 2 show three gold buttons,
        ' matches 3 to 5 show two, and matches 6 to 13 stay grey.
        If n1 > 0 Then Button7.BackColor = Color.Gold
        If n1 > 0 Then Button8.BackColor = Color.Gold
        If n1 > 0 Then Button9.BackColor = Color.Gold
        If n1 > 1 Then Button10.BackColor = Color.Gold
        If n1 > 1 Then Button11.BackColor = Color.Gold
        If n1 > 1 Then Button12.BackColor = Color.Gold
        If n1 > 2 Then Button13.BackColor = Color.Gold
        If n1 > 2 Then Button14.BackColor = Color.Gold
        If n1 > 2 Then Button15.BackColor = Color.Gold
        If n1 > 3 Then Button16.BackColor = Color.Gold
        If n1 > 3 Then Button17.BackColor = Color.Gold
        If n1 > 3 Then Button18.BackColor = Color.Gold
        If n1 > 4 Then Button19.BackColor = Color.Gold
        If n1 > 4 Then Button20.BackColor = Color.Gold
        If n1 > 4 Then Button21.BackColor = Color.Gold
        If n1 > 5 Then Button22.BackColor = Color.Gold
        If n1 > 5 Then Button23.BackColor = Color.Gold
        If n1 > 5 Then Button24.BackColor = Color.Gold
        If n1 > 6 Then Button25.BackColor = Color.Gold
        If n1 > 6 Then Button26.BackColor = Color.Gold
        If n1 > 6 Then Button27.BackColor = Color.Gold
        If n1 > 7 Then Button28.BackColor = Color.Gold
        If n1 > 7 Then Button29.BackColor = Color.Gold
        If n1 > 7 Then Button30.BackColor = Color.Gold
        If n1 > 8 Then Button31.BackColor = Color.Gold
        If n1 > 8 Then Button32.BackColor = Color.Gold
        If n1 > 8 Then Button33.BackColor = Color.Gold
        If n1 > 9 Then Button34.BackColor = Color.Gold
        If n1 > 9 Then Button35.BackColor = Color.Gold
        If n1 > 9 Then Button36.BackColor = Color.Gold
        If n1 > 10 Then Button37.BackColor = Color.Gold
        If n1 > 10 Then Button38.BackColor = Color.Gold
        If n1 > 10 Then Button39.BackColor = Color.Gold
        If n1 > 11 Then Button40.BackColor = Color.Gold
        If n1 > 11 Then Button41.BackColor = Color.Gold
        If n1 > 11 Then Button42.BackColor = Color.Gold
        If n1 > 12 Then Button43.BackColor = Color.Gold
        If n1 > 12 Then Button44.BackColor = Color.Gold
        If n1 > 12 Then Button45.BackColor = Color.Gold
    End Sub

    ''' <summary>
    ''' After berakna reloads the template, bygg, bygga and visamall_bygg run in that order, so they
    ''' work on the rows it just stored.
    ''' </summary>
    Private Sub ComboBox1_SelectedIndexChanged_1(sender As Object, e As EventArgs) Handles ComboBox1.SelectedIndexChanged
        ' No branch in berakna matches "--", so this line alone sets the row count to zero.
        If ComboBox1.Text = "--" Then
            rader_mall_golay = 0
        End If
        berakna()
        bygg()
        bygga()
        visamall_bygg()
    End Sub

    Private Sub Button325_Click(sender As Object, e As EventArgs)
        berakna()
    End Sub
    ''' <summary>
    ''' Loads a template tagged "Golay", fills the summary labels and sets the two row-range
    ''' selectors to span the whole template.
    ''' </summary>
    Private Sub Button159_Click_1(sender As Object, e As EventArgs)
        DataGridView1.Rows.Clear()
        DataGridView1.ColumnCount = 41 'lista med koder 
        DataGridView1.Rows.Add(spelobjekt) 'lista med koder 
        DataGridView1.Columns(0).Width = 62
        senaste_mall = "Golay"
        rader_mall_golay = 0

        For J = 1 To 40 'lista med koder 
            DataGridView1.Columns(J).Width = 41
        Next

        For J = 0 To 12 'lista med koder 
            DataGridView1.Rows(J).Cells(0).Value = "Match " & J + 1
        Next
        ' Blanks the row store before loading, so entries from an earlier, larger template do not
        ' remain past the new row count.
        For J = 1 To 30000
            radnummer_mall_golay(J) = ""
        Next

        HScrollBar1.Value = 1
        For J = 0 To 40 'lista med koder 
            If J > 0 Then DataGridView1.Columns(J).HeaderText = J
            DataGridView1.Rows(0).Cells(J).Style.BackColor = Color.Beige
            DataGridView1.Rows(1).Cells(J).Style.BackColor = Color.Beige
            DataGridView1.Rows(2).Cells(J).Style.BackColor = Color.Beige
            If spelobjekt > 3 Then DataGridView1.Rows(6).Cells(J).Style.BackColor = Color.Beige
            If spelobjekt > 7 Then DataGridView1.Rows(7).Cells(J).Style.BackColor = Color.Beige
            If spelobjekt > 8 Then DataGridView1.Rows(8).Cells(J).Style.BackColor = Color.Beige
            If spelobjekt > 12 Then DataGridView1.Rows(12).Cells(J).Style.BackColor = Color.Beige
        Next


        ' Only sizes "  12" and "  11" are handled here. For any other selection the count stays
        ' at the 0 set above.
        If ComboBox1.Text = "  12" Then
            rader_mall_golay = Len(mall(NumericUpDown1.Value, NumericUpDown2.Value, 3)) / 14
            ' Labels 47/54 hold the row count, and 48/49 and 55/56 hold the two hedge counts.
            ' Label54 is read back below to size the selectors.
            Label47.Text = rader_mall_golay
            Label54.Text = rader_mall_golay
            Label48.Text = NumericUpDown1.Value
            Label49.Text = NumericUpDown2.Value
            Label55.Text = NumericUpDown1.Value
            Label56.Text = NumericUpDown2.Value
            Label51.Text = ""
            Label52.Text = ""
            Label53.Text = ""

            For JJ = 1 To rader_mall_golay
                radnummer_mall_golay(JJ) = Mid(mall(NumericUpDown1.Value, NumericUpDown2.Value, 3), JJ * 14 - 13, 14)
            Next JJ
        End If

        ' Same as the "  12" branch, but it reads the template at index 2.
        If ComboBox1.Text = "  11" Then
            rader_mall_golay = Len(mall(NumericUpDown1.Value, NumericUpDown2.Value, 2)) / 14
            Label47.Text = rader_mall_golay
            Label54.Text = rader_mall_golay
            Label48.Text = NumericUpDown1.Value
            Label49.Text = NumericUpDown2.Value
            Label55.Text = NumericUpDown1.Value
            Label56.Text = NumericUpDown2.Value
            Label51.Text = ""
            Label52.Text = ""
            Label53.Text = ""
            For JJ = 1 To rader_mall_golay
                radnummer_mall_golay(JJ) = Mid(mall(NumericUpDown1.Value, NumericUpDown2.Value, 2), JJ * 14 - 13, 14)
            Next JJ
        End If

        ' visamall_golay calls berakna again, which reloads the same rows and recolours the
        ' buttons before drawing.
        visamall_golay()
        ' With 120 rows, both selectors range up to 120. NumericUpDown5 starts at 1 and
        ' NumericUpDown6 starts at 120.
        NumericUpDown5.Maximum = Val(Label54.Text)
        NumericUpDown6.Maximum = Val(Label54.Text)
        ' Raising a zero maximum to 1 keeps the Value = 1 assignment below within range. Setting a
        ' NumericUpDown value above its Maximum throws an exception.
        If NumericUpDown5.Maximum = 0 Then NumericUpDown5.Maximum = 1
        If NumericUpDown6.Maximum = 0 Then NumericUpDown6.Maximum = 1
        NumericUpDown5.Value = 1
        NumericUpDown6.Value = Val(Label54.Text)
    End Sub

    ''' <summary>
    ''' Shows up to 40 template rows, one per grid column, with row JJ's thirteen characters running
    ''' down the column for matches 1 to 13.
    ''' </summary>
    Sub visamall_golay()
        berakna()
        HScrollBar1.Value = 1
        ' Blanks every result cell, so columns beyond the last row shown stay empty.
        For I = 0 To 12
            For II = 1 To 40
                DataGridView1.Rows(I).Cells(II).Value = ""
            Next II
        Next I
        ' Counts the columns filled so far. It stops growing once it reaches rader_mall_golay +
        ' rader_mall_fil, so 25 rows fill columns 1 to 25 and leave 26 to 40 blank.
        Dim antal_rader_visade As Byte = 0
        ' Page v covers rows v*40-39 to v*40. Because the value was just set to 1, this gives rows
        ' 1 to 40.
        Dim fran_rad As Integer = HScrollBar1.Value * 40 - 39
        Dim till_rad As Integer = HScrollBar1.Value * 40
        For J = fran_rad To till_rad
            Dim antal_matcher As Single = 0
            If rader_mall_golay + rader_mall_fil > antal_rader_visade Then
                antal_rader_visade = antal_rader_visade + 1
                ' The header shows the template row number, which differs from the column number
                ' on pages after the first.
                DataGridView1.Columns(antal_rader_visade).HeaderText = J
                ' Only the first 13 of the 14 characters in a row are shown.
                For I = 1 To 13
                    antal_matcher = antal_matcher + 1
                    ' The codes 1, 2 and 3 map to 1, X and 2. The leading spaces push each sign
                    ' toward the left, middle or right of the cell. A character outside the six
                    ' handled codes leaves the cell blank.
                    If Mid(radnummer_mall_golay(J), I, 1) = "1" Then DataGridView1.Rows(I - 1).Cells(antal_rader_visade).Value = "1"
                    If Mid(radnummer_mall_golay(J), I, 1) = "2" Then DataGridView1.Rows(I - 1).Cells(antal_rader_visade).Value = "  X"
                    If Mid(radnummer_mall_golay(J), I, 1) = "3" Then DataGridView1.Rows(I - 1).Cells(antal_rader_visade).Value = "     2"
                    If Mid(radnummer_mall_golay(J), I, 1) = "A" Then DataGridView1.Rows(I - 1).Cells(antal_rader_visade).Value = "  A"
                    If Mid(radnummer_mall_golay(J), I, 1) = "B" Then DataGridView1.Rows(I - 1).Cells(antal_rader_visade).Value = "  B"
                    If Mid(radnummer_mall_golay(J), I, 1) = "C" Then DataGridView1.Rows(I - 1).Cells(antal_rader_visade).Value = "  C"
                Next I
            End If
        Next J
        ' Labels 253 and 254 show the first and last row numbers of the current page.
        Label253.Text = HScrollBar1.Value * 40 - 39
        Label254.Text = HScrollBar1.Value * 40
        ' The scroll range uses the whole row total, so 25 rows give Int(25/40)+1 = 1 and 100 rows
        ' give Int(2.5)+1 = 3.
        Dim antal_rader As Single = rader_mall_golay + rader_mall_fil
        HScrollBar1.Maximum = Int(antal_rader / 40) + 1
    End Sub
    ''' <summary>
    ''' Shows at most the first 40 rows read from a template file, taking the codes from
    ''' radnummer_mall_fil and using the same sign mapping as the template display.
    ''' </summary>
    Sub visa_mall_fil()
        berakna()
        berakna()
        HScrollBar1.Value = 1
        Dim rad_nr As Integer
        For rad_nr = 0 To 12
            For II = 1 To 40
                DataGridView1.Rows(rad_nr).Cells(II).Value = ""
            Next II
        Next rad_nr
        ' antal_rader limits how many columns are drawn. The scroll maximum below uses the
        ' uncapped count, so 100 rows give Int(2.5)+1 = 3.
        Dim antal_rader As Single = rader_mall_fil
        If rader_mall_fil > 40 Then antal_rader = 40
        HScrollBar1.Maximum = Int(rader_mall_fil / 40) + 1

        Dim antal_rader_visade As Byte = 0
        ' Cells(J) and Cells(antal_rader_visade) name the same column, since both count up from 1
        ' together.
        For J As Integer = 1 To antal_rader
            Dim antal_matcher As Single = 0
            antal_rader_visade = antal_rader_visade + 1
            DataGridView1.Columns(antal_rader_visade).HeaderText = J
            ' Each column is first filled with "1", so a character outside the six handled codes
            ' shows as "1" rather than blank. rad_nr still holds 13 from the loop above, so this
            ' writes radnummer_mall(13, 0 to 12).
            For I = 0 To 12
                radnummer_mall(rad_nr, I) = "1"
                DataGridView1.Rows(I).Cells(J).Value = "1"
            Next I
            For I = 1 To 13
                antal_matcher = antal_matcher + 1
                If Mid(radnummer_mall_fil(J), I, 1) = "1" Then DataGridView1.Rows(I - 1).Cells(antal_rader_visade).Value = "1"
                If Mid(radnummer_mall_fil(J), I, 1) = "2" Then DataGridView1.Rows(I - 1).Cells(antal_rader_visade).Value = "  X"
                If Mid(radnummer_mall_fil(J), I, 1) = "3" Then DataGridView1.Rows(I - 1).Cells(antal_rader_visade).Value = "     2"
                If Mid(radnummer_mall_fil(J), I, 1) = "A" Then DataGridView1.Rows(I - 1).Cells(antal_rader_visade).Value = "  A"
                If Mid(radnummer_mall_fil(J), I, 1) = "B" Then DataGridView1.Rows(I - 1).Cells(antal_rader_visade).Value = "  B"
                If Mid(radnummer_mall_fil(J), I, 1) = "C" Then DataGridView1.Rows(I - 1).Cells(antal_rader_visade).Value = "  C"
            Next I
        Next J
        Label253.Text = HScrollBar1.Value * 40 - 39
        Label254.Text = HScrollBar1.Value * 40
    End Sub

    Private Sub DataGridView1_CellContentClick(sender As Object, e As DataGridViewCellEventArgs) Handles DataGridView1.CellContentClick
    End Sub

    ''' <summary>
    ''' Scrolling redraws through visamall_bygg. The two display routines above do not use the
    ''' scroll value, because each resets it to 1.
    ''' </summary>
    Private Sub HScrollBar1_Scroll(sender As Object, e As ScrollEventArgs) Handles HScrollBar1.Scroll
        visamall_bygg()
    End Sub
End Class
