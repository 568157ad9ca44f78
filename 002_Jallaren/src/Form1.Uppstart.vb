Imports System.Threading.Thread
Imports System.Math
Partial Public Class Form1
    Inherits System.Windows.Forms.Form

    Private Sub Form1_Load(sender As Object, e As EventArgs) Handles MyBase.Load

        ' Form16 is made top-most before it becomes an MDI child further down and before it is
        ' hidden with the other windows.
        Form16.TopMost = True

        ' Only the exact licence string "4" changes the background; any other value, including an
        ' empty one, leaves the colour as designed.
        If licensen = "4" Then Me.BackColor = Color.Red

        proportionalitet = 1

        ' The window stays fully transparent while the child windows are parented, loaded and
        ' hidden, and becomes visible again only once setup is finished.
        Me.Opacity = 0

        menytexten = "Helgardering Nextgen version 2.0.5.0015  NEXTGEN. SVERIGES BÄSTA REDUCERINGSVERKTYG" & "   " & "SPELFIL" & "="

        ' Every data file read later in this method is found under the databas folder beneath this
        ' path, so the files must be installed next to the executable.
        exePath = Application.StartupPath
        Me.Top = 0
        Me.Left = 0
        spelobjekt = 13

        ' The tables here are filled from index 1. This loop sets all 14 by 3 cells of grundram to
        ' True, which is 42 cells, and leaves index 0 of each dimension untouched.
        For i1 = 1 To 14
            For i2 = 1 To 3
                grundram(i1, i2) = True
            Next
        Next

        Top = 0
        Left = 0

        ' The size is fixed at 1920 by 1080 whatever the screen resolution is, and the child
        ' window positions set below assume this area.
        Width = 1920
        Height = 1080

        ' Each of the 14 rows gets the split 40, 30, 30, so the three values in a row always add
        ' up to 100 at startup.
        For i1 = 1 To 14
            reduceradegentabell(i1, 1) = 40
            reduceradegentabell(i1, 2) = 30
            reduceradegentabell(i1, 3) = 30
        Next

        sekvens_grundram_filtreringstyp = 1

        invers_grundram_filtreringstyp = 1

        ' Both per-index filter types for indices 1 to 250 start at 1, matching the two single
        ' values set just above.
        For i1 = 1 To 250
            invers_filtreringstyp_utgangsram(i1) = 1
            sekvens_filtreringstyp_utgangsram(i1) = 1
        Next

        aktivtutgangssystem = 0

        Form76.MdiParent = Me

        ' This reads the label as it stands before this method runs. The free-version text written
        ' near the end is set later, so it does not affect this check. Only the exact text "DEMO
        ' VERSION" hides the scroll bar.
        If Form5.Label5.Text = "DEMO VERSION" Then

            Form31.HScrollBar1.Visible = False

        Else


            Form31.HScrollBar1.Visible = True

        End If

        ' With an expired licence, these windows are disabled but not hidden. They are still
        ' parented and shown below, so the user sees them greyed out, along with the two status
        ' texts on Form5.
        If licensutgatt = True Then

            Form2.Enabled = False
            Form5.Label13.Text = "Ogiltig licens"
            Form5.Label11.Text = "Programlåst"
            Form5.Enabled = False
            Form4.Enabled = False
            Form6.Enabled = False
            Form7.Enabled = False
            Form18.Enabled = False
            Form72.Enabled = False

        End If

        ' Every window in this list becomes a child of this form and is confined to its client
        ' area. The Top and Left values set on the shown windows below are therefore relative to
        ' this form.
        Form2.MdiParent = Me
        Form3.MdiParent = Me
        Form4.MdiParent = Me
        Form5.MdiParent = Me
        Form6.MdiParent = Me
        Form7.MdiParent = Me
        Form8.MdiParent = Me
        Form9.MdiParent = Me
        Form10.MdiParent = Me
        Form11.MdiParent = Me
        Form12.MdiParent = Me
        Form13.MdiParent = Me
        Form14.MdiParent = Me
        Form15.MdiParent = Me
        Form16.MdiParent = Me
        Form17.MdiParent = Me
        Form18.MdiParent = Me
        Form19.MdiParent = Me
        Form20.MdiParent = Me
        Form21.MdiParent = Me
        Form22.MdiParent = Me
        Form2.MdiParent = Me
        Form23.MdiParent = Me
        Form24.MdiParent = Me
        Form25.MdiParent = Me
        Form26.MdiParent = Me
        Form27.MdiParent = Me
        Form28.MdiParent = Me
        Form29.MdiParent = Me
        Form30.MdiParent = Me
        Form31.MdiParent = Me
        Form32.MdiParent = Me
        Form33.MdiParent = Me
        Form34.MdiParent = Me
        Form35.MdiParent = Me
        Form36.MdiParent = Me
        Form37.MdiParent = Me
        Form39.MdiParent = Me
        Form40.MdiParent = Me
        Form41.MdiParent = Me
        Form68.MdiParent = Me
        Form69.MdiParent = Me
        Form70.MdiParent = Me
        Form71.MdiParent = Me
        Form72.MdiParent = Me
        Form73.MdiParent = Me
        Form74.MdiParent = Me
        Form76.MdiParent = Me
        Form77.MdiParent = Me
        Form78.MdiParent = Me
        Form99.mdiparent = me

        form80.MdiParent = Me
        form81.MdiParent = Me
        form82.MdiParent = Me

        form89.mdiparent = me
        form90.MdiParent = Me
        form91.MdiParent = Me
        form92.MdiParent = Me

        form94.MdiParent = Me

        form94.MdiParent = Me

        form95.MdiParent = Me

        form96.MdiParent = Me

        form97.MdiParent = Me
        form98.MdiParent = Me

        ' The date picker on Form30 starts at the current date and time.
        Form30.DateTimePicker1.Value = DateTime.Now

        ' Besides this form, the array also holds Form42 to Form67 and form93, which are not made
        ' MDI children above, so the double-buffering pass covers them as well.
        Dim tmpArray As Array = {Me, Form2, Form3, Form4, Form5, Form6, Form7, Form8, Form9, Form10, Form11, Form12, Form13, Form14, Form15, Form16, Form17, Form18, Form19, Form20, Form21, Form22, Form23, Form24, Form25, Form26, Form27, Form28, Form29, Form30, Form31, Form32, Form33, Form34, Form35, Form36, Form37, Form39, Form40, Form41, Form42, Form43, Form44, Form45, Form46, Form47, Form48, Form49, Form50, Form51, Form52, Form53, Form54, Form55, Form56, Form57, Form58, Form59, Form60, Form61, Form62, Form63, Form64, Form65, Form66, Form67, Form68, Form69, Form70, Form71, Form72, Form73, Form74, Form76, Form77, Form78, Form80, Form81, Form82, form91, form92, form93, form94, form95, form96, form97, form98, form99}

        ' Form3 has one load routine per child window, and they run in this fixed order. They run
        ' after every MdiParent assignment and before the double-buffering pass, so any controls
        ' they add to a form's top-level Controls collection are also included in that pass.
        Form3.LADDAFORM4()

        Form3.Laddaform5()

        Form3.Laddaform6()

        Form3.Laddaform7()

        Form3.Laddaform8()

        Form3.Laddaform9()

        Form3.Laddaform10()

        Form3.Laddaform11()

        Form3.Laddaform12()

        Form3.Laddaform13()

        Form3.Laddaform14()

        Form3.Laddaform15()

        Form3.Laddaform16()

        Form3.Laddaform17()

        Form3.Laddaform18()

        Form3.Laddaform19()

        Form3.Laddaform20()

        Form3.Laddaform21()

        Form3.Laddaform22()

        Form3.Laddaform23()

        Form3.Laddaform24()

        Form3.Laddaform25()

        Form3.Laddaform26()

        Form3.Laddaform27()

        Form3.Laddaform28()

        Form3.Laddaform29()

        Form3.Laddaform30()

        Form3.Laddaform31()

        Form3.Laddaform32()

        Form3.Laddaform33()

        Form3.Laddaform34()

        Form3.Laddaform35()

        Form3.Laddaform36()

        Form3.Laddaform37()

        Form3.Laddaform39()

        Form3.Laddaform40()

        Form3.Laddaform67()

        Form3.Laddaform68()

        Form3.Laddaform68()

        Form3.Laddaform70()

        Form3.Laddaform71()

        Form3.Laddaform72()

        Form3.Laddaform73()

        Form3.Laddaform74()

        Form3.Laddaform77()

        Form3.laddaform80()

        Form3.Laddaform81()

        Form3.Laddaform82()

        Form3.LADDAFORM91()

        Form3.LADDAFORM94()

        Form3.laddaform95()

        Form3.laddaform96()

        Form3.laddaform97()

        Form3.laddaform98()

        Form3.laddaform99()

        ' Only the direct children of each form are visited. Controls nested inside panels or
        ' group boxes are not reached by this loop.
        For i = 0 To tmpArray.Length - 1
            For off = 0 To tmpArray(i).Controls.Count - 1

                ExtensionMethods.DoubleBuffered(tmpArray(i).Controls.Item(off), True)

            Next
        Next

        ' Setting the current cell to column 0, row 0 requires Form7's grid to already have at
        ' least one row and one column. An empty grid raises an exception here and stops the load.
        Form7.DataGridView1.CurrentCell = Form7.DataGridView1(0, 0)

        ' Every flag from 1 to 100 starts as True, so each If below finds its flag set and hides
        ' that window. Indices that are not handled below stay True.
        For i311 = 1 To 100
            aktivtformular(i311) = True
        Next

        If aktivtformular(5) = True Then
            Form5.Hide()
            aktivtformular(5) = False

        End If

        If aktivtformular(8) = True Then

            aktivtformular(8) = False
            Form8.Hide()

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

            aktivtformular(19) = False
            Form19.Hide()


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

            Form30.Hide()
            aktivtformular(30) = False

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

        If aktivtformular(41) = True Then

            Form41.Hide()
            aktivtformular(41) = False


        End If

        If aktivtformular(42) = True Then

            Form42.Hide()
            aktivtformular(42) = False

        End If

        If aktivtformular(43) = True Then

            Form43.Hide()
            aktivtformular(43) = False

        End If

        If aktivtformular(44) = True Then

            Form44.Hide()
            aktivtformular(44) = False

        End If

        If aktivtformular(45) = True Then

            Form45.Hide()
            aktivtformular(45) = False

        End If
        ' Pending window messages are processed halfway through the hiding, so the windows hidden
        ' so far can repaint before the rest are handled.
        My.Application.DoEvents()
        If aktivtformular(46) = True Then

            Form46.Hide()
            aktivtformular(46) = False

        End If


        If aktivtformular(47) = True Then

            aktivtformular(47) = False
            Form47.Hide()

        End If

        If aktivtformular(48) = True Then

            Form48.Hide()
            aktivtformular(48) = False

        End If

        If aktivtformular(49) = True Then

            Form49.Hide()
            aktivtformular(49) = False

        End If

        If aktivtformular(50) = True Then

            aktivtformular(50) = False
            Form50.Hide()

        End If

        If aktivtformular(51) = True Then

            Form51.Hide()
            aktivtformular(51) = False

        End If

        If aktivtformular(52) = True Then

            aktivtformular(52) = False
            Form52.Hide()

        End If

        If aktivtformular(53) = True Then

            Form53.Hide()
            aktivtformular(53) = False

        End If


        If aktivtformular(54) = True Then

            Form54.Hide()
            aktivtformular(54) = False

        End If

        If aktivtformular(55) = True Then

            aktivtformular(55) = False
            Form55.Hide()

        End If

        If aktivtformular(56) = True Then

            aktivtformular(56) = False
            Form56.Hide()

        End If

        If aktivtformular(57) = True Then

            aktivtformular(57) = False
            Form57.Hide()

        End If

        If aktivtformular(58) = True Then

            aktivtformular(58) = False
            Form58.Hide()

        End If

        If aktivtformular(59) = True Then

            aktivtformular(59) = False
            Form59.Hide()

        End If

        If aktivtformular(60) = True Then

            aktivtformular(60) = False
            Form60.Hide()

        End If


        If aktivtformular(61) = True Then

            aktivtformular(61) = False
            Form61.Hide()

        End If


        If aktivtformular(62) = True Then

            aktivtformular(62) = False
            Form62.Hide()

        End If


        If aktivtformular(63) = True Then

            aktivtformular(63) = False
            Form63.Hide()

        End If


        If aktivtformular(64) = True Then

            aktivtformular(64) = False
            Form64.Hide()

        End If

        If aktivtformular(65) = True Then

            Form65.Hide()
            aktivtformular(65) = False

        End If

        If aktivtformular(66) = True Then

            aktivtformular(66) = False
            Form66.Hide()

        End If

        If aktivtformular(69) = True Then

            aktivtformular(69) = False
            Form69.Hide()

        End If

        If aktivtformular(71) = True Then

            aktivtformular(71) = False
            Form71.Hide()

        End If

        ' The formular72 flag follows whether Form72 is shown. It is cleared here and set again
        ' each time form72.Show is called below.
        formular72 = False

        If aktivtformular(70) = True Then

            aktivtformular(70) = False
            Form70.Hide()

        End If

        If aktivtformular(73) = True Then

            aktivtformular(73) = False
            Form73.Hide()

        End If

        If aktivtformular(74) = True Then

            aktivtformular(74) = False
            Form74.Hide()

        End If

        If aktivtformular(76) = True Then
            aktivtformular(76) = False
            Form76.Hide()


        End If


        If aktivtformular(77) = True Then

            aktivtformular(77) = False
            Form77.Hide()

        End If

        If aktivtformular(78) = True Then

            aktivtformular(78) = False
            Form78.Hide()

        End If

        If aktivtformular(81) = True Then

            aktivtformular(81) = False
            Form81.Hide()


        End If

        If aktivtformular(82) = True Then

            aktivtformular(82) = False
            Form82.Hide()

        End If


        If aktivtformular(98) = True Then

            aktivtformular(98) = False
            Form98.Hide()

        End If

        If aktivtformular(19) = True Then

            aktivtformular(19) = False
            Form19.Hide()

        End If

        ' Form2 sits at the origin, and three windows are stacked in a column at x = 140: Form4 at
        ' y = 0, Form5 at y = 347 and Form6 at y = 876. Form7 and Form18 form a second column at x
        ' = 917, at y = 0 and y = 876.
        Form2.Top = 0
        Form2.Left = 0
        Form2.Show()

        Form4.Top = 0
        Form4.Left = 140
        Form4.Show()

        Form5.Top = 347
        Form5.Left = 140
        Form5.Show()

        Form6.Top = 876
        Form6.Left = 140
        Form6.Show()

        Form7.Top = 0
        Form7.Left = 917
        Form7.Show()

        Form18.Top = 876
        Form18.Left = 917
        Form18.Show()
        formular72 = True
        form72.Show()

        ' These flags are written after the hiding pass has cleared them, so code that reads
        ' aktivtformular later sees these indices as active. That includes 16, even though Form16
        ' was hidden above and is not shown here.
        aktivtformular(3) = True
        aktivtformular(4) = True
        aktivtformular(5) = True
        aktivtformular(16) = True
        aktivtformular(6) = True
        aktivtformular(7) = True
        aktivtformular(18) = True
        aktivtformular(40) = True
        aktivtformular(72) = True

        ' The inner loop runs 250 times for each outer index, so 62,500 cells of
        ' utgangsfilter_grupp are set to 1. The typing flag is set to True once per outer index.
        For i6789 = 1 To 250
            antal_e_tecken_foljd_utgangsram_typning(i6789) = True
            For i9879 = 1 To 250
                utgangsfilter_grupp(i6789, i9879) = 1
            Next
        Next

        klicken = 0

        My.Application.DoEvents()

        ' The game file is opened only when the oppnaspelilen flag is already set. It is opened
        ' after the main windows are shown and before Laddamall runs.
        If oppnaspelilen Then

            Form2.Oppnaspelfilen()

        End If

        LoginForm1.Hide()

        ' The form becomes visible again here, after the transparent setup above.
        Opacity = 100
        Laddamall()
        Form72.Show()
        formular72 = True

        ' File number 1 is closed so that each FileOpen below can use the same number. Opening a
        ' number that is still in use raises an error.
        FileClose(1)

        ' Eight entries of each table start as the text "-" instead of a number.
        For i1 = 1 To 8
            etabell_min_sft_poangdiff_grundrgam(i1) = "-"
            etabell_max_sft_poangdiff_grundrgam(i1) = "-"
        Next

        exePath = Application.StartupPath

        ' Each data file holds two blocks of the same length. The first block is parsed line by
        ' line with CSng using the current culture's decimal separator. The second block is
        ' assigned as read, with no explicit conversion. A file with fewer lines than the loops
        ' expect makes LineInput raise an end-of-file error.
        FileOpen(1, exePath & "\databas\sannolikheterstryktipset.txt", OpenMode.Input)

        For i = 1 To 84
            rad_sannolikhetstryktipset(i) = CSng(LineInput(1))

        Next
        For i = 1 To 84
            utdelning_sannolikhet_maxstryktipset(i) = LineInput(1)

        Next
        ' This file must be closed before the next FileOpen reuses number 1.
        FileClose(1)

        FileOpen(1, exePath & "\databas\sannolikhetereuropatipset.txt", OpenMode.Input)

        ' This file follows the same two-block layout, here with 253 lines per block, so 506 lines
        ' are read in total.
        For i = 1 To 253
            rad_sannolikheteuropatipset(i) = CSng(LineInput(1))

        Next
        For i = 1 To 253
            utdelning_sannolikhet_maxeuropatipset(i) = LineInput(1)

        Next
        FileClose(1)

        FileOpen(1, exePath & "\databas\sannolikhetertopptipset.txt", OpenMode.Input)

        ' This is the largest table, with 1212 lines per block and 2424 lines read in total. This
        ' file stays open on number 1 until the final FileClose at the end of the method.
        For i = 1 To 1212
            rad_sannolikhettopptipset(i) = CSng(LineInput(1))

        Next

        For i = 1 To 1212
            utdelning_sannolikhet_maxtopptipset(i) = LineInput(1)

        Next

        formular72 = True
        form72.Show()
        form82.MdiParent = Me

        ' In the free test version, the integer 0 is converted to the text "0" on Button27 before
        ' the button is hidden. Both status labels are then overwritten with the free-version
        ' text.
        If gratistestversion = True Then
            Form6.Button27.Text = 0
            Form6.Button27.Visible = False

            Form5.Label5.Text = "Gratisversion"
            Form2.Label33.Text = "Gratisversion"
        End If


        ' This closes the third data file, which stayed open while Form72 was shown and the
        ' free-version changes above were made.
        FileClose(1)


    End Sub
End Class
