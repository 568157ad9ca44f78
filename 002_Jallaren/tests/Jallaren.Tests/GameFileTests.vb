' Round-trips a game file through the program's own save, list and open steps, working on the
' shared Module1 globals and the default form instances. Every test first points Module1.exePath
' at the test output folder, so spelfiler and its shipped Exempelspel.txt are found there. Dialogs
' are answered by Klicka_och_besvara, whose timer clicks the matching button while the blocking
' call waits. Oppna reaches Form42's non-public Öppna handler by reflection. Tests that write a
' file delete it in Finally, because the list test expects Exempelspel.txt as the only file ahead
' of its own.
Imports System.IO
Imports System.Windows.Forms
Imports Xunit
Imports Jallaren

' Game files: Form2.Sparaspelfilen writes exePath\spelfiler\NAME.txt, Form2.Oppnaspelfilen lists
' them in Form42, and Form42's Öppna (Button2_Click) reads one back. The save's InputBox offers the
' name Form42.TextBox1 holds and is answered OK; the reader's MsgBox is answered.
Public Class GameFileTests

    ''' <summary>
    ''' The test output folder without a trailing separator. Each test here uses it as exePath, so
    ''' game files are written and read under it.
    ''' </summary>
    Private Shared ReadOnly Mapp As String = AppDomain.CurrentDomain.BaseDirectory.TrimEnd("\"c, "/"c)

    ' Runs Form42's Öppna as its click does, clicking OK on the message it ends with.
    Private Shared Sub Oppna(namn As String)
        Dim f42 = Jallaren.My.MyProject.Forms.Form42
        f42.TextBox1.Text = namn
        ' Button2_Click is non-public, so it is found by reflection. Invoke passes Button2 as the
        ' sender with empty EventArgs, as a real click would.
        Dim klick = GetType(Form42).GetMethod("Button2_Click", Reflection.BindingFlags.Instance Or Reflection.BindingFlags.NonPublic)
        ' The call runs inside Klicka_och_besvara so that its timer answers OK to the closing
        ' message box instead of leaving the test blocked.
        Klicka_och_besvara(Sub() klick.Invoke(f42, New Object() {f42.Button2, EventArgs.Empty}), "OK")
    End Sub

    <Fact>
    Public Sub Saved_game_is_listed_and_read_back_into_the_same_state()
        Module1.exePath = Mapp
        Module1.aktivkupongnamn = "STRYKTIPSET" : Module1.spelbolag = "Svenska Spel" : Module1.omgang = "4711"
        Module1.spelobjekt = 13
        Module1.hemmalag(1) = "Hemma 1" : Module1.Odds(1, 2) = "3,40" : Module1.SFT(1, 1) = 45
        ' grundram is cleared before the three cells are set. That makes the False check on (1, 2)
        ' after the open meaningful.
        Array.Clear(Module1.grundram, 0, Module1.grundram.Length)
        Module1.grundram(1, 1) = True : Module1.grundram(2, 2) = True : Module1.grundram(2, 3) = True
        Module1.filter(1) = True : Module1.antalettor_grundram(5) = True
        Array.Clear(Module1.utgangssystem, 0, Module1.utgangssystem.Length)
        Module1.utgangssystem(3, 1, 1) = True : Module1.utgangssystem(3, 2, 2) = True
        Module1.utgangsfilter(3, 1) = 1
        Module1.antal_tvingat(3) = 2 : Module1.aktivt_tvingatfilter(3, 1) = 5 : Module1.aktivt_tvingatfilter(3, 2) = 7
        Module1.egentabell_konvertering(4, 2, 2) = 30 : Module1.tabell_text_konvertering(2) = "Procent"
        Module1.antal_etabell_sekvens_grundram(1) = 2 : Module1.esekvenser_etabell_grundram(2, 1) = "1-2"
        Module1.textbox_inverser(8) = "Sist"
        Dim fil = Path.Combine(Mapp, "spelfiler", "Rundtur.txt")
        Try
            Jallaren.My.MyProject.Forms.Form42.TextBox1.Text = "Rundtur"
            Klicka_och_besvara(Sub() Jallaren.My.MyProject.Forms.Form2.Sparaspelfilen(), "OK")
            Assert.Equal(3, CInt(Module1.antal_hittade_utgangsrader))
            Assert.False(Jallaren.My.MyProject.Forms.Form71.Visible)

            ' The list shows the file with its coupon lines; a click on the row picks its name.
            Jallaren.My.MyProject.Forms.Form2.Oppnaspelfilen()
            Dim grid = Jallaren.My.MyProject.Forms.Form42.DataGridView1
            ' Other game files, such as the shipped Exempelspel.txt, share the list, so the row is
            ' looked up by the file name in column 2.
            Dim rad = grid.Rows.Cast(Of DataGridViewRow)().First(Function(r) CStr(r.Cells(2).Value) = "Rundtur.txt")
            ' The grid puts the company in column 0, the coupon in 1 and the round in 3. The file
            ' stores coupon, company and round in that order, as the Zeta test writes them.
            Assert.Equal({"Svenska Spel", "STRYKTIPSET", "4711"}, {rad.Cells(0).Value, rad.Cells(1).Value, rad.Cells(3).Value})

            ' Another game in between, then the file is opened.
            Module1.aktivkupongnamn = "" : Module1.hemmalag(1) = "" : Module1.Odds(1, 2) = "" : Module1.SFT(1, 1) = 0
            ' Every value the file holds is overwritten before the open, so each assert afterwards
            ' can only pass if the open restored it. System 5's new mark must likewise be gone
            ' afterwards.
            Array.Clear(Module1.grundram, 0, Module1.grundram.Length)
            Module1.filter(1) = False : Module1.antalettor_grundram(5) = False
            Array.Clear(Module1.utgangssystem, 0, Module1.utgangssystem.Length)
            Module1.utgangssystem(5, 1, 1) = True : Module1.kupong_drawnr = 0
            Module1.utgangsfilter(3, 1) = 0 : Module1.aktivt_tvingatfilter(3, 2) = 0
            Module1.egentabell_konvertering(4, 2, 2) = 0 : Module1.tabell_text_konvertering(2) = ""
            Module1.esekvenser_etabell_grundram(2, 1) = "" : Module1.textbox_inverser(8) = ""
            ' Button6 gets a colour the refresh is expected to replace, so the White check at the
            ' end shows the refresh reached it.
            Jallaren.My.MyProject.Forms.Form2.Button6.BackColor = Drawing.Color.GreenYellow
            Oppna("Rundtur")

            Assert.Equal("STRYKTIPSET", Module1.aktivkupongnamn)
            Assert.Equal("Hemma 1", Module1.hemmalag(1))
            Assert.Equal("3,40", Module1.Odds(1, 2))
            Assert.Equal(45, Module1.SFT(1, 1))
            Assert.True(Module1.grundram(1, 1) And Module1.grundram(2, 2) And Module1.grundram(2, 3))
            Assert.False(Module1.grundram(1, 2))
            Assert.True(Module1.filter(1) And Module1.antalettor_grundram(5))
            Assert.True(Module1.utgangssystem(3, 1, 1) And Module1.utgangssystem(3, 2, 2))
            Assert.False(Module1.utgangssystem(5, 1, 1))
            ' kupong_drawnr was zeroed above, so 4711 can only come from the round saved as
            ' omgang.
            Assert.Equal(4711, CInt(Module1.kupong_drawnr))
            Assert.Equal(1, CInt(Module1.utgangsfilter(3, 1)))
            Assert.Equal(7, CInt(Module1.aktivt_tvingatfilter(3, 2)))
            Assert.Equal(30, Module1.egentabell_konvertering(4, 2, 2))
            Assert.Equal("Procent", Module1.tabell_text_konvertering(2))
            Assert.Equal("1-2", Module1.esekvenser_etabell_grundram(2, 1))
            Assert.Equal("Sist", Module1.textbox_inverser(8))
            ' The panes are repainted to the end of the refresh: Form4 and Form7 show the coupon and
            ' system 3, Form25 its splits, and the last loader marks the output reduction stale.
            Assert.Equal(" 1", Jallaren.My.MyProject.Forms.Form4.DataGridView1.Rows(0).Cells(2).Value)
            Assert.Equal("1", Jallaren.My.MyProject.Forms.Form7.DataGridView1.Rows(0).Cells(4).Value)
            Assert.Equal(105, Module1.antal_kombinationer_grundram)
            Assert.Equal(Drawing.Color.White, Jallaren.My.MyProject.Forms.Form2.Button6.BackColor)
        Finally
            ' The file is deleted even when an assert fails, so the next listing holds only the
            ' shipped file and later runs find no stale Rundtur.txt.
            File.Delete(fil)
        End Try
    End Sub

    <Fact>
    Public Sub Entering_a_row_of_the_list_picks_the_name_of_that_row()
        Module1.exePath = Mapp
        Dim fil = Path.Combine(Mapp, "spelfiler", "Zeta.txt")
        ' Coupon, company and round on three lines are all the list needs to show a row for this
        ' file.
        File.WriteAllLines(fil, {"STRYKTIPSET", "Svenska Spel", "4712"})
        Try
            Jallaren.My.MyProject.Forms.Form2.Oppnaspelfilen()
            Dim grid = Jallaren.My.MyProject.Forms.Form42.DataGridView1
            ' Arrow down from the first row (Exempelspel.txt) enters the second (Zeta.txt).
            grid.CurrentCell = grid.Rows(0).Cells(0)
            ' Row 0 is made current first, so this assignment is a real change of row and fires
            ' the row-enter that writes the name, without .txt, into TextBox1.
            grid.CurrentCell = grid.Rows(1).Cells(0)
            Assert.Equal("Zeta", Jallaren.My.MyProject.Forms.Form42.TextBox1.Text)
        Finally
            File.Delete(fil)
        End Try
    End Sub

    <Fact>
    Public Sub Shipped_game_file_opens_and_the_point_table_panels_list_its_tables()
        Module1.exePath = Mapp
        ' The names are cleared first, so the names asserted below can only have come from
        ' Exempelspel.
        Array.Clear(Module1.tabell_text_konvertering, 0, Module1.tabell_text_konvertering.Length)
        Oppna("Exempelspel")
        Assert.Equal({"Tecken 1-X-2", "Procent 40-30-30"}, {Module1.tabell_text_konvertering(1), Module1.tabell_text_konvertering(2)})
        Assert.Equal({1, 2, 3, 40}, {Module1.egentabell_konvertering(14, 1, 1), Module1.egentabell_konvertering(14, 2, 1), Module1.egentabell_konvertering(14, 3, 1), Module1.egentabell_konvertering(14, 1, 2)})

        Dim f6 = Jallaren.My.MyProject.Forms.Form6
        ' Form6's Button20 opens Form34 and its Button13 opens Form35. Each panel is expected to
        ' fill its combo box with the table names loaded from the file, in their stored order.
        f6.Button20.PerformClick()
        Assert.Equal({"Tecken 1-X-2", "Procent 40-30-30"}, Jallaren.My.MyProject.Forms.Form34.ComboBox1.Items.Cast(Of String)().ToArray())
        f6.Button13.PerformClick()
        Assert.Equal({"Tecken 1-X-2", "Procent 40-30-30"}, Jallaren.My.MyProject.Forms.Form35.ComboBox2.Items.Cast(Of String)().ToArray())
    End Sub

    <Fact>
    Public Sub Missing_game_file_gives_a_message_and_leaves_file_1_free()
        Module1.exePath = Mapp
        Module1.aktivkupongnamn = "EUROPATIPSET"
        ' The file does not exist. The open shows a message, which Oppna answers OK, and the
        ' current coupon name must stay as it was.
        Oppna("finns_inte")
        Assert.Equal("EUROPATIPSET", Module1.aktivkupongnamn)
        ' File number 1 was released: it opens again at once.
        FileOpen(1, Path.Combine(Mapp, "spelfiler", "finns_inte.txt"), OpenMode.Output)
        FileClose(1)
        File.Delete(Path.Combine(Mapp, "spelfiler", "finns_inte.txt"))
    End Sub
End Class
