Partial Class Form6
    Inherits System.Windows.Forms.Form

    Friend WithEvents Button10 As System.Windows.Forms.Button
    Friend WithEvents Button12 As System.Windows.Forms.Button
    Friend WithEvents Button26 As System.Windows.Forms.Button
    Friend WithEvents Button28 As System.Windows.Forms.Button
    Friend WithEvents Button29 As System.Windows.Forms.Button
    Friend WithEvents Button32 As System.Windows.Forms.Button
    Friend WithEvents Button33 As System.Windows.Forms.Button
    Friend WithEvents Button34 As System.Windows.Forms.Button
    Friend WithEvents Button37 As System.Windows.Forms.Button
    Friend WithEvents Button38 As System.Windows.Forms.Button
    Friend WithEvents Button39 As System.Windows.Forms.Button
    Friend WithEvents Button40 As System.Windows.Forms.Button
    Friend WithEvents Button19 As System.Windows.Forms.Button
    Friend WithEvents Button20 As System.Windows.Forms.Button
    Friend WithEvents Button11 As System.Windows.Forms.Button
    Friend WithEvents Button13 As System.Windows.Forms.Button
    Friend WithEvents Button15 As System.Windows.Forms.Button
    Friend WithEvents Button16 As System.Windows.Forms.Button
    Friend WithEvents Button18 As System.Windows.Forms.Button
    Friend WithEvents Button21 As System.Windows.Forms.Button
    Friend WithEvents Button22 As System.Windows.Forms.Button
    Friend WithEvents Button23 As System.Windows.Forms.Button
    Friend WithEvents Button24 As System.Windows.Forms.Button
    Friend WithEvents Button25 As System.Windows.Forms.Button
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents Button27 As System.Windows.Forms.Button
    Friend WithEvents Button30 As System.Windows.Forms.Button
    Friend WithEvents Button31 As System.Windows.Forms.Button

    ''' <summary>
    ''' Places the strip at a fixed screen position on every load. The left edge of 140 matches the
    ''' left edge that both click handlers give Form5 and Form9, so the strip lines up under
    ''' whichever main screen is shown, and its top of 850 sits below their top of 347.
    ''' </summary>
    Private Sub Form6_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Me.Top = 850
        Me.Left = 140
    End Sub


    ''' <summary>
    ''' Brings up Form5 as the main screen. It sets the knapptryck flag, moves Form7's grid to its
    ''' first cell, and then hides every working view that the shared aktivtformular array marks as
    ''' active. Entry n of that array is True while Form n counts as open. Each hidden view has its
    ''' entry set back to False. Form5 is left out of the hide list because it is the screen being
    ''' shown, and Form9 is in the list because it is the other main screen.
    ''' </summary>
    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click
        ' Set before the grid's current cell changes on the next line, so any code that reads
        ' knapptryck while that change is processed already sees True.
        knapptryck = True
        ' The indexer takes column first, then row, so (0, 0) is the top-left cell. The grid must
        ' have at least one row and one column here, or the index is out of range and the
        ' assignment throws before any view is hidden.
        Form7.DataGridView1.CurrentCell = Form7.DataGridView1(0, 0)
        ' A view is hidden only when its flag is True, so a view shown without setting its flag
        ' stays on screen. For example, if aktivtformular(12) is True, Form12 is hidden and the
        ' entry becomes False. If it is False, Form12 is not touched.
        If aktivtformular(9) = True Then
            Form9.Hide()
            aktivtformular(9) = False
        End If
        If aktivtformular(10) = True Then
            Form10.Hide()
            aktivtformular(10) = False
        End If
        If aktivtformular(11) = True Then
            Form11.Hide()
            aktivtformular(11) = False
        End If
        If aktivtformular(12) = True Then
            Form12.Hide()
            aktivtformular(12) = False
        End If
        If aktivtformular(13) = True Then
            Form13.Hide()
            aktivtformular(13) = False
        End If
        If aktivtformular(14) = True Then
            Form14.Hide()
            aktivtformular(14) = False
        End If
        If aktivtformular(15) = True Then
            Form15.Hide()
            aktivtformular(15) = False
        End If
        If aktivtformular(16) = True Then
            Form16.Hide()
            aktivtformular(16) = False
        End If
        If aktivtformular(17) = True Then
            Form17.Hide()
            aktivtformular(17) = False
        End If
        If aktivtformular(19) = True Then
            Form19.Hide()
            aktivtformular(19) = False
        End If
        If aktivtformular(20) = True Then
            Form20.Hide()
            aktivtformular(20) = False
        End If
        If aktivtformular(21) = True Then
            Form21.Hide()
            aktivtformular(21) = False
        End If
        If aktivtformular(22) = True Then
            Form22.Hide()
            aktivtformular(22) = False
        End If
        ' For this entry the flag is cleared before Hide, unlike most of the entries above. Any
        ' code that runs while Form23 is hiding already sees it as inactive. After the block the
        ' result is the same either way.
        If aktivtformular(23) = True Then
            aktivtformular(23) = False
            Form23.Hide()
        End If
        If aktivtformular(24) = True Then
            aktivtformular(24) = False
            Form24.Hide()
        End If
        If aktivtformular(25) = True Then
            Form25.Hide()
            aktivtformular(25) = False
        End If
        If aktivtformular(26) = True Then
            Form26.Hide()
            aktivtformular(26) = False
        End If
        If aktivtformular(27) = True Then
            aktivtformular(27) = False
            Form27.Hide()
        End If
        If aktivtformular(28) = True Then
            Form28.Hide()
            aktivtformular(28) = False
        End If
        If aktivtformular(29) = True Then
            aktivtformular(29) = False
            Form29.Hide()
        End If
        If aktivtformular(30) = True Then
            aktivtformular(30) = False
            Form30.Hide()
        End If
        If aktivtformular(31) = True Then
            aktivtformular(31) = False
            Form31.Hide()
        End If
        If aktivtformular(32) = True Then
            Form32.Hide()
            aktivtformular(32) = False
        End If
        If aktivtformular(33) = True Then
            Form33.Hide()
            aktivtformular(33) = False
        End If
        If aktivtformular(34) = True Then
            Form34.Hide()
            aktivtformular(34) = False
        End If
        If aktivtformular(35) = True Then
            Form35.Hide()
            aktivtformular(35) = False
        End If
        If aktivtformular(36) = True Then
            Form36.Hide()
            aktivtformular(36) = False
        End If
        If aktivtformular(37) = True Then
            Form37.Hide()
            aktivtformular(37) = False
        End If
        If aktivtformular(39) = True Then
            Form39.Hide()
            aktivtformular(39) = False
        End If
        If aktivtformular(73) = True Then
            Form73.Hide()
            aktivtformular(73) = False
        End If
        If aktivtformular(77) = True Then
            Form77.Hide()
            aktivtformular(77) = False
        End If
        If aktivtformular(95) = True Then
            aktivtformular(95) = False
            Form95.Hide()
        End If
        ' The form is moved far off-screen before Visible is set. It therefore becomes visible at
        ' its final top of 347 out of sight, and only then slides to left 140.
        ' Skapaantalspelobjekt runs once the form is visible and in place.
        Form5.Top = 347
        Form5.Left = -5000
        Form5.Visible = True
        Form5.Left = 140
        Form5.Skapaantalspelobjekt()
        Form5.Show()
        ' Marks Form5 as open. Button2's handler checks this entry and hides Form5 when it brings
        ' up Form9.
        aktivtformular(5) = True
    End Sub

    ''' <summary>
    ''' Mirrors Button1's handler with the roles of Form5 and Form9 swapped. It hides Form5 instead
    ''' of Form9, walks the same list of other views, and ends with Form9 shown and flagged. Because
    ''' both screens get the same top and left, each click leaves only one of the two in that spot.
    ''' </summary>
    Private Sub Button2_Click(sender As Object, e As EventArgs) Handles Button2.Click
        ' Set ahead of the grid reset for the same reason as in Button1's handler.
        knapptryck = True
        ' Needs the same non-empty grid as Button1's handler. If the grid is empty, the assignment
        ' throws and nothing is hidden or shown.
        Form7.DataGridView1.CurrentCell = Form7.DataGridView1(0, 0)
        ' Only Button2's handler checks entry 5. This is what lets Form5, once flagged by
        ' Button1's handler, be hidden again.
        If aktivtformular(5) = True Then
            Form5.Hide()
            aktivtformular(5) = False
        End If
        If aktivtformular(10) = True Then
            Form10.Hide()
            aktivtformular(10) = False
        End If
        If aktivtformular(11) = True Then
            Form11.Hide()
            aktivtformular(11) = False
        End If
        If aktivtformular(12) = True Then
            Form12.Hide()
            aktivtformular(12) = False
        End If
        If aktivtformular(13) = True Then
            Form13.Hide()
            aktivtformular(13) = False
        End If
        If aktivtformular(14) = True Then
            Form14.Hide()
            aktivtformular(14) = False
        End If
        If aktivtformular(15) = True Then
            Form15.Hide()
            aktivtformular(15) = False
        End If
        If aktivtformular(16) = True Then
            Form16.Hide()
            aktivtformular(16) = False
        End If
        If aktivtformular(17) = True Then
            Form17.Hide()
            aktivtformular(17) = False
        End If
        If aktivtformular(19) = True Then
            Form19.Hide()
            aktivtformular(19) = False
        End If
        If aktivtformular(20) = True Then
            Form20.Hide()
            aktivtformular(20) = False
        End If
        If aktivtformular(21) = True Then
            Form21.Hide()
            aktivtformular(21) = False
        End If
        If aktivtformular(22) = True Then
            Form22.Hide()
            aktivtformular(22) = False
        End If
        ' As in Button1's handler, entries 23, 24, 27, 29, 30, 31 and 95 clear the flag before
        ' hiding. Every other entry hides first and then clears.
        If aktivtformular(23) = True Then
            aktivtformular(23) = False
            Form23.Hide()
        End If
        If aktivtformular(24) = True Then
            aktivtformular(24) = False
            Form24.Hide()
        End If
        If aktivtformular(25) = True Then
            Form25.Hide()
            aktivtformular(25) = False
        End If
        If aktivtformular(26) = True Then
            Form26.Hide()
            aktivtformular(26) = False
        End If
        If aktivtformular(27) = True Then
            aktivtformular(27) = False
            Form27.Hide()
        End If
        If aktivtformular(28) = True Then
            Form28.Hide()
            aktivtformular(28) = False
        End If
        If aktivtformular(29) = True Then
            aktivtformular(29) = False
            Form29.Hide()
        End If
        If aktivtformular(30) = True Then
            aktivtformular(30) = False
            Form30.Hide()
        End If
        If aktivtformular(31) = True Then
            aktivtformular(31) = False
            Form31.Hide()
        End If
        If aktivtformular(32) = True Then
            Form32.Hide()
            aktivtformular(32) = False
        End If
        If aktivtformular(33) = True Then
            Form33.Hide()
            aktivtformular(33) = False
        End If
        If aktivtformular(34) = True Then
            Form34.Hide()
            aktivtformular(34) = False
        End If
        If aktivtformular(35) = True Then
            Form35.Hide()
            aktivtformular(35) = False
        End If
        If aktivtformular(36) = True Then
            Form36.Hide()
            aktivtformular(36) = False
        End If
        If aktivtformular(37) = True Then
            Form37.Hide()
            aktivtformular(37) = False
        End If
        If aktivtformular(39) = True Then
            Form39.Hide()
            aktivtformular(39) = False
        End If
        If aktivtformular(73) = True Then
            Form73.Hide()
            aktivtformular(73) = False
        End If
        If aktivtformular(77) = True Then
            Form77.Hide()
            aktivtformular(77) = False
        End If
        If aktivtformular(95) = True Then
            aktivtformular(95) = False
            Form95.Hide()
        End If
        ' Same off-screen positioning steps as for Form5, so Form9 appears at top 347 and left 140
        ' without being seen at a passing position.
        Form9.Top = 347
        Form9.Left = -5000
        Form9.Visible = True
        Form9.Left = 140
        ' VB is case-insensitive, so this lower-case call resolves to Form9's own method. It is
        ' made after the form is visible and placed, and before its flag is set.
        Form9.skapaantalspelobjekt()
        Form9.Show()
        ' Marks Form9 as open, so the next Button1 click hides it before Form5 is brought up.
        aktivtformular(9) = True
    End Sub
End Class
