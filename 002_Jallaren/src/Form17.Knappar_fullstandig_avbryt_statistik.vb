Partial Public Class Form17
    Inherits System.Windows.Forms.Form

    Private Sub Button79_Click(sender As Object, e As EventArgs) Handles Button79.Click
        ' Form90's result grids are emptied first so that rows from an earlier run never mix with
        ' the teams of the current coupon.
        Form90.DataGridView6.Rows.Clear()
        Form90.DataGridView1.Rows.Clear()
        Form90.DataGridView3.Rows.Clear()
        Form90.DataGridView4.Rows.Clear()
        Form90.DataGridView5.Rows.Clear()


        Form90.DataGridView2.Rows.Clear()
        ' Passing the match count to Rows.Add creates that many empty rows in one call, and the
        ' loop below then fills in the team names.
        Form90.DataGridView1.Rows.Add(spelobjekt)
        Form90.DataGridView2.Rows.Add(spelobjekt)
        Form90.DataGridView3.Rows.Add(spelobjekt)
        Form90.DataGridView4.Rows.Add(spelobjekt)
        Form90.DataGridView5.Rows.Add(spelobjekt)
        Form90.DataGridView6.Rows.Add(spelobjekt)
        ' The team arrays are read from index 1 while grid rows start at 0, so match i goes into
        ' row i - 1. For example, with spelobjekt = 13, hemmalag(1) lands in row 0 and
        ' hemmalag(13) in row 12.
        For i As Integer = 1 To spelobjekt
            Form90.DataGridView1.Rows(i - 1).Cells(0).Value = hemmalag(i)
            Form90.DataGridView1.Rows(i - 1).Cells(1).Value = bortalag(i)


            Form90.DataGridView2.Rows(i - 1).Cells(0).Value = hemmalag(i)
            Form90.DataGridView2.Rows(i - 1).Cells(1).Value = bortalag(i)

            Form90.DataGridView3.Rows(i - 1).Cells(0).Value = hemmalag(i)
            Form90.DataGridView3.Rows(i - 1).Cells(1).Value = bortalag(i)


            Form90.DataGridView4.Rows(i - 1).Cells(0).Value = hemmalag(i)
            Form90.DataGridView4.Rows(i - 1).Cells(1).Value = bortalag(i)

            Form90.DataGridView5.Rows(i - 1).Cells(0).Value = hemmalag(i)
            Form90.DataGridView5.Rows(i - 1).Cells(1).Value = bortalag(i)

            Form90.DataGridView6.Rows(i - 1).Cells(0).Value = hemmalag(i)
            Form90.DataGridView6.Rows(i - 1).Cells(1).Value = bortalag(i)

        Next

        ' All three stage buttons start white, so a colour seen later always comes from this run.
        Button78.BackColor = Drawing.Color.White
        Button79.BackColor = Drawing.Color.White
        Button80.BackColor = Drawing.Color.White

        Form2.Button6.BackColor = Drawing.Color.White '  Ta bort ikonerna på startfliken genom att göra inre delen av ikonerna vita
        Panel1.BackColor = Drawing.Color.SteelBlue
        ' This handler runs the stages with no statistics filter. Only Button2 picks a
        ' coupon-specific filter value.
        filtrera_statistiska_rader = 0

        Form2.Label29.Text = ""
        Form2.Label22.Text = ""
        Form2.Label15.Text = ""
        Form2.Label13.Text = ""
        Form2.Label20.Text = ""
        Form2.Label17.Text = ""
        Form2.Label31.Text = "-"
        Form2.Label11.Text = ""
        Form2.GroupBox2.BackColor = Drawing.Color.AliceBlue
        Form2.GroupBox4.BackColor = Drawing.Color.AliceBlue
        Form2.GroupBox5.BackColor = Drawing.Color.AliceBlue
        Form2.GroupBox3.BackColor = Drawing.Color.AliceBlue
        Form2.GroupBox6.BackColor = Drawing.Color.AliceBlue
        ' The cancel flag is cleared before any stage starts. Otherwise a Button1 click from an
        ' earlier run would stop this run straight after the first stage.
        avbryt = False
        Form2.ProgressBar1.Value = 0
        Form2.ProgressBar2.Value = 0
        Form2.ProgressBar3.Value = 0
        Form2.ProgressBar4.Value = 0
        filtrera_statistiska_rader = 0

        ' PictureBox1 acts as a marker that moves down beside each stage as it starts: 13 for the
        ' base frame, 74 for the starting frame and 133 for the group search. It is hidden again
        ' once the run ends.
        PictureBox1.Visible = True
        PictureBox1.Top = 13

        Grundramsstart() '  Blockera checkboxar för filtreringen och känna av om utgår från start eller plocka från lag


        ' grundramsreduceringklar is read right after Grundramsstart returns. Its value decides
        ' this button colour and also whether the next two stages run at all.
        If grundramsreduceringklar = True Then
            Button78.BackColor = Drawing.Color.GreenYellow
            Button79.BackColor = Drawing.Color.White
            Button80.BackColor = Drawing.Color.White
        Else
            Button78.BackColor = Drawing.Color.White
            Button79.BackColor = Drawing.Color.White
            Button80.BackColor = Drawing.Color.White
        End If

        ' Button1 sets avbryt. Each check after a stage shows the message, clears the flag for the
        ' next run and leaves the handler before any later stage runs.
        If avbryt = True Then
            MsgBox("Filtreringen är avbruten", 48, "Avbruten filtrering")
            avbryt = False
            Exit Sub
        End If

        PictureBox1.Visible = True
        PictureBox1.Top = 74

        ' The starting frame and the group search both build on the base frame, so they are
        ' skipped while grundramsreduceringklar is False.
        If grundramsreduceringklar = True Then
            Utgangsstart() ' frampla de första 5 matcherna i utgångsram
        End If
        If avbryt = True Then
            MsgBox("Filtreringen är avbruten", 48, "Avbruten filtrering")
            avbryt = False
            Exit Sub
        End If

        PictureBox1.Visible = True
        PictureBox1.Top = 133

        If grundramsreduceringklar = True Then
            Gruppstart()  ' Gruppsökning
        End If
        If avbryt = True Then
            MsgBox("Filtreringen är avbruten", 48, "Avbruten filtrering")
            avbryt = False
            Exit Sub
        End If


        For ii As Integer = 1 To CInt(antalet_kombinationer_utgangsram)

        Next

        If utgangsramsreduceringklar = True Then
            Button79.BackColor = Drawing.Color.LightGreen
        End If

        ' The stage group boxes on Form2 turn green here, but GroupBox3 stays AliceBlue until
        ' Spelfilstart has run below.
        Form2.GroupBox2.BackColor = Drawing.Color.LightGreen
        Form2.GroupBox4.BackColor = Drawing.Color.LightGreen
        Form2.GroupBox5.BackColor = Drawing.Color.LightGreen
        Form2.GroupBox6.BackColor = Drawing.Color.LightGreen

        Form2.GroupBox3.BackColor = Drawing.Color.AliceBlue
        Form89.BackColor = Drawing.Color.SkyBlue

        ' The combination count is shown as text on Form2 through Visual Basic's implicit
        ' conversion.
        Form2.Label31.Text = antalet_kombinationer_utgangsram
        Label11.Text = "100%"
        Label11.BackColor = Drawing.Color.LightGreen
        Label12.Text = "100%"
        Label12.BackColor = Drawing.Color.LightGreen
        Label14.Text = "100%"
        Label14.BackColor = Drawing.Color.LightGreen
        Label16.Text = "100%"
        Label16.BackColor = Drawing.Color.LightGreen
        ' Whether any starting-frame combinations remain decides the final colours. Above zero,
        ' all three stage buttons and Form2's Button6 turn green and the base frame is marked
        ' done. Zero or fewer sets them all back to white.
        If antalet_kombinationer_utgangsram > 0 Then
            Button78.BackColor = Drawing.Color.GreenYellow
            Button79.BackColor = Drawing.Color.GreenYellow
            Button80.BackColor = Drawing.Color.GreenYellow
            Form2.Button6.BackColor = Drawing.Color.LightGreen
            grundramsreduceringklar = True
        Else
            Button78.BackColor = Drawing.Color.White
            Button79.BackColor = Drawing.Color.White
            Button80.BackColor = Drawing.Color.White
            Form2.Button6.BackColor = Drawing.Color.White '  Ta bort ikonerna på startfliken genom att göra inre delen av ikonerna vita
            'utgångsram saknas
        End If
        PictureBox1.Visible = False


        ' Form90 and its DataGridView2 are coloured salmon before Spelfilstart runs.
        Form90.DataGridView2.BackgroundColor = Drawing.Color.Salmon
        Form90.BackColor = Drawing.Color.Salmon

        Spelfilstart()

        ' Once Spelfilstart returns, filtreraturader is set and every stage percentage label on
        ' this form is forced to 100% in green. This happens whatever counts the stages produced.
        filtreraturader = True
        Label4.Text = "100%"
        Label4.BackColor = Drawing.Color.LightGreen
        Label6.Text = "100%"
        Label6.BackColor = Drawing.Color.LightGreen
        Label18.Text = "100%"
        Label18.BackColor = Drawing.Color.LightGreen
        Label9.Text = "100%"
        Label9.BackColor = Drawing.Color.LightGreen
        Label11.Text = "100%"
        Label11.BackColor = Drawing.Color.LightGreen
        Form2.GroupBox3.BackColor = Drawing.Color.LightGreen
        Label12.Text = "100%"
        Label12.BackColor = Drawing.Color.LightGreen
        Label14.Text = "100%"
        Label14.BackColor = Drawing.Color.LightGreen
        Label16.Text = "100%"
        Label16.BackColor = Drawing.Color.LightGreen
        Label20.Text = "100%"
        Label20.BackColor = Drawing.Color.LightGreen
        Label29.Text = "100%"
        Label29.BackColor = Drawing.Color.LightGreen
        Label31.Text = "100%"
        Label31.BackColor = Drawing.Color.LightGreen
        Label33.Text = "100%"
        Label33.BackColor = Drawing.Color.LightGreen
    End Sub
    ''' <summary>
    ''' While grundramsreduceringklar stays False, Button79 skips Utgangsstart and Gruppstart.
    ''' </summary>
    Private Sub Button69_Click(sender As Object, e As EventArgs)

        grundramsreduceringklar = False
        utgangsramsreduceringklar = False
        Form2.GroupBox3.BackColor = Drawing.Color.AliceBlue
    End Sub


    Private Sub Button78_VisibleChanged(sender As Object, e As EventArgs) Handles Button78.VisibleChanged

    End Sub

    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click
        ' Setting avbryt only raises a flag. The running handler reads it between stages and stops
        ' there, and the reset colours show that the stages are no longer active.
        avbryt = True
        Form2.GroupBox2.BackColor = Drawing.Color.AliceBlue
        Form2.GroupBox4.BackColor = Drawing.Color.AliceBlue
        Form2.GroupBox5.BackColor = Drawing.Color.AliceBlue
        Form2.GroupBox3.BackColor = Drawing.Color.AliceBlue
    End Sub

    Private Sub DataGridView1_CellContentClick(sender As Object, e As DataGridViewCellEventArgs) Handles DataGridView1.CellContentClick

    End Sub

    Private Sub Button2_Click_1(sender As Object, e As EventArgs) Handles Button2.Click
        ' This handler resets the same Form2 colours, labels and progress bars as Button79, then
        ' runs only the base frame and Spelfilstart. It never runs the starting frame or the group
        ' search.
        Form2.GroupBox2.BackColor = Drawing.Color.AliceBlue
        Form2.GroupBox4.BackColor = Drawing.Color.AliceBlue
        Form2.GroupBox5.BackColor = Drawing.Color.AliceBlue
        Form2.GroupBox3.BackColor = Drawing.Color.AliceBlue
        Form2.GroupBox6.BackColor = Drawing.Color.AliceBlue
        Panel1.BackColor = Drawing.Color.SteelBlue
        Form2.Label22.Text = ""
        Form2.Label15.Text = ""
        Form2.Label13.Text = ""
        Form2.Label20.Text = ""
        Form2.Label17.Text = ""

        ' Both done flags are cleared, so nothing from an earlier run counts as finished until the
        ' stages run again.
        grundramsreduceringklar = False
        utgangsramsreduceringklar = False
        ' Pending window messages are processed here so the reset colours and empty labels can
        ' repaint before the long base-frame stage begins.
        My.Application.DoEvents()
        avbryt = False
        Form2.ProgressBar1.Value = 0
        Form2.ProgressBar2.Value = 0
        Form2.ProgressBar3.Value = 0
        Form2.ProgressBar4.Value = 0

        '  Sätt i vilken statistisk fil som ska filtreras. 0 = Inget filter
        If aktivkupongnamn = "EUROPATIPSET" Then filtrera_statistiska_rader = 1
        ' Each check compares the full coupon name exactly. A name that matches none of them keeps
        ' the value left from the previous run, because it is not reset to 0 here. When two checks
        ' match the same name, the later one wins, so TOPPTIPSETEUROPA ends with 4.
        If aktivkupongnamn = "STRYKTIPSET" Then filtrera_statistiska_rader = 2
        If aktivkupongnamn = "TOPPTIPSETEUROPA" Then filtrera_statistiska_rader = 3
        If aktivkupongnamn = "TOPPTIPSETEUROPA" Then filtrera_statistiska_rader = 4
        If aktivkupongnamn = "TOPPTIPSET" Then filtrera_statistiska_rader = 5
        If aktivkupongnamn = "POWERPLAY" Then filtrera_statistiska_rader = 6

        ' Grundramsstart reads the filter value chosen above, so that value has to be set before
        ' this call.
        Grundramsstart()

        ' In this handler a cancel only shows the message. The flag is then cleared, GroupBox2
        ' still turns green and Spelfilstart still runs.
        If avbryt = True Then
            MsgBox("Filtreringen är avbruten", 48, "Avbruten filtrering")


        End If
        avbryt = False
        Form2.GroupBox2.BackColor = Drawing.Color.LightGreen

        Spelfilstart()
    End Sub

    Private Sub Form17_Load(sender As Object, e As EventArgs) Handles MyBase.Load

    End Sub

    Private Sub Panel15_Paint(sender As Object, e As PaintEventArgs) Handles Panel15.Paint

    End Sub

    Private Sub Button3_Click_1(sender As Object, e As EventArgs) Handles Button3.Click
    End Sub

    Private Sub Panel1_Paint(sender As Object, e As PaintEventArgs) Handles Panel1.Paint
    End Sub

    Private Sub HScrollBar1_Scroll(sender As Object, e As ScrollEventArgs)

    End Sub

    Private Sub DataGridView4_CellContentClick(sender As Object, e As DataGridViewCellEventArgs)

    End Sub

    Private Sub DataGridView4_CellValueChanged(sender As Object, e As DataGridViewCellEventArgs)


    End Sub

    Private Sub DataGridView4_CellBeginEdit(sender As Object, e As DataGridViewCellCancelEventArgs)

    End Sub

    Private Sub DataGridView4_CellEndEdit(sender As Object, e As DataGridViewCellEventArgs)

    End Sub

    Private Sub Panel1_Click(sender As Object, e As EventArgs) Handles Panel1.Click

    End Sub

    Private Sub DataGridView4_CellClick(sender As Object, e As DataGridViewCellEventArgs)

    End Sub

    Private Sub Button4_Click_1(sender As Object, e As EventArgs)

    End Sub

    Private Sub HScrollBar2_Scroll(sender As Object, e As ScrollEventArgs)

    End Sub
    Private Sub Label24_Click(sender As Object, e As EventArgs) Handles Label24.Click

    End Sub

    Private Sub Label11_Click(sender As Object, e As EventArgs) Handles Label11.Click

    End Sub

End Class
