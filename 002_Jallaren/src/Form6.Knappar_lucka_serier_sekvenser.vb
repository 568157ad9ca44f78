Partial Public Class Form6
    Inherits Form

    ''' <summary>
    ''' Switches the work area to Form10. Every panel whose aktivtformular flag is set, among the
    ''' indices checked below, is hidden and its flag cleared. Form10 is then placed, prepared and
    ''' flagged. Form10's own index is left out of the sweep, so pressing this button while Form10
    ''' is already open only places and prepares it again. Example: with flags 5 and 95 set, both
    ''' panels are hidden and both flags become False, and the handler ends with only flag 10 set.
    ''' </summary>
    Private Sub Button3_Click(sender As Object, e As EventArgs) Handles Button3.Click
        ' knapptryck is raised before anything else, so it already reads True while the grid
        ' selection and the panel visibility change in the steps that follow. This handler never
        ' sets it back.
        knapptryck = True
        ' Moves the selection in Form7's grid to its first cell. This needs at least one row: with
        ' an empty grid, Rows(0) raises an exception and none of the hiding or showing below takes
        ' place.
        Form7.DataGridView1.CurrentCell = Form7.DataGridView1.Rows(0).Cells(0)
        ' Each block follows the same rule: aktivtformular(n) True means FormN is currently shown,
        ' so the form is hidden and the flag cleared together, keeping flag and visibility in
        ' step. A block whose flag is already False does nothing, so the sweep passes quietly when
        ' no panel is open.
        If aktivtformular(5) = True Then
            Form5.Hide()
            aktivtformular(5) = False
        End If
        If aktivtformular(9) = True Then
            Form9.Hide()
            aktivtformular(9) = False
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

        ' Only the indices listed in this sweep are closed. 18 and 38 are not among them, so this
        ' handler leaves any panel at those indices as it is.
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
        ' Here the flag is cleared before Hide rather than after. Both run in the same step with
        ' nothing in between, so the end state is the same either way.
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
        ' Indices 73, 77 and 95 extend the sweep beyond the run of indices up to 39.
        If aktivtformular(73) = True Then
            Form73.Hide()
            aktivtformular(73) = False
        End If
        If aktivtformular(77) = True Then
            Form77.Hide()
            aktivtformular(77) = False
        End If
        ' Form95 is closed before Form10 is placed, so the two are never visible together in this
        ' handler, unlike in the Form11 button.
        If aktivtformular(95) = True Then
            aktivtformular(95) = False
            Form95.Hide()
        End If
        ' The target panel gets its vertical position first. It is then made visible while at x
        ' -5000, far outside the screen, and only afterwards moved to x 140, so it first becomes
        ' visible off screen and then appears at its place in the work area.
        Form10.Top = 347
        Form10.Left = -5000
        Form10.Visible = True
        Form10.Left = 140
        ' skapaantalspelobjekt runs after the form is visible and at x 140, and before Show and
        ' the flag update.
        Form10.skapaantalspelobjekt()
        ' Show is called on a form already made visible above. In Windows Forms, Show sets Visible
        ' to True, so it does not change visibility here.
        Form10.Show()
        ' The flag is set last, after the form is shown; the next button's sweep reads it and
        ' hides Form10 again. If any step above throws, this flag stays False even though Form10
        ' may already be visible.
        aktivtformular(10) = True
    End Sub

    ''' <summary>
    ''' Opens Form11 the way the other buttons open their panels, with two differences in order:
    ''' Form5 is hidden before the grid reset, and Form95 is closed only after Form11 is shown. The
    ''' sweep checks Form10 but not Form11.
    ''' </summary>
    Private Sub Button4_Click(sender As Object, e As EventArgs) Handles Button4.Click
        knapptryck = True
        ' Form5 is hidden and its flag cleared unconditionally, even if it was never flagged. The
        ' flag check for index 5 a few lines below therefore always finds False and does nothing.
        Form5.Hide()
        ' Same first-cell reset as in the other buttons, but it comes after Form5 is already
        ' hidden. With an empty grid, Form5 ends up hidden while nothing else changes.
        Form7.DataGridView1.CurrentCell = Form7.DataGridView1.Rows(0).Cells(0)
        aktivtformular(5) = False
        If aktivtformular(5) = True Then
            Form5.Hide()
            aktivtformular(5) = False
        End If
        If aktivtformular(9) = True Then
            Form9.Hide()
            aktivtformular(9) = False
        End If
        If aktivtformular(10) = True Then
            Form10.Hide()
            aktivtformular(10) = False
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

        ' Form11 is positioned, made visible, prepared and flagged before the Form95 check. For a
        ' short time, Form11 and Form95 can both be visible.
        Form11.Top = 347
        Form11.Left = -5000
        Form11.Visible = True
        Form11.Left = 140
        Form11.skapaantalspelobjekt()
        Form11.Show()
        aktivtformular(11) = True
        ' Unlike the other buttons, this one checks Form95 after the target panel is shown. The
        ' end state is the same: among the checked indices, only flag 11 is set.
        If aktivtformular(95) = True Then
            aktivtformular(95) = False
            Form95.Hide()
        End If
    End Sub
    Private Sub Button50_Click(sender As Object, e As EventArgs)

    End Sub
    ''' <summary>
    ''' Opens Form15. The sweep covers every checked index except 15, including 10 and 11, so
    ''' switching from the Form10 or Form11 panel to this one hides those first. Example: with flag
    ''' 11 set, it is cleared and Form11 hidden, then flag 15 becomes True.
    ''' </summary>
    Private Sub Button6_Click(sender As Object, e As EventArgs) Handles Button6.Click
        knapptryck = True
        Form7.DataGridView1.CurrentCell = Form7.DataGridView1.Rows(0).Cells(0)
        If aktivtformular(5) = True Then
            Form5.Hide()
            aktivtformular(5) = False
        End If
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
        ' Index 15 is skipped between 14 and 16 because it is this button's own panel. A second
        ' press leaves Form15 visible and only repeats the placement and preparation below.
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
        ' Form95 is closed here, before Form15 is placed, matching the order in the Form10, Form13
        ' and Form14 buttons.
        If aktivtformular(95) = True Then
            aktivtformular(95) = False
            Form95.Hide()
        End If
        ' Same off-screen placement as the other buttons: Form15 becomes visible at x -5000, then
        ' moves to x 140, then is prepared by skapaantalspelobjekt and shown.
        Form15.Top = 347
        Form15.Left = -5000
        Form15.Visible = True
        Form15.Left = 140
        Form15.skapaantalspelobjekt()
        Form15.Show()
        ' Marking index 15 as active is what lets Button3, Button4, Button5 and Button7 hide
        ' Form15 when they run, since each of their sweeps checks index 15.
        aktivtformular(15) = True
    End Sub

    ''' <summary>
    ''' Opens Form14 with the same sequence. It raises knapptryck, resets the grid selection and
    ''' hides every flagged panel among the checked indices except 14. It then places, prepares,
    ''' shows and flags Form14.
    ''' </summary>
    Private Sub Button5_Click(sender As Object, e As EventArgs) Handles Button5.Click
        knapptryck = True
        Form7.DataGridView1.CurrentCell = Form7.DataGridView1.Rows(0).Cells(0)
        If aktivtformular(5) = True Then
            Form5.Hide()
            aktivtformular(5) = False
        End If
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

        ' Index 14 is skipped between 13 and 15 because 14 is the panel being opened; Form14 stays
        ' visible if it already was.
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
        ' The x -5000 step puts Form14 off screen while Visible is switched on; the move to x 140
        ' that follows is what brings it into the work area below Top 347.
        Form14.Top = 347
        Form14.Left = -5000
        Form14.Visible = True
        Form14.Left = 140
        Form14.skapaantalspelobjekt()
        Form14.Show()
        ' As in the other buttons, the flag is set only at the very end. Just before this line,
        ' every checked flag is False, apart from 14 itself if Form14 was already open.
        aktivtformular(14) = True
    End Sub

    ''' <summary>
    ''' Opens Form13. Its sweep skips index 13 and checks 10, 11, 14 and 15 along with the rest, so
    ''' any of the other panels opened by this form's buttons is hidden first. It also closes Form95
    ''' before Form13 is placed.
    ''' </summary>
    Private Sub Button7_Click(sender As Object, e As EventArgs) Handles Button7.Click
        knapptryck = True
        Form7.DataGridView1.CurrentCell = Form7.DataGridView1.Rows(0).Cells(0)
        If aktivtformular(5) = True Then
            Form5.Hide()
            aktivtformular(5) = False
        End If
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
        ' Form13 gets the same off-screen-then-x-140 placement, but unlike the other targets, no
        ' skapaantalspelobjekt call and no Show call follow. Setting Visible to True is what
        ' displays it, and the preparation step run for the other panels is not run for Form13
        ' here.
        Form13.Top = 347
        Form13.Left = -5000
        Form13.Visible = True
        Form13.Left = 140
        ' Flag 13 is set so that the next button's sweep hides Form13. Every other checked flag is
        ' already False at this point, so after this line only one panel among the checked indices
        ' is marked active.
        aktivtformular(13) = True
    End Sub

    Private Sub Button8_Click(sender As Object, e As EventArgs)

    End Sub

    Private Sub Button9_Click(sender As Object, e As EventArgs)

    End Sub
End Class
