Partial Public Class Form42
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Each control is declared WithEvents, so any Sub with a Handles clause naming one of them
    ''' receives that control's events.
    ''' </summary>
    Friend WithEvents TextBox1 As System.Windows.Forms.TextBox
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Button3 As System.Windows.Forms.Button
    Friend WithEvents Button2 As System.Windows.Forms.Button
    Friend WithEvents Button1 As System.Windows.Forms.Button
    ''' <summary>
    ''' Form42_Load addresses this grid's columns by index from 0 to 15, so the grid must hold at
    ''' least sixteen columns when the form loads, or the indexer throws
    ''' ArgumentOutOfRangeException.
    ''' </summary>
    Friend WithEvents DataGridView1 As System.Windows.Forms.DataGridView
    ''' <summary>
    ''' The sixteen text-box columns declared here match the sixteen indices sized on load, but the
    ''' widths are applied by position in the grid, not by these field names.
    ''' </summary>
    Friend WithEvents Column10 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column9 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column1 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column11 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column2 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column3 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column5 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column6 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column7 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column8 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column13 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column14 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column15 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column16 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column17 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column18 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents TabControl1 As System.Windows.Forms.TabControl

    Private Sub Panel1_Paint(sender As Object, e As PaintEventArgs) Handles Panel1.Paint

    End Sub
    ''' <summary>
    ''' Runs when the form first loads, before it is shown, so the column widths and the two labels
    ''' are already set on first display.
    ''' </summary>
    Private Sub Form42_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' Widths are in pixels: three columns at 140, one at 100, six at 95, one at 100 and five
        ' at 85, which is 1615 pixels across all columns.
        DataGridView1.Columns(0).Width = 140
        DataGridView1.Columns(1).Width = 140
        DataGridView1.Columns(2).Width = 140
        DataGridView1.Columns(3).Width = 100
        DataGridView1.Columns(4).Width = 95
        DataGridView1.Columns(5).Width = 95
        DataGridView1.Columns(6).Width = 95
        DataGridView1.Columns(7).Width = 95
        DataGridView1.Columns(8).Width = 95
        DataGridView1.Columns(9).Width = 95
        DataGridView1.Columns(10).Width = 100
        DataGridView1.Columns(11).Width = 85
        DataGridView1.Columns(12).Width = 85
        DataGridView1.Columns(13).Width = 85
        DataGridView1.Columns(14).Width = 85
        DataGridView1.Columns(15).Width = 85

        ' Both labels copy the shared values only once, at load, so if those values change while
        ' the form is open, the labels keep showing the old text.
        Label5.Text = spelbolag
        Label6.Text = aktivkupongnamn

    End Sub

End Class
