Partial Public Class Form6
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Button1 is the only control here that a handler restyles: opening the three-way value panel
    ''' turns its text dark red and bold, and nothing in this class resets it.
    ''' </summary>
    Friend WithEvents Button1 As System.Windows.Forms.Button

    ''' <summary>
    ''' Opens Form36 for the lettered table settings with inverse types. The steps run in a fixed
    ''' order: hide every other tracked window and clear its flag, place and show Form36, refill its
    ''' ComboBox1 from the text table, then load the first sequence and the first inverse type
    ''' before the table views are drawn.
    ''' </summary>
    Private Sub Button29_Click(sender As System.Object, e As System.EventArgs) Handles Button29.Click
        ' knapptryck is set to True and the current cell of Form7's grid is moved to its top-left
        ' cell (0, 0) before any window is hidden, whichever window is open.
        knapptryck = True : Form7.DataGridView1.CurrentCell = Form7.DataGridView1(0, 0)
        ' Each aktivtformular slot pairs with the numbered window of the same index, and a True
        ' slot means that window is shown. In a single-line If, both statements after Then run
        ' only when the flag is True, so the order of Hide and the flag reset within a line makes
        ' no difference.
        If aktivtformular(5) = True Then Form5.Hide() : aktivtformular(5) = False
        If aktivtformular(9) = True Then Form9.Hide() : aktivtformular(9) = False
        If aktivtformular(10) = True Then Form10.Hide() : aktivtformular(10) = False
        If aktivtformular(11) = True Then Form11.Hide() : aktivtformular(11) = False
        If aktivtformular(12) = True Then Form12.Hide() : aktivtformular(12) = False
        If aktivtformular(13) = True Then Form13.Hide() : aktivtformular(13) = False
        If aktivtformular(14) = True Then Form14.Hide() : aktivtformular(14) = False
        If aktivtformular(15) = True Then Form15.Hide() : aktivtformular(15) = False
        If aktivtformular(16) = True Then Form16.Hide() : aktivtformular(16) = False
        If aktivtformular(17) = True Then Form17.Hide() : aktivtformular(17) = False
        If aktivtformular(19) = True Then aktivtformular(19) = False : Form19.Hide()
        If aktivtformular(20) = True Then Form20.Hide() : aktivtformular(20) = False
        If aktivtformular(21) = True Then Form21.Hide() : aktivtformular(21) = False
        If aktivtformular(22) = True Then Form22.Hide() : aktivtformular(22) = False
        If aktivtformular(23) = True Then aktivtformular(23) = False : Form23.Hide()
        If aktivtformular(24) = True Then aktivtformular(24) = False : Form24.Hide()
        If aktivtformular(25) = True Then Form25.Hide() : aktivtformular(25) = False
        If aktivtformular(26) = True Then Form26.Hide() : aktivtformular(26) = False
        If aktivtformular(27) = True Then aktivtformular(27) = False : Form27.Hide()
        If aktivtformular(28) = True Then Form28.Hide() : aktivtformular(28) = False
        If aktivtformular(29) = True Then aktivtformular(29) = False : Form29.Hide()
        If aktivtformular(30) = True Then Form30.Hide() : aktivtformular(30) = False
        If aktivtformular(31) = True Then Form31.Hide() : aktivtformular(31) = False
        If aktivtformular(32) = True Then Form32.Hide() : aktivtformular(32) = False
        If aktivtformular(33) = True Then Form33.Hide() : aktivtformular(33) = False
        If aktivtformular(34) = True Then Form34.Hide() : aktivtformular(34) = False
        If aktivtformular(35) = True Then Form35.Hide() : aktivtformular(35) = False
        If aktivtformular(37) = True Then Form37.Hide() : aktivtformular(37) = False
        If aktivtformular(39) = True Then Form39.Hide() : aktivtformular(39) = False
        If aktivtformular(73) = True Then Form73.Hide() : aktivtformular(73) = False
        If aktivtformular(77) = True Then Form77.Hide() : aktivtformular(77) = False
        If aktivtformular(95) = True Then aktivtformular(95) = False : Form95.Hide()
        ' Form36 is made visible while its Left is at -5000, far outside any screen, and only then
        ' moved to 140, so it appears at the same 140, 347 spot the other panels use.
        Form36.Top = 347 : Form36.Left = -5000 : Form36.Visible = True : Form36.Left = 140


        ' The list is cleared first so repeated clicks don't stack duplicate entries.
        Form36.ComboBox1.Items.Clear()
        Form36.skapaantalspelobjekt()
        ' Slots 1 to 55 of tabell_text_konvertering are scanned, and only entries with at least
        ' one character are added, so empty slots leave no blank choice in the list.
        For i = 1 To 55
            If Mid(tabell_text_konvertering(i), 1, 1) <> "" Then
                Form36.ComboBox1.Items.Add(tabell_text_konvertering(i))
            End If
        Next
        ' The flag is set before Show so that the next handler opening a panel will hide this one.
        aktivtformular(36) = True

        Form36.Show()
        ' The combo first takes the first base-frame sequence, and the active-table check runs
        ' while that text is shown. Only afterwards is the counter reset to 1 and the text
        ' replaced by the first inverse type.
        Form36.ComboBox1.Text = textbox_Etecken_sekvenser_grundram(1)
        Form36.check_antal_einverstyper_aktiv_tabell()
        antal_einverstyp_aktiv_tabell_grundram = 1
        Form36.ComboBox1.Text = textbox_inverstyp(1)

        ' Opening always starts on table A: the label reads "Tabell A" and Button117 is
        ' highlighted in gold. The counts over all base-frame tables are then checked before the
        ' table and its inverse types are drawn.
        Form36.Label21.Text = "Tabell A"
        Form36.Button117.BackColor = Color.Gold
        Form36.check_antal_einverstyper_tabeller_grundram()
        Form36.visa_etabell_einverstyper_grundram()

        ' Runs last, after the table view above has been drawn.
        Form36.visa_inverserna_etabell_visa()

    End Sub
    ''' <summary>
    ''' Opens Form37 with the same steps as Button29. The differences are that the counter reset is
    ''' antal_einverser_aktiv_tabell_grundram and that the combo ends on textbox_inverser(1) instead
    ''' of the inverse type value.
    ''' </summary>
    Private Sub Button26_Click(sender As System.Object, e As System.EventArgs) Handles Button26.Click
        knapptryck = True : Form7.DataGridView1.CurrentCell = Form7.DataGridView1(0, 0)
        If aktivtformular(5) = True Then Form5.Hide() : aktivtformular(5) = False
        If aktivtformular(9) = True Then Form9.Hide() : aktivtformular(9) = False
        If aktivtformular(10) = True Then Form10.Hide() : aktivtformular(10) = False
        If aktivtformular(11) = True Then Form11.Hide() : aktivtformular(11) = False
        If aktivtformular(12) = True Then Form12.Hide() : aktivtformular(12) = False
        If aktivtformular(13) = True Then Form13.Hide() : aktivtformular(13) = False
        If aktivtformular(14) = True Then Form14.Hide() : aktivtformular(14) = False
        If aktivtformular(15) = True Then Form15.Hide() : aktivtformular(15) = False
        If aktivtformular(16) = True Then Form16.Hide() : aktivtformular(16) = False
        If aktivtformular(17) = True Then Form17.Hide() : aktivtformular(17) = False
        If aktivtformular(19) = True Then aktivtformular(19) = False : Form19.Hide()
        If aktivtformular(20) = True Then Form20.Hide() : aktivtformular(20) = False
        If aktivtformular(21) = True Then Form21.Hide() : aktivtformular(21) = False
        If aktivtformular(22) = True Then Form22.Hide() : aktivtformular(22) = False
        If aktivtformular(23) = True Then aktivtformular(23) = False : Form23.Hide()
        If aktivtformular(24) = True Then aktivtformular(24) = False : Form24.Hide()
        If aktivtformular(25) = True Then Form25.Hide() : aktivtformular(25) = False
        If aktivtformular(26) = True Then Form26.Hide() : aktivtformular(26) = False
        If aktivtformular(27) = True Then aktivtformular(27) = False : Form27.Hide()
        If aktivtformular(28) = True Then Form28.Hide() : aktivtformular(28) = False
        If aktivtformular(29) = True Then aktivtformular(29) = False : Form29.Hide()
        If aktivtformular(30) = True Then Form30.Hide() : aktivtformular(30) = False
        If aktivtformular(31) = True Then Form31.Hide() : aktivtformular(31) = False
        If aktivtformular(32) = True Then Form32.Hide() : aktivtformular(32) = False
        If aktivtformular(33) = True Then Form33.Hide() : aktivtformular(33) = False
        If aktivtformular(34) = True Then Form34.Hide() : aktivtformular(34) = False
        If aktivtformular(35) = True Then Form35.Hide() : aktivtformular(35) = False
        ' Form36 is hidden here and Form37 is left out, the reverse of Button29's list. After
        ' either click, only the panel just opened of the two remains shown.
        If aktivtformular(36) = True Then Form36.Hide() : aktivtformular(36) = False
        If aktivtformular(39) = True Then Form39.Hide() : aktivtformular(39) = False
        If aktivtformular(73) = True Then Form73.Hide() : aktivtformular(73) = False
        If aktivtformular(77) = True Then Form77.Hide() : aktivtformular(77) = False
        If aktivtformular(95) = True Then aktivtformular(95) = False : Form95.Hide()

        ' Form37 goes to the same 140, 347 spot, but it is made visible in place without the
        ' off-screen step used for Form36.
        Form37.Top = 347 : Form37.Visible = True : Form37.Left = 140


        ' The same refill as in Button29: the list is cleared, then only non-empty entries among
        ' slots 1 to 55 are added.
        Form37.ComboBox1.Items.Clear()
        Form37.skapaantalspelobjekt()
        For i = 1 To 55
            If Mid(tabell_text_konvertering(i), 1, 1) <> "" Then
                Form37.ComboBox1.Items.Add(tabell_text_konvertering(i))
            End If
        Next
        ' The flag is set before Show, so a later panel switch will hide Form37.
        aktivtformular(37) = True
        Form37.Show()

        ' As in Button29, the active-table check runs while the first base-frame sequence is in
        ' the combo. The combo is then overwritten with the first inverse entry.
        Form37.ComboBox1.Text = textbox_Etecken_sekvenser_grundram(1)
        Form37.check_antal_einverstyper_aktiv_tabell()
        antal_einverser_aktiv_tabell_grundram = 1
        Form37.ComboBox1.Text = textbox_inverser(1)

        ' Table A is selected on opening, and all base-frame table counts are checked before the
        ' table and its inverse types are drawn.
        Form37.Label21.Text = "Tabell A"
        Form37.Button117.BackColor = Color.Gold
        Form37.check_antal_einverstyper_tabeller_grundram()
        Form37.visa_etabell_einverstyper_grundram()

        Form37.visa_inverserna_etabell_visa()
    End Sub

    ''' <summary>
    ''' Opens Form73 with the stored three-way values for thirteen matches. Unlike the other two
    ''' handlers, it leaves knapptryck and Form7's grid untouched, and it restyles Button1 first.
    ''' </summary>
    Private Sub Button19_Click(sender As System.Object, e As System.EventArgs) Handles Button19.Click
        Button1.ForeColor = System.Drawing.Color.DarkRed : Button1.Font = New Drawing.Font(Button1.Font, FontStyle.Bold)
        ' Form73.Panel1 is hidden only when spelobjekt equals 13. Any other value shows it.
        If spelobjekt = 13 Then Form73.Panel1.Visible = False Else Form73.Panel1.Visible = True
        If aktivtformular(5) = True Then Form5.Hide() : aktivtformular(5) = False
        If aktivtformular(9) = True Then Form9.Hide() : aktivtformular(9) = False
        If aktivtformular(10) = True Then Form10.Hide() : aktivtformular(10) = False
        If aktivtformular(11) = True Then Form11.Hide() : aktivtformular(11) = False
        If aktivtformular(12) = True Then Form12.Hide() : aktivtformular(12) = False
        If aktivtformular(13) = True Then Form13.Hide() : aktivtformular(13) = False
        If aktivtformular(14) = True Then Form14.Hide() : aktivtformular(14) = False
        If aktivtformular(15) = True Then Form15.Hide() : aktivtformular(15) = False
        If aktivtformular(16) = True Then Form16.Hide() : aktivtformular(16) = False
        If aktivtformular(17) = True Then Form17.Hide() : aktivtformular(17) = False
        If aktivtformular(19) = True Then Form19.Hide() : aktivtformular(19) = False
        If aktivtformular(20) = True Then Form20.Hide() : aktivtformular(20) = False
        If aktivtformular(21) = True Then Form21.Hide() : aktivtformular(21) = False
        If aktivtformular(22) = True Then Form22.Hide() : aktivtformular(22) = False
        If aktivtformular(23) = True Then aktivtformular(23) = False : Form23.Hide()
        If aktivtformular(24) = True Then aktivtformular(24) = False : Form24.Hide()
        If aktivtformular(25) = True Then Form25.Hide() : aktivtformular(25) = False
        If aktivtformular(26) = True Then Form26.Hide() : aktivtformular(26) = False
        If aktivtformular(27) = True Then aktivtformular(27) = False : Form27.Hide()
        If aktivtformular(28) = True Then Form28.Hide() : aktivtformular(28) = False
        If aktivtformular(29) = True Then aktivtformular(29) = False : Form29.Hide()
        If aktivtformular(30) = True Then aktivtformular(30) = False : Form30.Hide()
        If aktivtformular(31) = True Then aktivtformular(31) = False : Form31.Hide()
        If aktivtformular(32) = True Then Form32.Hide() : aktivtformular(32) = False
        If aktivtformular(33) = True Then Form33.Hide() : aktivtformular(33) = False
        If aktivtformular(34) = True Then Form34.Hide() : aktivtformular(34) = False
        If aktivtformular(35) = True Then Form35.Hide() : aktivtformular(35) = False
        ' Both lettered-table panels are hidden here along with the rest. Only Form73 itself is
        ' left out of the list.
        If aktivtformular(36) = True Then Form36.Hide() : aktivtformular(36) = False
        If aktivtformular(37) = True Then Form37.Hide() : aktivtformular(37) = False
        If aktivtformular(39) = True Then Form39.Hide() : aktivtformular(39) = False
        If aktivtformular(77) = True Then Form77.Hide() : aktivtformular(77) = False
        If aktivtformular(95) = True Then aktivtformular(95) = False : Form95.Hide()
        ' Form73 is placed at the same 140, 347 spot as the other panels and made visible before
        ' its boxes are filled.
        Form73.Top = 347 : Form73.Visible = True : Form73.Left = 140
        ' SFT is read as 13 rows of three values, one row per match. The TextBox numbers run row
        ' by row, so row r, column c goes to TextBox (r - 1) * 3 + c. For example, SFT(5, 2) lands
        ' in (5 - 1) * 3 + 2 = TextBox14, and SFT(13, 3) lands in TextBox39.
        Form73.TextBox1.Text = SFT(1, 1)
        Form73.TextBox2.Text = SFT(1, 2)
        Form73.TextBox3.Text = SFT(1, 3)
        Form73.TextBox4.Text = SFT(2, 1)
        Form73.TextBox5.Text = SFT(2, 2)
        Form73.TextBox6.Text = SFT(2, 3)
        Form73.TextBox7.Text = SFT(3, 1)
        Form73.TextBox8.Text = SFT(3, 2)
        Form73.TextBox9.Text = SFT(3, 3)
        Form73.TextBox10.Text = SFT(4, 1)
        Form73.TextBox11.Text = SFT(4, 2)
        Form73.TextBox12.Text = SFT(4, 3)
        Form73.TextBox13.Text = SFT(5, 1)
        Form73.TextBox14.Text = SFT(5, 2)
        Form73.TextBox15.Text = SFT(5, 3)
        Form73.TextBox16.Text = SFT(6, 1)
        Form73.TextBox17.Text = SFT(6, 2)
        Form73.TextBox18.Text = SFT(6, 3)
        Form73.TextBox19.Text = SFT(7, 1)
        Form73.TextBox20.Text = SFT(7, 2)
        Form73.TextBox21.Text = SFT(7, 3)
        Form73.TextBox22.Text = SFT(8, 1)
        Form73.TextBox23.Text = SFT(8, 2)
        Form73.TextBox24.Text = SFT(8, 3)
        Form73.TextBox25.Text = SFT(9, 1)
        Form73.TextBox26.Text = SFT(9, 2)
        Form73.TextBox27.Text = SFT(9, 3)
        Form73.TextBox28.Text = SFT(10, 1)
        Form73.TextBox29.Text = SFT(10, 2)
        Form73.TextBox30.Text = SFT(10, 3)
        Form73.TextBox31.Text = SFT(11, 1)
        Form73.TextBox32.Text = SFT(11, 2)
        Form73.TextBox33.Text = SFT(11, 3)
        Form73.TextBox34.Text = SFT(12, 1)
        Form73.TextBox35.Text = SFT(12, 2)
        Form73.TextBox36.Text = SFT(12, 3)
        Form73.TextBox37.Text = SFT(13, 1)
        Form73.TextBox38.Text = SFT(13, 2)
        Form73.TextBox39.Text = SFT(13, 3)
        ' The flag is set after all 39 boxes are filled and before Show.
        aktivtformular(73) = True
        Form73.Show()
    End Sub

End Class
