Imports System.Data.SqlClient
Imports System.Security.Cryptography
Imports System.Net.Mail
Imports System.Drawing.Drawing2D
Imports System.IO
Imports Newtonsoft.Json
Imports System.Drawing.Printing


Partial Public Class Form70
    Inherits Form



    ''' <summary>
    ''' Keeps a grid of CheckBox tiles in step with the two-dimensional flytande_gruppfilter array,
    ''' whose first index picks a group (2, 3 or 4) and whose second picks a slot within it. Each
    ''' tile's Click handler reads its slot and flips it. It then paints the tile LightGreen when
    ''' the slot becomes True, or back to the group's base color when it becomes False, sets Checked
    ''' to match, and finally calls Form2.Stopparedutgang. The array, not the CheckBox, decides
    ''' which branch runs. Tiles map to slots in reverse order: the slot is 65 minus the box number
    ''' for group 2, 95 minus it for group 3 and 125 minus it for group 4. PictureBox2_Click clears
    ''' all of group 2 at once and repaints its tiles.
    ''' </summary>
    Private Sub CheckBox43_Click(sender As Object, e As EventArgs) Handles CheckBox43.Click
        ' 20   NOx recirculation
        If flytande_gruppfilter(2, 22) = True Then
            ' Slot (2, 22) was True, so this click deselects. LightSteelBlue is group 2's
            ' unselected color, the same one PictureBox2_Click paints when it resets the group.
            CheckBox43.BackColor = Color.LightSteelBlue
            flytande_gruppfilter(2, 22) = False
            ' Checked is assigned from the new slot value rather than flipped, so the box always
            ' ends the click agreeing with the array, whatever state it had before.
            CheckBox43.Checked = False
        Else
            CheckBox43.BackColor = Color.LightGreen
            flytande_gruppfilter(2, 22) = True
            CheckBox43.Checked = True
        End If
        ' Reached on both branches and only after the array write, so every click, selecting or
        ' deselecting, makes one call that already sees the updated slot.
        Call Form2.Stopparedutgang()


    End Sub

    ''' <summary>
    ''' The number in the comment is not the array index. The comment reads 21, but the slot is 23,
    ''' which follows the group 2 rule of 65 minus the box number (65 - 42 = 23).
    ''' </summary>
    Private Sub CheckBox42_Click(sender As Object, e As EventArgs) Handles CheckBox42.Click
        ' 21   Exchanger Plates incoming water
        If flytande_gruppfilter(2, 23) = True Then
            CheckBox42.BackColor = Color.LightSteelBlue
            flytande_gruppfilter(2, 23) = False
            CheckBox42.Checked = False
        Else
            ' Selecting paints LightGreen for every group, so green alone does not tell which
            ' group a tile belongs to; only its slot does.
            CheckBox42.BackColor = Color.LightGreen
            flytande_gruppfilter(2, 23) = True
            CheckBox42.Checked = True
        End If
        ' If this call throws, the slot and the tile have already changed, so the selection stays
        ' recorded even though the follow-up did not complete.
        Call Form2.Stopparedutgang()
    End Sub

    ''' <summary>
    ''' Box 41 maps to slot 24 (65 - 41). PictureBox2_Click clears slots by index but repaints tiles
    ''' by name, so any tile bound to a group 2 slot must also appear in its list or it stays green
    ''' after a reset.
    ''' </summary>
    Private Sub CheckBox41_Click(sender As Object, e As EventArgs) Handles CheckBox41.Click
        ' 22   condensation pipe
        If flytande_gruppfilter(2, 24) = True Then
            CheckBox41.BackColor = Color.LightSteelBlue
            flytande_gruppfilter(2, 24) = False
            CheckBox41.Checked = False
        Else
            CheckBox41.BackColor = Color.LightGreen
            flytande_gruppfilter(2, 24) = True
            CheckBox41.Checked = True
        End If
        Call Form2.Stopparedutgang()
    End Sub

    ''' <summary>
    ''' Box 40 maps to slot 25 (65 - 40). Like every handler here, it is wired through Handles, so
    ''' its position in the file has no effect on which box triggers it.
    ''' </summary>
    Private Sub CheckBox40_Click(sender As Object, e As EventArgs) Handles CheckBox40.Click
        ' 23   MP condensation pump
        If flytande_gruppfilter(2, 25) = True Then
            CheckBox40.BackColor = Color.LightSteelBlue
            flytande_gruppfilter(2, 25) = False
            CheckBox40.Checked = False
        Else
            CheckBox40.BackColor = Color.LightGreen
            ' The slot is written before Stopparedutgang is called further down; calling it first
            ' would hand it the previous state of the filter.
            flytande_gruppfilter(2, 25) = True
            CheckBox40.Checked = True
        End If
        Call Form2.Stopparedutgang()


    End Sub

    ''' <summary>
    ''' Box 39 maps to slot 26 (65 - 39). The comment's 24 again trails the slot by two.
    ''' </summary>
    Private Sub CheckBox39_Click(sender As Object, e As EventArgs) Handles CheckBox39.Click
        ' 24   Condensation ejector
        If flytande_gruppfilter(2, 26) = True Then
            CheckBox39.BackColor = Color.LightSteelBlue
            flytande_gruppfilter(2, 26) = False
            CheckBox39.Checked = False
        Else
            ' A second click on the same tile reads True at the If and takes the other branch, so
            ' repeated clicks simply alternate the slot between True and False.
            CheckBox39.BackColor = Color.LightGreen
            flytande_gruppfilter(2, 26) = True
            CheckBox39.Checked = True
        End If
        Call Form2.Stopparedutgang()
    End Sub

    ''' <summary>
    ''' Comment 25 maps to slot 27 (65 - 38). The two-step gap between comment number and slot holds
    ''' from box 43 down to box 36.
    ''' </summary>
    Private Sub CheckBox38_Click(sender As Object, e As EventArgs) Handles CheckBox38.Click
        '  25 MP circulation pump
        If flytande_gruppfilter(2, 27) = True Then
            CheckBox38.BackColor = Color.LightSteelBlue
            flytande_gruppfilter(2, 27) = False
            CheckBox38.Checked = False
        Else
            CheckBox38.BackColor = Color.LightGreen
            flytande_gruppfilter(2, 27) = True
            CheckBox38.Checked = True
        End If
        Call Form2.Stopparedutgang()


    End Sub

    ''' <summary>
    ''' Box 37 maps to slot 28 (65 - 37); the comment's 26 is again two below the slot.
    ''' </summary>
    Private Sub CheckBox37_Click(sender As Object, e As EventArgs) Handles CheckBox37.Click
        ' 26   TVVX condensation pump
        If flytande_gruppfilter(2, 28) = True Then
            CheckBox37.BackColor = Color.LightSteelBlue
            flytande_gruppfilter(2, 28) = False
            CheckBox37.Checked = False
        Else
            CheckBox37.BackColor = Color.LightGreen
            flytande_gruppfilter(2, 28) = True
            CheckBox37.Checked = True
        End If
        Call Form2.Stopparedutgang()
    End Sub

    ''' <summary>
    ''' Box 36 maps to slot 29 (65 - 36), the last entry with the two-step gap; box 35 further down
    ''' fills slot 30.
    ''' </summary>
    Private Sub CheckBox36_Click(sender As Object, e As EventArgs) Handles CheckBox36.Click
        '27   ISP circulation pump
        If flytande_gruppfilter(2, 29) = True Then
            CheckBox36.BackColor = Color.LightSteelBlue
            flytande_gruppfilter(2, 29) = False
            CheckBox36.Checked = False
        Else
            CheckBox36.BackColor = Color.LightGreen
            flytande_gruppfilter(2, 29) = True
            CheckBox36.Checked = True
        End If
        ' Same follow-up call as every other tile, with no argument, so it is told nothing about
        ' which slot or group changed.
        Call Form2.Stopparedutgang()
    End Sub

    ''' <summary>
    ''' Group 3 starts here. Box 94 maps to slot 1 (95 - 94), and from here down to box 65 the
    ''' comment number equals the slot.
    ''' </summary>
    Private Sub CheckBox94_Click(sender As Object, e As EventArgs) Handles CheckBox94.Click
        '1     RTO PIT tank AGITATOR
        If flytande_gruppfilter(3, 1) = True Then
            ' Group 3's unselected color is Lavender, not LightSteelBlue. A tile in this group
            ' must be restored to Lavender to look like the rest of its group.
            CheckBox94.BackColor = Color.Lavender
            flytande_gruppfilter(3, 1) = False
            CheckBox94.Checked = False
        Else
            ' Selected group 3 tiles use the same LightGreen as groups 2 and 4.
            CheckBox94.BackColor = Color.LightGreen
            flytande_gruppfilter(3, 1) = True
            CheckBox94.Checked = True
        End If
        ' Group 3 changes trigger the same call as group 2, so whatever it does covers all groups
        ' alike.
        Call Form2.Stopparedutgang()
    End Sub

    Private Sub CheckBox93_Click(sender As Object, e As EventArgs) Handles CheckBox93.Click
        '2     RTO_PIT_BLOWER
        If flytande_gruppfilter(3, 2) = True Then
            CheckBox93.BackColor = Color.Lavender
            flytande_gruppfilter(3, 2) = False
            CheckBox93.Checked = False
        Else
            CheckBox93.BackColor = Color.LightGreen
            flytande_gruppfilter(3, 2) = True
            CheckBox93.Checked = True
        End If
        Call Form2.Stopparedutgang()

    End Sub

    ''' <summary>
    ''' Box 92 maps to slot 3 (95 - 92). Several tiles carry the same comment text, yet each writes
    ''' its own slot, so identical comments do not mean shared state.
    ''' </summary>
    Private Sub CheckBox92_Click(sender As Object, e As EventArgs) Handles CheckBox92.Click
        '3      RTO PIT IN pump
        If flytande_gruppfilter(3, 3) = True Then
            CheckBox92.BackColor = Color.Lavender
            flytande_gruppfilter(3, 3) = False
            CheckBox92.Checked = False
        Else
            CheckBox92.BackColor = Color.LightGreen
            flytande_gruppfilter(3, 3) = True
            CheckBox92.Checked = True
        End If
        Call Form2.Stopparedutgang()
    End Sub

    Private Sub CheckBox91_Click(sender As Object, e As EventArgs) Handles CheckBox91.Click
        '4      RTO PIT OUT PUMP
        If flytande_gruppfilter(3, 4) = True Then
            CheckBox91.BackColor = Color.Lavender
            flytande_gruppfilter(3, 4) = False
            CheckBox91.Checked = False
        Else
            CheckBox91.BackColor = Color.LightGreen
            flytande_gruppfilter(3, 4) = True
            CheckBox91.Checked = True
        End If
        Call Form2.Stopparedutgang()

    End Sub

    ''' <summary>
    ''' Box 90 maps to slot 5 (95 - 90), a different slot from box 92's slot 3 even though both
    ''' comments read the same.
    ''' </summary>
    Private Sub CheckBox90_Click(sender As Object, e As EventArgs) Handles CheckBox90.Click
        '5      RTO PIT IN pump
        If flytande_gruppfilter(3, 5) = True Then
            CheckBox90.BackColor = Color.Lavender
            flytande_gruppfilter(3, 5) = False
            CheckBox90.Checked = False
        Else
            CheckBox90.BackColor = Color.LightGreen
            flytande_gruppfilter(3, 5) = True
            CheckBox90.Checked = True
        End If
        Call Form2.Stopparedutgang()

    End Sub

    ''' <summary>
    ''' Box 89 maps to slot 6 (95 - 89).
    ''' </summary>
    Private Sub CheckBox89_Click(sender As Object, e As EventArgs) Handles CheckBox89.Click
        '6      RTO PIT OUT PUMP
        If flytande_gruppfilter(3, 6) = True Then
            CheckBox89.BackColor = Color.Lavender
            flytande_gruppfilter(3, 6) = False
            CheckBox89.Checked = False
        Else
            CheckBox89.BackColor = Color.LightGreen
            flytande_gruppfilter(3, 6) = True
            CheckBox89.Checked = True
        End If
        Call Form2.Stopparedutgang()
    End Sub

    Private Sub CheckBox88_Click(sender As Object, e As EventArgs) Handles CheckBox88.Click
        '7      RTO PIT IN pump
        If flytande_gruppfilter(3, 7) = True Then
            CheckBox88.BackColor = Color.Lavender
            flytande_gruppfilter(3, 7) = False
            CheckBox88.Checked = False
        Else
            CheckBox88.BackColor = Color.LightGreen
            flytande_gruppfilter(3, 7) = True
            CheckBox88.Checked = True
        End If
        Call Form2.Stopparedutgang()

    End Sub

    Private Sub CheckBox87_Click(sender As Object, e As EventArgs) Handles CheckBox87.Click
        '8     RTO PIT OUT PUMP
        If flytande_gruppfilter(3, 8) = True Then
            CheckBox87.BackColor = Color.Lavender
            flytande_gruppfilter(3, 8) = False
            CheckBox87.Checked = False
        Else
            CheckBox87.BackColor = Color.LightGreen
            flytande_gruppfilter(3, 8) = True
            CheckBox87.Checked = True
        End If
        Call Form2.Stopparedutgang()

    End Sub

    ''' <summary>
    ''' Box 86 maps to slot 9 (95 - 86). The Lavender/LightGreen pair is repeated literally in each
    ''' group 3 handler, so changing the base color means editing every one of them.
    ''' </summary>
    Private Sub CheckBox86_Click(sender As Object, e As EventArgs) Handles CheckBox86.Click
        '9     RTO PIT IN pump
        If flytande_gruppfilter(3, 9) = True Then
            CheckBox86.BackColor = Color.Lavender
            flytande_gruppfilter(3, 9) = False
            CheckBox86.Checked = False
        Else
            CheckBox86.BackColor = Color.LightGreen
            flytande_gruppfilter(3, 9) = True
            CheckBox86.Checked = True
        End If
        Call Form2.Stopparedutgang()

    End Sub

    ''' <summary>
    ''' Box 85 maps to slot 10 (95 - 85).
    ''' </summary>
    Private Sub CheckBox85_Click(sender As Object, e As EventArgs) Handles CheckBox85.Click
        '10     RTO PIT OUT PUMP
        If flytande_gruppfilter(3, 10) = True Then
            CheckBox85.BackColor = Color.Lavender
            flytande_gruppfilter(3, 10) = False
            CheckBox85.Checked = False
        Else
            CheckBox85.BackColor = Color.LightGreen
            flytande_gruppfilter(3, 10) = True
            CheckBox85.Checked = True
        End If
        Call Form2.Stopparedutgang()


    End Sub

    Private Sub CheckBox84_Click(sender As Object, e As EventArgs) Handles CheckBox84.Click
        '11     RTO PIT IN pump
        If flytande_gruppfilter(3, 11) = True Then
            CheckBox84.BackColor = Color.Lavender
            flytande_gruppfilter(3, 11) = False
            CheckBox84.Checked = False
        Else
            CheckBox84.BackColor = Color.LightGreen
            flytande_gruppfilter(3, 11) = True
            CheckBox84.Checked = True
        End If
        Call Form2.Stopparedutgang()

    End Sub

    Private Sub CheckBox83_Click(sender As Object, e As EventArgs) Handles CheckBox83.Click
        '12     RTO PIT OUT PUMP
        If flytande_gruppfilter(3, 12) = True Then
            CheckBox83.BackColor = Color.Lavender
            flytande_gruppfilter(3, 12) = False
            CheckBox83.Checked = False
        Else
            CheckBox83.BackColor = Color.LightGreen
            flytande_gruppfilter(3, 12) = True
            CheckBox83.Checked = True
        End If
        Call Form2.Stopparedutgang()
    End Sub

    ''' <summary>
    ''' Box 82 maps to slot 13 (95 - 82).
    ''' </summary>
    Private Sub CheckBox82_Click(sender As Object, e As EventArgs) Handles CheckBox82.Click
        '13     RTO PIT IN pump
        If flytande_gruppfilter(3, 13) = True Then
            CheckBox82.BackColor = Color.Lavender
            flytande_gruppfilter(3, 13) = False
            CheckBox82.Checked = False
        Else
            CheckBox82.BackColor = Color.LightGreen
            flytande_gruppfilter(3, 13) = True
            CheckBox82.Checked = True
        End If
        Call Form2.Stopparedutgang()

    End Sub

    Private Sub CheckBox81_Click(sender As Object, e As EventArgs) Handles CheckBox81.Click
        '14     RTO PIT OUT PUMP
        If flytande_gruppfilter(3, 14) = True Then
            CheckBox81.BackColor = Color.Lavender
            flytande_gruppfilter(3, 14) = False
            CheckBox81.Checked = False
        Else
            CheckBox81.BackColor = Color.LightGreen
            flytande_gruppfilter(3, 14) = True
            CheckBox81.Checked = True
        End If
        Call Form2.Stopparedutgang()

    End Sub

    ''' <summary>
    ''' Box 80 maps to slot 15 (95 - 80).
    ''' </summary>
    Private Sub CheckBox80_Click(sender As Object, e As EventArgs) Handles CheckBox80.Click
        '15     RTO PIT IN pump
        If flytande_gruppfilter(3, 15) = True Then
            CheckBox80.BackColor = Color.Lavender
            flytande_gruppfilter(3, 15) = False
            CheckBox80.Checked = False
        Else
            CheckBox80.BackColor = Color.LightGreen
            flytande_gruppfilter(3, 15) = True
            CheckBox80.Checked = True
        End If
        Call Form2.Stopparedutgang()
    End Sub

    Private Sub CheckBox79_Click(sender As Object, e As EventArgs) Handles CheckBox79.Click
        '16     RTO PIT OUT PUMP
        If flytande_gruppfilter(3, 16) = True Then
            CheckBox79.BackColor = Color.Lavender
            flytande_gruppfilter(3, 16) = False
            CheckBox79.Checked = False
        Else
            CheckBox79.BackColor = Color.LightGreen
            flytande_gruppfilter(3, 16) = True
            CheckBox79.Checked = True
        End If
        Call Form2.Stopparedutgang()
    End Sub

    ''' <summary>
    ''' Box 78 maps to slot 17 (95 - 78).
    ''' </summary>
    Private Sub CheckBox78_Click(sender As Object, e As EventArgs) Handles CheckBox78.Click
        '17     RTO PIT IN pump
        If flytande_gruppfilter(3, 17) = True Then
            CheckBox78.BackColor = Color.Lavender
            flytande_gruppfilter(3, 17) = False
            CheckBox78.Checked = False
        Else
            CheckBox78.BackColor = Color.LightGreen
            flytande_gruppfilter(3, 17) = True
            CheckBox78.Checked = True
        End If
        Call Form2.Stopparedutgang()

    End Sub

    Private Sub CheckBox77_Click(sender As Object, e As EventArgs) Handles CheckBox77.Click
        '18     RTO PIT OUT PUMP
        If flytande_gruppfilter(3, 18) = True Then
            CheckBox77.BackColor = Color.Lavender
            flytande_gruppfilter(3, 18) = False
            CheckBox77.Checked = False
        Else
            CheckBox77.BackColor = Color.LightGreen
            flytande_gruppfilter(3, 18) = True
            CheckBox77.Checked = True
        End If
        Call Form2.Stopparedutgang()

    End Sub

    ''' <summary>
    ''' Box 76 maps to slot 19 (95 - 76).
    ''' </summary>
    Private Sub CheckBox76_Click(sender As Object, e As EventArgs) Handles CheckBox76.Click
        '19     RTO PIT IN pump
        If flytande_gruppfilter(3, 19) = True Then
            CheckBox76.BackColor = Color.Lavender
            flytande_gruppfilter(3, 19) = False
            CheckBox76.Checked = False
        Else
            CheckBox76.BackColor = Color.LightGreen
            flytande_gruppfilter(3, 19) = True
            CheckBox76.Checked = True
        End If
        Call Form2.Stopparedutgang()

    End Sub

    Private Sub CheckBox75_Click(sender As Object, e As EventArgs) Handles CheckBox75.Click
        '20     RTO PIT OUT PUMP
        If flytande_gruppfilter(3, 20) = True Then
            CheckBox75.BackColor = Color.Lavender
            flytande_gruppfilter(3, 20) = False
            CheckBox75.Checked = False
        Else
            CheckBox75.BackColor = Color.LightGreen
            flytande_gruppfilter(3, 20) = True
            CheckBox75.Checked = True
        End If
        Call Form2.Stopparedutgang()
    End Sub

    ''' <summary>
    ''' Box 73 maps to slot 22 (95 - 73). It appears before box 74's handler, but Handles binds each
    ''' handler to its own box, so the order in the file does not matter.
    ''' </summary>
    Private Sub CheckBox73_Click(sender As Object, e As EventArgs) Handles CheckBox73.Click
        '22    RTO PIT IN pump
        If flytande_gruppfilter(3, 22) = True Then
            CheckBox73.BackColor = Color.Lavender
            flytande_gruppfilter(3, 22) = False
            CheckBox73.Checked = False
        Else
            CheckBox73.BackColor = Color.LightGreen
            flytande_gruppfilter(3, 22) = True
            CheckBox73.Checked = True
        End If
        Call Form2.Stopparedutgang()
    End Sub

    ''' <summary>
    ''' Box 74 maps to slot 21 (95 - 74), one below box 73's slot, in keeping with the reverse
    ''' mapping.
    ''' </summary>
    Private Sub CheckBox74_Click(sender As Object, e As EventArgs) Handles CheckBox74.Click
        '21     RTO PIT OUT PUMP
        If flytande_gruppfilter(3, 21) = True Then
            CheckBox74.BackColor = Color.Lavender
            flytande_gruppfilter(3, 21) = False
            CheckBox74.Checked = False
        Else
            CheckBox74.BackColor = Color.LightGreen
            flytande_gruppfilter(3, 21) = True
            CheckBox74.Checked = True
        End If
        Call Form2.Stopparedutgang()

    End Sub

    ''' <summary>
    ''' Box 72 maps to slot 23 (95 - 72).
    ''' </summary>
    Private Sub CheckBox72_Click(sender As Object, e As EventArgs) Handles CheckBox72.Click
        '23    RTO PIT IN pump
        If flytande_gruppfilter(3, 23) = True Then
            CheckBox72.BackColor = Color.Lavender
            flytande_gruppfilter(3, 23) = False
            CheckBox72.Checked = False
        Else
            CheckBox72.BackColor = Color.LightGreen
            flytande_gruppfilter(3, 23) = True
            CheckBox72.Checked = True
        End If
        Call Form2.Stopparedutgang()

    End Sub

    Private Sub CheckBox71_Click(sender As Object, e As EventArgs) Handles CheckBox71.Click
        '24     RTO PIT OUT PUMP
        If flytande_gruppfilter(3, 24) = True Then
            CheckBox71.BackColor = Color.Lavender
            flytande_gruppfilter(3, 24) = False
            CheckBox71.Checked = False
        Else
            CheckBox71.BackColor = Color.LightGreen
            flytande_gruppfilter(3, 24) = True
            CheckBox71.Checked = True
        End If
        Call Form2.Stopparedutgang()
    End Sub

    ''' <summary>
    ''' Box 70 maps to slot 25 (95 - 70).
    ''' </summary>
    Private Sub CheckBox70_Click(sender As Object, e As EventArgs) Handles CheckBox70.Click
        '25     RTO PIT IN pump
        If flytande_gruppfilter(3, 25) = True Then
            CheckBox70.BackColor = Color.Lavender
            flytande_gruppfilter(3, 25) = False
            CheckBox70.Checked = False
        Else
            CheckBox70.BackColor = Color.LightGreen
            flytande_gruppfilter(3, 25) = True
            CheckBox70.Checked = True
        End If
        Call Form2.Stopparedutgang()

    End Sub

    Private Sub CheckBox69_Click(sender As Object, e As EventArgs) Handles CheckBox69.Click
        '26     RTO PIT OUT PUMP
        If flytande_gruppfilter(3, 26) = True Then
            CheckBox69.BackColor = Color.Lavender
            flytande_gruppfilter(3, 26) = False
            CheckBox69.Checked = False
        Else
            CheckBox69.BackColor = Color.LightGreen
            flytande_gruppfilter(3, 26) = True
            CheckBox69.Checked = True
        End If
        Call Form2.Stopparedutgang()

    End Sub

    ''' <summary>
    ''' Box 68 maps to slot 27 (95 - 68).
    ''' </summary>
    Private Sub CheckBox68_Click(sender As Object, e As EventArgs) Handles CheckBox68.Click
        '27     RTO PIT IN pump
        If flytande_gruppfilter(3, 27) = True Then
            CheckBox68.BackColor = Color.Lavender
            flytande_gruppfilter(3, 27) = False
            CheckBox68.Checked = False
        Else
            CheckBox68.BackColor = Color.LightGreen
            flytande_gruppfilter(3, 27) = True
            CheckBox68.Checked = True
        End If
        Call Form2.Stopparedutgang()
    End Sub

    Private Sub CheckBox67_Click(sender As Object, e As EventArgs) Handles CheckBox67.Click
        '28     RTO PIT OUT PUMP
        If flytande_gruppfilter(3, 28) = True Then
            CheckBox67.BackColor = Color.Lavender
            flytande_gruppfilter(3, 28) = False
            CheckBox67.Checked = False
        Else
            CheckBox67.BackColor = Color.LightGreen
            flytande_gruppfilter(3, 28) = True
            CheckBox67.Checked = True
        End If
        Call Form2.Stopparedutgang()

    End Sub

    ''' <summary>
    ''' Box 66 maps to slot 29 (95 - 66).
    ''' </summary>
    Private Sub CheckBox66_Click(sender As Object, e As EventArgs) Handles CheckBox66.Click
        '29     RTO PIT IN pump
        If flytande_gruppfilter(3, 29) = True Then
            CheckBox66.BackColor = Color.Lavender
            flytande_gruppfilter(3, 29) = False
            CheckBox66.Checked = False
        Else
            CheckBox66.BackColor = Color.LightGreen
            flytande_gruppfilter(3, 29) = True
            CheckBox66.Checked = True
        End If
        Call Form2.Stopparedutgang()

    End Sub

    ''' <summary>
    ''' Box 65 maps to slot 30 (95 - 65), the last group 3 tile here. Nothing in this file clears
    ''' group 3 in bulk, so each of its tiles is reset only by clicking it.
    ''' </summary>
    Private Sub CheckBox65_Click(sender As Object, e As EventArgs) Handles CheckBox65.Click
        '30     RTO PIT OUT PUMP
        If flytande_gruppfilter(3, 30) = True Then
            CheckBox65.BackColor = Color.Lavender
            flytande_gruppfilter(3, 30) = False
            CheckBox65.Checked = False
        Else
            CheckBox65.BackColor = Color.LightGreen
            flytande_gruppfilter(3, 30) = True
            CheckBox65.Checked = True
        End If
        Call Form2.Stopparedutgang()
    End Sub

    ''' <summary>
    ''' Back in group 2: box 35 maps to slot 30 (65 - 35). Here the comment number equals the slot,
    ''' unlike boxes 43 to 36.
    ''' </summary>
    Private Sub CheckBox35_Click(sender As Object, e As EventArgs) Handles CheckBox35.Click
        '30   defroster
        If flytande_gruppfilter(2, 30) = True Then
            ' Group 2 base color again, matching the color PictureBox2_Click paints on box 35.
            CheckBox35.BackColor = Color.LightSteelBlue
            flytande_gruppfilter(2, 30) = False
            CheckBox35.Checked = False
        Else
            CheckBox35.BackColor = Color.LightGreen
            flytande_gruppfilter(2, 30) = True
            CheckBox35.Checked = True
        End If
        Call Form2.Stopparedutgang()
    End Sub

    ''' <summary>
    ''' Resets group 2 in three stages: the array first, then the two NumericUpDown controls, then
    ''' the follow-up call, and the tiles last. Groups 3 and 4 keep their selections.
    ''' </summary>
    Private Sub PictureBox2_Click(sender As Object, e As EventArgs) Handles PictureBox2.Click


        ' Clears slots 1 to 30 of group 2 by index, whether or not they were set. Clearing an
        ' already False slot changes nothing, so the reset can be pressed repeatedly.
        For i As Integer = 1 To 30
            flytande_gruppfilter(2, i) = False
        Next
        ' Setting Value raises ValueChanged. If 0 lies outside a control's Minimum to Maximum
        ' range, the assignment throws ArgumentOutOfRangeException and nothing after it runs.
        NumericUpDown83.Value = 0
        NumericUpDown84.Value = 0


        ' Runs after the array is cleared but before any tile is repainted. If it throws, the
        ' slots are already False while the tiles still show their old colors.
        Call Form2.Stopparedutgang()
        ' Repaints the tiles for slots 1 to 30 (box 64 is slot 1, box 35 is slot 30). Setting
        ' Checked in code raises CheckedChanged but not Click, so the per-tile handlers do not run
        ' and cannot flip the cleared slots back.
        CheckBox64.BackColor = Color.LightSteelBlue
        CheckBox64.Checked = False
        CheckBox63.BackColor = Color.LightSteelBlue
        CheckBox63.Checked = False
        CheckBox62.BackColor = Color.LightSteelBlue
        CheckBox62.Checked = False
        CheckBox61.BackColor = Color.LightSteelBlue
        CheckBox61.Checked = False
        CheckBox60.BackColor = Color.LightSteelBlue
        CheckBox60.Checked = False
        CheckBox59.BackColor = Color.LightSteelBlue
        CheckBox59.Checked = False
        CheckBox58.BackColor = Color.LightSteelBlue
        CheckBox58.Checked = False
        CheckBox57.BackColor = Color.LightSteelBlue
        CheckBox57.Checked = False
        CheckBox56.BackColor = Color.LightSteelBlue
        CheckBox56.Checked = False
        CheckBox55.BackColor = Color.LightSteelBlue
        CheckBox55.Checked = False
        CheckBox54.BackColor = Color.LightSteelBlue
        CheckBox54.Checked = False
        CheckBox53.BackColor = Color.LightSteelBlue
        CheckBox53.Checked = False
        CheckBox52.BackColor = Color.LightSteelBlue
        CheckBox52.Checked = False
        CheckBox51.BackColor = Color.LightSteelBlue
        CheckBox51.Checked = False
        CheckBox50.BackColor = Color.LightSteelBlue
        CheckBox50.Checked = False
        CheckBox49.BackColor = Color.LightSteelBlue
        CheckBox49.Checked = False
        CheckBox48.BackColor = Color.LightSteelBlue
        CheckBox48.Checked = False
        CheckBox47.BackColor = Color.LightSteelBlue
        CheckBox47.Checked = False
        CheckBox46.BackColor = Color.LightSteelBlue
        CheckBox46.Checked = False
        CheckBox45.BackColor = Color.LightSteelBlue
        CheckBox45.Checked = False
        CheckBox44.BackColor = Color.LightSteelBlue
        CheckBox44.Checked = False
        ' From box 43 down, these are the tiles whose handlers appear above. Each is forced to
        ' LightSteelBlue and unchecked so it matches the now-False slot.
        CheckBox43.BackColor = Color.LightSteelBlue
        CheckBox43.Checked = False
        CheckBox42.BackColor = Color.LightSteelBlue
        CheckBox42.Checked = False
        CheckBox41.BackColor = Color.LightSteelBlue
        CheckBox41.Checked = False
        CheckBox40.BackColor = Color.LightSteelBlue
        CheckBox40.Checked = False
        CheckBox39.BackColor = Color.LightSteelBlue
        CheckBox39.Checked = False
        CheckBox38.BackColor = Color.LightSteelBlue
        CheckBox38.Checked = False
        CheckBox37.BackColor = Color.LightSteelBlue
        CheckBox37.Checked = False
        CheckBox36.BackColor = Color.LightSteelBlue
        CheckBox36.Checked = False
        ' Box 35 is slot 30, the last slot cleared by the loop, so the loop and this list cover
        ' the same range.
        CheckBox35.BackColor = Color.LightSteelBlue
        CheckBox35.Checked = False

    End Sub

    ''' <summary>
    ''' Group 4 starts here. Box 124 maps to slot 1 (125 - 124), and the comment number equals the
    ''' slot. Its base color is LightSteelBlue, as in group 2.
    ''' </summary>
    Private Sub CheckBox124_Click(sender As Object, e As EventArgs) Handles CheckBox124.Click
        '1    chiller water pump )
        If flytande_gruppfilter(4, 1) = True Then
            CheckBox124.BackColor = Color.LightSteelBlue
            flytande_gruppfilter(4, 1) = False
            CheckBox124.Checked = False
        Else
            ' Selecting in group 4 follows the same order as the other groups: color, then slot,
            ' then Checked.
            CheckBox124.BackColor = Color.LightGreen
            flytande_gruppfilter(4, 1) = True
            CheckBox124.Checked = True

        End If
        ' Called once per click, as for the other groups.
        Call Form2.Stopparedutgang()
    End Sub

    Private Sub CheckBox123_Click(sender As Object, e As EventArgs) Handles CheckBox123.Click
        '2      water heater pump 
        If flytande_gruppfilter(4, 2) = True Then
            CheckBox123.BackColor = Color.LightSteelBlue
            flytande_gruppfilter(4, 2) = False
            CheckBox123.Checked = False
        Else
            CheckBox123.BackColor = Color.LightGreen
            flytande_gruppfilter(4, 2) = True
            CheckBox123.Checked = True
        End If
        Call Form2.Stopparedutgang()
    End Sub

    ''' <summary>
    ''' Box 122 maps to slot 3 (125 - 122).
    ''' </summary>
    Private Sub CheckBox122_Click(sender As Object, e As EventArgs) Handles CheckBox122.Click
        '3  Hot water pump )
        If flytande_gruppfilter(4, 3) = True Then
            CheckBox122.BackColor = Color.LightSteelBlue
            flytande_gruppfilter(4, 3) = False
            CheckBox122.Checked = False
        Else
            CheckBox122.BackColor = Color.LightGreen
            flytande_gruppfilter(4, 3) = True
            CheckBox122.Checked = True

        End If
        Call Form2.Stopparedutgang()
    End Sub

    Private Sub CheckBox121_Click(sender As Object, e As EventArgs) Handles CheckBox121.Click
        '4 Cold water pump )
        If flytande_gruppfilter(4, 4) = True Then
            CheckBox121.BackColor = Color.LightSteelBlue
            flytande_gruppfilter(4, 4) = False
            CheckBox121.Checked = False
        Else
            CheckBox121.BackColor = Color.LightGreen
            flytande_gruppfilter(4, 4) = True
            CheckBox121.Checked = True

        End If
        Call Form2.Stopparedutgang()
    End Sub

    ''' <summary>
    ''' Box 120 maps to slot 5 (125 - 120).
    ''' </summary>
    Private Sub CheckBox120_Click(sender As Object, e As EventArgs) Handles CheckBox120.Click
        '5 Cooling water pump )
        If flytande_gruppfilter(4, 5) = True Then
            CheckBox120.BackColor = Color.LightSteelBlue
            flytande_gruppfilter(4, 5) = False
            CheckBox120.Checked = False
        Else
            CheckBox120.BackColor = Color.LightGreen
            flytande_gruppfilter(4, 5) = True
            CheckBox120.Checked = True

        End If
        Call Form2.Stopparedutgang()
    End Sub

    Private Sub CheckBox119_Click(sender As Object, e As EventArgs) Handles CheckBox119.Click
        '6 Water stream heater pump )
        If flytande_gruppfilter(4, 6) = True Then
            CheckBox119.BackColor = Color.LightSteelBlue
            flytande_gruppfilter(4, 6) = False
            CheckBox119.Checked = False
        Else
            CheckBox119.BackColor = Color.LightGreen
            flytande_gruppfilter(4, 6) = True
            CheckBox119.Checked = True

        End If
        Call Form2.Stopparedutgang()
    End Sub

    ''' <summary>
    ''' Box 118 maps to slot 7 (125 - 118).
    ''' </summary>
    Private Sub CheckBox118_Click(sender As Object, e As EventArgs) Handles CheckBox118.Click
        ' 7  Heat Exchanger Plate out gående Water )
        If flytande_gruppfilter(4, 7) = True Then
            CheckBox118.BackColor = Color.LightSteelBlue
            flytande_gruppfilter(4, 7) = False
            CheckBox118.Checked = False
        Else
            CheckBox118.BackColor = Color.LightGreen
            flytande_gruppfilter(4, 7) = True
            CheckBox118.Checked = True

        End If
        Call Form2.Stopparedutgang()
    End Sub

    ''' <summary>
    ''' Box 117 maps to slot 8 (125 - 117).
    ''' </summary>
    Private Sub CheckBox117_Click(sender As Object, e As EventArgs) Handles CheckBox117.Click
        '8 Heat Exchanger Plate inkommande Water )
        If flytande_gruppfilter(4, 8) = True Then
            CheckBox117.BackColor = Color.LightSteelBlue
            flytande_gruppfilter(4, 8) = False
            CheckBox117.Checked = False
        Else
            CheckBox117.BackColor = Color.LightGreen
            flytande_gruppfilter(4, 8) = True
            CheckBox117.Checked = True

        End If
        Call Form2.Stopparedutgang()
    End Sub

    ''' <summary>
    ''' Box 116 maps to slot 9 (125 - 116), the last group 4 tile here. PictureBox2_Click touches
    ''' only group 2, so group 4 slots are cleared only by clicking each tile again.
    ''' </summary>
    Private Sub CheckBox116_Click(sender As Object, e As EventArgs) Handles CheckBox116.Click
        '9  ltank cooling water pump )
        If flytande_gruppfilter(4, 9) = True Then
            CheckBox116.BackColor = Color.LightSteelBlue
            flytande_gruppfilter(4, 9) = False
            CheckBox116.Checked = False
        Else
            CheckBox116.BackColor = Color.LightGreen
            flytande_gruppfilter(4, 9) = True
            CheckBox116.Checked = True

        End If
        ' Like every handler in this file, this call runs after the slot and the tile have both
        ' been updated.
        Call Form2.Stopparedutgang()
    End Sub


End Class
