''' <summary>
''' Shared logic of the count panels Form5 (antal tecken) and Form9 (tecken i följd). Each panel has
''' four rows of fifteen buttons for the values 0 to 14, one row per Boolean array of Module1. Row 1
''' runs Button1 to Button15 (value 0 to 14); rows 2, 3 and 4 run backwards from Button30, Button45
''' and Button60 (value 0) down to Button16, Button31 and Button46 (value 14). PictureBox1 to 4
''' clear one row, PictureBox5 all four. The panel gives its arrays (top row first) and its row
''' check routine; the routines here do the rest the same way for both.
''' </summary>
Friend Module Antalknappar

    ''' <summary>
    ''' N of ButtonN for value varde (0 to 14) in row rad (1 to 4).
    ''' </summary>
    Friend Function Knappnummer(rad As Integer, varde As Integer) As Integer
        If rad = 1 Then Return varde + 1
        Return rad * 15 - varde
    End Function

    ''' <summary>
    ''' The button of value varde in row rad of the panel.
    ''' </summary>
    Friend Function Antalknapp(panel As Form, rad As Integer, varde As Integer) As Button
        Return CType(panel.Controls.Find("Button" & Knappnummer(rad, varde), True)(0), Button)
    End Function

    ''' <summary>
    ''' Shows only the buttons whose value can occur for the current spelobjekt: values 0 to 6 are
    ''' always shown, a value from 7 up only when spelobjekt reaches it.
    ''' </summary>
    Friend Sub Visa_for_spelobjekt(panel As Form)
        For rad = 1 To 4
            For varde = 0 To 14
                Antalknapp(panel, rad, varde).Visible = varde < 7 OrElse spelobjekt >= varde
            Next
        Next
    End Sub

    ''' <summary>
    ''' A click on one of the 60 buttons: flips the entry of its value in its row's array and paints
    ''' it Gold (chosen) or White. Returns the row, whose check routine the panel then runs.
    ''' </summary>
    Friend Function Vaxla(knapp As Button, tabeller As Boolean()()) As Integer
        Dim n = CInt(knapp.Name.Substring(6))
        Dim rad = (n - 1) \ 15 + 1
        Dim varde = If(rad = 1, n - 1, rad * 15 - n)
        Dim tabell = tabeller(rad - 1)
        If tabell(varde) = False Then
            tabell(varde) = True
            knapp.BackColor = Color.Gold
        Else
            tabell(varde) = False
            knapp.BackColor = Color.White
        End If
        Return rad
    End Function

    ''' <summary>
    ''' True when any value 0 to 14 of the row is chosen: the row's filter flag.
    ''' </summary>
    Friend Function Nagot_valt(tabell As Boolean()) As Boolean
        For i = 0 To 14
            If tabell(i) = True Then Return True
        Next
        Return False
    End Function

    ''' <summary>
    ''' A click on PictureBox1 to 4 clears that row, PictureBox5 all rows: the entries of those rows
    ''' are set to False first, then row by row its buttons go White and kontrollera runs for it.
    ''' </summary>
    Friend Sub Rensa_rader(panel As Form, bild As Control, tabeller As Boolean()(), kontrollera As Action(Of Integer))
        Dim n = CInt(bild.Name.Substring(10))
        Dim rader = If(n = 5, {1, 2, 3, 4}, {n})
        For Each rad In rader
            For i = 0 To 14
                tabeller(rad - 1)(i) = False
            Next
        Next
        For Each rad In rader
            For varde = 0 To 14
                Antalknapp(panel, rad, varde).BackColor = Color.White
            Next
            kontrollera(rad)
        Next
    End Sub

    ''' <summary>
    ''' The panel's indicator button on Form6 is Gold while any of its four filter flags is on
    ''' (nagon_pa), WhiteSmoke when none is. Any change voids earlier results: both reduction-done
    ''' flags are cleared, Form2.Button6 goes back to White and Form2.Stoppared is called.
    ''' </summary>
    Friend Sub Knappar_farg(indikator As Button, nagon_pa As Boolean)
        If nagon_pa Then
            indikator.BackColor = Color.Gold
        Else
            indikator.BackColor = Color.WhiteSmoke
        End If
        grundramsreduceringklar = False
        utgangsramsreduceringklar = False
        Form2.Button6.BackColor = Color.White
        Form2.Stoppared()
    End Sub

End Module
