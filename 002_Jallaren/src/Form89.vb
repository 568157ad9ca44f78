''' <summary>
''' Copies filter statistics into this window: Laddagrid clears DataGridView2 and DataGridView3,
''' then fills them cell by cell from Form17's grids of the same names, so Form17's grids must be
''' filled first.
''' </summary>
Public Class Form89
    Sub Laddagrid()
        ' Any failing statement is skipped, and copying goes on with the next cell.
        On Error Resume Next

        DataGridView2.Rows.Clear()
        ' Rows.Add with a count adds that many blank rows, one more than the source has, so 5
        ' source rows give 6 rows here.
        DataGridView2.Rows.Add(Form17.DataGridView2.RowCount + 1)
        Dim a As Byte
        For a = 1 To Form17.DataGridView2.RowCount
            Dim Ro As Integer = 0
            Do
                DataGridView2.Rows(a - 1).Cells(Ro).Value = Form17.DataGridView2.Rows(a - 1).Cells(Ro).Value
                Ro += 1
            Loop While Ro <= 7
        Next

        DataGridView3.Rows.Clear()
        DataGridView3.Rows.Add(Form17.DataGridView3.RowCount + 1)
        For a = 1 To Form17.DataGridView3.RowCount
            Dim Ro As Integer = 0
            Do
                DataGridView3.Rows(a - 1).Cells(Ro).Value = Form17.DataGridView3.Rows(a - 1).Cells(Ro).Value
                Ro += 1
            Loop While Ro <= 6
        Next
    End Sub
    Private Sub Form89_Load(sender As Object, e As EventArgs) Handles MyBase.Load

    End Sub

    Private Sub TabPage1_Click(sender As Object, e As EventArgs) Handles TabPage1.Click

    End Sub
End Class
