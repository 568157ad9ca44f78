Partial Public Class Form3
    Inherits Form


    Sub Laddaform41()

    End Sub

    ''' <summary>
    ''' Checks RadioButton1 on Form52. With the default AutoCheck behaviour, this clears any other
    ''' radio button in the same container.
    ''' </summary>
    Sub Laddaform52()


        Form52.RadioButton1.Checked = True

    End Sub

    ''' <summary>
    ''' Makes the same Form52 selection as Laddaform52, so calling either one leaves Form52 in the
    ''' same state.
    ''' </summary>
    Sub Laddaform54()


        Form52.RadioButton1.Checked = True

    End Sub
    ''' <summary>
    ''' Makes Form40 an MDI child of Form1 and then hides it. Because MdiParent is set first, the
    ''' Top and Left values are measured inside Form1's client area rather than on the screen.
    ''' </summary>
    Sub Laddaform40()

        Form40.MdiParent = Form1
        Form40.Top = 347
        Form40.Left = 917
        Form40.Hide()

    End Sub


    ''' <summary>
    ''' Places Form68 exactly as Laddaform40 places Form40. It then uses spelobjekt to choose which
    ''' set of Form68 controls is visible.
    ''' </summary>
    Sub Laddaform68()

        Form68.MdiParent = Form1
        Form68.Top = 347
        Form68.Left = 917
        Form68.Hide()

        ' When spelobjekt is 13, Panel25 and Panel26 are hidden and the buttons, Label13 to
        ' Label17 and TextBox25 to TextBox39 are shown. Any value other than 13 or 8 leaves all of
        ' these controls as they were.
        If spelobjekt = 13 Then

            Form68.Panel25.Visible = False
            Form68.Panel26.Visible = False

            Form68.Button24.Visible = True
            Form68.Button53.Visible = True
            Form68.Button52.Visible = True
            Form68.Button51.Visible = True
            Form68.Button3.Visible = True
            Form68.Label13.Visible = True
            Form68.Label14.Visible = True
            Form68.Label15.Visible = True
            Form68.Label16.Visible = True
            Form68.Label17.Visible = True

            Form68.TextBox25.Visible = True
            Form68.TextBox26.Visible = True
            Form68.TextBox27.Visible = True
            Form68.TextBox28.Visible = True
            Form68.TextBox29.Visible = True
            Form68.TextBox30.Visible = True
            Form68.TextBox31.Visible = True
            Form68.TextBox32.Visible = True
            Form68.TextBox33.Visible = True
            Form68.TextBox34.Visible = True
            Form68.TextBox35.Visible = True
            Form68.TextBox36.Visible = True
            Form68.TextBox37.Visible = True
            Form68.TextBox38.Visible = True
            Form68.TextBox39.Visible = True

        End If

        ' When spelobjekt is 8, the visibility is reversed: both panels are shown, and the same
        ' buttons, labels and text boxes are hidden, along with Label18.
        If spelobjekt = 8 Then

            Form68.Panel25.Visible = True
            Form68.Panel26.Visible = True

            Form68.Button24.Visible = False
            Form68.Button53.Visible = False
            Form68.Button52.Visible = False
            Form68.Button51.Visible = False
            Form68.Button3.Visible = False
            Form68.Label13.Visible = False
            Form68.Label14.Visible = False
            Form68.Label15.Visible = False
            Form68.Label16.Visible = False
            Form68.Label17.Visible = False
            Form68.Label18.Visible = False

            Form68.TextBox25.Visible = False
            Form68.TextBox26.Visible = False
            Form68.TextBox27.Visible = False
            Form68.TextBox28.Visible = False
            Form68.TextBox29.Visible = False
            Form68.TextBox30.Visible = False
            Form68.TextBox31.Visible = False
            Form68.TextBox32.Visible = False
            Form68.TextBox33.Visible = False
            Form68.TextBox34.Visible = False
            Form68.TextBox35.Visible = False
            Form68.TextBox36.Visible = False
            Form68.TextBox37.Visible = False
            Form68.TextBox38.Visible = False
            Form68.TextBox39.Visible = False

        End If


    End Sub

    ''' <summary>
    ''' Hides Form69 and sets only its Top, so its Left stays at whatever value it already had.
    ''' </summary>
    Sub Laddaform69()

        Form69.Hide()
        Form69.Top = 347

    End Sub

    ''' <summary>
    ''' Form39 is placed near the top, at 10, while the other windows in this class use 347.
    ''' </summary>
    Sub Laddaform39()


        Form39.Hide()
        Form39.Top = 10
        Form39.Left = 140
        ' Resets this window's table counter to 1 on every call, so preparing the window again
        ' restarts the count.
        antal_Etecken_uppkomst_aktiv_tabell_grundram = 1

    End Sub

    Sub Laddaform37()


        Form37.Hide()
        Form37.Top = 347
        Form37.Left = 140
        antal_einverser_aktiv_tabell_grundram = 1

    End Sub

    Sub Laddaform36()


        Form36.Hide()
        Form36.Top = 347
        Form36.Left = 140
        antal_einverstyp_aktiv_tabell_grundram = 1

    End Sub

    ''' <summary>
    ''' Besides placing Form35 and resetting its counter, this keeps the Gold highlight in step with
    ''' filter(91) through filter(98).
    ''' </summary>
    Sub Laddaform35()


        Form35.Hide()
        Form35.Top = 347
        Form35.Left = 140
        antal_poangdiff_aktiv_tabell_grundram = 1

        ' The summary button on Form6 turns Gold when any one of the eight flags is set. For
        ' example, if only filter(95) is True, Button13 is Gold. If all eight are False, it is
        ' WhiteSmoke.
        If filter(91) = True Or filter(92) = True Or filter(93) = True Or filter(94) = True Or filter(95) = True Or filter(96) = True Or filter(97) = True Or filter(98) = True Then

            Form6.Button13.BackColor = Color.Gold

        Else

            Form6.Button13.BackColor = Color.WhiteSmoke

        End If

        ' Each flag maps to one label in descending order: 91 to Label62, 92 to Label61, and so on
        ' down to 98 to Label55. Both the True and the False case are tested, so every label ends
        ' up either Gold or WhiteSmoke. This clears any highlight left over from an earlier call.
        If filter(91) = True Then

            Form35.Label62.BackColor = Color.Gold

        End If

        If filter(91) = False Then

            Form35.Label62.BackColor = Color.WhiteSmoke

        End If

        If filter(92) = True Then

            Form35.Label61.BackColor = Color.Gold

        End If

        If filter(92) = False Then

            Form35.Label61.BackColor = Color.WhiteSmoke

        End If

        If filter(93) = True Then

            Form35.Label60.BackColor = Color.Gold

        End If

        If filter(93) = False Then

            Form35.Label60.BackColor = Color.WhiteSmoke

        End If

        If filter(94) = True Then

            Form35.Label59.BackColor = Color.Gold

        End If

        If filter(94) = False Then

            Form35.Label59.BackColor = Color.WhiteSmoke

        End If

        If filter(95) = True Then

            Form35.Label58.BackColor = Color.Gold

        End If

        If filter(95) = False Then

            Form35.Label58.BackColor = Color.WhiteSmoke

        End If

        If filter(96) = True Then

            Form35.Label57.BackColor = Color.Gold

        End If

        If filter(96) = False Then

            Form35.Label57.BackColor = Color.WhiteSmoke

        End If

        If filter(97) = True Then

            Form35.Label56.BackColor = Color.Gold

        End If

        If filter(97) = False Then

            Form35.Label56.BackColor = Color.WhiteSmoke

        End If

        If filter(98) = True Then

            Form35.Label55.BackColor = Color.Gold

        End If

        If filter(98) = False Then

            Form35.Label55.BackColor = Color.WhiteSmoke

        End If

    End Sub

    ''' <summary>
    ''' Follows the same placement and counter-reset pattern as Laddaform37, using Form34 and its
    ''' own counter.
    ''' </summary>
    Sub Laddaform34()


        Form34.Hide()
        Form34.Top = 347
        Form34.Left = 140
        antal_poang_aktiv_tabell_grundram = 1

    End Sub

    ''' <summary>
    ''' Same pattern again for Form33: hide it, place it at 347 and 140, and set its counter to 1.
    ''' </summary>
    Sub Laddaform33()


        Form33.Hide()
        Form33.Top = 347
        Form33.Left = 140
        antal_esekvenser_aktiv_tabell_grundram = 1

    End Sub

    ''' <summary>
    ''' Same pattern for Form32, resetting its separate counter to 1.
    ''' </summary>
    Sub Laddaform32()


        Form32.Hide()
        Form32.Top = 347
        Form32.Left = 140
        antal_esekvenstyp_aktiv_tabell_grundram = 1

    End Sub


End Class
