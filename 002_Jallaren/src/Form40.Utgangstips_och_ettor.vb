Partial Public Class Form40
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Button61 to Button70 map to slots of antalutips_utgangssystem in reverse order: Button70
    ''' toggles slot 5, Button69 slot 6, and so on down to Button61, which toggles slot 14.
    ''' </summary>
    Friend WithEvents Button61 As Button
    Friend WithEvents Button67 As Button
    Friend WithEvents Button68 As Button
    Friend WithEvents Button69 As Button
    Friend WithEvents Button70 As Button
    ''' <summary>
    ''' CheckBox1, CheckBox2 and CheckBox3 write slots 1, 2 and 3 of antalutips_utgangssystem_tecken
    ''' for the active system.
    ''' </summary>
    Friend WithEvents CheckBox3 As CheckBox
    Friend WithEvents CheckBox2 As CheckBox
    Friend WithEvents CheckBox1 As CheckBox
    ''' <summary>
    ''' Button10 to Button15 map to slots of antalutips_utgangssystem_ettor in reverse order:
    ''' Button15 toggles slot 0, Button14 slot 1, down to Button10 at slot 5.
    ''' </summary>
    Friend WithEvents Button10 As Button
    Friend WithEvents Button11 As Button
    Friend WithEvents Button12 As Button
    Friend WithEvents Button13 As Button
    Friend WithEvents Button14 As Button
    Friend WithEvents Button15 As Button

    ''' <summary>
    ''' Toggles slot 5 of antalutips_utgangssystem; the same guard, toggle and follow-up steps
    ''' repeat in every filter button below, with only the slot and button changing.
    ''' </summary>
    Private Sub Button70_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button70.Click
        ' The counter is a Byte, so the loop over games works only while spelobjekt stays within
        ' byte range.
        Dim i As Byte
        Dim r As Byte = 0
        ' Games are numbered from 1. If spelobjekt is 0, the loop never runs, r stays 0 and the
        ' warning is shown.
        For i = 1 To spelobjekt
            ' A game counts as part of the starting frame when any of its three sign columns is
            ' True. The loop does not stop at the first hit, because r only has to become 1 once.
            If utgangssystem(aktivtutgangssystem, i, 1) = True Or utgangssystem(aktivtutgangssystem, i, 2) = True Or utgangssystem(aktivtutgangssystem, i, 3) Then r = 1
        Next
        ' With no sign set anywhere, a filter toggle would act on an empty frame, so the handler
        ' warns with an exclamation-style box and changes nothing.
        If r = 0 Then
            MsgBox("Det finns ingen utgångsram", 48, "Avsaknad av utgångsram")
            Exit Sub
        End If
        ' Any value other than 0 counts as on, so the toggle always ends at exactly 0 or 1. Gold
        ' marks on and white marks off.
        If antalutips_utgangssystem(aktivtutgangssystem, 5) = 0 Then
            antalutips_utgangssystem(aktivtutgangssystem, 5) = 1
            Button70.BackColor = Color.Gold
            ' Turning a filter on only moves selector 1 to "Aktiv" when filter slot 1 is inactive
            ' (0), so a filter already set to active or to a group keeps its mode. Turning it off
            ' never changes the selector.
            If utgangsfilter(aktivtutgangssystem, 1) = 0 Then DomainUpDown1.Text = "Aktiv"
        Else
            antalutips_utgangssystem(aktivtutgangssystem, 5) = 0
            Button70.BackColor = Color.White
        End If
        ' The filter set has changed, so any reduction still running on the old settings is
        ' stopped before the button colours are refreshed.
        Form2.Stopparedutgang()
        check_knappar_farg1()
        ' Clearing this flag and whitening Form2's Button6 marks the earlier reduction result as
        ' out of date, so it must be rerun.
        utgangsramsreduceringklar = False
        Form2.Button6.BackColor = Color.White
    End Sub

    ''' <summary>
    ''' Same pattern, on slot 6 of antalutips_utgangssystem.
    ''' </summary>
    Private Sub Button69_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button69.Click
        Dim i As Byte
        Dim r As Byte = 0
        For i = 1 To spelobjekt
            ' Tests the same three sign columns as the other guards; the frame counts as present
            ' when any column is set.
            If utgangssystem(aktivtutgangssystem, i, 1) = True Or utgangssystem(aktivtutgangssystem, i, 1) = True Or utgangssystem(aktivtutgangssystem, i, 2) = True Or utgangssystem(aktivtutgangssystem, i, 3) Then r = 1
        Next
        If r = 0 Then
            MsgBox("Det finns ingen utgångsram", 48, "Avsaknad av utgångsram")
            Exit Sub
        End If
        ' Slot 6: for example, a value of 0 becomes 1 and Button69 turns gold; a value of 1 goes
        ' back to 0 and the button turns white.
        If antalutips_utgangssystem(aktivtutgangssystem, 6) = 0 Then
            antalutips_utgangssystem(aktivtutgangssystem, 6) = 1
            Button69.BackColor = Color.Gold
            If utgangsfilter(aktivtutgangssystem, 1) = 0 Then DomainUpDown1.Text = "Aktiv"
        Else
            antalutips_utgangssystem(aktivtutgangssystem, 6) = 0
            Button69.BackColor = Color.White
        End If
        Form2.Stopparedutgang()
        check_knappar_farg1()
        utgangsramsreduceringklar = False
        Form2.Button6.BackColor = Color.White
    End Sub

    ''' <summary>
    ''' Same pattern, on slot 7 of antalutips_utgangssystem.
    ''' </summary>
    Private Sub Button68_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button68.Click
        Dim i As Byte
        Dim r As Byte = 0
        For i = 1 To spelobjekt
            If utgangssystem(aktivtutgangssystem, i, 1) = True Or utgangssystem(aktivtutgangssystem, i, 2) = True Or utgangssystem(aktivtutgangssystem, i, 3) Then r = 1
        Next
        If r = 0 Then
            MsgBox("Det finns ingen utgångsram", 48, "Avsaknad av utgångsram")
            Exit Sub
        End If
        If antalutips_utgangssystem(aktivtutgangssystem, 7) = 0 Then
            antalutips_utgangssystem(aktivtutgangssystem, 7) = 1
            Button68.BackColor = Color.Gold
            If utgangsfilter(aktivtutgangssystem, 1) = 0 Then DomainUpDown1.Text = "Aktiv"
        Else
            antalutips_utgangssystem(aktivtutgangssystem, 7) = 0
            Button68.BackColor = Color.White
        End If
        ' Stopping, recolouring and clearing the done flag happen after the toggle and also when
        ' it switches a filter off, because removing a filter changes the result just as adding
        ' one does.
        Form2.Stopparedutgang()
        check_knappar_farg1()
        utgangsramsreduceringklar = False
        Form2.Button6.BackColor = Color.White
    End Sub

    ''' <summary>
    ''' Same pattern, on slot 8 of antalutips_utgangssystem.
    ''' </summary>
    Private Sub Button67_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button67.Click
        Dim i As Byte
        Dim r As Byte = 0
        For i = 1 To spelobjekt
            If utgangssystem(aktivtutgangssystem, i, 1) = True Or utgangssystem(aktivtutgangssystem, i, 1) = True Or utgangssystem(aktivtutgangssystem, i, 2) = True Or utgangssystem(aktivtutgangssystem, i, 3) Then r = 1
        Next
        If r = 0 Then
            MsgBox("Det finns ingen utgångsram", 48, "Avsaknad av utgångsram")
            Exit Sub
        End If
        ' Slot 8 belongs to this button alone, so pressing it twice returns the system to its
        ' earlier state, apart from the selector text already moved to "Aktiv".
        If antalutips_utgangssystem(aktivtutgangssystem, 8) = 0 Then
            antalutips_utgangssystem(aktivtutgangssystem, 8) = 1
            Button67.BackColor = Color.Gold
            If utgangsfilter(aktivtutgangssystem, 1) = 0 Then DomainUpDown1.Text = "Aktiv"
        Else
            antalutips_utgangssystem(aktivtutgangssystem, 8) = 0
            Button67.BackColor = Color.White
        End If
        Form2.Stopparedutgang()
        check_knappar_farg1()
        utgangsramsreduceringklar = False
        Form2.Button6.BackColor = Color.White
    End Sub

    ''' <summary>
    ''' Same pattern, on slot 9 of antalutips_utgangssystem.
    ''' </summary>
    Private Sub Button66_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button66.Click
        Dim i As Byte
        Dim r As Byte = 0
        For i = 1 To spelobjekt
            If utgangssystem(aktivtutgangssystem, i, 1) = True Or utgangssystem(aktivtutgangssystem, i, 2) = True Or utgangssystem(aktivtutgangssystem, i, 3) Then r = 1
        Next
        If r = 0 Then
            MsgBox("Det finns ingen utgångsram", 48, "Avsaknad av utgångsram")
            Exit Sub
        End If
        If antalutips_utgangssystem(aktivtutgangssystem, 9) = 0 Then
            antalutips_utgangssystem(aktivtutgangssystem, 9) = 1
            Button66.BackColor = Color.Gold
            If utgangsfilter(aktivtutgangssystem, 1) = 0 Then DomainUpDown1.Text = "Aktiv"
        Else
            antalutips_utgangssystem(aktivtutgangssystem, 9) = 0
            Button66.BackColor = Color.White
        End If
        Form2.Stopparedutgang()
        check_knappar_farg1()
        utgangsramsreduceringklar = False
        Form2.Button6.BackColor = Color.White
    End Sub

    ''' <summary>
    ''' Same pattern, on slot 10 of antalutips_utgangssystem.
    ''' </summary>
    Private Sub Button65_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button65.Click
        Dim i As Byte
        Dim r As Byte = 0
        For i = 1 To spelobjekt
            If utgangssystem(aktivtutgangssystem, i, 1) = True Or utgangssystem(aktivtutgangssystem, i, 2) = True Or utgangssystem(aktivtutgangssystem, i, 3) Then r = 1
        Next
        If r = 0 Then
            MsgBox("Det finns ingen utgångsram", 48, "Avsaknad av utgångsram")
            Exit Sub
        End If
        If antalutips_utgangssystem(aktivtutgangssystem, 10) = 0 Then
            antalutips_utgangssystem(aktivtutgangssystem, 10) = 1
            Button65.BackColor = Color.Gold
            If utgangsfilter(aktivtutgangssystem, 1) = 0 Then DomainUpDown1.Text = "Aktiv"
        Else
            antalutips_utgangssystem(aktivtutgangssystem, 10) = 0
            Button65.BackColor = Color.White
        End If
        Form2.Stopparedutgang()
        check_knappar_farg1()
        utgangsramsreduceringklar = False
        Form2.Button6.BackColor = Color.White
    End Sub

    ''' <summary>
    ''' Same pattern, on slot 11 of antalutips_utgangssystem.
    ''' </summary>
    Private Sub Button64_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button64.Click
        Dim i As Byte
        Dim r As Byte = 0
        For i = 1 To spelobjekt
            If utgangssystem(aktivtutgangssystem, i, 1) = True Or utgangssystem(aktivtutgangssystem, i, 2) = True Or utgangssystem(aktivtutgangssystem, i, 3) Then r = 1
        Next
        If r = 0 Then
            MsgBox("Det finns ingen utgångsram", 48, "Avsaknad av utgångsram")
            Exit Sub
        End If
        If antalutips_utgangssystem(aktivtutgangssystem, 11) = 0 Then
            antalutips_utgangssystem(aktivtutgangssystem, 11) = 1
            Button64.BackColor = Color.Gold
            If utgangsfilter(aktivtutgangssystem, 1) = 0 Then DomainUpDown1.Text = "Aktiv"
        Else
            antalutips_utgangssystem(aktivtutgangssystem, 11) = 0
            Button64.BackColor = Color.White
        End If
        Form2.Stopparedutgang()
        check_knappar_farg1()
        utgangsramsreduceringklar = False
        Form2.Button6.BackColor = Color.White
    End Sub

    ''' <summary>
    ''' Same pattern, on slot 12 of antalutips_utgangssystem.
    ''' </summary>
    Private Sub Button63_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button63.Click
        Dim i As Byte
        Dim r As Byte = 0
        For i = 1 To spelobjekt
            If utgangssystem(aktivtutgangssystem, i, 1) = True Or utgangssystem(aktivtutgangssystem, i, 2) = True Or utgangssystem(aktivtutgangssystem, i, 3) Then r = 1
        Next
        If r = 0 Then
            MsgBox("Det finns ingen utgångsram", 48, "Avsaknad av utgångsram")
            Exit Sub
        End If
        If antalutips_utgangssystem(aktivtutgangssystem, 12) = 0 Then
            antalutips_utgangssystem(aktivtutgangssystem, 12) = 1
            Button63.BackColor = Color.Gold
            If utgangsfilter(aktivtutgangssystem, 1) = 0 Then DomainUpDown1.Text = "Aktiv"
        Else
            antalutips_utgangssystem(aktivtutgangssystem, 12) = 0
            Button63.BackColor = Color.White
        End If
        Form2.Stopparedutgang()
        check_knappar_farg1()
        utgangsramsreduceringklar = False
        Form2.Button6.BackColor = Color.White
    End Sub

    ''' <summary>
    ''' Same pattern, on slot 13 of antalutips_utgangssystem.
    ''' </summary>
    Private Sub Button62_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button62.Click
        Dim i As Byte
        Dim r As Byte = 0
        For i = 1 To spelobjekt
            If utgangssystem(aktivtutgangssystem, i, 1) = True Or utgangssystem(aktivtutgangssystem, i, 2) = True Or utgangssystem(aktivtutgangssystem, i, 3) Then r = 1
        Next
        If r = 0 Then
            MsgBox("Det finns ingen utgångsram", 48, "Avsaknad av utgångsram")
            Exit Sub
        End If
        If antalutips_utgangssystem(aktivtutgangssystem, 13) = 0 Then
            antalutips_utgangssystem(aktivtutgangssystem, 13) = 1
            Button62.BackColor = Color.Gold
            If utgangsfilter(aktivtutgangssystem, 1) = 0 Then DomainUpDown1.Text = "Aktiv"
        Else
            antalutips_utgangssystem(aktivtutgangssystem, 13) = 0
            Button62.BackColor = Color.White
        End If
        Form2.Stopparedutgang()
        check_knappar_farg1()
        utgangsramsreduceringklar = False
        Form2.Button6.BackColor = Color.White
    End Sub

    ''' <summary>
    ''' Same pattern, on slot 14, the highest slot these buttons use in antalutips_utgangssystem.
    ''' </summary>
    Private Sub Button61_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button61.Click
        Dim i As Byte
        Dim r As Byte = 0
        For i = 1 To spelobjekt
            If utgangssystem(aktivtutgangssystem, i, 1) = True Or utgangssystem(aktivtutgangssystem, i, 2) = True Or utgangssystem(aktivtutgangssystem, i, 3) Then r = 1
        Next
        If r = 0 Then
            MsgBox("Det finns ingen utgångsram", 48, "Avsaknad av utgångsram")
            Exit Sub
        End If
        If antalutips_utgangssystem(aktivtutgangssystem, 14) = 0 Then
            antalutips_utgangssystem(aktivtutgangssystem, 14) = 1
            Button61.BackColor = Color.Gold
            If utgangsfilter(aktivtutgangssystem, 1) = 0 Then DomainUpDown1.Text = "Aktiv"
        Else
            antalutips_utgangssystem(aktivtutgangssystem, 14) = 0
            Button61.BackColor = Color.White
        End If
        Form2.Stopparedutgang()
        check_knappar_farg1()
        utgangsramsreduceringklar = False
        Form2.Button6.BackColor = Color.White
    End Sub

    ''' <summary>
    ''' Places the form at fixed screen coordinates, left 917 and top 347, each time it loads.
    ''' </summary>
    Private Sub Form40_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Me.Top = 347
        Me.Left = 917
        Me.Show()
    End Sub

    ''' <summary>
    ''' Writes the active system's sign slot 1 so that it always equals CheckBox1.Checked.
    ''' </summary>
    Private Sub CheckBox1_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles CheckBox1.CheckedChanged
        ' Resetting to False first, then setting True only when checked, leaves the slot matching
        ' the box on both paths.
        antalutips_utgangssystem_tecken(aktivtutgangssystem, 1) = False
        If CheckBox1.Checked Then
            antalutips_utgangssystem_tecken(aktivtutgangssystem, 1) = True
            ' Gold shows the sign as selected, and AliceBlue shows it as cleared.
            CheckBox1.BackColor = Color.Gold
        Else
            CheckBox1.BackColor = Color.AliceBlue
        End If
    End Sub

    ''' <summary>
    ''' Same mirroring, into sign slot 2.
    ''' </summary>
    Private Sub CheckBox2_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles CheckBox2.CheckedChanged
        antalutips_utgangssystem_tecken(aktivtutgangssystem, 2) = False
        If CheckBox2.Checked Then
            antalutips_utgangssystem_tecken(aktivtutgangssystem, 2) = True
            CheckBox2.BackColor = Color.Gold
        Else
            CheckBox2.BackColor = Color.AliceBlue
        End If
    End Sub

    ''' <summary>
    ''' Same mirroring, into sign slot 3.
    ''' </summary>
    Private Sub CheckBox3_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles CheckBox3.CheckedChanged
        antalutips_utgangssystem_tecken(aktivtutgangssystem, 3) = False
        If CheckBox3.Checked Then
            antalutips_utgangssystem_tecken(aktivtutgangssystem, 3) = True
            CheckBox3.BackColor = Color.Gold
        Else
            CheckBox3.BackColor = Color.AliceBlue
        End If
    End Sub

    ''' <summary>
    ''' The running reduction is stopped on Click rather than in CheckedChanged. Click comes from
    ''' the user, while CheckedChanged also fires when Checked is set in code, so the stop happens
    ''' only for user actions.
    ''' </summary>
    Private Sub CheckBox1_Click(sender As Object, e As EventArgs) Handles CheckBox1.Click
        Form2.Stopparedutgang()
    End Sub

    Private Sub CheckBox2_Click(sender As Object, e As EventArgs) Handles CheckBox2.Click
        Form2.Stopparedutgang()
    End Sub

    Private Sub CheckBox3_Click(sender As Object, e As EventArgs) Handles CheckBox3.Click
        Form2.Stopparedutgang()
    End Sub

    ''' <summary>
    ''' Clicking selector 1, 3, 4 or 5 stops the running reduction; the mode itself is stored by the
    ''' selector's SelectedItemChanged handler.
    ''' </summary>
    Private Sub DomainUpDown1_Click(sender As Object, e As EventArgs) Handles DomainUpDown1.Click, DomainUpDown3.Click, DomainUpDown4.Click, DomainUpDown5.Click
        Form2.Stopparedutgang()
    End Sub

    ''' <summary>
    ''' Same guard and toggle as the buttons above, but on slot 0 of antalutips_utgangssystem_ettor,
    ''' with filter slot 23 and selector 2 in place of slot 1 and selector 1.
    ''' </summary>
    Private Sub Button15_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button15.Click
        Dim i As Byte
        Dim r As Byte = 0
        For i = 1 To spelobjekt
            If utgangssystem(aktivtutgangssystem, i, 1) = True Or utgangssystem(aktivtutgangssystem, i, 2) = True Or utgangssystem(aktivtutgangssystem, i, 3) Then r = 1
        Next
        If r = 0 Then
            MsgBox("Det finns ingen utgångsram", 48, "Avsaknad av utgångsram")
            Exit Sub
        End If
        ' For example, 0 becomes 1 with a gold button, and any nonzero value becomes 0 with a
        ' white button.
        If antalutips_utgangssystem_ettor(aktivtutgangssystem, 0) = 0 Then
            antalutips_utgangssystem_ettor(aktivtutgangssystem, 0) = 1
            Button15.BackColor = Color.Gold
            ' Moves selector 2 to "Aktiv" only when slot 23 is inactive. That text is the one the
            ' SelectedItemChanged handler below maps to filter value 1.
            If utgangsfilter(aktivtutgangssystem, 23) = 0 Then DomainUpDown2.Text = "Aktiv"
        Else
            antalutips_utgangssystem_ettor(aktivtutgangssystem, 0) = 0
            Button15.BackColor = Color.White
        End If
        Form2.Stopparedutgang()
        ' Refreshes the second group of buttons, the ones tied to antalutips_utgangssystem_ettor,
        ' not the first group.
        check_knappar_farg2()
        Form2.Stopparedutgang()
        utgangsramsreduceringklar = False
        Form2.Button6.BackColor = Color.White
    End Sub

    Private Sub CheckBox2_ContextMenuChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBox2.ContextMenuChanged

    End Sub

    Private Sub NumericUpDown2_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles NumericUpDown2.ValueChanged
        ' Stores the chosen group number for filter slot 23 of the active system. The Decimal
        ' value from the control is converted implicitly to the array's element type.
        utgangsfilter_grupp(aktivtutgangssystem, 23) = NumericUpDown2.Value
    End Sub

    ''' <summary>
    ''' Maps the selector's text to the mode of filter slot 23 and recolours the selector: "Inaktiv"
    ''' gives 0 on tomato, "Aktiv" gives 1 on lime, and "Grupp" gives 2 on cyan and shows the group
    ''' number box.
    ''' TextChanged is joined too: when code sets the text, Mono raises only TextChanged and Windows
    ''' raises both, each storing the same mode.
    ''' </summary>
    Private Sub DomainUpDown2_SelectedItemChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles DomainUpDown2.SelectedItemChanged, DomainUpDown2.TextChanged
        ' Tomato is set first, so any text other than the three known ones leaves the selector
        ' tomato and the filter value unchanged.
        DomainUpDown2.BackColor = Color.Tomato
        If DomainUpDown2.Text = "Inaktiv" Then
            DomainUpDown2.BackColor = Color.Tomato
            utgangsfilter(aktivtutgangssystem, 23) = 0
        End If
        If DomainUpDown2.Text = "Aktiv" Then
            utgangsfilter(aktivtutgangssystem, 23) = 1
            DomainUpDown2.BackColor = Color.Lime
        End If
        ' This If has its own Else, so the group box is hidden for every text except "Grupp",
        ' including "Inaktiv" and "Aktiv".
        If DomainUpDown2.Text = "Grupp" Then
            NumericUpDown2.Visible = True
            utgangsfilter(aktivtutgangssystem, 23) = 2
            DomainUpDown2.BackColor = Color.Cyan
        Else
            NumericUpDown2.Visible = False
        End If
        ' The reduction is stopped only while knapptryck_u is False. Either way, the second button
        ' group is refreshed afterwards.
        If knapptryck_u = False Then Form2.Stopparedutgang()
        check_knappar_farg2()
    End Sub

    ''' <summary>
    ''' Same guard and toggle, on slot 1 of antalutips_utgangssystem_ettor.
    ''' </summary>
    Private Sub Button14_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button14.Click
        Dim i As Byte
        Dim r As Byte = 0
        For i = 1 To spelobjekt
            If utgangssystem(aktivtutgangssystem, i, 1) = True Or utgangssystem(aktivtutgangssystem, i, 2) = True Or utgangssystem(aktivtutgangssystem, i, 3) Then r = 1
        Next
        If r = 0 Then
            MsgBox("Det finns ingen utgångsram", 48, "Avsaknad av utgångsram")
            Exit Sub
        End If
        If antalutips_utgangssystem_ettor(aktivtutgangssystem, 1) = 0 Then
            antalutips_utgangssystem_ettor(aktivtutgangssystem, 1) = 1
            Button14.BackColor = Color.Gold
            ' As with the other buttons in this group, only filter slot 23 in the inactive state
            ' (0) is raised to "Aktiv".
            If utgangsfilter(aktivtutgangssystem, 23) = 0 Then DomainUpDown2.Text = "Aktiv"
        Else
            antalutips_utgangssystem_ettor(aktivtutgangssystem, 1) = 0
            Button14.BackColor = Color.White
        End If
        Form2.Stopparedutgang()
        check_knappar_farg2()
        utgangsramsreduceringklar = False
        Form2.Button6.BackColor = Color.White
    End Sub

    ''' <summary>
    ''' Same guard and toggle, on slot 2 of antalutips_utgangssystem_ettor.
    ''' </summary>
    Private Sub Button13_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button13.Click
        Dim i As Byte
        Dim r As Byte = 0
        For i = 1 To spelobjekt
            If utgangssystem(aktivtutgangssystem, i, 1) = True Or utgangssystem(aktivtutgangssystem, i, 2) = True Or utgangssystem(aktivtutgangssystem, i, 3) Then r = 1
        Next
        If r = 0 Then
            MsgBox("Det finns ingen utgångsram", 48, "Avsaknad av utgångsram")
            Exit Sub
        End If
        If antalutips_utgangssystem_ettor(aktivtutgangssystem, 2) = 0 Then
            antalutips_utgangssystem_ettor(aktivtutgangssystem, 2) = 1
            Button13.BackColor = Color.Gold
            If utgangsfilter(aktivtutgangssystem, 23) = 0 Then DomainUpDown2.Text = "Aktiv"
        Else
            antalutips_utgangssystem_ettor(aktivtutgangssystem, 2) = 0
            Button13.BackColor = Color.White
        End If
        Form2.Stopparedutgang()
        check_knappar_farg2()
        utgangsramsreduceringklar = False
        Form2.Button6.BackColor = Color.White
    End Sub

    ''' <summary>
    ''' Same guard and toggle, on slot 3 of antalutips_utgangssystem_ettor.
    ''' </summary>
    Private Sub Button12_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button12.Click
        Dim i As Byte
        Dim r As Byte = 0
        For i = 1 To spelobjekt
            If utgangssystem(aktivtutgangssystem, i, 1) = True Or utgangssystem(aktivtutgangssystem, i, 2) = True Or utgangssystem(aktivtutgangssystem, i, 3) Then r = 1
        Next
        If r = 0 Then
            MsgBox("Det finns ingen utgångsram", 48, "Avsaknad av utgångsram")
            Exit Sub
        End If
        If antalutips_utgangssystem_ettor(aktivtutgangssystem, 3) = 0 Then
            antalutips_utgangssystem_ettor(aktivtutgangssystem, 3) = 1
            Button12.BackColor = Color.Gold
            If utgangsfilter(aktivtutgangssystem, 23) = 0 Then DomainUpDown2.Text = "Aktiv"
        Else
            antalutips_utgangssystem_ettor(aktivtutgangssystem, 3) = 0
            Button12.BackColor = Color.White
        End If
        Form2.Stopparedutgang()
        check_knappar_farg2()
        utgangsramsreduceringklar = False
        Form2.Button6.BackColor = Color.White
    End Sub

    ''' <summary>
    ''' Same guard and toggle, on slot 4 of antalutips_utgangssystem_ettor.
    ''' </summary>
    Private Sub Button11_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button11.Click
        Dim i As Byte
        Dim r As Byte = 0
        For i = 1 To spelobjekt
            If utgangssystem(aktivtutgangssystem, i, 1) = True Or utgangssystem(aktivtutgangssystem, i, 2) = True Or utgangssystem(aktivtutgangssystem, i, 3) Then r = 1
        Next
        If r = 0 Then
            MsgBox("Det finns ingen utgångsram", 48, "Avsaknad av utgångsram")
            Exit Sub
        End If
        If antalutips_utgangssystem_ettor(aktivtutgangssystem, 4) = 0 Then
            antalutips_utgangssystem_ettor(aktivtutgangssystem, 4) = 1
            Button11.BackColor = Color.Gold
            If utgangsfilter(aktivtutgangssystem, 23) = 0 Then DomainUpDown2.Text = "Aktiv"
        Else
            antalutips_utgangssystem_ettor(aktivtutgangssystem, 4) = 0
            Button11.BackColor = Color.White
        End If
        Form2.Stopparedutgang()
        check_knappar_farg2()
        utgangsramsreduceringklar = False
        Form2.Button6.BackColor = Color.White
    End Sub

    ''' <summary>
    ''' Same guard and toggle, on slot 5, the highest slot this group uses in
    ''' antalutips_utgangssystem_ettor.
    ''' </summary>
    Private Sub Button10_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button10.Click
        Dim i As Byte
        Dim r As Byte = 0
        For i = 1 To spelobjekt
            If utgangssystem(aktivtutgangssystem, i, 1) = True Or utgangssystem(aktivtutgangssystem, i, 2) = True Or utgangssystem(aktivtutgangssystem, i, 3) Then r = 1
        Next
        If r = 0 Then
            MsgBox("Det finns ingen utgångsram", 48, "Avsaknad av utgångsram")
            Exit Sub
        End If
        If antalutips_utgangssystem_ettor(aktivtutgangssystem, 5) = 0 Then
            antalutips_utgangssystem_ettor(aktivtutgangssystem, 5) = 1
            Button10.BackColor = Color.Gold
            If utgangsfilter(aktivtutgangssystem, 23) = 0 Then DomainUpDown2.Text = "Aktiv"
        Else
            antalutips_utgangssystem_ettor(aktivtutgangssystem, 5) = 0
            Button10.BackColor = Color.White
        End If
        ' The stop, the refresh of the second button group, the cleared done flag and the white
        ' Button6 on Form2 close every toggle in this group, just as they do for the first group.
        Form2.Stopparedutgang()
        check_knappar_farg2()
        utgangsramsreduceringklar = False
        Form2.Button6.BackColor = Color.White
    End Sub

End Class
