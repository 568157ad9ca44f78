''' <summary>
''' The output-system grid at the top right of the workspace. Form3.Laddaform7 builds
''' DataGridView1: one row per match, the teams in columns 0-1 and output system s in column
''' s + 1. The keypad Form67 types the signs into it and moves its cursor (aktivtutgangssystem,
''' aktivtspelobjekt); the routines here show where that cursor is and which filters the active
''' system uses. A click on a system cell moves the cursor there, a double click also opens the
''' keypad.
''' </summary>
Public Class Form7

    ' The cell the keypad cursor was last drawn on, and the colour it had before.
    Private remote_rad As Integer = -1
    Private remote_kolumn As Integer = -1
    Private remote_farg As Color = Color.Empty

    ''' <summary>
    ''' Shows the number of the active output system in Label1 and scrolls the grid so that its
    ''' column is in view.
    ''' </summary>
    Public Sub Visasystemnummer()
        On Error Resume Next
        If aktivtutgangssystem < 1 Then
            Label1.Text = "Utgångssystem nr: -"
            Exit Sub
        End If
        Label1.Text = "Utgångssystem nr: " & aktivtutgangssystem
        If aktivtutgangssystem + 1 < DataGridView1.ColumnCount Then
            If DataGridView1.Columns(aktivtutgangssystem + 1).Displayed = False Then
                DataGridView1.FirstDisplayedScrollingColumnIndex = aktivtutgangssystem + 1
            End If
        End If
    End Sub

    ''' <summary>
    ''' Shows on Form18 which filter families the active output system uses: a button turns Gold
    ''' when any utgangsfilter slot of its family is above 0 (Aktiv = 1, Grupp = 2) and White when
    ''' all are 0. The slot families are those Form67.radera_tom_utgangsram clears for each panel.
    ''' </summary>
    Public Sub Visa_utgangsfilter()
        Dim s As Integer = aktivtutgangssystem
        If s < 0 Or s > 250 Then Exit Sub

        Form18.Button1.BackColor = Filterfarg(s, 1, 1, 23, 26)
        Form18.Button2.BackColor = Filterfarg(s, 2, 2, 27, 30)
        Form18.Button18.BackColor = Filterfarg(s, 3, 3, 31, 34)
        Form18.Button8.BackColor = Filterfarg(s, 7, 9)
        Form18.Button7.BackColor = Filterfarg(s, 10, 10)
        Form18.Button4.BackColor = Filterfarg(s, 11, 11)
        Form18.Button17.BackColor = Filterfarg(s, 12, 12)
        Form18.Button16.BackColor = Filterfarg(s, 13, 13)
        Form18.Button15.BackColor = Filterfarg(s, 14, 14)
        Form18.Button14.BackColor = Filterfarg(s, 15, 15)
        Form18.Button13.BackColor = Filterfarg(s, 16, 16)
        Form18.Button36.BackColor = Filterfarg(s, 17, 17)
        Form18.Button35.BackColor = Filterfarg(s, 18, 18)
        Form18.Button34.BackColor = Filterfarg(s, 19, 19)
        Form18.Button33.BackColor = Filterfarg(s, 20, 20)
        Form18.Button39.BackColor = Filterfarg(s, 82, 94)
        Form18.Button62.BackColor = Filterfarg(s, 95, 107)
        Form18.Button61.BackColor = Filterfarg(s, 109, 120)
    End Sub

    ' Gold when a slot in fran..till (or in fran2..till2) of system s is in use, else White.
    Private Function Filterfarg(ByVal s As Integer, ByVal fran As Integer, ByVal till As Integer, Optional ByVal fran2 As Integer = 0, Optional ByVal till2 As Integer = -1) As Color
        For slot As Integer = fran To till
            If utgangsfilter(s, slot) > 0 Then Return Color.Gold
        Next
        For slot As Integer = fran2 To till2
            If utgangsfilter(s, slot) > 0 Then Return Color.Gold
        Next
        Return Color.White
    End Function

    ''' <summary>
    ''' Shows where the keypad (the "remote") points: the cell of match aktivtspelobjekt in the
    ''' column of system aktivtutgangssystem turns Gold, the cell it pointed to before gets its
    ''' own colour back, and the grid scrolls the cell into view.
    ''' </summary>
    Public Sub VISAREMOTEN()
        On Error Resume Next
        If remote_rad >= 0 And remote_rad < DataGridView1.RowCount And remote_kolumn < DataGridView1.ColumnCount Then
            DataGridView1.Rows(remote_rad).Cells(remote_kolumn).Style.BackColor = remote_farg
        End If
        remote_rad = -1
        If aktivtutgangssystem < 1 Or aktivtspelobjekt < 1 Then Exit Sub
        If aktivtspelobjekt > DataGridView1.RowCount Or aktivtutgangssystem + 1 >= DataGridView1.ColumnCount Then Exit Sub

        remote_rad = aktivtspelobjekt - 1
        remote_kolumn = aktivtutgangssystem + 1
        remote_farg = DataGridView1.Rows(remote_rad).Cells(remote_kolumn).Style.BackColor
        DataGridView1.Rows(remote_rad).Cells(remote_kolumn).Style.BackColor = Color.Gold
        If DataGridView1.Columns(remote_kolumn).Displayed = False Then
            DataGridView1.FirstDisplayedScrollingColumnIndex = remote_kolumn
        End If
    End Sub

    ''' <summary>
    ''' A click on a system cell (column 2 or higher, a match row) makes that system and match the
    ''' keypad's cursor and shows its number, its filters and the cursor; an open keypad refreshes
    ''' its texts.
    ''' </summary>
    Private Sub DataGridView1_CellClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles DataGridView1.CellClick
        If e.RowIndex < 0 Or e.RowIndex >= spelobjekt Or e.ColumnIndex < 2 Then Exit Sub
        aktivtutgangssystem = e.ColumnIndex - 1
        aktivtspelobjekt = e.RowIndex + 1
        Visasystemnummer()
        Visa_utgangsfilter()
        If Form67.Visible Then
            Form67.Visatext()
        Else
            VISAREMOTEN()
        End If
    End Sub

    ''' <summary>
    ''' A double click on a system cell also opens the keypad at that cursor.
    ''' </summary>
    Private Sub DataGridView1_CellDoubleClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles DataGridView1.CellDoubleClick
        If e.RowIndex < 0 Or e.RowIndex >= spelobjekt Or e.ColumnIndex < 2 Then Exit Sub
        Form67.Show()
        Form67.BringToFront()
        Form67.Visatext()
    End Sub

End Class
