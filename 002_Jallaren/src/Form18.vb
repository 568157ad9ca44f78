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
        Dolj_flaggade(Form8, Form40, Form41, Form43, Form44, Form45, Form46, Form47, Form48, Form49, Form50, _
                      Form51, Form52, Form53, Form54, Form55, Form56, Form57, Form58, Form59, Form60, Form61, _
                      Form62, Form63, Form64, Form65, Form66, Form68, Form74, Form78)
    End Sub

    ''' <summary>
    ''' Opens one panel: the sweep above, then the panel at the place Form3's Laddaform routines
    ''' use (917, 347 for the output filters; Form74 and Form78 at 140, 347), flagged so the next
    ''' sweep hides it again.
    ''' </summary>
    Private Sub Visapanel(ByVal panel As Form, ByVal topp As Integer, ByVal vanster As Integer)
        Stang_utgangspaneler()
        Visa_i_arbetsytan(panel, topp, vanster)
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
        Visapanel(Form40, 347, 917)
    End Sub

    ' Teckenföljder
    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        Visapanel(Form41, 347, 917)
    End Sub

    ' Teckenlucka
    Private Sub Button18_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button18.Click
        Visapanel(Form44, 347, 917)
    End Sub

    ' 2-, 3- och 4-tecken
    Private Sub Button8_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button8.Click
        Visapanel(Form48, 347, 917)
    End Sub

    ' Uppkomster
    Private Sub Button7_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button7.Click
        Form49.skapaantalspelobjekt()
        Visapanel(Form49, 347, 917)
    End Sub

    ' Kombinationer
    Private Sub Button4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button4.Click
        Visapanel(Form50, 347, 917)
    End Sub

    ' Utgångssystem - olika
    Private Sub Button5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button5.Click
        Visapanel(Form56, 347, 917)
    End Sub

    ' Sekvenstyp
    Private Sub Button17_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button17.Click
        Visapanel(Form51, 347, 917)
    End Sub

    ' Sekvenser
    Private Sub Button16_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button16.Click
        Visapanel(Form52, 347, 917)
    End Sub

    ' Inverstyp
    Private Sub Button15_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button15.Click
        Visapanel(Form53, 347, 917)
    End Sub

    ' Inverser
    Private Sub Button14_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button14.Click
        Visapanel(Form54, 347, 917)
    End Sub

    ' Teckendifferens
    Private Sub Button13_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button13.Click
        Form55.skapaantalspelobjekt()
        Visapanel(Form55, 347, 917)
    End Sub

    ' Serier 1x2
    Private Sub Button39_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button39.Click
        Visapanel(Form78, 347, 140)
    End Sub

    ' U-rad
    Private Sub Button62_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button62.Click
        Visapanel(Form74, 347, 140)
    End Sub

    ' Stigande/Fallande
    Private Sub Button61_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button61.Click
        Visapanel(Form68, 347, 917)
    End Sub

    ' Poängtabell
    Private Sub Button36_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button36.Click
        Visapanel(Form57, 347, 917)
    End Sub

    ' Differenstabell
    Private Sub Button35_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button35.Click
        Visapanel(Form58, 347, 917)
    End Sub

    ' Antal tecken poängtabell
    Private Sub Button34_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button34.Click
        Visapanel(Form59, 347, 917)
    End Sub

    ' Antal teckenföljder poängtabell
    Private Sub Button33_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button33.Click
        Visapanel(Form60, 347, 917)
    End Sub

    ' E-sekvenstyp (sekvenser per utgångssystem)
    Private Sub Button58_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button58.Click
        Visapanel(Form8, 347, 917)
    End Sub

End Class
