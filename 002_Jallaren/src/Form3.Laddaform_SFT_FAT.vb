Partial Public Class Form3
    Inherits System.Windows.Forms.Form

    Friend WithEvents TextBox1 As TextBox
    Friend WithEvents TextBox3 As TextBox

    ''' <summary>
    ''' Resets the shared counter antal_Etecken_ifoljd_aktiv_tabell_grundram to 1 before it places
    ''' Form22. None of the other Laddaform routines touch that counter.
    ''' </summary>
    Public Sub Laddaform22()
        antal_Etecken_ifoljd_aktiv_tabell_grundram = 1
        Form22.Top = 347
        Form22.Left = 140
    End Sub
    ''' <summary>
    ''' Places Form27 at the same fixed position as the other child forms. It also checks
    ''' RadioButton1, so the form opens with that option selected.
    ''' </summary>
    Public Sub Laddaform27()
        Form27.Top = 347
        Form27.Left = 140
        Form27.RadioButton1.Checked = True
    End Sub
    ''' <summary>
    ''' Laddaform26, Laddaform24 and Laddaform23 only move their form to the shared position Left
    ''' 140, Top 347 and fill nothing.
    ''' </summary>
    Public Sub Laddaform26()
        Form26.Top = 347
        Form26.Left = 140
    End Sub
    Public Sub Laddaform24()
        Form24.Top = 347
        Form24.Left = 140
    End Sub
    Public Sub Laddaform23()
        Form23.Top = 347
        Form23.Left = 140
    End Sub

    ''' <summary>
    ''' Copies the SFT table, rows 1 to 14 and columns 1 to 3, row by row into TextBox1 through
    ''' TextBox42. The box number is (row - 1) * 3 + column, so SFT(5, 2) lands in TextBox14. Row 0
    ''' and column 0 are never read.
    ''' </summary>
    Public Sub Laddaform20()
        Form20.Top = 347
        Form20.Left = 140
        Form20.TextBox1.Text = SFT(1, 1)
        Form20.TextBox2.Text = SFT(1, 2)
        Form20.TextBox3.Text = SFT(1, 3)
        Form20.TextBox4.Text = SFT(2, 1)
        Form20.TextBox5.Text = SFT(2, 2)
        Form20.TextBox6.Text = SFT(2, 3)
        Form20.TextBox7.Text = SFT(3, 1)
        Form20.TextBox8.Text = SFT(3, 2)
        Form20.TextBox9.Text = SFT(3, 3)
        Form20.TextBox10.Text = SFT(4, 1)
        Form20.TextBox11.Text = SFT(4, 2)
        Form20.TextBox12.Text = SFT(4, 3)
        Form20.TextBox13.Text = SFT(5, 1)
        Form20.TextBox14.Text = SFT(5, 2)
        Form20.TextBox15.Text = SFT(5, 3)
        Form20.TextBox16.Text = SFT(6, 1)
        Form20.TextBox17.Text = SFT(6, 2)
        Form20.TextBox18.Text = SFT(6, 3)
        Form20.TextBox19.Text = SFT(7, 1)
        Form20.TextBox20.Text = SFT(7, 2)
        Form20.TextBox21.Text = SFT(7, 3)
        Form20.TextBox22.Text = SFT(8, 1)
        Form20.TextBox23.Text = SFT(8, 2)
        Form20.TextBox24.Text = SFT(8, 3)
        Form20.TextBox25.Text = SFT(9, 1)
        Form20.TextBox26.Text = SFT(9, 2)
        Form20.TextBox27.Text = SFT(9, 3)

        Form20.TextBox28.Text = SFT(10, 1)
        Form20.TextBox29.Text = SFT(10, 2)
        Form20.TextBox30.Text = SFT(10, 3)
        Form20.TextBox31.Text = SFT(11, 1)
        Form20.TextBox32.Text = SFT(11, 2)
        Form20.TextBox33.Text = SFT(11, 3)
        Form20.TextBox34.Text = SFT(12, 1)
        Form20.TextBox35.Text = SFT(12, 2)
        Form20.TextBox36.Text = SFT(12, 3)

        Form20.TextBox37.Text = SFT(13, 1)
        Form20.TextBox38.Text = SFT(13, 2)
        Form20.TextBox39.Text = SFT(13, 3)

        Form20.TextBox40.Text = SFT(14, 1)
        Form20.TextBox41.Text = SFT(14, 2)
        Form20.TextBox42.Text = SFT(14, 3)
    End Sub
    ''' <summary>
    ''' Fills Form21 from the FAT table with the same layout as Laddaform20. For example, FAT(10, 3)
    ''' goes to (10 - 1) * 3 + 3 = TextBox30.
    ''' </summary>
    Public Sub Laddaform21()
        Form21.Top = 347
        Form21.Left = 140
        Form21.TextBox1.Text = FAT(1, 1)
        Form21.TextBox2.Text = FAT(1, 2)
        Form21.TextBox3.Text = FAT(1, 3)
        Form21.TextBox4.Text = FAT(2, 1)
        Form21.TextBox5.Text = FAT(2, 2)
        Form21.TextBox6.Text = FAT(2, 3)
        Form21.TextBox7.Text = FAT(3, 1)
        Form21.TextBox8.Text = FAT(3, 2)
        Form21.TextBox9.Text = FAT(3, 3)
        Form21.TextBox10.Text = FAT(4, 1)
        Form21.TextBox11.Text = FAT(4, 2)
        Form21.TextBox12.Text = FAT(4, 3)
        Form21.TextBox13.Text = FAT(5, 1)
        Form21.TextBox14.Text = FAT(5, 2)
        Form21.TextBox15.Text = FAT(5, 3)
        Form21.TextBox16.Text = FAT(6, 1)
        Form21.TextBox17.Text = FAT(6, 2)
        Form21.TextBox18.Text = FAT(6, 3)
        Form21.TextBox19.Text = FAT(7, 1)
        Form21.TextBox20.Text = FAT(7, 2)
        Form21.TextBox21.Text = FAT(7, 3)
        Form21.TextBox22.Text = FAT(8, 1)
        Form21.TextBox23.Text = FAT(8, 2)
        Form21.TextBox24.Text = FAT(8, 3)
        Form21.TextBox25.Text = FAT(9, 1)
        Form21.TextBox26.Text = FAT(9, 2)
        Form21.TextBox27.Text = FAT(9, 3)

        Form21.TextBox28.Text = FAT(10, 1)
        Form21.TextBox29.Text = FAT(10, 2)
        Form21.TextBox30.Text = FAT(10, 3)
        Form21.TextBox31.Text = FAT(11, 1)
        Form21.TextBox32.Text = FAT(11, 2)
        Form21.TextBox33.Text = FAT(11, 3)
        Form21.TextBox34.Text = FAT(12, 1)
        Form21.TextBox35.Text = FAT(12, 2)
        Form21.TextBox36.Text = FAT(12, 3)

        Form21.TextBox37.Text = FAT(13, 1)
        Form21.TextBox38.Text = FAT(13, 2)
        Form21.TextBox39.Text = FAT(13, 3)

        Form21.TextBox40.Text = FAT(14, 1)
        Form21.TextBox41.Text = FAT(14, 2)
        Form21.TextBox42.Text = FAT(14, 3)
    End Sub

    ''' <summary>
    ''' Counts how many of the three outcomes are marked in grundram for each match and tallies the
    ''' matches with one, two or three marks. It then shows the half-hedged count, the fully hedged
    ''' count and the resulting row count on Form2, and shows Form91.
    ''' </summary>
    Public Sub Laddaform67()
        activemovex = 917
        activemovey = 347
        Form91.Left = 917

        ' From here on, any runtime error is skipped and execution goes on with the next
        ' statement. Form91 is still shown even if the counting stops partway.
        On Error Resume Next
        ' The tallies are cleared on every call, so calling the routine again recounts from zero
        ' instead of adding to old totals.
        grundramgardering(1) = 0
        grundramgardering(2) = 0
        grundramgardering(3) = 0
        Dim avx As Byte
        Dim grundramgardeinglocal As Byte
        ' When spelobjekt is below 1 the loop body never runs, all tallies stay 0 and the row
        ' count shown is 1.
        For avx = 1 To spelobjekt
            ' The per-match count restarts at 0 for every match.
            grundramgardeinglocal = 0
            If grundram(avx, 1) = True Then
                grundramgardeinglocal = grundramgardeinglocal + 1
            End If
            If grundram(avx, 2) = True Then
                grundramgardeinglocal = grundramgardeinglocal + 1
            End If
            If grundram(avx, 3) = True Then
                grundramgardeinglocal = grundramgardeinglocal + 1
            End If

            ' A match with no marked outcome falls into none of the three tallies.
            If grundramgardeinglocal = 1 Then

                grundramgardering(1) = grundramgardering(1) + 1
            End If
            If grundramgardeinglocal = 2 Then

                grundramgardering(2) = grundramgardering(2) + 1
            End If
            If grundramgardeinglocal = 3 Then

                grundramgardering(3) = grundramgardering(3) + 1
            End If
        Next

        ' Only the fully hedged (3) and half-hedged (2) tallies are displayed. The count of
        ' single-marked matches in grundramgardering(1) is kept but not shown.
        Form2.Label6.Text = grundramgardering(3)
        Form2.Label5.Text = grundramgardering(2)
        ' Rows = 3^(fully hedged) × 2^(half hedged), because single-marked matches contribute a
        ' factor of 1. For example, 2 fully hedged and 3 half-hedged matches give 9 × 8 = 72.
        Form2.Label4.Text = ((3 ^ (grundramgardering(3))) * (2 ^ (grundramgardering(2))))
        Form2.Button1.BackColor = Color.GreenYellow

        ' Form91 is pinned to the top edge at Left 917. Show opens it without blocking, so this
        ' routine returns at once.
        Form91.Top = 0
        Form91.Left = 917
        Form91.Show()
    End Sub

End Class
