''' <summary>
''' Keeps no fields of its own. Every handler reads and writes module-level state such as
''' utgangssystem, finns_rad, aktivtspelobjekt and aktivtutgangssystem, and mirrors it into
''' Form7.DataGridView1, where grid row m - 1 shows match m and column s + 1 shows row s of
''' utgangssystem. Sign buttons store a choice and step down one match, arrow buttons move the
''' cursor, delete buttons wipe a row, its filters or its notes, and copy and paste move rectangular
''' blocks. Almost every path ends in Visatext, which refreshes this form's labels and asks other
''' forms to redraw.
''' </summary>
Public Class Form67
    ''' <summary>
    ''' Stores the last screen position in activemovex and activemovey. The Move handler writes the
    ''' same pair, so the value is current even when the form closes without having been moved.
    ''' </summary>
    Private Sub Form67_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles MyBase.FormClosing
        activemovex = Me.Left
        activemovey = Me.Top
    End Sub

    Private Sub Form67_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.GotFocus

    End Sub

    ''' <summary>
    ''' Opens at a fixed screen spot in the compact layout. Only Panel1, with the sign pad and
    ''' arrows, sits inside the 165-pixel width. Panel2, Panel3 and Panel8 are pushed to x = -524,
    ''' out of view. Panel5 keeps its designer place but falls below the 330-pixel height. TopMost
    ''' keeps the form above the other forms, and Button20 restores this same layout later.
    ''' </summary>
    Private Sub Form67_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Me.Top = 52
        Me.Left = 760
        Me.Width = 165
        Me.Height = 330
        Panel2.Left = -524
        Panel3.Left = -524
        Panel8.Left = -524
        Panel1.Left = 0
        Me.TopMost = True
    End Sub
    ''' <summary>
    ''' Puts the single sign "1" on the current match of the current row, then steps down one match,
    ''' so a row can be typed from top to bottom with repeated clicks. The same pattern, with other
    ''' flag triples and cell texts, runs in the handlers for Button2 to Button7.
    ''' </summary>
    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        Dim r As Integer

        ' Nothing happens until a match index of 1 or more is set. A lower value would address
        ' grid row -1.
        If aktivtspelobjekt < 1 Then Exit Sub

        ' finns_rad is recomputed from the stored flags of all 13 matches before the new sign is
        ' written. It therefore reflects the row as it was before this click: True if any match
        ' already held any sign.
        finns_rad(aktivtutgangssystem) = False
        For p = 1 To 13
            For r = 1 To 3
                If utgangssystem(aktivtutgangssystem, p, r) = True Then

                    finns_rad(aktivtutgangssystem) = True
                End If
            Next r
        Next p

        ' Writes only when the match index lies in 1..spelobjekt and a row of 1 or more is chosen.
        ' Otherwise the click changes nothing at all, not even the cursor.
        If aktivtspelobjekt < spelobjekt + 1 And aktivtutgangssystem >= 1 Then
            Form7.DataGridView1.Rows(aktivtspelobjekt - 1).Cells(aktivtutgangssystem + 1).Value = "1"
            ' The three flags are the stored state that every other display is built from. Slot 1
            ' is the "1" sign, slot 2 is "X" and slot 3 is "2". A single sign clears the other
            ' two, so an earlier combination on this match is replaced rather than merged.
            utgangssystem(aktivtutgangssystem, aktivtspelobjekt, 1) = True
            utgangssystem(aktivtutgangssystem, aktivtspelobjekt, 2) = False
            utgangssystem(aktivtutgangssystem, aktivtspelobjekt, 3) = False
            ' Moves the grid highlight one match down. Every cell of the current grid row is
            ' deselected, and every cell of the next row is selected except column
            ' aktivtutgangssystem + 1. Example: aktivtutgangssystem = 4 leaves column index 5 of
            ' the next row unselected. The step is skipped on the last match, where there is no
            ' next row.
            For raknare99 = 1 To 252
                If aktivtspelobjekt < spelobjekt Then
                    Form7.DataGridView1.Rows(aktivtspelobjekt - 1).Cells(raknare99 - 1).Selected = False
                    If aktivtutgangssystem <> raknare99 - 2 Then
                        Form7.DataGridView1.Rows(aktivtspelobjekt).Cells(raknare99 - 1).Selected = True
                    End If

                End If
            Next raknare99
            ' The cursor stops on the last match instead of wrapping. Example with spelobjekt =
            ' 13: a click on match 12 moves to 13, while a click on 13 stores the sign and leaves
            ' the cursor at 13.
            If aktivtspelobjekt < spelobjekt Then
                aktivtspelobjekt = aktivtspelobjekt + 1
            End If

            ' After the guard above, the index is at most spelobjekt here. Form2.Stopparedutgang
            ' runs first, then Visatext refreshes every display for the new cursor position.
            If aktivtspelobjekt < spelobjekt + 1 Then
                Form2.Stopparedutgang()
                Visatext()
            End If
        End If
    End Sub
    ''' <summary>
    ''' Refreshes everything that depends on the cursor pair aktivtutgangssystem and
    ''' aktivtspelobjekt. That covers the position labels, the team names, the three value rows for
    ''' the match, the Form50 and Form7 displays and the system-size figures. It then redraws the
    ''' graphs on Form92 and Form93 when their aktivtformular flag is set. Every entry, navigation,
    ''' delete and paste handler calls it last, so a change here reaches all of them.
    ''' </summary>
    Public Sub Visatext()
        ' With no row chosen there is nothing to show, and this avoids indexing utgangssystem with
        ' row 0.
        If aktivtutgangssystem < 1 Then Exit Sub
        Label3.Text = aktivtutgangssystem
        Label4.Text = aktivtspelobjekt
        Form92.Label78.Visible = True
        Form93.Label78.Visible = True

        LinkLabel1.Text = hemmalag(aktivtspelobjekt) & " - " & bortalag(aktivtspelobjekt)
        ' The three values for the match fill the left, middle and right boxes beside the caption
        ' "Spelanas tips", in outcome order 1, 2, 3. Odds and TTT fill the "Odds" and "Startodds"
        ' rows the same way, although those labels are numbered from right to left.
        Label33.Text = SFT(aktivtspelobjekt, 1)
        Label34.Text = SFT(aktivtspelobjekt, 2)
        Label35.Text = SFT(aktivtspelobjekt, 3)

        Label38.Text = Odds(aktivtspelobjekt, 1)
        Label37.Text = Odds(aktivtspelobjekt, 2)
        Label36.Text = Odds(aktivtspelobjekt, 3)

        Label18.Text = TTT(aktivtspelobjekt, 1)
        Label17.Text = TTT(aktivtspelobjekt, 2)
        Label16.Text = TTT(aktivtspelobjekt, 3)

        Form50.visakombinationerna()
        Form7.VISAREMOTEN()


        Dim raknare As Integer
        Dim nolla As Byte
        Dim ettka As Byte
        Dim hely As Byte
        ' halvshelyor is indexed by how many signs a match holds, from 0 to 3. It is declared
        ' inside the method, so its counts start at zero on every call.
        Dim halvshelyor(3) As Byte


        ' Counts signs per match over a fixed 13 matches. Example: a row holding 1X, X2 and 1X2 on
        ' three matches and single signs on the other ten gives halvshelyor(1) = 10,
        ' halvshelyor(2) = 2 and halvshelyor(3) = 1.
        For raknare = 1 To 13
            nolla = 0
            If utgangssystem(aktivtutgangssystem, raknare, 1) = True Then nolla = nolla + 1
            If utgangssystem(aktivtutgangssystem, raknare, 2) = True Then nolla = nolla + 1
            If utgangssystem(aktivtutgangssystem, raknare, 3) = True Then nolla = nolla + 1
            halvshelyor(nolla) = halvshelyor(nolla) + 1

        Next
        ' The size multiplies by 2 for each two-sign match and by 3 for each three-sign match.
        ' Example: 2 doubles and 1 triple give 1 × 2^2 × 3^1 = 12. The ^ operator yields a Double,
        ' which is shown as text. A row with no signs shows 1. Label15 sits under "Halv" and
        ' Label14 under "Hel".
        ettka = 1
        Label15.Text = halvshelyor(2)
        Label14.Text = halvshelyor(3)
        Label20.Text = ettka * (2 ^ halvshelyor(2)) * (3 ^ halvshelyor(3))
        knapptryck_u = True
        ' Form93's Label32 gets the same size figure, but only while aktivtutgangsfilter is 27.
        If aktivtutgangsfilter = 27 Then Form93.Label32.Text = ettka * (2 ^ halvshelyor(2)) * (3 ^ halvshelyor(3))
        ' Each graph is redrawn only when its form's aktivtformular flag is True.
        If aktivtformular(93) = True Then
            Form93.Ritagraf()
        End If

        If aktivtformular(92) = True Then
            Form92.Ritagraf()
        End If
    End Sub
    ''' <summary>
    ''' Same flow as Button1 with the "X" sign. finns_rad is refreshed from the old state, the flags
    ''' become False/True/False, the highlight shifts, the cursor steps down and the displays
    ''' refresh.
    ''' </summary>
    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        Dim r As Integer

        If aktivtspelobjekt < 1 Then Exit Sub

        finns_rad(aktivtutgangssystem) = False
        For p = 1 To 13
            For r = 1 To 3
                If utgangssystem(aktivtutgangssystem, p, r) = True Then

                    finns_rad(aktivtutgangssystem) = True
                End If
            Next r
        Next p

        If aktivtspelobjekt < spelobjekt + 1 And aktivtutgangssystem >= 1 Then
            ' Leading spaces put the sign in the middle of the cell. The paste handler writes the
            ' same padded strings, so both paths show a sign identically.
            Form7.DataGridView1.Rows(aktivtspelobjekt - 1).Cells(aktivtutgangssystem + 1).Value = "  X"
            utgangssystem(aktivtutgangssystem, aktivtspelobjekt, 1) = False
            utgangssystem(aktivtutgangssystem, aktivtspelobjekt, 2) = True
            utgangssystem(aktivtutgangssystem, aktivtspelobjekt, 3) = False
            For raknare99 = 1 To 252
                If aktivtspelobjekt < spelobjekt Then
                    Form7.DataGridView1.Rows(aktivtspelobjekt - 1).Cells(raknare99 - 1).Selected = False

                    If aktivtutgangssystem <> raknare99 - 2 Then
                        Form7.DataGridView1.Rows(aktivtspelobjekt).Cells(raknare99 - 1).Selected = True
                    End If
                End If
            Next raknare99

            If aktivtspelobjekt < spelobjekt Then
                aktivtspelobjekt = aktivtspelobjekt + 1
            End If
            If aktivtspelobjekt < spelobjekt + 1 Then
                Form2.Stopparedutgang()
                Visatext()
            End If
        End If

    End Sub

    ''' <summary>
    ''' Stores the "2" sign, with flags False/False/True and the cell text padded by five spaces,
    ''' then steps down exactly as Button1 does.
    ''' </summary>
    Private Sub Button3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button3.Click
        Dim r As Integer
        If aktivtspelobjekt < 1 Then Exit Sub
        finns_rad(aktivtutgangssystem) = False
        For p = 1 To 13
            For r = 1 To 3
                If utgangssystem(aktivtutgangssystem, p, r) = True Then
                    finns_rad(aktivtutgangssystem) = True
                End If
            Next r
        Next p

        If aktivtspelobjekt < spelobjekt + 1 And aktivtutgangssystem >= 1 Then
            Form7.DataGridView1.Rows(aktivtspelobjekt - 1).Cells(aktivtutgangssystem + 1).Value = "     2"
            utgangssystem(aktivtutgangssystem, aktivtspelobjekt, 1) = False
            utgangssystem(aktivtutgangssystem, aktivtspelobjekt, 2) = False
            utgangssystem(aktivtutgangssystem, aktivtspelobjekt, 3) = True
            For raknare99 = 1 To 252
                If aktivtspelobjekt < spelobjekt Then

                    Form7.DataGridView1.Rows(aktivtspelobjekt - 1).Cells(raknare99 - 1).Selected = False
                    If aktivtutgangssystem <> raknare99 - 2 Then
                        Form7.DataGridView1.Rows(aktivtspelobjekt).Cells(raknare99 - 1).Selected = True
                    End If
                    If aktivtutgangssystem <> raknare99 - 2 Then
                        Form7.DataGridView1.Rows(aktivtspelobjekt).Cells(raknare99 - 1).Selected = True
                    End If

                End If
            Next

            If aktivtspelobjekt < spelobjekt Then
                aktivtspelobjekt = aktivtspelobjekt + 1
            End If
            If aktivtspelobjekt < spelobjekt + 1 Then
                Form2.Stopparedutgang()
                Visatext()
            End If
        End If
    End Sub

    ''' <summary>
    ''' Stores the combination "1X" in slots 1 and 2. In Visatext this match now counts toward
    ''' halvshelyor(2) and doubles the shown system size, for example from 12 to 24.
    ''' </summary>
    Private Sub Button4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button4.Click
        Dim r As Integer

        If aktivtspelobjekt < 1 Then Exit Sub
        finns_rad(aktivtutgangssystem) = False
        For p = 1 To 13
            For r = 1 To 3
                If utgangssystem(aktivtutgangssystem, p, r) = True Then

                    finns_rad(aktivtutgangssystem) = True
                End If
            Next r
        Next p

        If aktivtspelobjekt < spelobjekt + 1 And aktivtutgangssystem >= 1 Then
            Form7.DataGridView1.Rows(aktivtspelobjekt - 1).Cells(aktivtutgangssystem + 1).Value = "1X"
            utgangssystem(aktivtutgangssystem, aktivtspelobjekt, 1) = True
            utgangssystem(aktivtutgangssystem, aktivtspelobjekt, 2) = True
            utgangssystem(aktivtutgangssystem, aktivtspelobjekt, 3) = False
            For raknare99 = 1 To 252
                If aktivtspelobjekt < spelobjekt Then
                    Form7.DataGridView1.Rows(aktivtspelobjekt - 1).Cells(raknare99 - 1).Selected = False
                    If aktivtutgangssystem <> raknare99 - 2 Then
                        Form7.DataGridView1.Rows(aktivtspelobjekt).Cells(raknare99 - 1).Selected = True
                    End If
                    If aktivtutgangssystem <> raknare99 - 2 Then
                        Form7.DataGridView1.Rows(aktivtspelobjekt).Cells(raknare99 - 1).Selected = True
                    End If
                End If
            Next raknare99
            If aktivtspelobjekt < spelobjekt Then
                aktivtspelobjekt = aktivtspelobjekt + 1
            End If
            If aktivtspelobjekt < spelobjekt + 1 Then
                Form2.Stopparedutgang()
                Visatext()
            End If
        End If
    End Sub

    ''' <summary>
    ''' Stores the combination "1  2" in slots 1 and 3. Its guards are three early exits that cover
    ''' the same cases as the combined test in the other sign buttons: a match index in
    ''' 1..spelobjekt and a row of 1 or more.
    ''' </summary>
    Private Sub Button5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button5.Click
        If aktivtspelobjekt < 1 Then Exit Sub
        If aktivtspelobjekt > spelobjekt Then Exit Sub
        If aktivtutgangssystem < 1 Then Exit Sub
        ' Two spaces separate the signs so "1" and "2" stay in their left and right spots. The
        ' text matches the one the paste handler writes for this flag triple.
        Form7.DataGridView1.Rows(aktivtspelobjekt - 1).Cells(aktivtutgangssystem + 1).Value = "1  2"

        utgangssystem(aktivtutgangssystem, aktivtspelobjekt, 1) = True
        utgangssystem(aktivtutgangssystem, aktivtspelobjekt, 2) = False
        utgangssystem(aktivtutgangssystem, aktivtspelobjekt, 3) = True
        For raknare99 = 1 To 252
            If aktivtspelobjekt < spelobjekt Then

                Form7.DataGridView1.Rows(aktivtspelobjekt - 1).Cells(raknare99 - 1).Selected = False

                If aktivtutgangssystem <> raknare99 - 2 Then
                    Form7.DataGridView1.Rows(aktivtspelobjekt).Cells(raknare99 - 1).Selected = True
                End If

                If aktivtutgangssystem <> raknare99 - 2 Then
                    Form7.DataGridView1.Rows(aktivtspelobjekt).Cells(raknare99 - 1).Selected = True
                End If

            End If
        Next raknare99
        If aktivtspelobjekt < spelobjekt Then
            aktivtspelobjekt = aktivtspelobjekt + 1
        End If
        If aktivtspelobjekt < spelobjekt + 1 Then
            Form2.Stopparedutgang()
            Visatext()
        End If
    End Sub

    ''' <summary>
    ''' Stores the combination "X2" in slots 2 and 3 and steps down. Unlike the other sign buttons,
    ''' it also calls Form7.Visa_utgangsfilter after Visatext, so Form7's filter view is refreshed
    ''' for the new cursor position too.
    ''' </summary>
    Private Sub Button6_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button6.Click
        Dim r As Integer
        If aktivtspelobjekt < 1 Then Exit Sub
        finns_rad(aktivtutgangssystem) = False
        For p = 1 To 13
            For r = 1 To 3
                If utgangssystem(aktivtutgangssystem, p, r) = True Then

                    finns_rad(aktivtutgangssystem) = True
                End If
            Next r
        Next p

        If aktivtspelobjekt < spelobjekt + 1 And aktivtutgangssystem >= 1 Then
            Form7.DataGridView1.Rows(aktivtspelobjekt - 1).Cells(aktivtutgangssystem + 1).Value = "  X2"
            utgangssystem(aktivtutgangssystem, aktivtspelobjekt, 1) = False
            utgangssystem(aktivtutgangssystem, aktivtspelobjekt, 2) = True
            utgangssystem(aktivtutgangssystem, aktivtspelobjekt, 3) = True
            For raknare99 = 1 To 252
                If aktivtspelobjekt < spelobjekt Then
                    Form7.DataGridView1.Rows(aktivtspelobjekt - 1).Cells(raknare99 - 1).Selected = False

                    If aktivtutgangssystem <> raknare99 - 2 Then
                        Form7.DataGridView1.Rows(aktivtspelobjekt).Cells(raknare99 - 1).Selected = True
                    End If
                    If aktivtutgangssystem <> raknare99 - 2 Then
                        Form7.DataGridView1.Rows(aktivtspelobjekt).Cells(raknare99 - 1).Selected = True
                    End If
                End If
            Next raknare99
            If aktivtspelobjekt < spelobjekt Then
                aktivtspelobjekt = aktivtspelobjekt + 1
            End If
            If aktivtspelobjekt < spelobjekt + 1 Then
                Form2.Stopparedutgang()
                Visatext()
                Form7.Visa_utgangsfilter()
            End If
        End If

    End Sub
    ''' <summary>
    ''' Deactivates the filters of row aktivtutgangssystem when that row holds no signs. It relies
    ''' on the caller having just refreshed finns_rad: Button8 recounts right after clearing a
    ''' match, and the paste handler marks rows left empty. When finns_rad is True it shows no
    ''' prompt and changes nothing, because test99 starts as vbYes but the inner test then fails.
    ''' </summary>
    Public Sub radera_tom_utgangsram()
        Dim test99 As MsgBoxResult = vbYes

        ' Only an empty row triggers the question. Answering No leaves every filter as it was.
        If finns_rad(aktivtutgangssystem) = False Then
            test99 = MsgBox("Det finns ingen utgångsram i rad " & aktivtutgangssystem & " Vill du släcka aktiva filter för denna utgångsram?" & Chr(13) & _
                   "Klicka på ja om du inte tänker skapa en ny utgångsram." & Chr(13) & _
                   "Filterinställningarna ligger kvar men filtret görs inaktivt", MsgBoxStyle.YesNo + MsgBoxStyle.Question, "Vill du släcka aktiva filter")
        End If


        If test99 = vbYes Then
            ' Each block zeroes one utgangsfilter slot of this row. It then shows the matching
            ' control on its form as "Inaktiv" on a tomato background, with the number box hidden.
            ' Only the slot is zeroed, so the other settings on those forms remain, as the prompt
            ' says. Slots not named here keep their values.
            If finns_rad(aktivtutgangssystem) = False Then


                ' Form40 has five DomainUpDown controls but serves two slot groups, first 1 and
                ' 23-26 and then 2 and 27-30. Each of its controls is therefore marked twice.
                utgangsfilter(aktivtutgangssystem, 1) = 0
                Form40.DomainUpDown1.Text = "Inaktiv"
                Form40.DomainUpDown1.BackColor = Color.Tomato
                Form40.NumericUpDown1.Visible = False

                utgangsfilter(aktivtutgangssystem, 23) = 0
                Form40.DomainUpDown2.Text = "Inaktiv"
                Form40.DomainUpDown2.BackColor = Color.Tomato
                Form40.NumericUpDown2.Visible = False

                utgangsfilter(aktivtutgangssystem, 24) = 0
                Form40.DomainUpDown3.Text = "Inaktiv"
                Form40.DomainUpDown3.BackColor = Color.Tomato
                Form40.NumericUpDown3.Visible = False

                utgangsfilter(aktivtutgangssystem, 25) = 0
                Form40.DomainUpDown4.Text = "Inaktiv"
                Form40.DomainUpDown4.BackColor = Color.Tomato
                Form40.NumericUpDown4.Visible = False

                utgangsfilter(aktivtutgangssystem, 26) = 0
                Form40.DomainUpDown5.Text = "Inaktiv"
                Form40.DomainUpDown5.BackColor = Color.Tomato
                Form40.NumericUpDown5.Visible = False

                utgangsfilter(aktivtutgangssystem, 2) = 0
                Form40.DomainUpDown1.Text = "Inaktiv"
                Form40.DomainUpDown1.BackColor = Color.Tomato
                Form40.NumericUpDown1.Visible = False

                utgangsfilter(aktivtutgangssystem, 27) = 0
                Form40.DomainUpDown2.Text = "Inaktiv"
                Form40.DomainUpDown2.BackColor = Color.Tomato
                Form40.NumericUpDown2.Visible = False

                utgangsfilter(aktivtutgangssystem, 28) = 0
                Form40.DomainUpDown3.Text = "Inaktiv"
                Form40.DomainUpDown3.BackColor = Color.Tomato
                Form40.NumericUpDown3.Visible = False

                utgangsfilter(aktivtutgangssystem, 29) = 0
                Form40.DomainUpDown4.Text = "Inaktiv"
                Form40.DomainUpDown4.BackColor = Color.Tomato
                Form40.NumericUpDown4.Visible = False

                utgangsfilter(aktivtutgangssystem, 30) = 0
                Form40.DomainUpDown5.Text = "Inaktiv"
                Form40.DomainUpDown5.BackColor = Color.Tomato
                Form40.NumericUpDown5.Visible = False

                ' Form44 serves slots 3 and 31-34 with its controls 1 to 5.
                utgangsfilter(aktivtutgangssystem, 3) = 0
                Form44.DomainUpDown1.Text = "Inaktiv"
                Form44.DomainUpDown1.BackColor = Color.Tomato
                Form44.NumericUpDown5.Visible = False

                utgangsfilter(aktivtutgangssystem, 31) = 0
                Form44.DomainUpDown2.Text = "Inaktiv"
                Form44.DomainUpDown2.BackColor = Color.Tomato
                Form44.NumericUpDown2.Visible = False

                utgangsfilter(aktivtutgangssystem, 32) = 0
                Form44.DomainUpDown3.Text = "Inaktiv"
                Form44.DomainUpDown3.BackColor = Color.Tomato
                Form44.NumericUpDown3.Visible = False

                utgangsfilter(aktivtutgangssystem, 33) = 0
                Form44.DomainUpDown4.Text = "Inaktiv"
                Form44.DomainUpDown4.BackColor = Color.Tomato
                Form44.NumericUpDown4.Visible = False

                utgangsfilter(aktivtutgangssystem, 34) = 0
                Form44.DomainUpDown5.Text = "Inaktiv"
                Form44.DomainUpDown5.BackColor = Color.Tomato
                Form44.NumericUpDown5.Visible = False


                ' Form78 maps slots 82-94 onto its controls 1-13 in order. Form74 does the same
                ' for slots 95-107, and Form68 maps slots 109-120 onto its controls 2-13.
                utgangsfilter(aktivtutgangssystem, 82) = 0
                Form78.DomainUpDown1.Text = "Inaktiv"
                Form78.DomainUpDown1.BackColor = Color.Tomato
                Form78.NumericUpDown1.Visible = False

                utgangsfilter(aktivtutgangssystem, 83) = 0
                Form78.DomainUpDown2.Text = "Inaktiv"
                Form78.DomainUpDown2.BackColor = Color.Tomato
                Form78.NumericUpDown2.Visible = False

                utgangsfilter(aktivtutgangssystem, 84) = 0
                Form78.DomainUpDown3.Text = "Inaktiv"
                Form78.DomainUpDown3.BackColor = Color.Tomato
                Form78.NumericUpDown3.Visible = False

                utgangsfilter(aktivtutgangssystem, 85) = 0
                Form78.DomainUpDown4.Text = "Inaktiv"
                Form78.DomainUpDown4.BackColor = Color.Tomato
                Form78.NumericUpDown4.Visible = False

                utgangsfilter(aktivtutgangssystem, 86) = 0
                Form78.DomainUpDown5.Text = "Inaktiv"
                Form78.DomainUpDown5.BackColor = Color.Tomato
                Form78.NumericUpDown5.Visible = False

                utgangsfilter(aktivtutgangssystem, 87) = 0
                Form78.DomainUpDown6.Text = "Inaktiv"
                Form78.DomainUpDown6.BackColor = Color.Tomato
                Form78.NumericUpDown6.Visible = False

                utgangsfilter(aktivtutgangssystem, 88) = 0
                Form78.DomainUpDown7.Text = "Inaktiv"
                Form78.DomainUpDown7.BackColor = Color.Tomato
                Form78.NumericUpDown7.Visible = False

                utgangsfilter(aktivtutgangssystem, 89) = 0
                Form78.DomainUpDown8.Text = "Inaktiv"
                Form78.DomainUpDown8.BackColor = Color.Tomato
                Form78.NumericUpDown8.Visible = False

                utgangsfilter(aktivtutgangssystem, 90) = 0
                Form78.DomainUpDown9.Text = "Inaktiv"
                Form78.DomainUpDown9.BackColor = Color.Tomato
                Form78.NumericUpDown9.Visible = False

                utgangsfilter(aktivtutgangssystem, 91) = 0
                Form78.DomainUpDown10.Text = "Inaktiv"
                Form78.DomainUpDown10.BackColor = Color.Tomato
                Form78.NumericUpDown10.Visible = False

                utgangsfilter(aktivtutgangssystem, 92) = 0
                Form78.DomainUpDown11.Text = "Inaktiv"
                Form78.DomainUpDown11.BackColor = Color.Tomato
                Form78.NumericUpDown11.Visible = False

                utgangsfilter(aktivtutgangssystem, 93) = 0
                Form78.DomainUpDown12.Text = "Inaktiv"
                Form78.DomainUpDown12.BackColor = Color.Tomato
                Form78.NumericUpDown12.Visible = False

                utgangsfilter(aktivtutgangssystem, 94) = 0
                Form78.DomainUpDown13.Text = "Inaktiv"
                Form78.DomainUpDown13.BackColor = Color.Tomato
                Form78.NumericUpDown13.Visible = False

                utgangsfilter(aktivtutgangssystem, 95) = 0
                Form74.DomainUpDown1.Text = "Inaktiv"
                Form74.DomainUpDown1.BackColor = Color.Tomato
                Form74.NumericUpDown1.Visible = False

                utgangsfilter(aktivtutgangssystem, 96) = 0
                Form74.DomainUpDown2.Text = "Inaktiv"
                Form74.DomainUpDown2.BackColor = Color.Tomato
                Form74.NumericUpDown2.Visible = False

                utgangsfilter(aktivtutgangssystem, 97) = 0
                Form74.DomainUpDown3.Text = "Inaktiv"
                Form74.DomainUpDown3.BackColor = Color.Tomato
                Form74.NumericUpDown3.Visible = False

                utgangsfilter(aktivtutgangssystem, 98) = 0
                Form74.DomainUpDown4.Text = "Inaktiv"
                Form74.DomainUpDown4.BackColor = Color.Tomato
                Form74.NumericUpDown4.Visible = False

                utgangsfilter(aktivtutgangssystem, 99) = 0
                Form74.DomainUpDown5.Text = "Inaktiv"
                Form74.DomainUpDown5.BackColor = Color.Tomato
                Form74.NumericUpDown5.Visible = False

                utgangsfilter(aktivtutgangssystem, 100) = 0
                Form74.DomainUpDown6.Text = "Inaktiv"
                Form74.DomainUpDown6.BackColor = Color.Tomato
                Form74.NumericUpDown6.Visible = False

                utgangsfilter(aktivtutgangssystem, 101) = 0
                Form74.DomainUpDown7.Text = "Inaktiv"
                Form74.DomainUpDown7.BackColor = Color.Tomato
                Form74.NumericUpDown7.Visible = False

                utgangsfilter(aktivtutgangssystem, 102) = 0
                Form74.DomainUpDown8.Text = "Inaktiv"
                Form74.DomainUpDown8.BackColor = Color.Tomato
                Form74.NumericUpDown8.Visible = False

                utgangsfilter(aktivtutgangssystem, 103) = 0
                Form74.DomainUpDown9.Text = "Inaktiv"
                Form74.DomainUpDown9.BackColor = Color.Tomato
                Form74.NumericUpDown9.Visible = False

                utgangsfilter(aktivtutgangssystem, 104) = 0
                Form74.DomainUpDown10.Text = "Inaktiv"
                Form74.DomainUpDown10.BackColor = Color.Tomato
                Form74.NumericUpDown10.Visible = False

                utgangsfilter(aktivtutgangssystem, 105) = 0
                Form74.DomainUpDown11.Text = "Inaktiv"
                Form74.DomainUpDown11.BackColor = Color.Tomato
                Form74.NumericUpDown11.Visible = False

                utgangsfilter(aktivtutgangssystem, 106) = 0
                Form74.DomainUpDown12.Text = "Inaktiv"
                Form74.DomainUpDown12.BackColor = Color.Tomato
                Form74.NumericUpDown12.Visible = False

                utgangsfilter(aktivtutgangssystem, 107) = 0
                Form74.DomainUpDown13.Text = "Inaktiv"
                Form74.DomainUpDown13.BackColor = Color.Tomato
                Form74.NumericUpDown13.Visible = False

                ' Slots 7-9 belong to Form48. Slots 10-20 each belong to one control on one form,
                ' running from Form49 to Form60 without Form56.
                utgangsfilter(aktivtutgangssystem, 7) = 0
                Form48.DomainUpDown1.Text = "Inaktiv"
                Form48.DomainUpDown1.BackColor = Color.Tomato
                Form48.NumericUpDown1.Visible = False

                utgangsfilter(aktivtutgangssystem, 8) = 0
                Form48.DomainUpDown2.Text = "Inaktiv"
                Form48.DomainUpDown2.BackColor = Color.Tomato
                Form48.NumericUpDown2.Visible = False

                utgangsfilter(aktivtutgangssystem, 9) = 0
                Form48.DomainUpDown3.Text = "Inaktiv"
                Form48.DomainUpDown3.BackColor = Color.Tomato
                Form48.NumericUpDown3.Visible = False

                utgangsfilter(aktivtutgangssystem, 10) = 0
                Form49.DomainUpDown1.Text = "Inaktiv"
                Form49.DomainUpDown1.BackColor = Color.Tomato
                Form49.NumericUpDown1.Visible = False

                utgangsfilter(aktivtutgangssystem, 11) = 0
                Form50.DomainUpDown1.Text = "Inaktiv"
                Form50.DomainUpDown1.BackColor = Color.Tomato
                Form50.NumericUpDown1.Visible = False

                utgangsfilter(aktivtutgangssystem, 12) = 0
                Form51.DomainUpDown1.Text = "Inaktiv"
                Form51.DomainUpDown1.BackColor = Color.Tomato
                Form51.NumericUpDown1.Visible = False

                utgangsfilter(aktivtutgangssystem, 13) = 0
                Form52.DomainUpDown1.Text = "Inaktiv"
                Form52.DomainUpDown1.BackColor = Color.Tomato
                Form52.NumericUpDown1.Visible = False

                utgangsfilter(aktivtutgangssystem, 14) = 0
                Form53.DomainUpDown1.Text = "Inaktiv"
                Form53.DomainUpDown1.BackColor = Color.Tomato
                Form53.NumericUpDown1.Visible = False

                utgangsfilter(aktivtutgangssystem, 15) = 0
                Form54.DomainUpDown1.Text = "Inaktiv"
                Form54.DomainUpDown1.BackColor = Color.Tomato
                Form54.NumericUpDown1.Visible = False

                utgangsfilter(aktivtutgangssystem, 16) = 0
                Form55.DomainUpDown1.Text = "Inaktiv"
                Form55.DomainUpDown1.BackColor = Color.Tomato
                Form55.NumericUpDown1.Visible = False

                utgangsfilter(aktivtutgangssystem, 17) = 0
                Form57.DomainUpDown1.Text = "Inaktiv"
                Form57.DomainUpDown1.BackColor = Color.Tomato
                Form57.NumericUpDown8.Visible = False

                utgangsfilter(aktivtutgangssystem, 18) = 0
                Form58.DomainUpDown1.Text = "Inaktiv"
                Form58.DomainUpDown1.BackColor = Color.Tomato
                Form58.NumericUpDown8.Visible = False

                utgangsfilter(aktivtutgangssystem, 19) = 0
                Form59.DomainUpDown1.Text = "Inaktiv"
                Form59.DomainUpDown1.BackColor = Color.Tomato
                Form59.NumericUpDown8.Visible = False

                utgangsfilter(aktivtutgangssystem, 20) = 0
                Form60.DomainUpDown1.Text = "Inaktiv"
                Form60.DomainUpDown1.BackColor = Color.Tomato
                Form60.NumericUpDown8.Visible = False

                utgangsfilter(aktivtutgangssystem, 109) = 0
                Form68.DomainUpDown2.Text = "Inaktiv"
                Form68.DomainUpDown2.BackColor = Color.Tomato
                Form68.NumericUpDown2.Visible = False

                utgangsfilter(aktivtutgangssystem, 110) = 0
                Form68.DomainUpDown3.Text = "Inaktiv"
                Form68.DomainUpDown3.BackColor = Color.Tomato
                Form68.NumericUpDown3.Visible = False

                utgangsfilter(aktivtutgangssystem, 111) = 0
                Form68.DomainUpDown4.Text = "Inaktiv"
                Form68.DomainUpDown4.BackColor = Color.Tomato
                Form68.NumericUpDown4.Visible = False

                utgangsfilter(aktivtutgangssystem, 112) = 0
                Form68.DomainUpDown5.Text = "Inaktiv"
                Form68.DomainUpDown5.BackColor = Color.Tomato
                Form68.NumericUpDown5.Visible = False

                utgangsfilter(aktivtutgangssystem, 113) = 0
                Form68.DomainUpDown6.Text = "Inaktiv"
                Form68.DomainUpDown6.BackColor = Color.Tomato
                Form68.NumericUpDown6.Visible = False

                utgangsfilter(aktivtutgangssystem, 114) = 0
                Form68.DomainUpDown7.Text = "Inaktiv"
                Form68.DomainUpDown7.BackColor = Color.Tomato
                Form68.NumericUpDown7.Visible = False

                utgangsfilter(aktivtutgangssystem, 115) = 0
                Form68.DomainUpDown8.Text = "Inaktiv"
                Form68.DomainUpDown8.BackColor = Color.Tomato
                Form68.NumericUpDown8.Visible = False

                utgangsfilter(aktivtutgangssystem, 116) = 0
                Form68.DomainUpDown9.Text = "Inaktiv"
                Form68.DomainUpDown9.BackColor = Color.Tomato
                Form68.NumericUpDown9.Visible = False

                utgangsfilter(aktivtutgangssystem, 117) = 0
                Form68.DomainUpDown10.Text = "Inaktiv"
                Form68.DomainUpDown10.BackColor = Color.Tomato
                Form68.NumericUpDown10.Visible = False

                utgangsfilter(aktivtutgangssystem, 118) = 0
                Form68.DomainUpDown11.Text = "Inaktiv"
                Form68.DomainUpDown11.BackColor = Color.Tomato
                Form68.NumericUpDown11.Visible = False

                utgangsfilter(aktivtutgangssystem, 119) = 0
                Form68.DomainUpDown12.Text = "Inaktiv"
                Form68.DomainUpDown12.BackColor = Color.Tomato
                Form68.NumericUpDown12.Visible = False

                utgangsfilter(aktivtutgangssystem, 120) = 0
                Form68.DomainUpDown13.Text = "Inaktiv"
                Form68.DomainUpDown13.BackColor = Color.Tomato
                Form68.NumericUpDown13.Visible = False
            End If
        End If

    End Sub

    ''' <summary>
    ''' Clears the current match of the current row: all three flags become False and the cell shows
    ''' a single space. It then moves the highlight and checks whether the row has become empty.
    ''' Among the sign keys it alone calls radera_tom_utgangsram, since it alone can empty a row.
    ''' </summary>
    Private Sub Button8_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button8.Click
        If aktivtspelobjekt < 1 Then Exit Sub
        If aktivtspelobjekt > spelobjekt Then Exit Sub
        If aktivtutgangssystem < 1 Then Exit Sub
        Form7.DataGridView1.Rows(aktivtspelobjekt - 1).Cells(aktivtutgangssystem + 1).Value = " "
        utgangssystem(aktivtutgangssystem, aktivtspelobjekt, 1) = False
        utgangssystem(aktivtutgangssystem, aktivtspelobjekt, 2) = False
        utgangssystem(aktivtutgangssystem, aktivtspelobjekt, 3) = False

        For raknare99 = 1 To 252
            If aktivtspelobjekt < spelobjekt Then

                Form7.DataGridView1.Rows(aktivtspelobjekt - 1).Cells(raknare99 - 1).Selected = False

                If aktivtutgangssystem <> raknare99 - 2 Then
                    Form7.DataGridView1.Rows(aktivtspelobjekt).Cells(raknare99 - 1).Selected = True
                End If

                If aktivtutgangssystem <> raknare99 - 2 Then
                    Form7.DataGridView1.Rows(aktivtspelobjekt).Cells(raknare99 - 1).Selected = True
                End If

            End If
        Next

        Dim raknare As Integer
        Dim raknare2 As Integer

        ' finns_rad is recounted after the clear, so it shows whether the row still holds any
        ' sign, and radera_tom_utgangsram depends on that fresh value. Example: if this match held
        ' the row's last sign, all 39 flags (13 × 3) are False, finns_rad ends False and the user
        ' is asked about the filters.
        finns_rad(aktivtutgangssystem) = False
        For raknare = 1 To 13
            For raknare2 = 1 To 3
                If utgangssystem(aktivtutgangssystem, raknare, raknare2) = True Then
                    finns_rad(aktivtutgangssystem) = True
                End If
            Next
        Next


        radera_tom_utgangsram()

        ' The cursor steps down and the displays refresh only after any prompt has been answered.
        ' Up to that point, aktivtspelobjekt still points at the cleared match.
        If aktivtspelobjekt < spelobjekt Then
            aktivtspelobjekt = aktivtspelobjekt + 1
        End If
        If aktivtspelobjekt < spelobjekt + 1 Then
            Form2.Stopparedutgang()
            Visatext()
        End If

    End Sub

    ''' <summary>
    ''' Stores the full combination "1X2" with all three flags True. In Visatext this match then
    ''' counts in halvshelyor(3) and triples the shown system size.
    ''' </summary>
    Private Sub Button7_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button7.Click
        Dim r As Integer

        If aktivtspelobjekt < 1 Then Exit Sub
        finns_rad(aktivtutgangssystem) = False
        For p = 1 To 13
            For r = 1 To 3
                If utgangssystem(aktivtutgangssystem, p, r) = True Then

                    finns_rad(aktivtutgangssystem) = True
                End If
            Next r
        Next p

        If aktivtspelobjekt < spelobjekt + 1 And aktivtutgangssystem >= 1 Then
            Form7.DataGridView1.Rows(aktivtspelobjekt - 1).Cells(aktivtutgangssystem + 1).Value = "1X2"
            utgangssystem(aktivtutgangssystem, aktivtspelobjekt, 1) = True
            utgangssystem(aktivtutgangssystem, aktivtspelobjekt, 2) = True
            utgangssystem(aktivtutgangssystem, aktivtspelobjekt, 3) = True
            For raknare99 = 1 To 252
                If aktivtspelobjekt < spelobjekt Then

                    Form7.DataGridView1.Rows(aktivtspelobjekt - 1).Cells(raknare99 - 1).Selected = False
                    If aktivtutgangssystem <> raknare99 - 2 Then
                        Form7.DataGridView1.Rows(aktivtspelobjekt).Cells(raknare99 - 1).Selected = True
                    End If
                    If aktivtutgangssystem <> raknare99 - 2 Then
                        Form7.DataGridView1.Rows(aktivtspelobjekt).Cells(raknare99 - 1).Selected = True
                    End If

                End If
            Next raknare99
            If aktivtspelobjekt < spelobjekt Then
                aktivtspelobjekt = aktivtspelobjekt + 1
            End If
            If aktivtspelobjekt < spelobjekt + 1 Then
                Form2.Stopparedutgang()
                Visatext()
            End If
        End If
    End Sub

    ''' <summary>
    ''' Keeps activemovex and activemovey in step with every move. FormClosing saves the same
    ''' values.
    ''' </summary>
    Private Sub Form67_Move(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Move
        activemovex = Me.Left
        activemovey = Me.Top
    End Sub

    Private Sub PictureBox1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    ''' <summary>
    ''' Moves the cursor up one match in the same row of utgangssystem. The guard stops at
    ''' aktivtspelobjekt &lt; 2, which also keeps the grid row index aktivtspelobjekt - 2 at 0 or
    ''' more.
    ''' </summary>
    Private Sub Button13_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button13.Click
        If aktivtspelobjekt < 2 Then Exit Sub
        ' The highlight moves before the index changes. Grid row aktivtspelobjekt - 1 is
        ' deselected, and the row above is selected except column aktivtutgangssystem + 1. The
        ' test aktivtspelobjekt < 15 limits this to matches 1 to 14, and the loop covers column
        ' indexes 0 to 251.
        For raknare99 = 1 To 252
            If aktivtspelobjekt < 15 Then
                Form7.DataGridView1.Rows(aktivtspelobjekt - 1).Cells(raknare99 - 1).Selected = False

                If aktivtutgangssystem <> raknare99 - 2 Then
                    Form7.DataGridView1.Rows(aktivtspelobjekt - 2).Cells(raknare99 - 1).Selected = True
                End If

            End If
        Next raknare99
        ' The index changes only after the highlight has moved, because the loop addresses grid
        ' rows relative to the old value.
        aktivtspelobjekt = aktivtspelobjekt - 1

        ' The refresh order here is Form7.Visasystemnummer, then Visatext, then
        ' Form7.Visa_utgangsfilter. Button14 calls Visatext first.
        Form7.Visasystemnummer()
        Visatext()
        Form7.Visa_utgangsfilter()

        Label10.Text = aktivtutgangssystem
        LinkLabel1.Text = hemmalag(aktivtspelobjekt) & " - " & bortalag(aktivtspelobjekt)

        ' Setting Text fires TextChanged, which writes the box text back under the current
        ' aktivtutgangssystem. The note is therefore stored again in the slot it was read from.
        TextBox2.Text = rubrik_textmassa_urad(aktivtutgangssystem)
    End Sub

    ''' <summary>
    ''' Moves the cursor down one match. The guard lets the cursor reach spelobjekt but not pass it;
    ''' with 13 matches, 12 moves to 13 and 13 exits. The test aktivtspelobjekt &gt; 0 inside the
    ''' loop keeps grid row aktivtspelobjekt - 1 from going negative.
    ''' </summary>
    Private Sub Button14_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button14.Click
        If aktivtspelobjekt > spelobjekt - 1 Then Exit Sub
        For raknare99 = 1 To 252
            If aktivtspelobjekt < 15 And aktivtspelobjekt > 0 Then
                Form7.DataGridView1.Rows(aktivtspelobjekt - 1).Cells(raknare99 - 1).Selected = False

                If aktivtutgangssystem <> raknare99 - 2 Then
                    Form7.DataGridView1.Rows(aktivtspelobjekt).Cells(raknare99 - 1).Selected = True
                End If

            End If
        Next raknare99
        aktivtspelobjekt = aktivtspelobjekt + 1
        Visatext()
        Form7.Visasystemnummer()
        Form7.Visa_utgangsfilter()

        Label10.Text = aktivtutgangssystem
        LinkLabel1.Text = hemmalag(aktivtspelobjekt) & " - " & bortalag(aktivtspelobjekt)

        TextBox2.Text = rubrik_textmassa_urad(aktivtutgangssystem)
    End Sub

    ''' <summary>
    ''' Moves the cursor left to the previous row of utgangssystem on the same match. Row 1 is the
    ''' lowest it reaches.
    ''' </summary>
    Private Sub Button17_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button17.Click
        If aktivtutgangssystem < 2 Then Exit Sub
        aktivtutgangssystem = aktivtutgangssystem - 1

        ' Works within one grid row: each cell is deselected and then selected again, except
        ' column aktivtutgangssystem + 1 of the new row. Example: moving from row 5 to row 4
        ' leaves column index 5 unselected.
        For raknare99 = 1 To 252
            If aktivtspelobjekt < 15 Then
                Form7.DataGridView1.Rows(aktivtspelobjekt - 1).Cells(raknare99 - 1).Selected = False

                If aktivtutgangssystem <> raknare99 - 2 Then
                    Form7.DataGridView1.Rows(aktivtspelobjekt - 1).Cells(raknare99 - 1).Selected = True
                End If

            End If
        Next raknare99

        Form7.Visasystemnummer()
        Visatext()
        Form7.Visa_utgangsfilter()

        Label10.Text = aktivtutgangssystem
        LinkLabel1.Text = hemmalag(aktivtspelobjekt) & " - " & bortalag(aktivtspelobjekt)

        ' aktivtutgangssystem already holds the new row when Text is set. The TextChanged
        ' write-back therefore stores the new row's note in the new row's own slot. Loading the
        ' box before changing the index would copy the new note over the previous row's.
        TextBox2.Text = rubrik_textmassa_urad(aktivtutgangssystem)
    End Sub

    ''' <summary>
    ''' Moves the cursor right to the next row of utgangssystem. The guard stops at 249, so this
    ''' button never takes aktivtutgangssystem above 250.
    ''' </summary>
    Private Sub Button16_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button16.Click
        If aktivtutgangssystem > 249 Then Exit Sub
        aktivtutgangssystem = aktivtutgangssystem + 1

        For raknare99 = 1 To 252
            If aktivtspelobjekt < 15 Then
                Form7.DataGridView1.Rows(aktivtspelobjekt - 1).Cells(raknare99 - 1).Selected = False

                If aktivtutgangssystem <> raknare99 - 2 Then
                    Form7.DataGridView1.Rows(aktivtspelobjekt - 1).Cells(raknare99 - 1).Selected = True
                End If

            End If
        Next raknare99

        Form7.Visasystemnummer()
        Visatext()
        Form7.Visa_utgangsfilter()

        Label10.Text = aktivtutgangssystem
        LinkLabel1.Text = hemmalag(aktivtspelobjekt) & " - " & bortalag(aktivtspelobjekt)

        TextBox2.Text = rubrik_textmassa_urad(aktivtutgangssystem)
    End Sub

    ''' <summary>
    ''' Opens a page on the betting site for the current match, using the shell's default browser.
    ''' The address depends on aktivkupongnamn, and the event number is aktivtspelobjekt. The three
    ''' TOPPTIPSET variants also pass omgang as the draw and a fixed product number for each
    ''' variant.
    ''' </summary>
    Private Sub Linklabel1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles LinkLabel1.Click
        Dim klubbnamn As String = ""
        Dim klubbnamn2 As String
        Dim klubbnamn3 As String

        klubbnamn2 = hemmalag(aktivtspelobjekt)
        klubbnamn3 = bortalag(aktivtspelobjekt)

        ' Makes hyphenated copies of both team names. The Mid statement overwrites characters in
        ' place without changing a string's length. The loop bound comes from the home team's name
        ' and is applied to both copies.
        For raknare99 As Byte = 1 To Len(klubbnamn2)
            If Mid(klubbnamn2, raknare99, 1) = " " Then
                Mid(klubbnamn2, raknare99, 1) = "-"

            End If
            If Mid(klubbnamn2, raknare99, 1) = "." Then
                Mid(klubbnamn2, raknare99, 1) = ""
            End If

            If Mid(klubbnamn3, raknare99, 1) = " " Then
                Mid(klubbnamn3, raknare99, 1) = "-"
            End If
            If Mid(klubbnamn3, raknare99, 1) = "." Then
                Mid(klubbnamn3, raknare99, 1) = ""
            End If
        Next
        ' At most one of these tests matches. If aktivkupongnamn matches none of them, klubbnamn
        ' stays the empty string it was declared with, and that is what gets passed on.
        If aktivkupongnamn = "STRYKTIPSET" Then klubbnamn = "https://spela.svenskaspel.se/stryktipset/statistik?event=" & aktivtspelobjekt
        If aktivkupongnamn = "EUROPATIPSET" Then klubbnamn = "https://spela.svenskaspel.se/europatipset/statistik?event=" & aktivtspelobjekt

        If aktivkupongnamn = "TOPPTIPSET" Then klubbnamn = "https://spela.svenskaspel.se/topptipset/?draw=" & omgang & "&product=" & 25 & "&event=" & aktivtspelobjekt
        If aktivkupongnamn = "TOPPTIPSETEUROPA" Then klubbnamn = "https://spela.svenskaspel.se/topptipset/?draw=" & omgang & "&product=" & 24 & "&event=" & aktivtspelobjekt
        If aktivkupongnamn = "TOPPTIPSETSTRYK" Then klubbnamn = "https://spela.svenskaspel.se/topptipset/?draw=" & omgang & "&product=" & 23 & "&event=" & aktivtspelobjekt

        If aktivkupongnamn = "POWERPLAY" Then klubbnamn = "https://spela.svenskaspel.se/powerplay/?event=" & aktivtspelobjekt

        ' On .NET Framework, Process.Start with a single string uses shell execution, so an
        ' address is opened by the default browser.
        System.Diagnostics.Process.Start(klubbnamn)


    End Sub

    Private Sub Button21_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    ''' <summary>
    ''' After a Yes/No prompt, deletes the signs of row aktivtutgangssystem for all matches but
    ''' leaves its filter settings untouched. Button30 does the same and also calls raderafilter.
    ''' </summary>
    Private Sub Button9_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button9.Click
        Dim raknare As Integer
        Dim hjalp As String
        finns_rad(aktivtutgangssystem) = False

        ' Moves the form to the top edge of the screen before the prompt appears. The Move handler
        ' records the new position.
        Me.Top = 0

        hjalp = MsgBox("Utgångssystemet kopplat till utgångssystem nr:" & aktivtutgangssystem & " kommer att raderas. Filter kommer att inaktiveras och vara synligt." & vbNewLine & vbNewLine & "Vill du radera systemet", MsgBoxStyle.YesNo + MsgBoxStyle.Question, "Radera utgångssystem")
        If hjalp = vbYes Then

            ' Only matches 1..spelobjekt are cleared. Each grid cell gets an empty string, while
            ' Button8 writes a single space.
            For raknare = 1 To spelobjekt
                utgangssystem(aktivtutgangssystem, raknare, 1) = False
                utgangssystem(aktivtutgangssystem, raknare, 2) = False
                utgangssystem(aktivtutgangssystem, raknare, 3) = False

                Form7.DataGridView1.Rows(raknare - 1).Cells(aktivtutgangssystem + 1).Value = ""
            Next

            ' Refreshes the grid number, this form's labels, Form7's filter view and Form2, in
            ' that order, so every display shows the cleared row.
            Form7.Visasystemnummer()
            Visatext()
            Form7.Visa_utgangsfilter()
            Form2.Stopparedutgang()

        End If

    End Sub
    ''' <summary>
    ''' Resets the filter data stored for row aktivtutgangssystem. The 200 utgangsfilter slots are
    ''' set to 0, and each per-count flag array is reset over the index range used for it. Button30
    ''' calls this after the signs are cleared and before the refresh, so the displays show the
    ''' reset state.
    ''' </summary>
    Public Sub raderafilter()
        Dim raknare As Integer
        Dim raknare2 As Integer
        Dim raknare3 As Integer
        Dim raknare4 As Integer
        Dim raknare5 As Integer

        For raknare = 1 To 200
            utgangsfilter(aktivtutgangssystem, raknare) = 0
        Next

        ' The per-count arrays indexed 0 to 13 share one loop. The loops that follow use smaller
        ' upper bounds (11, 10, 9, 7, 6, 4, 3, 2 and 1), one bound per group of arrays.
        For raknare = 0 To 13

            antalutips_utgangssystem(aktivtutgangssystem, raknare) = False
            antalutips_utgangssystem_ettor(aktivtutgangssystem, raknare) = False
            antalutips_utgangssystem_kryss(aktivtutgangssystem, raknare) = False
            antalutips_utgangssystem_tvaor(aktivtutgangssystem, raknare) = False
            antalutips_utgangssystem_ekt(aktivtutgangssystem, raknare) = False


            antalfoljder_utgangssystem(aktivtutgangssystem, raknare) = False
            antalfoljderettor_utgangssystem(aktivtutgangssystem, raknare) = False
            antalfoljderkryss_utgangssystem(aktivtutgangssystem, raknare) = False
            antalfoljdertvaor_utgangssystem(aktivtutgangssystem, raknare) = False
            antalfoljderekt_utgangssystem(aktivtutgangssystem, raknare) = False


            antallucka_utgangssystem(aktivtutgangssystem, raknare) = False
            antallucka_utgangssystem_ettor(aktivtutgangssystem, raknare) = False
            antallucka_utgangssystem_kryss(aktivtutgangssystem, raknare) = False
            antallucka_utgangssystem_tvaor(aktivtutgangssystem, raknare) = False
            antallucka_utgangssystem_ekt(aktivtutgangssystem, raknare) = False
            antal_serie_1x2_singlar_utgangssystem(aktivtutgangssystem, raknare) = False
            antaluppkomster_utgangssystem(aktivtutgangssystem, raknare) = False
        Next
        For raknare = 0 To 11
            antal3tkn_utgangssystem(aktivtutgangssystem, raknare) = False
        Next
        For raknare = 0 To 10
            antal4tkn_utgangssystem(aktivtutgangssystem, raknare) = False
        Next
        For raknare = 0 To 9
            antal2tkn_utgangssystem(aktivtutgangssystem, raknare) = False
        Next
        For raknare = 0 To 7
            antal_serie_1x2_uradsinglar_utgangssystem(aktivtutgangssystem, raknare) = False
        Next
        For raknare = 0 To 6
            antal_serie_1x2_dubbletter_utgangssystem(aktivtutgangssystem, raknare) = False
        Next
        For raknare = 0 To 4
            antal_serie_1x2_tripplar_utgangssystem(aktivtutgangssystem, raknare) = False
            antal_serie_1x2_uraddubbletter_utgangssystem(aktivtutgangssystem, raknare) = False
        Next
        For raknare = 0 To 3
            antal_serie_1x2_fyrlingar_utgangssystem(aktivtutgangssystem, raknare) = False
            antal_serie_1x2_uradtripplar_utgangssystem(aktivtutgangssystem, raknare) = False
        Next
        For raknare = 0 To 2
            antal_serie_1x2_femlingar_utgangssystem(aktivtutgangssystem, raknare) = False
            antal_serie_1x2_sexlingar_utgangssystem(aktivtutgangssystem, raknare) = False
            antal_serie_1x2_uradfyrlingar_utgangssystem(aktivtutgangssystem, raknare) = False
            antal_serie_1x2_uradfemlingar_utgangssystem(aktivtutgangssystem, raknare) = False
            antal_serie_1x2_uradsexlingar_utgangssystem(aktivtutgangssystem, raknare) = False
        Next
        For raknare = 0 To 1
            antal_serie_1x2_sjulingar_utgangssystem(aktivtutgangssystem, raknare) = False
            antal_serie_1x2_attlingar_utgangssystem(aktivtutgangssystem, raknare) = False
            antal_serie_1x2_niolingar_utgangssystem(aktivtutgangssystem, raknare) = False
            antal_serie_1x2_tiolingar_utgangssystem(aktivtutgangssystem, raknare) = False
            antal_serie_1x2_elvingar_utgangssystem(aktivtutgangssystem, raknare) = False
            antal_serie_1x2_tolvingar_utgangssystem(aktivtutgangssystem, raknare) = False
            antal_serie_1x2_trettlingar_utgangssystem(aktivtutgangssystem, raknare) = False
            antal_serie_1x2_uradsjulingar_utgangssystem(aktivtutgangssystem, raknare) = False
            antal_serie_1x2_uradattlingar_utgangssystem(aktivtutgangssystem, raknare) = False
            antal_serie_1x2_uradniolingar_utgangssystem(aktivtutgangssystem, raknare) = False
            antal_serie_1x2_uradtiolingar_utgangssystem(aktivtutgangssystem, raknare) = False
            antal_serie_1x2_uradelvingar_utgangssystem(aktivtutgangssystem, raknare) = False
            antal_serie_1x2_uradtolvingar_utgangssystem(aktivtutgangssystem, raknare) = False
            antal_serie_1x2_uradtrettlingar_utgangssystem(aktivtutgangssystem, raknare) = False
        Next

        ' sorterade_kombinationer_utgangssystem is cleared over indexes 0..spelobjekt in each of
        ' its three dimensions. With spelobjekt = 13 that is 14^3 = 2744 entries.
        For raknare = 0 To spelobjekt
            For raknare2 = 0 To spelobjekt
                For raknare3 = 0 To spelobjekt
                    sorterade_kombinationer_utgangssystem(aktivtutgangssystem, raknare, raknare2, raknare3) = False
                Next
            Next
        Next

        ' The four type arrays are cleared for indexes 0 to 50, and diff_diff for indexes 1 to 27.
        For raknare = 0 To 50
            antal_filtertyper_utgangsram(aktivtutgangssystem, raknare) = False
            antal_sekvenstyper_utgangsram(aktivtutgangssystem, raknare) = False
            antal_inverstyper_utgangsram(aktivtutgangssystem, raknare) = False
            antal_inversertyper_utgangsram(aktivtutgangssystem, raknare) = False
        Next

        For raknare = 1 To 27
            diff_diff(aktivtutgangssystem, raknare) = False
        Next
    End Sub
    Public Sub radera_antal_utgangstips()
    End Sub
    Private Sub Button25_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    ''' <summary>
    ''' Returns to the compact layout set in Load. Only Panel1 is in view, and Panel2, Panel3 and
    ''' Panel8 are pushed off to the left.
    ''' </summary>
    Private Sub Button20_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button20.Click
        Me.Width = 165
        Me.Height = 330
        Panel2.Left = -524
        Panel3.Left = -524
        Panel8.Left = -524
        Panel1.Left = 0

    End Sub


    ''' <summary>
    ''' Sets up the wider view with the 330-pixel height. Panel2 and Panel8 (position, odds and size
    ''' boxes) sit at the left, and the sign pad moves to x = 255. Panel3 stays off-screen, and the
    ''' note panel stays below the visible area.
    ''' </summary>
    Private Sub Button19_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button19.Click
        Me.Width = 424
        Me.Height = 330
        Panel2.Left = 0
        Panel3.Left = -524
        Panel8.Left = 0
        Panel1.Left = 255
    End Sub

    ''' <summary>
    ''' Brings every panel into view. The height rises to 477 so Panel3 (top at 289) and Panel5 (top
    ''' at 331, 108 pixels high) fit below the others.
    ''' </summary>
    Private Sub Button25_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button25.Click
        Panel2.Left = 0
        Panel3.Left = 0
        Panel8.Left = 0
        Panel1.Left = 255
        Me.Width = 424
        Me.Height = 477
    End Sub


    ''' <summary>
    ''' Wipes everything after a Yes/No prompt by calling Form2's Nollstallutgang, Hamtavarden and
    ''' Stopparedutgang in that order. finns_rad for the current row is recounted first over 13
    ''' matches, as the sign buttons do.
    ''' </summary>
    Private Sub Button22_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button22.Click
        Dim jan As Integer
        Dim p As Integer
        Dim knapp As Integer

        finns_rad(aktivtutgangssystem) = False

        Me.Top = 0

        For p = 1 To 13
            For jan = 1 To 3
                If utgangssystem(aktivtutgangssystem, p, jan) = True Then

                    finns_rad(aktivtutgangssystem) = True
                End If
            Next jan
        Next p

        knapp = MsgBox("Vill du radera alla utgångsfiltren.", MsgBoxStyle.YesNo + MsgBoxStyle.Question, "Allt raderas")
        If knapp = vbYes Then
            Form2.Nollstallutgang()
            Form2.Hamtavarden()
            Form2.Stopparedutgang()

        End If


    End Sub

    Private Sub Panel8_Paint(ByVal sender As System.Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles Panel8.Paint

    End Sub

    Private Sub LinkLabel1_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LinkLabel1.LinkClicked

    End Sub

    Private Sub Button28_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Me.Width = 420
        Me.Height = 477

        Panel2.Left = 0
        Panel3.Left = 0
        Panel8.Left = 0
        Panel1.Left = 255

    End Sub


    ''' <summary>
    ''' Every keystroke and every assignment to Text in code stores the box text as the note of row
    ''' aktivtutgangssystem. The navigation and delete handlers that set Text therefore also update
    ''' the stored note.
    ''' </summary>
    Private Sub TextBox2_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox2.TextChanged
        rubrik_textmassa_urad(aktivtutgangssystem) = TextBox2.Text
    End Sub


    ''' <summary>
    ''' Setting Text to empty fires TextChanged, which empties the stored note for this row. The
    ''' copy flag is cleared directly, and again through CheckedChanged when the box was ticked.
    ''' </summary>
    Private Sub Button26_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button26.Click
        TextBox2.Text = ""
        rubrik_textmassa_urad_aktiv(aktivtutgangssystem) = False
        CheckBox1.Checked = False

    End Sub

    ''' <summary>
    ''' After a prompt, empties the note, the textmassa_urad entry and the copy flag for rows 1 to
    ''' 200. TextBox2 is cleared first, and through TextChanged that also empties the current row's
    ''' note. Unticking CheckBox1 inside the loop only has an effect on the first pass.
    ''' </summary>
    Private Sub Button27_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button27.Click
        Dim knapp As Integer
        Me.Top = 0
        knapp = MsgBox("Vill du radera alla texinmatningar", MsgBoxStyle.YesNo + MsgBoxStyle.Question, "Radera text")
        If knapp = vbYes Then
            TextBox2.Text = ""
            For raknare = 1 To 200
                rubrik_textmassa_urad(raknare) = ""
                textmassa_urad(raknare) = ""
                rubrik_textmassa_urad_aktiv(raknare) = False
                CheckBox1.Checked = False
            Next
        End If
    End Sub
    ''' <summary>
    ''' Copies a block of utgangssystem into klipput_matris for a later paste. The block spans rows
    ''' klipput_minx..klipput_maxx and matches klipput_miny..klipput_maxy, and is stored from index
    ''' 1 so it can be pasted anywhere. Each row's note and copy flag come along. Example: rows 3-5
    ''' and matches 2-4 become klipput_matris(1..3, 1..3, ·), with both counts set to 3.
    ''' </summary>
    Private Sub Button28_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button28.Click
        ' raddkou and matchkou are 1-based offsets within the block. As Byte they hold values up
        ' to 255.
        Dim raddkou As Byte
        Dim matchkou As Byte

        ' A klipput_minx below 1 means no block has been marked, so nothing is copied.
        If aktivtspelobjekt < 1 Then Exit Sub
        If klipput_minx < 1 Then Exit Sub
        raddkou = 0
        For raknare = klipput_minx To klipput_maxx
            raddkou = raddkou + 1
            matchkou = 0
            For raknare2 = klipput_miny To klipput_maxy
                matchkou = matchkou + 1
                klipput_matris(raddkou, matchkou, 1) = utgangssystem(raknare, raknare2, 1)
                klipput_matris(raddkou, matchkou, 2) = utgangssystem(raknare, raknare2, 2)
                klipput_matris(raddkou, matchkou, 3) = utgangssystem(raknare, raknare2, 3)
            Next
            klipput_rubrik_textmassa_urad(raddkou) = rubrik_textmassa_urad(raknare)
            klipput_rubrik_textmassa_urad_aktiv(raddkou) = rubrik_textmassa_urad_aktiv(raknare)
        Next

        klipput_antalmatcher = 1 + klipput_maxy - klipput_miny
        klipput_antalrader = 1 + klipput_maxx - klipput_minx
    End Sub

    ''' <summary>
    ''' Pastes the copied block with its top-left corner at row klistra_x and match klistra_y. It
    ''' writes the flags, the grid text, the notes and the copy flags, then handles any pasted row
    ''' that ends up with no signs.
    ''' </summary>
    Private Sub Button29_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button29.Click
        ' On Error Resume Next makes any failing statement, such as an index beyond an array or
        ' the grid, be skipped silently, and the paste carries on with the next statement.
        On Error Resume Next
        ' Both klipput_minx and klipput_miny must be at least 1; otherwise nothing is pasted.
        If klipput_minx < 1 Then Exit Sub
        If klipput_miny < 1 Then Exit Sub
        Dim raddkou As Integer
        Dim matchkou As Integer
        Dim raknare As Integer
        Dim raknare2 As Integer
        Dim behallare As Byte

        For raknare = 1 To klipput_antalrader
            raddkou = klistra_x + raknare - 1

            For raknare2 = 1 To klipput_antalmatcher
                matchkou = klistra_y + raknare2 - 1
                ' Matches beyond spelobjekt are skipped, so a block pasted near the bottom is cut
                ' off. Example: klistra_y = 12, a three-match block and spelobjekt = 13 write
                ' matches 12 and 13 and drop the third.
                If matchkou <= spelobjekt Then
                    utgangssystem(raddkou, matchkou, 1) = klipput_matris(raknare, raknare2, 1)
                    utgangssystem(raddkou, matchkou, 2) = klipput_matris(raknare, raknare2, 2)
                    utgangssystem(raddkou, matchkou, 3) = klipput_matris(raknare, raknare2, 3)

                    ' Each of the eight possible flag triples maps to the same padded text the
                    ' sign buttons write. An all-False triple gives an empty cell.
                    If utgangssystem(raddkou, matchkou, 1) = True And utgangssystem(raddkou, matchkou, 2) = False And utgangssystem(raddkou, matchkou, 3) = False Then
                        Form7.DataGridView1.Rows(matchkou - 1).Cells(raddkou + 1).Value = "1"
                    End If
                    If utgangssystem(raddkou, matchkou, 1) = False And utgangssystem(raddkou, matchkou, 2) = True And utgangssystem(raddkou, matchkou, 3) = False Then
                        Form7.DataGridView1.Rows(matchkou - 1).Cells(raddkou + 1).Value = "  X"
                    End If
                    If utgangssystem(raddkou, matchkou, 1) = False And utgangssystem(raddkou, matchkou, 2) = False And utgangssystem(raddkou, matchkou, 3) = True Then
                        Form7.DataGridView1.Rows(matchkou - 1).Cells(raddkou + 1).Value = "     2"
                    End If
                    If utgangssystem(raddkou, matchkou, 1) = True And utgangssystem(raddkou, matchkou, 2) = True And utgangssystem(raddkou, matchkou, 3) = False Then
                        Form7.DataGridView1.Rows(matchkou - 1).Cells(raddkou + 1).Value = "1X"
                    End If
                    If utgangssystem(raddkou, matchkou, 1) = True And utgangssystem(raddkou, matchkou, 2) = False And utgangssystem(raddkou, matchkou, 3) = True Then
                        Form7.DataGridView1.Rows(matchkou - 1).Cells(raddkou + 1).Value = "1  2"
                    End If
                    If utgangssystem(raddkou, matchkou, 1) = False And utgangssystem(raddkou, matchkou, 2) = True And utgangssystem(raddkou, matchkou, 3) = True Then
                        Form7.DataGridView1.Rows(matchkou - 1).Cells(raddkou + 1).Value = "  X2"

                    End If
                    If utgangssystem(raddkou, matchkou, 1) = True And utgangssystem(raddkou, matchkou, 2) = True And utgangssystem(raddkou, matchkou, 3) = True Then
                        Form7.DataGridView1.Rows(matchkou - 1).Cells(raddkou + 1).Value = "1X2"
                    End If
                    If utgangssystem(raddkou, matchkou, 1) = False And utgangssystem(raddkou, matchkou, 2) = False And utgangssystem(raddkou, matchkou, 3) = False Then
                        Form7.DataGridView1.Rows(matchkou - 1).Cells(raddkou + 1).Value = ""

                    End If
                End If
            Next
            ' The note and copy flag travel with the row and overwrite whatever the target row
            ' held.
            rubrik_textmassa_urad(raddkou) = klipput_rubrik_textmassa_urad(raknare)
            rubrik_textmassa_urad_aktiv(raddkou) = klipput_rubrik_textmassa_urad_aktiv(raknare)
        Next

        ' Each pasted row is checked over matches 1..spelobjekt. behallare counts the empty
        ' matches, and a count equal to spelobjekt means the row holds no signs. Example: pasting
        ' an all-empty two-row block at row 7 with spelobjekt = 13 gives a prompt for row 7, then
        ' one for row 8.
        For raddkou = klistra_x To klistra_x + klipput_antalrader - 1
            behallare = 0
            For raknare2 = 1 To spelobjekt
                If utgangssystem(raddkou, raknare2, 1) = False And utgangssystem(raddkou, raknare2, 2) = False And utgangssystem(raddkou, raknare2, 3) = False Then

                    behallare = behallare + 1
                    finns_rad(raddkou) = False
                End If
            Next
            If behallare = spelobjekt Then
                ' aktivtutgangssystem is switched to the empty row because radera_tom_utgangsram
                ' works only on the current row. It is not switched back, so after the paste the
                ' cursor sits on the last empty pasted row.
                aktivtutgangssystem = raddkou

                radera_tom_utgangsram()


            End If
        Next
        ' Refreshes the displays once, for the final cursor position.
        Visatext()

    End Sub

    ''' <summary>
    ''' Works like Button9 but also resets the filters: the signs of the current row are cleared for
    ''' all matches, raderafilter runs, and then the same refresh sequence follows.
    ''' </summary>
    Private Sub Button30_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button30.Click
        Dim raknare As Integer
        Dim hjalp As String
        Dim p As Integer
        Dim r As Integer
        ' finns_rad is recounted over 13 matches before the prompt, so it reflects the row as it
        ' stood before the deletion.
        finns_rad(aktivtutgangssystem) = False

        Me.Top = 0

        For p = 1 To 13
            For r = 1 To 3
                If utgangssystem(aktivtutgangssystem, p, r) = True Then
                    finns_rad(aktivtutgangssystem) = True
                End If
            Next r
        Next p

        hjalp = MsgBox("Utgångssystemet och filter kopplat till utgångstipd nr:" & aktivtutgangssystem & " kommer att raderas." & vbNewLine & vbNewLine & "Vill du radera system och filter", MsgBoxStyle.YesNo + MsgBoxStyle.Question, "Radera alla inställningar")
        If hjalp = vbYes Then

            For raknare = 1 To spelobjekt
                utgangssystem(aktivtutgangssystem, raknare, 1) = False
                utgangssystem(aktivtutgangssystem, raknare, 2) = False
                utgangssystem(aktivtutgangssystem, raknare, 3) = False

                Form7.DataGridView1.Rows(raknare - 1).Cells(aktivtutgangssystem + 1).Value = ""
            Next


            ' raderafilter runs after the signs are cleared and before Visatext and
            ' Visa_utgangsfilter, so both refreshes show the emptied row with its filters reset.
            raderafilter()
            Form7.Visasystemnummer()
            Visatext()
            Form7.Visa_utgangsfilter()


            Form2.Stopparedutgang()

        End If

    End Sub

    ''' <summary>
    ''' Mirrors the tick into rubrik_textmassa_urad_aktiv for the current row. Button28 copies this
    ''' flag and Button29 pastes it along with the note.
    ''' </summary>
    Private Sub CheckBox1_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBox1.CheckedChanged
        If CheckBox1.Checked = True Then
            rubrik_textmassa_urad_aktiv(aktivtutgangssystem) = True
        Else
            rubrik_textmassa_urad_aktiv(aktivtutgangssystem) = False
        End If
    End Sub

End Class
