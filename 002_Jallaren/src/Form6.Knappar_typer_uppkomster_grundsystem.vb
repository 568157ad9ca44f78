Imports System.Data.OleDb


Partial Public Class Form6
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Switches the shared content area from whatever screen is open to the one a button names.
    ''' Each handler first puts Form7's grid on its first cell, then walks a fixed list of slots in
    ''' the shared aktivtformular array. For every slot that is True it hides the form with that
    ''' number and sets the slot to False. It then shows its own target form at top 347, left 140
    ''' and marks the target's slot True. The array is the only record of what is open, so a form
    ''' shown without its slot set survives later sweeps. The two game screens also get their setup
    ''' call once visible, and two handlers raise knapptryck before the grid moves.
    ''' </summary>
    Private Sub Button14_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button14.Click
        '''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''
        '''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''
        ' Bytt till Gemtatskiva Form12 
        ' Opteraören har valt senaste skivan i datagridview
        '''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''
        '''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''
        knapptryck = True
        ' Högst upp i datagridview1, raden innan man bytt
        Form7.DataGridView1.CurrentCell = Form7.DataGridView1(0, 0)

        ' Stäng formuläret som är öppet 
        If aktivtformular(5) = True Then
            ' The sweep starts here, after knapptryck and the grid reset above. Because of that
            ' order, anything that runs when Form7's current cell moves sees knapptryck already
            ' True and the old screen still open. The grid indexer needs at least one row and one
            ' column, or setting CurrentCell fails before any screen is hidden.
            Form5.Hide()
            ' The flag is cleared right after each Hide, so once the last block runs every listed
            ' slot is False. Slot 12 is not in this list because Form12 is the target. Slots that
            ' are not listed are neither read nor changed.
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
            ' In this pair the slot is cleared before Hide runs, the reverse of most pairs around
            ' it. Anything raised while Form23 is being hidden therefore already finds slot 23
            ' False.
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
        ' Slots 73, 77 and 95 sit far above the rest of the list but are handled the same way.
        ' Only these exact indices are checked, so a form numbered outside the list is never
        ' hidden by this sweep.
        If aktivtformular(73) = True Then
            Form73.Hide()
            aktivtformular(73) = False
        End If
        If aktivtformular(77) = True Then
            Form77.Hide()
            aktivtformular(77) = False
        End If

        ' Slot 95 is the last one checked. After this block no listed screen is open, and the
        ' content area stays empty until Form12 appears.
        If aktivtformular(95) = True Then
            aktivtformular(95) = False
            Form95.Hide()
        End If

        ' Form12 goes into the shared content area. Its top is fixed at 347, then its left edge is
        ' parked at -5000 before the form is made visible.
        Form12.Top = 347
        Form12.Left = -5000
        ' Visible becomes True while the form still sits at left -5000. At the moment it appears
        ' it is far to the left of its final place.
        Form12.Visible = True
        ' The form moves to left 140 only now. Slot 12 is set after this, so the next button's
        ' sweep finds it and hides Form12.
        Form12.Left = 140
        ' Sätter aktivtformular = true
        aktivtformular(12) = True

    End Sub

    ''' <summary>
    ''' Button11 ("Grundsystem") opens Form16, the base-system window: the sweep of the other
    ''' handlers, then the same top 347, left -5000, Visible, left 140 sequence, and slot 16 set.
    ''' </summary>
    Private Sub Button19_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button11.Click
        Doljpanelerna()
        '''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''
        '''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''
        ' Bytt till Form16
        ' Opteraören har valt senaste skivan i datagridview
        '''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''
        '''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''

        Form16.Top = 347
        Form16.Left = -5000
        Form16.Visible = True
        Form16.Left = 140
        aktivtformular(16) = True


    End Sub

    Private Sub Button36_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub



    ''' <summary>
    ''' Switches the content area to Form23. Unlike Button14's handler, it does not assign
    ''' knapptryck, so the grid move runs with whatever value knapptryck already holds. Slot 23 is
    ''' left out of its sweep, so the target is never hidden and reshown within one click.
    ''' </summary>
    Private Sub Button8_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button8.Click
        '''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''
        '''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''
        ' Bytt till Spel Form23 
        ' Opteraören har valt senaste skivan i datagridview
        '''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''
        '''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''
        ' Högst upp i datagridview1, raden innan man bytt
        Form7.DataGridView1.CurrentCell = Form7.DataGridView1(0, 0)

        ' Stäng formuläret som är öppet 
        If aktivtformular(5) = True Then
            ' Example: the user comes from Form25, so only slot 25 is True. Every block before
            ' slot 25 is skipped. The slot 25 block hides Form25 and clears its slot, the
            ' remaining blocks are skipped, and Form23 is shown at the end.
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
        ' Slot 12 is checked here, so a Form12 opened by Button14's handler is hidden when this
        ' button is pressed.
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
        ' The list jumps from 22 to 24 and leaves out the target slot 23. If Form23 is already
        ' active, it stays visible and goes through the show sequence again below.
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
            Form31.Hide()
            aktivtformular(31) = False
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

        ' Form23 gets the same off-screen show sequence and ends at top 347, left 140.
        Form23.Top = 347
        Form23.Left = -5000
        Form23.Visible = True
        Form23.Left = 140
        ' Skapaantalspelobjekt runs only after Form23 is visible and in its final place. It runs
        ' before slot 23 is marked active, so during this call slot 23 still holds False.
        Form23.Skapaantalspelobjekt()
        ' Sätter aktivtformular = true
        aktivtformular(23) = True

    End Sub

    ''' <summary>
    ''' Switches to Form24 by the same pattern. As in Button14's handler, knapptryck is raised
    ''' before the grid moves, and skapaantalspelobjekt is called once Form24 is in place.
    ''' </summary>
    Private Sub Button9_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button9.Click
        ''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''
        ''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''
        ' Bytt till spel Form24 
        ' Opteraören har valt senaste skivan i datagridview
        ''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''
        ''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''
        knapptryck = True
        ' Högst upp i datagridview1, raden innan man bytt
        Form7.DataGridView1.CurrentCell = Form7.DataGridView1(0, 0)

        ' Stäng formuläret som är öppet 
        If aktivtformular(5) = True Then
            ' This sweep leaves out only slot 24. Slot 23 is included, so moving from one game
            ' screen to the other hides Form23 before Form24 is shown.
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
            ' The slot is cleared before Hide here, so anything raised while Form23 hides already
            ' sees slot 23 False. The end state is the same as in the other pairs: form hidden,
            ' slot False.
            aktivtformular(23) = False
            Form23.Hide()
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

        ' Form24 is shown by the same top 347, left -5000, Visible, left 140 order, so it appears
        ' off to the left before moving into place.
        Form24.Top = 347
        Form24.Left = -5000
        Form24.Visible = True
        Form24.Left = 140
        ' The call is written in lower case, but Visual Basic names are case-insensitive, so it
        ' binds to Form24's member of that name whatever its declared casing. It runs before slot
        ' 24 is set True.
        Form24.skapaantalspelobjekt()
        ' Sätter aktivtformular = true
        aktivtformular(24) = True

    End Sub

    ''' <summary>
    ''' Switches to Form25 with only the grid reset, the sweep and the show. It makes no knapptryck
    ''' assignment and no setup call on the target.
    ''' </summary>
    Private Sub Button12_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button12.Click
        ''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''
        ''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''
        ' Bytt till Samla Band Form25
        ' Opteraören har valt senaste skivan i datagridview
        ''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''
        ''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''
        ' Högst upp i datagridview1, raden innan man bytt
        Form7.DataGridView1.CurrentCell = Form7.DataGridView1(0, 0)

        ' Stäng formuläret som är öppet 
        If aktivtformular(5) = True Then
            ' The sweep starts here. Slot 25 is skipped between 24 and 26, so the target form is
            ' never hidden by its own button.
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
        ' Here slot 24 is cleared after Hide, whereas Button14's and Button8's handlers clear it
        ' before Hide. Either way the form ends up hidden and the slot False.
        If aktivtformular(24) = True Then
            Form24.Hide()
            aktivtformular(24) = False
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
            Form31.Hide()
            aktivtformular(31) = False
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

        ' After this sequence and the slot set below, the handlers for Button14, Button8, Button9
        ' and Button17 each hide Form25 on their next click, since they all check slot 25.
        Form25.Top = 347
        Form25.Left = -5000
        Form25.Visible = True
        Form25.Left = 140
        ' Sätter aktivtformular = true
        aktivtformular(25) = True

    End Sub

    ''' <summary>
    ''' Switches to Form26 in the same order as Button12's handler: grid reset, then the sweep, then
    ''' the show, then the slot set.
    ''' </summary>
    Private Sub Button17_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button17.Click
        '''''''''''''''''''''''''''''''''''''''''''''''''''''''''
        '''''''''''''''''''''''''''''''''''''''''''''''''''''''''
        ' Bytt till GemensamSkivaÖversikt Form26
        ' Opteraören har valt senaste skivan i datagridview
        '''''''''''''''''''''''''''''''''''''''''''''''''''''''''
        '''''''''''''''''''''''''''''''''''''''''''''''''''''''''
        ' Högst upp i datagridview1, raden innan man bytt
        Form7.DataGridView1.CurrentCell = Form7.DataGridView1(0, 0)

        ' Stäng formuläret som är öppet 
        If aktivtformular(5) = True Then
            ' Example: coming from Form12 by way of Button14, slot 12 is True. The slot 12 block
            ' below hides Form12 and clears it, and Form7's grid was already placed on its first
            ' cell above.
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
        ' The list goes from 25 straight to 27, leaving out the target slot 26. An already active
        ' Form26 is not hidden before being shown again.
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
            Form31.Hide()
            aktivtformular(31) = False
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

        ' Slot 95 closes the sweep here, as in every sweeping handler. A form kept in slot 95 is
        ' hidden whichever of these buttons is pressed.
        If aktivtformular(95) = True Then
            aktivtformular(95) = False
            Form95.Hide()
        End If

        ' Form26 is shown only after the whole sweep has run, so for a moment no listed screen is
        ' visible. Setting slot 26 afterward lets the next switch find and hide it.
        Form26.Top = 347
        Form26.Left = -5000
        Form26.Visible = True
        Form26.Left = 140
        ' Sätter aktivtformular = true
        aktivtformular(26) = True

    End Sub
End Class
