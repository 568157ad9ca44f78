Imports System.Data.SqlClient
Imports Newtonsoft.Json.Linq
Imports System.IO.Ports

Partial Public Class Form13
    Inherits System.Windows.Forms.Form

    'Sekvens
    'solid 
    Private Sub Button33_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button33.Click
        ' Button33 toggles position 29 of antal_sekvenser_grundram. Every handler in this class
        ' uses the same mapping, index = button number minus 4. So Button33 gives 29 and Button104
        ' gives 100, the 72 handlers cover indices 29 through 100, and nothing on this screen
        ' writes indices 0 to 28.
        If antal_sekvenser_grundram(29) = False Then
            antal_sekvenser_grundram(29) = True
            ' The stored flag, not BackColor, picks the branch, so the colour only mirrors it:
            ' Gold once the flag is True, White once it is False.
            Button33.BackColor = Color.Gold
        Else
            ' A second click on the same button lands here and undoes the first, so an even number
            ' of clicks leaves the position as it started.
            antal_sekvenser_grundram(29) = False
            Button33.BackColor = Color.White
        End If
        ' Check_sekvens runs after the If in both branches, so it reads the flag this click has
        ' just changed. Placed before the If, it would check the selection as it was before the
        ' click. It takes no arguments, so it cannot learn which position changed and has to work
        ' from the array as a whole.
        Call Check_sekvens()
    End Sub

    Private Sub Button34_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button34.Click
        ' Button34 uses index 30 (34 minus 4). Only that one entry is written, and every other
        ' position and every other button colour stays as it was.
        If antal_sekvenser_grundram(30) = False Then
            antal_sekvenser_grundram(30) = True
            Button34.BackColor = Color.Gold
        Else
            antal_sekvenser_grundram(30) = False
            Button34.BackColor = Color.White
        End If
        ' A cleared position is checked exactly like a newly set one, because the call sits
        ' outside the If.
        Call Check_sekvens()
    End Sub

    'htt1
    Private Sub Button35_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button35.Click
        ' Button35 maps to index 31. The index is a literal in each handler, so if buttons are
        ' renumbered or swapped in the designer, this number has to move with the button or a
        ' different position will toggle.
        If antal_sekvenser_grundram(31) = False Then
            antal_sekvenser_grundram(31) = True
            ' The flag is written before the colour, so by the time the button repaints the array
            ' already holds the value the colour shows.
            Button35.BackColor = Color.Gold
        Else
            antal_sekvenser_grundram(31) = False
            Button35.BackColor = Color.White
        End If
        ' If Check_sekvens throws, the flag and colour changed above stay changed, because nothing
        ' in this handler rolls the toggle back.
        Call Check_sekvens()
    End Sub

    ''' <summary>
    ''' The Handles clause must name the control exactly, so renaming Button36 in the designer has
    ''' to be carried over here or the method stops being attached to its click.
    ''' </summary>
    Private Sub Button36_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button36.Click
        ' Button36 reads and writes index 32 (36 minus 4).
        If antal_sekvenser_grundram(32) = False Then
            antal_sekvenser_grundram(32) = True
            Button36.BackColor = Color.Gold
        Else
            antal_sekvenser_grundram(32) = False
            Button36.BackColor = Color.White
        End If
        Call Check_sekvens()
    End Sub

    'htt1
    Private Sub Button37_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button37.Click
        ' Button37 toggles index 33. The If reads the stored value once and each branch writes its
        ' opposite, so the value after the click is the negation of the value before it.
        If antal_sekvenser_grundram(33) = False Then
            antal_sekvenser_grundram(33) = True
            Button37.BackColor = Color.Gold
        Else
            antal_sekvenser_grundram(33) = False
            Button37.BackColor = Color.White
        End If
        ' Click events are delivered on the UI thread, so this handler and its Check_sekvens call
        ' run on the same thread as every other toggle on the form.
        Call Check_sekvens()
    End Sub

    Private Sub Button38_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button38.Click
        ' Button38 works on index 34. Example: from False, one click stores True and paints Gold,
        ' and a second click stores False and paints White.
        If antal_sekvenser_grundram(34) = False Then
            antal_sekvenser_grundram(34) = True
            Button38.BackColor = Color.Gold
        Else
            antal_sekvenser_grundram(34) = False
            Button38.BackColor = Color.White
        End If
        Call Check_sekvens()
    End Sub

    'htt1
    Private Sub Button39_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button39.Click
        ' Button39 maps to index 35 (39 minus 4).
        If antal_sekvenser_grundram(35) = False Then
            antal_sekvenser_grundram(35) = True
            Button39.BackColor = Color.Gold
        Else
            antal_sekvenser_grundram(35) = False
            Button39.BackColor = Color.White
        End If
        Call Check_sekvens()
    End Sub

    Private Sub Button40_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button40.Click
        ' Button40 maps to index 36. Gold and White are the only two colours these handlers
        ' assign, so a button's colour alone shows whether its position is in the selection.
        If antal_sekvenser_grundram(36) = False Then
            antal_sekvenser_grundram(36) = True
            Button40.BackColor = Color.Gold
        Else
            antal_sekvenser_grundram(36) = False
            Button40.BackColor = Color.White
        End If
        Call Check_sekvens()
    End Sub

    'htt1
    Private Sub Button41_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button41.Click
        ' Button41 toggles index 37, the ninth of the 72 positions (41 minus 32).
        If antal_sekvenser_grundram(37) = False Then
            antal_sekvenser_grundram(37) = True
            Button41.BackColor = Color.Gold
        Else
            antal_sekvenser_grundram(37) = False
            Button41.BackColor = Color.White
        End If
        Call Check_sekvens()
    End Sub

    Private Sub Button42_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button42.Click
        ' Button42 uses index 38. The button has no state of its own here, so the array entry is
        ' what any later code must read.
        If antal_sekvenser_grundram(38) = False Then
            antal_sekvenser_grundram(38) = True
            Button42.BackColor = Color.Gold
        Else
            antal_sekvenser_grundram(38) = False
            Button42.BackColor = Color.White
        End If
        Call Check_sekvens()
    End Sub

    Private Sub Button43_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button43.Click
        ' Button43 maps to index 39. The offset of 4 holds for it even though no 'htt1 comment
        ' sits above it, so the grouping comments do not change the mapping.
        If antal_sekvenser_grundram(39) = False Then
            antal_sekvenser_grundram(39) = True
            Button43.BackColor = Color.Gold
        Else
            antal_sekvenser_grundram(39) = False
            Button43.BackColor = Color.White
        End If
        Call Check_sekvens()
    End Sub

    Private Sub Button44_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button44.Click
        ' Button44 toggles index 40.
        If antal_sekvenser_grundram(40) = False Then
            antal_sekvenser_grundram(40) = True
            Button44.BackColor = Color.Gold
        Else
            antal_sekvenser_grundram(40) = False
            Button44.BackColor = Color.White
        End If
        Call Check_sekvens()
    End Sub

    'htt1
    Private Sub Button45_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button45.Click
        ' Button45 maps to index 41. If code elsewhere sets this entry directly, it must also set
        ' Button45.BackColor, because these handlers repaint only the clicked button.
        If antal_sekvenser_grundram(41) = False Then
            antal_sekvenser_grundram(41) = True
            Button45.BackColor = Color.Gold
        Else
            antal_sekvenser_grundram(41) = False
            Button45.BackColor = Color.White
        End If
        Call Check_sekvens()
    End Sub

    Private Sub Button46_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button46.Click
        ' Button46 toggles index 42.
        If antal_sekvenser_grundram(42) = False Then
            antal_sekvenser_grundram(42) = True
            Button46.BackColor = Color.Gold
        Else
            antal_sekvenser_grundram(42) = False
            Button46.BackColor = Color.White
        End If
        Call Check_sekvens()
    End Sub

    'htt1 start
    Private Sub Button47_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button47.Click
        ' Button47 maps to index 43. Example: selecting Button47 and then Button48 sets 43 and 44
        ' to True, and clicking Button47 again clears 43 while 44 stays True.
        If antal_sekvenser_grundram(43) = False Then
            antal_sekvenser_grundram(43) = True
            Button47.BackColor = Color.Gold
        Else
            antal_sekvenser_grundram(43) = False
            Button47.BackColor = Color.White
        End If
        Call Check_sekvens()
    End Sub

    Private Sub Button48_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button48.Click
        ' Button48 toggles index 44 (48 minus 4).
        If antal_sekvenser_grundram(44) = False Then
            antal_sekvenser_grundram(44) = True
            Button48.BackColor = Color.Gold
        Else
            antal_sekvenser_grundram(44) = False
            Button48.BackColor = Color.White
        End If
        Call Check_sekvens()
    End Sub

    'htt1
    Private Sub Button49_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button49.Click
        ' Button49 uses index 45. Each click ends in one of exactly two states, True with Gold or
        ' False with White, and no third state exists.
        If antal_sekvenser_grundram(45) = False Then
            antal_sekvenser_grundram(45) = True
            Button49.BackColor = Color.Gold
        Else
            antal_sekvenser_grundram(45) = False
            Button49.BackColor = Color.White
        End If
        Call Check_sekvens()
    End Sub

    Private Sub Button50_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button50.Click
        ' Button50 maps to index 46.
        If antal_sekvenser_grundram(46) = False Then
            antal_sekvenser_grundram(46) = True
            Button50.BackColor = Color.Gold
        Else
            antal_sekvenser_grundram(46) = False
            Button50.BackColor = Color.White
        End If
        Call Check_sekvens()
    End Sub

    'htt1
    Private Sub Button51_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button51.Click
        ' Button51 toggles index 47.
        If antal_sekvenser_grundram(47) = False Then
            antal_sekvenser_grundram(47) = True
            Button51.BackColor = Color.Gold
        Else
            antal_sekvenser_grundram(47) = False
            Button51.BackColor = Color.White
        End If
        Call Check_sekvens()
    End Sub

    Private Sub Button52_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button52.Click
        ' Button52 maps to index 48, the twentieth position handled on this form (52 minus 32).
        If antal_sekvenser_grundram(48) = False Then
            antal_sekvenser_grundram(48) = True
            Button52.BackColor = Color.Gold
        Else
            antal_sekvenser_grundram(48) = False
            Button52.BackColor = Color.White
        End If
        Call Check_sekvens()
    End Sub

    Private Sub Button53_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button53.Click
        ' Button53 toggles index 49. Like Button43, it has no 'htt1 line above it, and the minus-4
        ' mapping still applies.
        If antal_sekvenser_grundram(49) = False Then
            antal_sekvenser_grundram(49) = True
            Button53.BackColor = Color.Gold
        Else
            antal_sekvenser_grundram(49) = False
            Button53.BackColor = Color.White
        End If
        Call Check_sekvens()
    End Sub

    'htt1
    Private Sub Button54_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button54.Click
        ' Button54 maps to index 50.
        If antal_sekvenser_grundram(50) = False Then
            antal_sekvenser_grundram(50) = True
            Button54.BackColor = Color.Gold
        Else
            antal_sekvenser_grundram(50) = False
            Button54.BackColor = Color.White
        End If
        Call Check_sekvens()
    End Sub

    Private Sub Button55_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button55.Click
        ' Button55 toggles index 51. Only the entry for this button is touched, so the entries for
        ' Button54 and Button56 keep their values.
        If antal_sekvenser_grundram(51) = False Then
            antal_sekvenser_grundram(51) = True
            Button55.BackColor = Color.Gold
        Else
            antal_sekvenser_grundram(51) = False
            Button55.BackColor = Color.White
        End If
        Call Check_sekvens()
    End Sub

    'htt1 start
    Private Sub Button56_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button56.Click
        ' Button56 maps to index 52, which starts the block marked 'htt1 start above it. The
        ' marker does not change the index arithmetic.
        If antal_sekvenser_grundram(52) = False Then
            antal_sekvenser_grundram(52) = True
            Button56.BackColor = Color.Gold
        Else
            antal_sekvenser_grundram(52) = False
            Button56.BackColor = Color.White
        End If
        Call Check_sekvens()
    End Sub

    Private Sub Button57_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button57.Click
        ' Button57 toggles index 53.
        If antal_sekvenser_grundram(53) = False Then
            antal_sekvenser_grundram(53) = True
            Button57.BackColor = Color.Gold
        Else
            antal_sekvenser_grundram(53) = False
            Button57.BackColor = Color.White
        End If
        Call Check_sekvens()
    End Sub

    'htt1
    Private Sub Button58_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button58.Click
        ' Button58 maps to index 54 (58 minus 4).
        If antal_sekvenser_grundram(54) = False Then
            antal_sekvenser_grundram(54) = True
            Button58.BackColor = Color.Gold
        Else
            antal_sekvenser_grundram(54) = False
            Button58.BackColor = Color.White
        End If
        Call Check_sekvens()
    End Sub

    Private Sub Button59_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button59.Click
        ' Button59 toggles index 55.
        If antal_sekvenser_grundram(55) = False Then
            antal_sekvenser_grundram(55) = True
            Button59.BackColor = Color.Gold
        Else
            antal_sekvenser_grundram(55) = False
            Button59.BackColor = Color.White
        End If
        Call Check_sekvens()
    End Sub

    'htt1
    Private Sub Button60_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button60.Click
        ' Button60 maps to index 56. Check_sekvens runs even when the click leaves the selection
        ' empty, so it sees the all-False case too.
        If antal_sekvenser_grundram(56) = False Then
            antal_sekvenser_grundram(56) = True
            Button60.BackColor = Color.Gold
        Else
            antal_sekvenser_grundram(56) = False
            Button60.BackColor = Color.White
        End If
        Call Check_sekvens()
    End Sub

    Private Sub Button61_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button61.Click
        ' Button61 toggles index 57.
        If antal_sekvenser_grundram(57) = False Then
            antal_sekvenser_grundram(57) = True
            Button61.BackColor = Color.Gold
        Else
            antal_sekvenser_grundram(57) = False
            Button61.BackColor = Color.White
        End If
        Call Check_sekvens()
    End Sub

    Private Sub Button62_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button62.Click
        ' Button62 maps to index 58, the last one before the next 'htt1 start marker.
        If antal_sekvenser_grundram(58) = False Then
            antal_sekvenser_grundram(58) = True
            Button62.BackColor = Color.Gold
        Else
            antal_sekvenser_grundram(58) = False
            Button62.BackColor = Color.White
        End If
        Call Check_sekvens()
    End Sub

    'htt1 start
    Private Sub Button63_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button63.Click
        ' Button63 toggles index 59, the first index under this 'htt1 start block.
        If antal_sekvenser_grundram(59) = False Then
            antal_sekvenser_grundram(59) = True
            Button63.BackColor = Color.Gold
        Else
            antal_sekvenser_grundram(59) = False
            Button63.BackColor = Color.White
        End If
        Call Check_sekvens()
    End Sub

    Private Sub Button64_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button64.Click
        ' Button64 maps to index 60.
        If antal_sekvenser_grundram(60) = False Then
            antal_sekvenser_grundram(60) = True
            Button64.BackColor = Color.Gold
        Else
            antal_sekvenser_grundram(60) = False
            Button64.BackColor = Color.White
        End If
        Call Check_sekvens()
    End Sub

    'htt1
    Private Sub Button65_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button65.Click
        ' Button65 toggles index 61. Example: if 61 already holds True, the Else branch runs,
        ' stores False and turns the button White.
        If antal_sekvenser_grundram(61) = False Then
            antal_sekvenser_grundram(61) = True
            Button65.BackColor = Color.Gold
        Else
            antal_sekvenser_grundram(61) = False
            Button65.BackColor = Color.White
        End If
        Call Check_sekvens()
    End Sub

    Private Sub Button66_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button66.Click
        ' Button66 maps to index 62.
        If antal_sekvenser_grundram(62) = False Then
            antal_sekvenser_grundram(62) = True
            Button66.BackColor = Color.Gold
        Else
            antal_sekvenser_grundram(62) = False
            Button66.BackColor = Color.White
        End If
        Call Check_sekvens()
    End Sub

    'htt1
    Private Sub Button67_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button67.Click
        ' Button67 toggles index 63 (67 minus 4).
        If antal_sekvenser_grundram(63) = False Then
            antal_sekvenser_grundram(63) = True
            Button67.BackColor = Color.Gold
        Else
            antal_sekvenser_grundram(63) = False
            Button67.BackColor = Color.White
        End If
        Call Check_sekvens()
    End Sub

    Private Sub Button68_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button68.Click
        ' Button68 maps to index 64.
        If antal_sekvenser_grundram(64) = False Then
            antal_sekvenser_grundram(64) = True
            Button68.BackColor = Color.Gold
        Else
            antal_sekvenser_grundram(64) = False
            Button68.BackColor = Color.White
        End If
        Call Check_sekvens()
    End Sub

    'htt1
    Private Sub Button69_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button69.Click
        ' Button69 toggles index 65. Because the array decides the branch, a button whose colour
        ' was changed without its flag will switch to whatever colour the flag's new value
        ' implies.
        If antal_sekvenser_grundram(65) = False Then
            antal_sekvenser_grundram(65) = True
            Button69.BackColor = Color.Gold
        Else
            antal_sekvenser_grundram(65) = False
            Button69.BackColor = Color.White
        End If
        Call Check_sekvens()
    End Sub

    Private Sub Button70_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button70.Click
        ' Button70 maps to index 66.
        If antal_sekvenser_grundram(66) = False Then
            antal_sekvenser_grundram(66) = True
            Button70.BackColor = Color.Gold
        Else
            antal_sekvenser_grundram(66) = False
            Button70.BackColor = Color.White
        End If
        Call Check_sekvens()
    End Sub

    'htt1
    Private Sub Button71_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button71.Click
        ' Button71 toggles index 67.
        If antal_sekvenser_grundram(67) = False Then
            antal_sekvenser_grundram(67) = True
            Button71.BackColor = Color.Gold
        Else
            antal_sekvenser_grundram(67) = False
            Button71.BackColor = Color.White
        End If
        Call Check_sekvens()
    End Sub

    Private Sub Button72_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button72.Click
        ' Button72 maps to index 68, the fortieth position on this form (72 minus 32).
        If antal_sekvenser_grundram(68) = False Then
            antal_sekvenser_grundram(68) = True
            Button72.BackColor = Color.Gold
        Else
            antal_sekvenser_grundram(68) = False
            Button72.BackColor = Color.White
        End If
        Call Check_sekvens()
    End Sub

    'htt1
    Private Sub Button73_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button73.Click
        ' Button73 toggles index 69.
        If antal_sekvenser_grundram(69) = False Then
            antal_sekvenser_grundram(69) = True
            Button73.BackColor = Color.Gold
        Else
            antal_sekvenser_grundram(69) = False
            Button73.BackColor = Color.White
        End If
        Call Check_sekvens()
    End Sub

    Private Sub Button74_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button74.Click
        ' Button74 maps to index 70.
        If antal_sekvenser_grundram(70) = False Then
            antal_sekvenser_grundram(70) = True
            Button74.BackColor = Color.Gold
        Else
            antal_sekvenser_grundram(70) = False
            Button74.BackColor = Color.White
        End If
        Call Check_sekvens()
    End Sub

    'htt1
    Private Sub Button75_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button75.Click
        ' Button75 toggles index 71. Both branches end in the same Check_sekvens call, so the
        ' check runs once per click whichever way the flag went.
        If antal_sekvenser_grundram(71) = False Then
            antal_sekvenser_grundram(71) = True
            Button75.BackColor = Color.Gold
        Else
            antal_sekvenser_grundram(71) = False
            Button75.BackColor = Color.White
        End If
        Call Check_sekvens()
    End Sub

    Private Sub Button76_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button76.Click
        ' Button76 maps to index 72.
        If antal_sekvenser_grundram(72) = False Then
            antal_sekvenser_grundram(72) = True
            Button76.BackColor = Color.Gold
        Else
            antal_sekvenser_grundram(72) = False
            Button76.BackColor = Color.White
        End If
        Call Check_sekvens()
    End Sub

    'htt1
    Private Sub Button77_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button77.Click
        ' Button77 toggles index 73 (77 minus 4).
        If antal_sekvenser_grundram(73) = False Then
            antal_sekvenser_grundram(73) = True
            Button77.BackColor = Color.Gold
        Else
            antal_sekvenser_grundram(73) = False
            Button77.BackColor = Color.White
        End If
        Call Check_sekvens()
    End Sub


    Private Sub Button78_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button78.Click
        ' Button78 maps to index 74. The blank lines around this pair do not affect the mapping.
        If antal_sekvenser_grundram(74) = False Then
            antal_sekvenser_grundram(74) = True
            Button78.BackColor = Color.Gold
        Else
            antal_sekvenser_grundram(74) = False
            Button78.BackColor = Color.White
        End If
        Call Check_sekvens()
    End Sub
    'htt1
    Private Sub Button79_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button79.Click
        ' Button79 toggles index 75.
        If antal_sekvenser_grundram(75) = False Then
            antal_sekvenser_grundram(75) = True
            Button79.BackColor = Color.Gold
        Else
            antal_sekvenser_grundram(75) = False
            Button79.BackColor = Color.White
        End If
        Call Check_sekvens()
    End Sub


    Private Sub Button80_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button80.Click
        ' Button80 maps to index 76.
        If antal_sekvenser_grundram(76) = False Then
            antal_sekvenser_grundram(76) = True
            Button80.BackColor = Color.Gold
        Else
            antal_sekvenser_grundram(76) = False
            Button80.BackColor = Color.White
        End If
        Call Check_sekvens()
    End Sub
    'htt1
    Private Sub Button81_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button81.Click
        ' Button81 toggles index 77. Example: clicking Button80, Button81 and Button80 again
        ' leaves 76 False and 77 True.
        If antal_sekvenser_grundram(77) = False Then
            antal_sekvenser_grundram(77) = True
            Button81.BackColor = Color.Gold
        Else
            antal_sekvenser_grundram(77) = False
            Button81.BackColor = Color.White
        End If
        Call Check_sekvens()
    End Sub

    Private Sub Button82_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button82.Click
        ' Button82 maps to index 78.
        If antal_sekvenser_grundram(78) = False Then
            antal_sekvenser_grundram(78) = True
            Button82.BackColor = Color.Gold
        Else
            antal_sekvenser_grundram(78) = False
            Button82.BackColor = Color.White
        End If
        Call Check_sekvens()
    End Sub

    'htt1
    Private Sub Button83_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button83.Click
        ' Button83 toggles index 79.
        If antal_sekvenser_grundram(79) = False Then
            antal_sekvenser_grundram(79) = True
            Button83.BackColor = Color.Gold
        Else
            antal_sekvenser_grundram(79) = False
            Button83.BackColor = Color.White
        End If
        Call Check_sekvens()
    End Sub

    Private Sub Button84_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button84.Click
        ' Button84 maps to index 80, the 52nd position (84 minus 32).
        If antal_sekvenser_grundram(80) = False Then
            antal_sekvenser_grundram(80) = True
            Button84.BackColor = Color.Gold
        Else
            antal_sekvenser_grundram(80) = False
            Button84.BackColor = Color.White
        End If
        Call Check_sekvens()
    End Sub

    'htt1
    Private Sub Button85_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button85.Click
        ' Button85 toggles index 81.
        If antal_sekvenser_grundram(81) = False Then
            antal_sekvenser_grundram(81) = True
            Button85.BackColor = Color.Gold
        Else
            antal_sekvenser_grundram(81) = False
            Button85.BackColor = Color.White
        End If
        Call Check_sekvens()
    End Sub

    Private Sub Button86_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button86.Click
        ' Button86 maps to index 82.
        If antal_sekvenser_grundram(82) = False Then
            antal_sekvenser_grundram(82) = True
            Button86.BackColor = Color.Gold
        Else
            antal_sekvenser_grundram(82) = False
            Button86.BackColor = Color.White
        End If
        Call Check_sekvens()
    End Sub

    'htt1
    Private Sub Button87_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button87.Click
        ' Button87 toggles index 83. A Check_sekvens that fails does not revert this entry,
        ' because the write happens first.
        If antal_sekvenser_grundram(83) = False Then
            antal_sekvenser_grundram(83) = True
            Button87.BackColor = Color.Gold
        Else
            antal_sekvenser_grundram(83) = False
            Button87.BackColor = Color.White
        End If
        Call Check_sekvens()
    End Sub

    Private Sub Button88_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button88.Click
        ' Button88 maps to index 84.
        If antal_sekvenser_grundram(84) = False Then
            antal_sekvenser_grundram(84) = True
            Button88.BackColor = Color.Gold
        Else
            antal_sekvenser_grundram(84) = False
            Button88.BackColor = Color.White
        End If
        Call Check_sekvens()
    End Sub

    'htt1
    Private Sub Button89_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button89.Click
        ' Button89 toggles index 85.
        If antal_sekvenser_grundram(85) = False Then
            antal_sekvenser_grundram(85) = True
            Button89.BackColor = Color.Gold
        Else
            antal_sekvenser_grundram(85) = False
            Button89.BackColor = Color.White
        End If
        Call Check_sekvens()
    End Sub

    Private Sub Button90_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button90.Click
        ' Button90 maps to index 86, the last index before the final 'htt1 start block.
        If antal_sekvenser_grundram(86) = False Then
            antal_sekvenser_grundram(86) = True
            Button90.BackColor = Color.Gold
        Else
            antal_sekvenser_grundram(86) = False
            Button90.BackColor = Color.White
        End If
        Call Check_sekvens()
    End Sub

    'htt1 start
    Private Sub Button91_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button91.Click
        ' Button91 toggles index 87, the first under the last 'htt1 start marker.
        If antal_sekvenser_grundram(87) = False Then
            antal_sekvenser_grundram(87) = True
            Button91.BackColor = Color.Gold
        Else
            antal_sekvenser_grundram(87) = False
            Button91.BackColor = Color.White
        End If
        Call Check_sekvens()
    End Sub

    Private Sub Button92_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button92.Click
        ' Button92 maps to index 88.
        If antal_sekvenser_grundram(88) = False Then
            antal_sekvenser_grundram(88) = True
            Button92.BackColor = Color.Gold
        Else
            antal_sekvenser_grundram(88) = False
            Button92.BackColor = Color.White
        End If
        Call Check_sekvens()
    End Sub

    'htt1
    Private Sub Button93_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button93.Click
        ' Button93 toggles index 89 (93 minus 4).
        If antal_sekvenser_grundram(89) = False Then
            antal_sekvenser_grundram(89) = True
            Button93.BackColor = Color.Gold
        Else
            antal_sekvenser_grundram(89) = False
            Button93.BackColor = Color.White
        End If
        Call Check_sekvens()
    End Sub

    Private Sub Button94_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button94.Click
        ' Button94 maps to index 90.
        If antal_sekvenser_grundram(90) = False Then
            antal_sekvenser_grundram(90) = True
            Button94.BackColor = Color.Gold
        Else
            antal_sekvenser_grundram(90) = False
            Button94.BackColor = Color.White
        End If
        Call Check_sekvens()
    End Sub

    'htt1
    Private Sub Button95_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button95.Click
        ' Button95 toggles index 91.
        If antal_sekvenser_grundram(91) = False Then
            antal_sekvenser_grundram(91) = True
            Button95.BackColor = Color.Gold
        Else
            antal_sekvenser_grundram(91) = False
            Button95.BackColor = Color.White
        End If
        Call Check_sekvens()
    End Sub

    Private Sub Button96_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button96.Click
        ' Button96 maps to index 92.
        If antal_sekvenser_grundram(92) = False Then
            antal_sekvenser_grundram(92) = True
            Button96.BackColor = Color.Gold
        Else
            antal_sekvenser_grundram(92) = False
            Button96.BackColor = Color.White
        End If
        Call Check_sekvens()
    End Sub

    'htt1
    Private Sub Button97_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button97.Click
        ' Button97 toggles index 93.
        If antal_sekvenser_grundram(93) = False Then
            antal_sekvenser_grundram(93) = True
            Button97.BackColor = Color.Gold
        Else
            antal_sekvenser_grundram(93) = False
            Button97.BackColor = Color.White
        End If
        Call Check_sekvens()
    End Sub

    Private Sub Button98_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button98.Click
        ' Button98 maps to index 94.
        If antal_sekvenser_grundram(94) = False Then
            antal_sekvenser_grundram(94) = True
            Button98.BackColor = Color.Gold
        Else
            antal_sekvenser_grundram(94) = False
            Button98.BackColor = Color.White
        End If
        Call Check_sekvens()
    End Sub

    'htt1
    Private Sub Button99_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button99.Click
        ' Button99 toggles index 95.
        If antal_sekvenser_grundram(95) = False Then
            antal_sekvenser_grundram(95) = True
            Button99.BackColor = Color.Gold
        Else
            antal_sekvenser_grundram(95) = False
            Button99.BackColor = Color.White
        End If
        Call Check_sekvens()
    End Sub

    Private Sub Button100_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button100.Click
        ' Button100 maps to index 96, the 68th of the 72 positions (100 minus 32).
        If antal_sekvenser_grundram(96) = False Then
            antal_sekvenser_grundram(96) = True
            Button100.BackColor = Color.Gold
        Else
            antal_sekvenser_grundram(96) = False
            Button100.BackColor = Color.White
        End If
        Call Check_sekvens()
    End Sub

    'htt1
    Private Sub Button101_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button101.Click
        ' Button101 toggles index 97.
        If antal_sekvenser_grundram(97) = False Then
            antal_sekvenser_grundram(97) = True
            Button101.BackColor = Color.Gold
        Else
            antal_sekvenser_grundram(97) = False
            Button101.BackColor = Color.White
        End If
        Call Check_sekvens()
    End Sub

    Private Sub Button102_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button102.Click
        ' Button102 maps to index 98.
        If antal_sekvenser_grundram(98) = False Then
            antal_sekvenser_grundram(98) = True
            Button102.BackColor = Color.Gold
        Else
            antal_sekvenser_grundram(98) = False
            Button102.BackColor = Color.White
        End If
        Call Check_sekvens()
    End Sub

    'htt1
    Private Sub Button103_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button103.Click
        ' Button103 toggles index 99.
        If antal_sekvenser_grundram(99) = False Then
            antal_sekvenser_grundram(99) = True
            Button103.BackColor = Color.Gold
        Else
            antal_sekvenser_grundram(99) = False
            Button103.BackColor = Color.White
        End If
        Call Check_sekvens()
    End Sub

    Private Sub Button104_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button104.Click
        ' Button104 uses index 100, the highest index written on this form. The array must
        ' therefore hold at least 101 entries (0 through 100), or this click raises
        ' IndexOutOfRangeException before any colour changes.
        If antal_sekvenser_grundram(100) = False Then
            antal_sekvenser_grundram(100) = True
            Button104.BackColor = Color.Gold
        Else
            antal_sekvenser_grundram(100) = False
            Button104.BackColor = Color.White
        End If
        ' This last toggle hands off to Check_sekvens like the others, so the check also covers
        ' the top end of the 29 to 100 range.
        Call Check_sekvens()
    End Sub

    ''' <summary>
    ''' "Spara sekvensfil": writes the sequence list to a .sekv1 file chosen in the Filter folder,
    ''' as FORM26 and Form12 do: the count on the first line, then one sequence per line.
    ''' </summary>
    Private Sub Button105_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button105.Click
        FileClose(1)
        Form4.Enabled = False
        On Error Resume Next
        DirCreate(exePath & "\Filter")
        SaveFileDialog1.Filter = "Sekvenser(*.sekv1)|*.sekv1"
        SaveFileDialog1.InitialDirectory = exePath & "\Filter"
        SaveFileDialog1.FileName = ""
        If SaveFileDialog1.ShowDialog = System.Windows.Forms.DialogResult.OK Then
            FileOpen(1, SaveFileDialog1.FileName, OpenMode.Output)
            PrintLine(1, ListBox1.Items.Count)
            For rad As Integer = 1 To ListBox1.Items.Count
                PrintLine(1, sekvens_grundram(rad))
            Next
            FileClose(1)
        End If
        Check_sekvens()
        Form4.Enabled = True
    End Sub

    ''' <summary>
    ''' "Ladda upp sekvensfil": adds the sequences of a .sekv1 file to the list, as FORM26 does;
    ''' sequences already listed are skipped, and loading stops at this form's 100 sequences.
    ''' </summary>
    Private Sub Button106_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button106.Click
        Dim antal As Integer
        Dim rad_i_fil As String
        Form4.Enabled = False
        FileClose(1)
        On Error Resume Next
        DirCreate(exePath & "\Filter")
        OpenFileDialog1.Filter = "Sekvenser(*.sekv1)|*.sekv1"
        OpenFileDialog1.InitialDirectory = exePath & "\Filter"
        OpenFileDialog1.FileName = ""
        If OpenFileDialog1.ShowDialog = System.Windows.Forms.DialogResult.OK Then
            FileOpen(1, OpenFileDialog1.FileName, OpenMode.Input)
            antal = LineInput(1)
            For rad As Integer = 1 To antal
                If ListBox1.Items.Count > 99 Then
                    MsgBox("Progammet kan hantera max 100 olika sekvenser för grundramen", MsgBoxStyle.Exclamation, "Maxvärde nådd")
                    Exit For
                End If
                rad_i_fil = UCase(LineInput(1))
                If Not ListBox1.Items.Contains(rad_i_fil) Then ListBox1.Items.Add(rad_i_fil)
            Next
            FileClose(1)
        End If
        Check_sekvens()
        Form4.Enabled = True
    End Sub

    ''' <summary>
    ''' The trash icon clears the counts 0 to 100 and paints Button4 to Button104 White; the list
    ''' stays.
    ''' </summary>
    Private Sub PictureBox1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox1.Click
        For i As Integer = 0 To 100
            antal_sekvenser_grundram(i) = False
            Panel2.Controls("Button" & (i + 4)).BackColor = Color.White
        Next
        Check_sekvens()
    End Sub

    ''' <summary>
    ''' Full reset: the sequence list and the text box are emptied, then the counts as PictureBox1.
    ''' </summary>
    Private Sub PictureBox2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox2.Click
        ListBox1.Items.Clear()
        TextBox1.Text = ""
        TextBox1.Focus()
        PictureBox1_Click(sender, e)
    End Sub

    ''' <summary>
    ''' RadioButton1 "Totala sekvenser" is filtering type 1, RadioButton2 "Sekvens-släckning av egen
    ''' sekvens" type 2. The change only counts as a filter change while the filter is on.
    ''' </summary>
    Private Sub RadioButton_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButton1.CheckedChanged, RadioButton2.CheckedChanged
        If Not CType(sender, RadioButton).Checked Then Exit Sub
        If RadioButton1.Checked Then sekvens_grundram_filtreringstyp = 1 Else sekvens_grundram_filtreringstyp = 2
        If filter(20) = True Then check_knappar_farg()
    End Sub

    Private Sub ListBox1_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Call Check_sekvens()
    End Sub

    Private Sub ListBox1_SelectedIndexChanged_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ListBox1.SelectedIndexChanged

    End Sub


End Class
