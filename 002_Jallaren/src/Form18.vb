''' <summary>
''' The output-filter menu under the output-system grid. Each button opens the filter panel of
''' one filter family for the active output system; the panels colour their button Gold while
''' the filter is in use (Form40 Button1, Form49 Button7, Form51-55 Buttons 17-13), and Form72's
''' picker highlights the button of the filter it selects. Button3 opens the keypad Form67 that
''' types the output systems into Form7.
''' </summary>
Public Class Form18

    ''' <summary>
    ''' Hides the output-filter panels flagged in aktivtformular, so only one panel at a time holds
    ''' the filter area. The picker Form72 stays where it is.
    ''' </summary>
    Private Sub Stang_utgangspaneler()
        If aktivtformular(8) Then Form8.Hide() : aktivtformular(8) = False
        If aktivtformular(40) Then Form40.Hide() : aktivtformular(40) = False
        If aktivtformular(41) Then Form41.Hide() : aktivtformular(41) = False
        If aktivtformular(43) Then Form43.Hide() : aktivtformular(43) = False
        If aktivtformular(44) Then Form44.Hide() : aktivtformular(44) = False
        If aktivtformular(45) Then Form45.Hide() : aktivtformular(45) = False
        If aktivtformular(46) Then Form46.Hide() : aktivtformular(46) = False
        If aktivtformular(47) Then Form47.Hide() : aktivtformular(47) = False
        If aktivtformular(48) Then Form48.Hide() : aktivtformular(48) = False
        If aktivtformular(49) Then Form49.Hide() : aktivtformular(49) = False
        If aktivtformular(50) Then Form50.Hide() : aktivtformular(50) = False
        If aktivtformular(51) Then Form51.Hide() : aktivtformular(51) = False
        If aktivtformular(52) Then Form52.Hide() : aktivtformular(52) = False
        If aktivtformular(53) Then Form53.Hide() : aktivtformular(53) = False
        If aktivtformular(54) Then Form54.Hide() : aktivtformular(54) = False
        If aktivtformular(55) Then Form55.Hide() : aktivtformular(55) = False
        If aktivtformular(56) Then Form56.Hide() : aktivtformular(56) = False
        If aktivtformular(57) Then Form57.Hide() : aktivtformular(57) = False
        If aktivtformular(58) Then Form58.Hide() : aktivtformular(58) = False
        If aktivtformular(59) Then Form59.Hide() : aktivtformular(59) = False
        If aktivtformular(60) Then Form60.Hide() : aktivtformular(60) = False
        If aktivtformular(61) Then Form61.Hide() : aktivtformular(61) = False
        If aktivtformular(62) Then Form62.Hide() : aktivtformular(62) = False
        If aktivtformular(63) Then Form63.Hide() : aktivtformular(63) = False
        If aktivtformular(64) Then Form64.Hide() : aktivtformular(64) = False
        If aktivtformular(65) Then Form65.Hide() : aktivtformular(65) = False
        If aktivtformular(66) Then Form66.Hide() : aktivtformular(66) = False
        If aktivtformular(68) Then Form68.Hide() : aktivtformular(68) = False
        If aktivtformular(74) Then Form74.Hide() : aktivtformular(74) = False
        If aktivtformular(78) Then Form78.Hide() : aktivtformular(78) = False
    End Sub

    ''' <summary>
    ''' Opens one panel: the sweep above, then the panel at the place Form3's Laddaform routines
    ''' use (917, 347 for the output filters; Form74 and Form78 at 140, 347), flagged so the next
    ''' sweep hides it again.
    ''' </summary>
    Private Sub Visapanel(ByVal panel As Form, ByVal nummer As Integer, ByVal topp As Integer, ByVal vanster As Integer)
        Stang_utgangspaneler()
        ' As in Form6's handlers: the window becomes visible off to the side and is then put in
        ' place, so a form that picks its own first position still lands where it belongs.
        panel.Top = topp
        panel.Left = -5000
        panel.Show()
        panel.Top = topp
        panel.Left = vanster
        panel.BringToFront()
        aktivtformular(nummer) = True
    End Sub

    ' Utgångssystem: knappsatsen
    Private Sub Button3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button3.Click
        Form67.Show()
        Form67.BringToFront()
        Form67.Visatext()
    End Sub

    ' Teckenfilter
    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        Form40.skapaantalspelobjekt()
        Visapanel(Form40, 40, 347, 917)
    End Sub

    ' Teckenföljder
    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        Visapanel(Form41, 41, 347, 917)
    End Sub

    ' Teckenlucka
    Private Sub Button18_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button18.Click
        Visapanel(Form44, 44, 347, 917)
    End Sub

    ' 2-, 3- och 4-tecken
    Private Sub Button8_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button8.Click
        Visapanel(Form48, 48, 347, 917)
    End Sub

    ' Uppkomster
    Private Sub Button7_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button7.Click
        Form49.skapaantalspelobjekt()
        Visapanel(Form49, 49, 347, 917)
    End Sub

    ' Kombinationer
    Private Sub Button4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button4.Click
        Visapanel(Form50, 50, 347, 917)
    End Sub

    ' Utgångssystem - olika
    Private Sub Button5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button5.Click
        Visapanel(Form56, 56, 347, 917)
    End Sub

    ' Sekvenstyp
    Private Sub Button17_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button17.Click
        Visapanel(Form51, 51, 347, 917)
    End Sub

    ' Sekvenser
    Private Sub Button16_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button16.Click
        Visapanel(Form52, 52, 347, 917)
    End Sub

    ' Inverstyp
    Private Sub Button15_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button15.Click
        Visapanel(Form53, 53, 347, 917)
    End Sub

    ' Inverser
    Private Sub Button14_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button14.Click
        Visapanel(Form54, 54, 347, 917)
    End Sub

    ' Teckendifferens
    Private Sub Button13_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button13.Click
        Form55.skapaantalspelobjekt()
        Visapanel(Form55, 55, 347, 917)
    End Sub

    ' Serier 1x2
    Private Sub Button39_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button39.Click
        Visapanel(Form78, 78, 347, 140)
    End Sub

    ' U-rad
    Private Sub Button62_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button62.Click
        Visapanel(Form74, 74, 347, 140)
    End Sub

    ' Stigande/Fallande
    Private Sub Button61_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button61.Click
        Visapanel(Form68, 68, 347, 917)
    End Sub

    ' Poängtabell
    Private Sub Button36_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button36.Click
        Visapanel(Form57, 57, 347, 917)
    End Sub

    ' Differenstabell
    Private Sub Button35_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button35.Click
        Visapanel(Form58, 58, 347, 917)
    End Sub

    ' Antal tecken poängtabell
    Private Sub Button34_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button34.Click
        Visapanel(Form59, 59, 347, 917)
    End Sub

    ' Antal teckenföljder poängtabell
    Private Sub Button33_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button33.Click
        Visapanel(Form60, 60, 347, 917)
    End Sub

    ' E-sekvenstyp (sekvenser per utgångssystem)
    Private Sub Button58_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button58.Click
        Visapanel(Form8, 8, 347, 917)
    End Sub

End Class
