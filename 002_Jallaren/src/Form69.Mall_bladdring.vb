Partial Public Class Form69
    Inherits System.Windows.Forms.Form

    Private Sub HScrollBar1_ValueChanged(sender As Object, e As EventArgs) Handles HScrollBar1.ValueChanged
        ' The bar's Minimum is 0, and page 0 would start at row -39: the first page is 1.
        If HScrollBar1.Value < 1 Then HScrollBar1.Value = 1 : Exit Sub
        ' Blanks all 13 match rows in columns 1 to 40 first, so a character other than 1, 2 or 3
        ' leaves its cell empty instead of keeping the previous page's value.
        For i = 0 To 12
            For ii = 1 To 40
                DataGridView1.Rows(i).Cells(ii).Value = ""
            Next
        Next


        ' The text must match with its two leading spaces; if it matches neither "  12" nor "
        ' 11", the grid stays blank and the labels keep their old range.
        If ComboBox1.Text = "  12" Then
            Dim patb As String
            Dim patc As Byte
            Dim ro1 As Byte
            patc = 0
            ' Scroll value p shows rows p*40-39 to p*40, so a value of 2 shows rows 41 to 80 in
            ' grid columns 1 to 40; column 0 is never written.
            For x = ((HScrollBar1.Value * 40) - 39) To (HScrollBar1.Value * 40)
                ro1 = 0
                patc = patc + 1
                DataGridView1.Columns.Item(patc).HeaderText = x
                ' Each row is a 14-character slice of the mall string at index 3, starting at
                ' x*14-13; row 41 reads characters 561 to 574, and only the first 13 are shown,
                ' one per match.
                patb = Mid(mall(NumericUpDown1.Value, NumericUpDown2.Value, 3), ((x * 14) - 13), 14)
                For i2 = 1 To 13
                    ro1 = ro1 + 1
                    ' Digit 1 shows as 1, 2 as X and 3 as 2, with leading spaces that push X and 2
                    ' right in the cell.
                    If Mid(patb, i2, 1) = "1" Then DataGridView1.Rows(i2 - 1).Cells(patc).Value = "1"
                    If Mid(patb, i2, 1) = "2" Then DataGridView1.Rows(i2 - 1).Cells(patc).Value = "  X"
                    If Mid(patb, i2, 1) = "3" Then DataGridView1.Rows(i2 - 1).Cells(patc).Value = "     2"
                Next
            Next
            Label253.Text = (HScrollBar1.Value * 40) - 39
            Label254.Text = (HScrollBar1.Value * 40)
        End If


        ' Same paging and decoding as the 12 branch, but reads the mall string at index 2.
        If ComboBox1.Text = "  11" Then
            Dim patb As String
            Dim patc As Byte
            Dim ro1 As Byte
            patc = 0
            For x = ((HScrollBar1.Value * 40) - 39) To (HScrollBar1.Value * 40)
                ro1 = 0
                patc = patc + 1
                DataGridView1.Columns.Item(patc).HeaderText = x
                patb = Mid(mall(NumericUpDown1.Value, NumericUpDown2.Value, 2), ((x * 14) - 13), 14)
                For i2 = 1 To 13
                    ro1 = ro1 + 1
                    If Mid(patb, i2, 1) = "1" Then DataGridView1.Rows(i2 - 1).Cells(patc).Value = "1"
                    If Mid(patb, i2, 1) = "2" Then DataGridView1.Rows(i2 - 1).Cells(patc).Value = "  X"
                    If Mid(patb, i2, 1) = "3" Then DataGridView1.Rows(i2 - 1).Cells(patc).Value = "     2"
                Next
            Next
            Label253.Text = (HScrollBar1.Value * 40) - 39
            Label254.Text = (HScrollBar1.Value * 40)
        End If
    End Sub

    Private Sub Button118_Click(sender As Object, e As EventArgs)

    End Sub

    Private Sub Panel1_Paint(sender As Object, e As PaintEventArgs) Handles Panel1.Paint

    End Sub

    Private Sub Button166_Click(sender As Object, e As EventArgs)
    End Sub

    Private Sub NumericUpDown16_ValueChanged(sender As Object, e As EventArgs)

    End Sub
    Private Sub Button7_Click(sender As Object, e As EventArgs) Handles Button7.Click

    End Sub
End Class
