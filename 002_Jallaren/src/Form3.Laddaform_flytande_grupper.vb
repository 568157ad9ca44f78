Imports System.Data.OleDb
Imports System.Data.SqlClient
Imports System.Runtime.Serialization.Formatters.Binary
Partial Public Class Form3
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Prepares the Form70 filter dialog from stored state without changing that state. It bounds
    ''' sixty NumericUpDown spinners to 0–250 and appends four rows to DataGridView5 on Form17. It
    ''' then places Form70 at (140, 0) and copies the 4×30 table flytande_gruppfilter onto 120
    ''' checkboxes, one cell per box. The table is only read here. Each cell decides both a box's
    ''' Checked value and its background: LightGreen when ticked, and a colour that alternates by
    ''' group when unticked.
    ''' </summary>
    Sub Laddaform70()
        ' Every Minimum is set before any Maximum. NumericUpDown keeps Minimum ≤ Maximum by moving
        ' the other bound when one crosses it. It also pulls Value into the new range, so a
        ' spinner whose Value was −5 now reads 0. Lowering Minimum to 0 can only move Maximum when
        ' Maximum was below 0, and in that case Maximum becomes 0.
        Form70.NumericUpDown1.Minimum = 0
        Form70.NumericUpDown2.Minimum = 0
        Form70.NumericUpDown3.Minimum = 0
        Form70.NumericUpDown4.Minimum = 0
        Form70.NumericUpDown5.Minimum = 0
        Form70.NumericUpDown6.Minimum = 0
        Form70.NumericUpDown7.Minimum = 0
        Form70.NumericUpDown8.Minimum = 0
        Form70.NumericUpDown9.Minimum = 0
        Form70.NumericUpDown10.Minimum = 0

        ' Spinners 11–20 get the same lower bound. The numbering runs from 1 to 60 with no gaps,
        ' and any spinner outside that run keeps whatever bounds the designer gave it.
        Form70.NumericUpDown11.Minimum = 0
        Form70.NumericUpDown12.Minimum = 0
        Form70.NumericUpDown13.Minimum = 0
        Form70.NumericUpDown14.Minimum = 0
        Form70.NumericUpDown15.Minimum = 0
        Form70.NumericUpDown16.Minimum = 0
        Form70.NumericUpDown17.Minimum = 0
        Form70.NumericUpDown18.Minimum = 0
        Form70.NumericUpDown19.Minimum = 0
        Form70.NumericUpDown20.Minimum = 0

        ' Each assignment that actually changes a spinner's Value raises ValueChanged on that
        ' spinner. Any handler wired to these controls can therefore run during this setup, once
        ' for each spinner that gets clamped.
        Form70.NumericUpDown21.Minimum = 0
        Form70.NumericUpDown22.Minimum = 0
        Form70.NumericUpDown23.Minimum = 0
        Form70.NumericUpDown24.Minimum = 0
        Form70.NumericUpDown25.Minimum = 0
        Form70.NumericUpDown26.Minimum = 0
        Form70.NumericUpDown27.Minimum = 0
        Form70.NumericUpDown28.Minimum = 0
        Form70.NumericUpDown29.Minimum = 0
        Form70.NumericUpDown30.Minimum = 0

        ' With Minimum at 0, typed text below zero is pulled up to 0 when the control validates
        ' its text. The spinner's up and down buttons stop at 0.
        Form70.NumericUpDown31.Minimum = 0
        Form70.NumericUpDown32.Minimum = 0
        Form70.NumericUpDown33.Minimum = 0
        Form70.NumericUpDown34.Minimum = 0
        Form70.NumericUpDown35.Minimum = 0
        Form70.NumericUpDown36.Minimum = 0
        Form70.NumericUpDown37.Minimum = 0
        Form70.NumericUpDown38.Minimum = 0
        Form70.NumericUpDown39.Minimum = 0
        Form70.NumericUpDown40.Minimum = 0

        ' For spinners 41–50, as for the rest, only the bounds change. Value, Increment and
        ' DecimalPlaces keep their designer settings, apart from Value being clamped into the new
        ' range.
        Form70.NumericUpDown41.Minimum = 0
        Form70.NumericUpDown42.Minimum = 0
        Form70.NumericUpDown43.Minimum = 0
        Form70.NumericUpDown44.Minimum = 0
        Form70.NumericUpDown45.Minimum = 0
        Form70.NumericUpDown46.Minimum = 0
        Form70.NumericUpDown47.Minimum = 0
        Form70.NumericUpDown48.Minimum = 0
        Form70.NumericUpDown49.Minimum = 0
        Form70.NumericUpDown50.Minimum = 0

        ' This is the last block of minimums. After it every spinner has Minimum 0, so none of the
        ' Maximum assignments to 250 below can fall beneath Minimum or move it.
        Form70.NumericUpDown51.Minimum = 0
        Form70.NumericUpDown52.Minimum = 0
        Form70.NumericUpDown53.Minimum = 0
        Form70.NumericUpDown54.Minimum = 0
        Form70.NumericUpDown55.Minimum = 0
        Form70.NumericUpDown56.Minimum = 0
        Form70.NumericUpDown57.Minimum = 0
        Form70.NumericUpDown58.Minimum = 0
        Form70.NumericUpDown59.Minimum = 0
        Form70.NumericUpDown60.Minimum = 0





        ' The same sixty spinners are now capped at 250. A Value above the cap, for example 300,
        ' is lowered to 250 by this assignment, while a Value of 120 is left alone. With Minimum
        ' already 0, the valid range is 0 to 250 inclusive, which is 251 whole values when
        ' DecimalPlaces is 0.
        Form70.NumericUpDown1.Maximum = 250
        Form70.NumericUpDown2.Maximum = 250
        Form70.NumericUpDown3.Maximum = 250
        Form70.NumericUpDown4.Maximum = 250
        Form70.NumericUpDown5.Maximum = 250
        Form70.NumericUpDown6.Maximum = 250
        Form70.NumericUpDown7.Maximum = 250
        Form70.NumericUpDown8.Maximum = 250
        Form70.NumericUpDown9.Maximum = 250
        Form70.NumericUpDown10.Maximum = 250

        ' Assigning a bound equal to the one already held leaves the spinner unchanged. Calling
        ' this method again on an already prepared dialog therefore changes nothing in these
        ' spinners.
        Form70.NumericUpDown11.Maximum = 250
        Form70.NumericUpDown12.Maximum = 250
        Form70.NumericUpDown13.Maximum = 250
        Form70.NumericUpDown14.Maximum = 250
        Form70.NumericUpDown15.Maximum = 250
        Form70.NumericUpDown16.Maximum = 250
        Form70.NumericUpDown17.Maximum = 250
        Form70.NumericUpDown18.Maximum = 250
        Form70.NumericUpDown19.Maximum = 250
        Form70.NumericUpDown20.Maximum = 250

        ' For spinners 21–30, typed input above 250 is capped to 250 when the control validates
        ' its text. The limit is held by the control itself.
        Form70.NumericUpDown21.Maximum = 250
        Form70.NumericUpDown22.Maximum = 250
        Form70.NumericUpDown23.Maximum = 250
        Form70.NumericUpDown24.Maximum = 250
        Form70.NumericUpDown25.Maximum = 250
        Form70.NumericUpDown26.Maximum = 250
        Form70.NumericUpDown27.Maximum = 250
        Form70.NumericUpDown28.Maximum = 250
        Form70.NumericUpDown29.Maximum = 250
        Form70.NumericUpDown30.Maximum = 250

        ' Spinners 31–40. Keep this list in step with the Minimum block above. A spinner that
        ' appears in only one of the two lists ends up with one bound from the designer and the
        ' other from this method.
        Form70.NumericUpDown31.Maximum = 250
        Form70.NumericUpDown32.Maximum = 250
        Form70.NumericUpDown33.Maximum = 250
        Form70.NumericUpDown34.Maximum = 250
        Form70.NumericUpDown35.Maximum = 250
        Form70.NumericUpDown36.Maximum = 250
        Form70.NumericUpDown37.Maximum = 250
        Form70.NumericUpDown38.Maximum = 250
        Form70.NumericUpDown39.Maximum = 250
        Form70.NumericUpDown40.Maximum = 250

        ' Minimum and Maximum are Decimal properties, so the integer literals 0 and 250 are
        ' widened to Decimal implicitly.
        Form70.NumericUpDown41.Maximum = 250
        Form70.NumericUpDown42.Maximum = 250
        Form70.NumericUpDown43.Maximum = 250
        Form70.NumericUpDown44.Maximum = 250
        Form70.NumericUpDown45.Maximum = 250
        Form70.NumericUpDown46.Maximum = 250
        Form70.NumericUpDown47.Maximum = 250
        Form70.NumericUpDown48.Maximum = 250
        Form70.NumericUpDown49.Maximum = 250
        Form70.NumericUpDown50.Maximum = 250

        ' Spinners 51–60 complete the sixty. From here to the end, the method no longer touches
        ' any spinner.
        Form70.NumericUpDown51.Maximum = 250
        Form70.NumericUpDown52.Maximum = 250
        Form70.NumericUpDown53.Maximum = 250
        Form70.NumericUpDown54.Maximum = 250
        Form70.NumericUpDown55.Maximum = 250
        Form70.NumericUpDown56.Maximum = 250
        Form70.NumericUpDown57.Maximum = 250
        Form70.NumericUpDown58.Maximum = 250
        Form70.NumericUpDown59.Maximum = 250
        Form70.NumericUpDown60.Maximum = 250


        ' This adds the rows to Form17's grid, not to Form70. Rows.Add(count) always appends, so
        ' each call grows the grid by four: an empty grid has 4 rows after one call and 8 after
        ' two. The call throws InvalidOperationException if the grid has no columns or is bound to
        ' a DataSource. In that case the placement and checkbox steps below do not run, and the
        ' spinner bounds already set stay as they are.
        Form17.DataGridView5.Rows.Add(4)

        ' Left 140 and Top 0 put Form70's top-left corner at pixel (140, 0). For a top-level
        ' window these are screen coordinates, so the dialog sits against the top edge of the
        ' screen, 140 pixels in from the left.
        Form70.Left = 140
        ' Setting Left and then Top has the same effect as assigning Location = New Point(140, 0).
        ' If the form is already visible, it moves at once.
        Form70.Top = 0


        ' From here on, cell (g, j), with g from 1 to 4 and j from 1 to 30, drives exactly one
        ' checkbox. Group 1 uses CheckBox(j + 4), so (1,1) is CheckBox5 and (1,30) is CheckBox34.
        ' Only the value True ticks a box; any other value takes the Else branch and unticks it.
        ' Index 0 is never read in either dimension. If the array is smaller than (4, 30), the
        ' first out-of-range read throws IndexOutOfRangeException and the boxes after it keep
        ' their old state.
        If flytande_gruppfilter(1, 1) = True Then
            Form70.CheckBox5.Checked = True
            ' Both branches set Checked and BackColor. As far as this method goes, each box
            ' therefore ends with a colour that matches its state whatever it showed before:
            ' LightGreen when ticked and Lavender when unticked in this group.
            Form70.CheckBox5.BackColor = Color.LightGreen
        Else
            Form70.CheckBox5.BackColor = Color.Lavender
            ' Setting Checked raises CheckedChanged only when the value actually changes. Handlers
            ' on these boxes therefore run only for cells whose stored state differs from what the
            ' box showed before.
            Form70.CheckBox5.Checked = False
        End If

        ' Cell (1,2) maps to CheckBox6, keeping the offset of 4 that holds for the whole first
        ' group.
        If flytande_gruppfilter(1, 2) = True Then
            Form70.CheckBox6.BackColor = Color.LightGreen
            Form70.CheckBox6.Checked = True

        Else
            Form70.CheckBox6.BackColor = Color.Lavender
            Form70.CheckBox6.Checked = False

        End If
        If flytande_gruppfilter(1, 3) = True Then
            Form70.CheckBox7.BackColor = Color.LightGreen
            Form70.CheckBox7.Checked = True
        Else
            Form70.CheckBox7.BackColor = Color.Lavender
            Form70.CheckBox7.Checked = False

        End If
        ' Cell (1,4) maps to 4 + 4, which is CheckBox8.
        If flytande_gruppfilter(1, 4) = True Then
            Form70.CheckBox8.BackColor = Color.LightGreen
            Form70.CheckBox8.Checked = True
        Else
            Form70.CheckBox8.BackColor = Color.Lavender
            Form70.CheckBox8.Checked = False

        End If

        If flytande_gruppfilter(1, 5) = True Then
            Form70.CheckBox9.BackColor = Color.LightGreen
            Form70.CheckBox9.Checked = True

        Else
            Form70.CheckBox9.BackColor = Color.Lavender
            Form70.CheckBox9.Checked = False

        End If
        ' Cell (1,6) maps to CheckBox10, the first two-digit box in this group. The offset is
        ' still 4.
        If flytande_gruppfilter(1, 6) = True Then
            Form70.CheckBox10.BackColor = Color.LightGreen
            Form70.CheckBox10.Checked = True

        Else
            Form70.CheckBox10.BackColor = Color.Lavender
            Form70.CheckBox10.Checked = False

        End If
        If flytande_gruppfilter(1, 7) = True Then
            Form70.CheckBox11.BackColor = Color.LightGreen
            Form70.CheckBox11.Checked = True

        Else
            Form70.CheckBox11.BackColor = Color.Lavender
            Form70.CheckBox11.Checked = False

        End If
        If flytande_gruppfilter(1, 8) = True Then
            Form70.CheckBox12.BackColor = Color.LightGreen
            Form70.CheckBox12.Checked = True

        Else
            Form70.CheckBox12.BackColor = Color.Lavender
            Form70.CheckBox12.Checked = False

        End If
        If flytande_gruppfilter(1, 9) = True Then
            Form70.CheckBox13.BackColor = Color.LightGreen
            Form70.CheckBox13.Checked = True

        Else
            Form70.CheckBox13.BackColor = Color.Lavender
            Form70.CheckBox13.Checked = False

        End If
        ' In this block Checked is assigned before BackColor, the reverse of most blocks. The
        ' final state is the same either way. A CheckedChanged handler that runs during the
        ' Checked assignment would still see the box's previous colour.
        If flytande_gruppfilter(1, 10) = True Then
            Form70.CheckBox14.Checked = True
            Form70.CheckBox14.BackColor = Color.LightGreen

        Else
            Form70.CheckBox14.BackColor = Color.Lavender
            Form70.CheckBox14.Checked = False

        End If

        ' Cell (1,11) maps to 11 + 4, which is CheckBox15.
        If flytande_gruppfilter(1, 11) = True Then
            Form70.CheckBox15.BackColor = Color.LightGreen
            Form70.CheckBox15.Checked = True

        Else
            Form70.CheckBox15.BackColor = Color.Lavender
            Form70.CheckBox15.Checked = False

        End If

        If flytande_gruppfilter(1, 12) = True Then
            Form70.CheckBox16.BackColor = Color.LightGreen
            Form70.CheckBox16.Checked = True

        Else
            Form70.CheckBox16.BackColor = Color.Lavender
            Form70.CheckBox16.Checked = False

        End If

        If flytande_gruppfilter(1, 13) = True Then
            Form70.CheckBox17.BackColor = Color.LightGreen
            Form70.CheckBox17.Checked = True

        Else
            Form70.CheckBox17.BackColor = Color.Lavender
            Form70.CheckBox17.Checked = False

        End If

        If flytande_gruppfilter(1, 14) = True Then
            Form70.CheckBox18.BackColor = Color.LightGreen
            Form70.CheckBox18.Checked = True

        Else
            Form70.CheckBox18.BackColor = Color.Lavender
            Form70.CheckBox18.Checked = False

        End If

        ' At the midpoint of group 1, cell (1,15) maps to CheckBox19. Box numbers rise with j only
        ' in this group; groups 2 to 4 number their boxes downward.
        If flytande_gruppfilter(1, 15) = True Then
            Form70.CheckBox19.BackColor = Color.LightGreen
            Form70.CheckBox19.Checked = True

        Else
            Form70.CheckBox19.BackColor = Color.Lavender
            Form70.CheckBox19.Checked = False

        End If

        If flytande_gruppfilter(1, 16) = True Then
            Form70.CheckBox20.BackColor = Color.LightGreen
            Form70.CheckBox20.Checked = True

        Else
            Form70.CheckBox20.BackColor = Color.Lavender
            Form70.CheckBox20.Checked = False

        End If

        If flytande_gruppfilter(1, 17) = True Then
            Form70.CheckBox21.BackColor = Color.LightGreen
            Form70.CheckBox21.Checked = True

        Else
            Form70.CheckBox21.BackColor = Color.Lavender
            Form70.CheckBox21.Checked = False

        End If

        If flytande_gruppfilter(1, 18) = True Then
            Form70.CheckBox22.BackColor = Color.LightGreen
            Form70.CheckBox22.Checked = True

        Else
            Form70.CheckBox22.BackColor = Color.Lavender
            Form70.CheckBox22.Checked = False

        End If

        If flytande_gruppfilter(1, 19) = True Then
            Form70.CheckBox23.BackColor = Color.LightGreen
            Form70.CheckBox23.Checked = True

        Else
            Form70.CheckBox23.BackColor = Color.Lavender
            Form70.CheckBox23.Checked = False

        End If

        ' Cell (1,20) maps to CheckBox24.
        If flytande_gruppfilter(1, 20) = True Then
            Form70.CheckBox24.BackColor = Color.LightGreen
            Form70.CheckBox24.Checked = True

        Else
            Form70.CheckBox24.BackColor = Color.Lavender
            Form70.CheckBox24.Checked = False

        End If

        If flytande_gruppfilter(1, 21) = True Then
            Form70.CheckBox25.BackColor = Color.LightGreen
            Form70.CheckBox25.Checked = True

        Else
            Form70.CheckBox25.BackColor = Color.Lavender
            Form70.CheckBox25.Checked = False

        End If

        If flytande_gruppfilter(1, 22) = True Then
            Form70.CheckBox26.BackColor = Color.LightGreen
            Form70.CheckBox26.Checked = True

        Else
            Form70.CheckBox26.BackColor = Color.Lavender
            Form70.CheckBox26.Checked = False

        End If

        If flytande_gruppfilter(1, 23) = True Then
            Form70.CheckBox27.BackColor = Color.LightGreen
            Form70.CheckBox27.Checked = True

        Else
            Form70.CheckBox27.BackColor = Color.Lavender
            Form70.CheckBox27.Checked = False

        End If

        If flytande_gruppfilter(1, 24) = True Then
            Form70.CheckBox28.BackColor = Color.LightGreen
            Form70.CheckBox28.Checked = True

        Else
            Form70.CheckBox28.BackColor = Color.Lavender
            Form70.CheckBox28.Checked = False

        End If

        ' Cell (1,25) maps to CheckBox29. Within group 1, each step to the next cell always adds
        ' exactly 1 to the box number.
        If flytande_gruppfilter(1, 25) = True Then
            Form70.CheckBox29.BackColor = Color.LightGreen
            Form70.CheckBox29.Checked = True

        Else
            Form70.CheckBox29.BackColor = Color.Lavender
            Form70.CheckBox29.Checked = False

        End If

        If flytande_gruppfilter(1, 26) = True Then
            Form70.CheckBox30.BackColor = Color.LightGreen
            Form70.CheckBox30.Checked = True

        Else
            Form70.CheckBox30.BackColor = Color.Lavender
            Form70.CheckBox30.Checked = False

        End If

        If flytande_gruppfilter(1, 27) = True Then
            Form70.CheckBox31.BackColor = Color.LightGreen
            Form70.CheckBox31.Checked = True

        Else
            Form70.CheckBox31.BackColor = Color.Lavender
            Form70.CheckBox31.Checked = False

        End If

        If flytande_gruppfilter(1, 28) = True Then
            Form70.CheckBox32.BackColor = Color.LightGreen
            Form70.CheckBox32.Checked = True

        Else
            Form70.CheckBox32.BackColor = Color.Lavender
            Form70.CheckBox32.Checked = False

        End If

        ' Here Checked again comes before BackColor, as in the tenth cell of this group, and the
        ' final state is the same as in the other blocks.
        If flytande_gruppfilter(1, 29) = True Then
            Form70.CheckBox33.Checked = True
            Form70.CheckBox33.BackColor = Color.LightGreen

        Else
            Form70.CheckBox33.BackColor = Color.Lavender
            Form70.CheckBox33.Checked = False

        End If

        ' The last cell of group 1, (1,30), maps to CheckBox34. Group 1 therefore covers CheckBox5
        ' through CheckBox34, thirty boxes, with none skipped or repeated.
        If flytande_gruppfilter(1, 30) = True Then
            Form70.CheckBox34.BackColor = Color.LightGreen
            Form70.CheckBox34.Checked = True

        Else
            Form70.CheckBox34.BackColor = Color.Lavender
            Form70.CheckBox34.Checked = False

        End If



        ' Group 2 runs backwards, using CheckBox(65 − j): (2,1) is CheckBox64 and (2,30) is
        ' CheckBox35, the box right after group 1's last. Unticked boxes in this group are
        ' LightSteelBlue instead of Lavender. The unticked colours therefore alternate Lavender,
        ' LightSteelBlue, Lavender, LightSteelBlue across groups 1 to 4, while a ticked box is
        ' LightGreen in every group.
        If flytande_gruppfilter(2, 1) = True Then
            Form70.CheckBox64.Checked = True
            Form70.CheckBox64.BackColor = Color.LightGreen

        Else
            Form70.CheckBox64.BackColor = Color.LightSteelBlue
            Form70.CheckBox64.Checked = False

        End If

        ' Cell (2,2) maps to 65 − 2, which is CheckBox63. In this group the box number is found by
        ' subtracting from 65, not by adding an offset.
        If flytande_gruppfilter(2, 2) = True Then
            Form70.CheckBox63.BackColor = Color.LightGreen
            Form70.CheckBox63.Checked = True

        Else
            Form70.CheckBox63.BackColor = Color.LightSteelBlue
            Form70.CheckBox63.Checked = False

        End If
        If flytande_gruppfilter(2, 3) = True Then
            Form70.CheckBox62.BackColor = Color.LightGreen
            Form70.CheckBox62.Checked = True

        Else
            Form70.CheckBox62.BackColor = Color.LightSteelBlue
            Form70.CheckBox62.Checked = False

        End If
        If flytande_gruppfilter(2, 4) = True Then
            Form70.CheckBox61.BackColor = Color.LightGreen
            Form70.CheckBox61.Checked = True

        Else
            Form70.CheckBox61.BackColor = Color.LightSteelBlue
            Form70.CheckBox61.Checked = False

        End If

        If flytande_gruppfilter(2, 5) = True Then
            Form70.CheckBox60.BackColor = Color.LightGreen
            Form70.CheckBox60.Checked = True

        Else
            Form70.CheckBox60.BackColor = Color.LightSteelBlue
            Form70.CheckBox60.Checked = False

        End If
        ' Cell (2,6) maps to 65 − 6, which is CheckBox59.
        If flytande_gruppfilter(2, 6) = True Then
            Form70.CheckBox59.BackColor = Color.LightGreen
            Form70.CheckBox59.Checked = True

        Else
            Form70.CheckBox59.BackColor = Color.LightSteelBlue
            Form70.CheckBox59.Checked = False

        End If
        If flytande_gruppfilter(2, 7) = True Then
            Form70.CheckBox58.BackColor = Color.LightGreen
            Form70.CheckBox58.Checked = True

        Else
            Form70.CheckBox58.BackColor = Color.LightSteelBlue
            Form70.CheckBox58.Checked = False

        End If
        If flytande_gruppfilter(2, 8) = True Then
            Form70.CheckBox57.BackColor = Color.LightGreen
            Form70.CheckBox57.Checked = True

        Else
            Form70.CheckBox57.BackColor = Color.LightSteelBlue
            Form70.CheckBox57.Checked = False

        End If
        If flytande_gruppfilter(2, 9) = True Then
            Form70.CheckBox56.BackColor = Color.LightGreen
            Form70.CheckBox56.Checked = True

        Else
            Form70.CheckBox56.BackColor = Color.LightSteelBlue
            Form70.CheckBox56.Checked = False

        End If
        ' Cell (2,10) maps to CheckBox55. As in group 1's tenth cell, Checked is assigned before
        ' BackColor here, and the final state is the same.
        If flytande_gruppfilter(2, 10) = True Then
            Form70.CheckBox55.Checked = True
            Form70.CheckBox55.BackColor = Color.LightGreen

        Else
            Form70.CheckBox55.BackColor = Color.LightSteelBlue
            Form70.CheckBox55.Checked = False

        End If

        If flytande_gruppfilter(2, 11) = True Then
            Form70.CheckBox54.BackColor = Color.LightGreen
            Form70.CheckBox54.Checked = True

        Else
            Form70.CheckBox54.BackColor = Color.LightSteelBlue
            Form70.CheckBox54.Checked = False

        End If

        If flytande_gruppfilter(2, 12) = True Then
            Form70.CheckBox53.BackColor = Color.LightGreen
            Form70.CheckBox53.Checked = True

        Else
            Form70.CheckBox53.BackColor = Color.LightSteelBlue
            Form70.CheckBox53.Checked = False

        End If

        If flytande_gruppfilter(2, 13) = True Then
            Form70.CheckBox52.BackColor = Color.LightGreen
            Form70.CheckBox52.Checked = True

        Else
            Form70.CheckBox52.BackColor = Color.LightSteelBlue
            Form70.CheckBox52.Checked = False

        End If

        If flytande_gruppfilter(2, 14) = True Then
            Form70.CheckBox51.BackColor = Color.LightGreen
            Form70.CheckBox51.Checked = True

        Else
            Form70.CheckBox51.BackColor = Color.LightSteelBlue
            Form70.CheckBox51.Checked = False

        End If

        ' Cell (2,15) maps to 65 − 15, which is CheckBox50.
        If flytande_gruppfilter(2, 15) = True Then
            Form70.CheckBox50.BackColor = Color.LightGreen
            Form70.CheckBox50.Checked = True

        Else
            Form70.CheckBox50.BackColor = Color.LightSteelBlue
            Form70.CheckBox50.Checked = False

        End If

        If flytande_gruppfilter(2, 16) = True Then
            Form70.CheckBox49.BackColor = Color.LightGreen
            Form70.CheckBox49.Checked = True

        Else
            Form70.CheckBox49.BackColor = Color.LightSteelBlue
            Form70.CheckBox49.Checked = False

        End If

        If flytande_gruppfilter(2, 17) = True Then
            Form70.CheckBox48.BackColor = Color.LightGreen
            Form70.CheckBox48.Checked = True

        Else
            Form70.CheckBox48.BackColor = Color.LightSteelBlue
            Form70.CheckBox48.Checked = False

        End If

        If flytande_gruppfilter(2, 18) = True Then
            Form70.CheckBox47.BackColor = Color.LightGreen
            Form70.CheckBox47.Checked = True

        Else
            Form70.CheckBox47.BackColor = Color.LightSteelBlue
            Form70.CheckBox47.Checked = False

        End If

        If flytande_gruppfilter(2, 19) = True Then
            Form70.CheckBox46.BackColor = Color.LightGreen
            Form70.CheckBox46.Checked = True

        Else
            Form70.CheckBox46.BackColor = Color.LightSteelBlue
            Form70.CheckBox46.Checked = False

        End If

        ' Cell (2,20) maps to CheckBox45.
        If flytande_gruppfilter(2, 20) = True Then
            Form70.CheckBox45.BackColor = Color.LightGreen
            Form70.CheckBox45.Checked = True

        Else
            Form70.CheckBox45.BackColor = Color.LightSteelBlue
            Form70.CheckBox45.Checked = False

        End If

        If flytande_gruppfilter(2, 21) = True Then
            Form70.CheckBox44.BackColor = Color.LightGreen
            Form70.CheckBox44.Checked = True

        Else
            Form70.CheckBox44.BackColor = Color.LightSteelBlue
            Form70.CheckBox44.Checked = False

        End If

        If flytande_gruppfilter(2, 22) = True Then
            Form70.CheckBox43.BackColor = Color.LightGreen
            Form70.CheckBox43.Checked = True

        Else
            Form70.CheckBox43.BackColor = Color.LightSteelBlue
            Form70.CheckBox43.Checked = False

        End If

        If flytande_gruppfilter(2, 23) = True Then
            Form70.CheckBox42.BackColor = Color.LightGreen
            Form70.CheckBox42.Checked = True

        Else
            Form70.CheckBox42.BackColor = Color.LightSteelBlue
            Form70.CheckBox42.Checked = False

        End If

        If flytande_gruppfilter(2, 24) = True Then
            Form70.CheckBox41.BackColor = Color.LightGreen
            Form70.CheckBox41.Checked = True

        Else
            Form70.CheckBox41.BackColor = Color.LightSteelBlue
            Form70.CheckBox41.Checked = False

        End If

        ' Cell (2,25) maps to CheckBox40.
        If flytande_gruppfilter(2, 25) = True Then
            Form70.CheckBox40.BackColor = Color.LightGreen
            Form70.CheckBox40.Checked = True

        Else
            Form70.CheckBox40.BackColor = Color.LightSteelBlue
            Form70.CheckBox40.Checked = False

        End If

        If flytande_gruppfilter(2, 26) = True Then
            Form70.CheckBox39.BackColor = Color.LightGreen
            Form70.CheckBox39.Checked = True

        Else
            Form70.CheckBox39.BackColor = Color.LightSteelBlue
            Form70.CheckBox39.Checked = False

        End If

        If flytande_gruppfilter(2, 27) = True Then
            Form70.CheckBox38.BackColor = Color.LightGreen
            Form70.CheckBox38.Checked = True

        Else
            Form70.CheckBox38.BackColor = Color.LightSteelBlue
            Form70.CheckBox38.Checked = False

        End If

        If flytande_gruppfilter(2, 28) = True Then
            Form70.CheckBox37.BackColor = Color.LightGreen
            Form70.CheckBox37.Checked = True

        Else
            Form70.CheckBox37.BackColor = Color.LightSteelBlue
            Form70.CheckBox37.Checked = False

        End If

        If flytande_gruppfilter(2, 29) = True Then
            Form70.CheckBox36.Checked = True
            Form70.CheckBox36.BackColor = Color.LightGreen

        Else
            Form70.CheckBox36.BackColor = Color.LightSteelBlue
            Form70.CheckBox36.Checked = False

        End If

        ' Cell (2,30) maps to CheckBox35 and closes group 2, which spans CheckBox35–64. Groups 1
        ' and 2 meet at 34 and 35 without overlapping.
        If flytande_gruppfilter(2, 30) = True Then
            Form70.CheckBox35.BackColor = Color.LightGreen
            Form70.CheckBox35.Checked = True

        Else
            Form70.CheckBox35.BackColor = Color.LightSteelBlue
            Form70.CheckBox35.Checked = False

        End If





        ' Group 3 also counts down, using CheckBox(95 − j): (3,1) is CheckBox94 and (3,30) is
        ' CheckBox65, right after group 2's highest box, 64. Its unticked colour goes back to
        ' Lavender, the same as group 1.
        If flytande_gruppfilter(3, 1) = True Then
            Form70.CheckBox94.Checked = True
            Form70.CheckBox94.BackColor = Color.LightGreen

        Else
            Form70.CheckBox94.BackColor = Color.Lavender
            Form70.CheckBox94.Checked = False

        End If

        ' Cell (3,2) maps to 95 − 2, which is CheckBox93.
        If flytande_gruppfilter(3, 2) = True Then
            Form70.CheckBox93.BackColor = Color.LightGreen
            Form70.CheckBox93.Checked = True

        Else
            Form70.CheckBox93.BackColor = Color.Lavender
            Form70.CheckBox93.Checked = False

        End If
        If flytande_gruppfilter(3, 3) = True Then
            Form70.CheckBox92.BackColor = Color.LightGreen
            Form70.CheckBox92.Checked = True

        Else
            Form70.CheckBox92.BackColor = Color.Lavender
            Form70.CheckBox92.Checked = False

        End If
        If flytande_gruppfilter(3, 4) = True Then
            Form70.CheckBox91.BackColor = Color.LightGreen
            Form70.CheckBox91.Checked = True

        Else
            Form70.CheckBox91.BackColor = Color.Lavender
            Form70.CheckBox91.Checked = False

        End If

        If flytande_gruppfilter(3, 5) = True Then
            Form70.CheckBox90.BackColor = Color.LightGreen
            Form70.CheckBox90.Checked = True

        Else
            Form70.CheckBox90.BackColor = Color.Lavender
            Form70.CheckBox90.Checked = False

        End If
        If flytande_gruppfilter(3, 6) = True Then
            Form70.CheckBox89.BackColor = Color.LightGreen
            Form70.CheckBox89.Checked = True

        Else
            Form70.CheckBox89.BackColor = Color.Lavender
            Form70.CheckBox89.Checked = False

        End If
        If flytande_gruppfilter(3, 7) = True Then
            Form70.CheckBox88.BackColor = Color.LightGreen
            Form70.CheckBox88.Checked = True

        Else
            Form70.CheckBox88.BackColor = Color.Lavender
            Form70.CheckBox88.Checked = False

        End If
        If flytande_gruppfilter(3, 8) = True Then
            Form70.CheckBox87.BackColor = Color.LightGreen
            Form70.CheckBox87.Checked = True

        Else
            Form70.CheckBox87.BackColor = Color.Lavender
            Form70.CheckBox87.Checked = False

        End If
        If flytande_gruppfilter(3, 9) = True Then
            Form70.CheckBox86.BackColor = Color.LightGreen
            Form70.CheckBox86.Checked = True

        Else
            Form70.CheckBox86.BackColor = Color.Lavender
            Form70.CheckBox86.Checked = False

        End If
        ' Cell (3,10) maps to CheckBox85. Checked comes before BackColor here, as in the tenth
        ' cell of the earlier groups, with the same final state.
        If flytande_gruppfilter(3, 10) = True Then
            Form70.CheckBox85.Checked = True
            Form70.CheckBox85.BackColor = Color.LightGreen

        Else
            Form70.CheckBox85.BackColor = Color.Lavender
            Form70.CheckBox85.Checked = False

        End If

        If flytande_gruppfilter(3, 11) = True Then
            Form70.CheckBox84.BackColor = Color.LightGreen
            Form70.CheckBox84.Checked = True

        Else
            Form70.CheckBox84.BackColor = Color.Lavender
            Form70.CheckBox84.Checked = False

        End If

        If flytande_gruppfilter(3, 12) = True Then
            Form70.CheckBox83.BackColor = Color.LightGreen
            Form70.CheckBox83.Checked = True

        Else
            Form70.CheckBox83.BackColor = Color.Lavender
            Form70.CheckBox83.Checked = False

        End If

        If flytande_gruppfilter(3, 13) = True Then
            Form70.CheckBox82.BackColor = Color.LightGreen
            Form70.CheckBox82.Checked = True

        Else
            Form70.CheckBox82.BackColor = Color.Lavender
            Form70.CheckBox82.Checked = False

        End If

        If flytande_gruppfilter(3, 14) = True Then
            Form70.CheckBox81.BackColor = Color.LightGreen
            Form70.CheckBox81.Checked = True

        Else
            Form70.CheckBox81.BackColor = Color.Lavender
            Form70.CheckBox81.Checked = False

        End If

        ' Cell (3,15) maps to 95 − 15, which is CheckBox80.
        If flytande_gruppfilter(3, 15) = True Then
            Form70.CheckBox80.BackColor = Color.LightGreen
            Form70.CheckBox80.Checked = True

        Else
            Form70.CheckBox80.BackColor = Color.Lavender
            Form70.CheckBox80.Checked = False

        End If

        If flytande_gruppfilter(3, 16) = True Then
            Form70.CheckBox79.BackColor = Color.LightGreen
            Form70.CheckBox79.Checked = True

        Else
            Form70.CheckBox79.BackColor = Color.Lavender
            Form70.CheckBox79.Checked = False

        End If

        If flytande_gruppfilter(3, 17) = True Then
            Form70.CheckBox78.BackColor = Color.LightGreen
            Form70.CheckBox78.Checked = True

        Else
            Form70.CheckBox78.BackColor = Color.Lavender
            Form70.CheckBox78.Checked = False

        End If

        If flytande_gruppfilter(3, 18) = True Then
            Form70.CheckBox77.BackColor = Color.LightGreen
            Form70.CheckBox77.Checked = True

        Else
            Form70.CheckBox77.BackColor = Color.Lavender
            Form70.CheckBox77.Checked = False

        End If

        If flytande_gruppfilter(3, 19) = True Then
            Form70.CheckBox76.BackColor = Color.LightGreen
            Form70.CheckBox76.Checked = True

        Else
            Form70.CheckBox76.BackColor = Color.Lavender
            Form70.CheckBox76.Checked = False

        End If

        If flytande_gruppfilter(3, 20) = True Then
            Form70.CheckBox75.BackColor = Color.LightGreen
            Form70.CheckBox75.Checked = True

        Else
            Form70.CheckBox75.BackColor = Color.Lavender
            Form70.CheckBox75.Checked = False

        End If

        If flytande_gruppfilter(3, 21) = True Then
            Form70.CheckBox74.BackColor = Color.LightGreen
            Form70.CheckBox74.Checked = True

        Else
            Form70.CheckBox74.BackColor = Color.Lavender
            Form70.CheckBox74.Checked = False

        End If

        If flytande_gruppfilter(3, 22) = True Then
            Form70.CheckBox73.BackColor = Color.LightGreen
            Form70.CheckBox73.Checked = True

        Else
            Form70.CheckBox73.BackColor = Color.Lavender
            Form70.CheckBox73.Checked = False

        End If

        If flytande_gruppfilter(3, 23) = True Then
            Form70.CheckBox72.BackColor = Color.LightGreen
            Form70.CheckBox72.Checked = True

        Else
            Form70.CheckBox72.BackColor = Color.Lavender
            Form70.CheckBox72.Checked = False

        End If

        If flytande_gruppfilter(3, 24) = True Then
            Form70.CheckBox71.BackColor = Color.LightGreen
            Form70.CheckBox71.Checked = True

        Else
            Form70.CheckBox71.BackColor = Color.Lavender
            Form70.CheckBox71.Checked = False

        End If

        ' Cell (3,25) maps to CheckBox70.
        If flytande_gruppfilter(3, 25) = True Then
            Form70.CheckBox70.BackColor = Color.LightGreen
            Form70.CheckBox70.Checked = True

        Else
            Form70.CheckBox70.BackColor = Color.Lavender
            Form70.CheckBox70.Checked = False

        End If

        If flytande_gruppfilter(3, 26) = True Then
            Form70.CheckBox69.BackColor = Color.LightGreen
            Form70.CheckBox69.Checked = True

        Else
            Form70.CheckBox69.BackColor = Color.Lavender
            Form70.CheckBox69.Checked = False

        End If

        If flytande_gruppfilter(3, 27) = True Then
            Form70.CheckBox68.BackColor = Color.LightGreen
            Form70.CheckBox68.Checked = True

        Else
            Form70.CheckBox68.BackColor = Color.Lavender
            Form70.CheckBox68.Checked = False

        End If

        If flytande_gruppfilter(3, 28) = True Then
            Form70.CheckBox67.BackColor = Color.LightGreen
            Form70.CheckBox67.Checked = True

        Else
            Form70.CheckBox67.BackColor = Color.Lavender
            Form70.CheckBox67.Checked = False

        End If

        ' Cell (3,29) maps to CheckBox66. This is another block where Checked is set before
        ' BackColor.
        If flytande_gruppfilter(3, 29) = True Then
            Form70.CheckBox66.Checked = True
            Form70.CheckBox66.BackColor = Color.LightGreen

        Else
            Form70.CheckBox66.BackColor = Color.Lavender
            Form70.CheckBox66.Checked = False

        End If

        ' Cell (3,30) maps to CheckBox65 and closes group 3, which spans CheckBox65–94.
        If flytande_gruppfilter(3, 30) = True Then
            Form70.CheckBox65.BackColor = Color.LightGreen
            Form70.CheckBox65.Checked = True

        Else
            Form70.CheckBox65.BackColor = Color.Lavender
            Form70.CheckBox65.Checked = False

        End If

        ' Group 4 uses CheckBox(125 − j): (4,1) is CheckBox124 and (4,30) is CheckBox95. Like
        ' group 2, it uses LightSteelBlue as its unticked colour. Across the four groups every box
        ' from CheckBox5 to CheckBox124 is written exactly once, 4 × 30 = 120 boxes.
        If flytande_gruppfilter(4, 1) = True Then
            Form70.CheckBox124.Checked = True
            Form70.CheckBox124.BackColor = Color.LightGreen

        Else
            Form70.CheckBox124.BackColor = Color.LightSteelBlue
            Form70.CheckBox124.Checked = False

        End If

        ' Cell (4,2) maps to 125 − 2, which is CheckBox123.
        If flytande_gruppfilter(4, 2) = True Then
            Form70.CheckBox123.BackColor = Color.LightGreen
            Form70.CheckBox123.Checked = True

        Else
            Form70.CheckBox123.BackColor = Color.LightSteelBlue
            Form70.CheckBox123.Checked = False

        End If
        If flytande_gruppfilter(4, 3) = True Then
            Form70.CheckBox122.BackColor = Color.LightGreen
            Form70.CheckBox122.Checked = True

        Else
            Form70.CheckBox122.BackColor = Color.LightSteelBlue
            Form70.CheckBox122.Checked = False

        End If
        If flytande_gruppfilter(4, 4) = True Then
            Form70.CheckBox121.BackColor = Color.LightGreen
            Form70.CheckBox121.Checked = True

        Else
            Form70.CheckBox121.BackColor = Color.LightSteelBlue
            Form70.CheckBox121.Checked = False

        End If

        If flytande_gruppfilter(4, 5) = True Then
            Form70.CheckBox120.BackColor = Color.LightGreen
            Form70.CheckBox120.Checked = True

        Else
            Form70.CheckBox120.BackColor = Color.LightSteelBlue
            Form70.CheckBox120.Checked = False

        End If
        If flytande_gruppfilter(4, 6) = True Then
            Form70.CheckBox119.BackColor = Color.LightGreen
            Form70.CheckBox119.Checked = True

        Else
            Form70.CheckBox119.BackColor = Color.LightSteelBlue
            Form70.CheckBox119.Checked = False

        End If
        If flytande_gruppfilter(4, 7) = True Then
            Form70.CheckBox118.BackColor = Color.LightGreen
            Form70.CheckBox118.Checked = True

        Else
            Form70.CheckBox118.BackColor = Color.LightSteelBlue
            Form70.CheckBox118.Checked = False

        End If
        If flytande_gruppfilter(4, 8) = True Then
            Form70.CheckBox117.BackColor = Color.LightGreen
            Form70.CheckBox117.Checked = True

        Else
            Form70.CheckBox117.BackColor = Color.LightSteelBlue
            Form70.CheckBox117.Checked = False

        End If
        If flytande_gruppfilter(4, 9) = True Then
            Form70.CheckBox116.BackColor = Color.LightGreen
            Form70.CheckBox116.Checked = True

        Else
            Form70.CheckBox116.BackColor = Color.LightSteelBlue
            Form70.CheckBox116.Checked = False

        End If
        ' Cell (4,10) maps to CheckBox115, again with Checked assigned first.
        If flytande_gruppfilter(4, 10) = True Then
            Form70.CheckBox115.Checked = True
            Form70.CheckBox115.BackColor = Color.LightGreen

        Else
            Form70.CheckBox115.BackColor = Color.LightSteelBlue
            Form70.CheckBox115.Checked = False

        End If

        If flytande_gruppfilter(4, 11) = True Then
            Form70.CheckBox114.BackColor = Color.LightGreen
            Form70.CheckBox114.Checked = True

        Else
            Form70.CheckBox114.BackColor = Color.LightSteelBlue
            Form70.CheckBox114.Checked = False

        End If

        If flytande_gruppfilter(4, 12) = True Then
            Form70.CheckBox113.BackColor = Color.LightGreen
            Form70.CheckBox113.Checked = True

        Else
            Form70.CheckBox113.BackColor = Color.LightSteelBlue
            Form70.CheckBox113.Checked = False

        End If

        If flytande_gruppfilter(4, 13) = True Then
            Form70.CheckBox112.BackColor = Color.LightGreen
            Form70.CheckBox112.Checked = True

        Else
            Form70.CheckBox112.BackColor = Color.LightSteelBlue
            Form70.CheckBox112.Checked = False

        End If

        If flytande_gruppfilter(4, 14) = True Then
            Form70.CheckBox111.BackColor = Color.LightGreen
            Form70.CheckBox111.Checked = True

        Else
            Form70.CheckBox111.BackColor = Color.LightSteelBlue
            Form70.CheckBox111.Checked = False

        End If

        ' Cell (4,15) maps to 125 − 15, which is CheckBox110.
        If flytande_gruppfilter(4, 15) = True Then
            Form70.CheckBox110.BackColor = Color.LightGreen
            Form70.CheckBox110.Checked = True

        Else
            Form70.CheckBox110.BackColor = Color.LightSteelBlue
            Form70.CheckBox110.Checked = False

        End If

        If flytande_gruppfilter(4, 16) = True Then
            Form70.CheckBox109.BackColor = Color.LightGreen
            Form70.CheckBox109.Checked = True

        Else
            Form70.CheckBox109.BackColor = Color.LightSteelBlue
            Form70.CheckBox109.Checked = False

        End If

        If flytande_gruppfilter(4, 17) = True Then
            Form70.CheckBox108.BackColor = Color.LightGreen
            Form70.CheckBox108.Checked = True

        Else
            Form70.CheckBox108.BackColor = Color.LightSteelBlue
            Form70.CheckBox108.Checked = False

        End If

        If flytande_gruppfilter(4, 18) = True Then
            Form70.CheckBox107.BackColor = Color.LightGreen
            Form70.CheckBox107.Checked = True

        Else
            Form70.CheckBox107.BackColor = Color.LightSteelBlue
            Form70.CheckBox107.Checked = False

        End If

        If flytande_gruppfilter(4, 19) = True Then
            Form70.CheckBox106.BackColor = Color.LightGreen
            Form70.CheckBox106.Checked = True

        Else
            Form70.CheckBox106.BackColor = Color.LightSteelBlue
            Form70.CheckBox106.Checked = False

        End If

        ' Cell (4,20) maps to CheckBox105.
        If flytande_gruppfilter(4, 20) = True Then
            Form70.CheckBox105.BackColor = Color.LightGreen
            Form70.CheckBox105.Checked = True

        Else
            Form70.CheckBox105.BackColor = Color.LightSteelBlue
            Form70.CheckBox105.Checked = False

        End If

        If flytande_gruppfilter(4, 21) = True Then
            Form70.CheckBox104.BackColor = Color.LightGreen
            Form70.CheckBox104.Checked = True

        Else
            Form70.CheckBox104.BackColor = Color.LightSteelBlue
            Form70.CheckBox104.Checked = False

        End If

        If flytande_gruppfilter(4, 22) = True Then
            Form70.CheckBox103.BackColor = Color.LightGreen
            Form70.CheckBox103.Checked = True

        Else
            Form70.CheckBox103.BackColor = Color.LightSteelBlue
            Form70.CheckBox103.Checked = False

        End If

        If flytande_gruppfilter(4, 23) = True Then
            Form70.CheckBox102.BackColor = Color.LightGreen
            Form70.CheckBox102.Checked = True

        Else
            Form70.CheckBox102.BackColor = Color.LightSteelBlue
            Form70.CheckBox102.Checked = False

        End If

        If flytande_gruppfilter(4, 24) = True Then
            Form70.CheckBox101.BackColor = Color.LightGreen
            Form70.CheckBox101.Checked = True

        Else
            Form70.CheckBox101.BackColor = Color.LightSteelBlue
            Form70.CheckBox101.Checked = False

        End If

        ' Cell (4,25) maps to CheckBox100.
        If flytande_gruppfilter(4, 25) = True Then
            Form70.CheckBox100.BackColor = Color.LightGreen
            Form70.CheckBox100.Checked = True

        Else
            Form70.CheckBox100.BackColor = Color.LightSteelBlue
            Form70.CheckBox100.Checked = False

        End If

        If flytande_gruppfilter(4, 26) = True Then
            Form70.CheckBox99.BackColor = Color.LightGreen
            Form70.CheckBox99.Checked = True

        Else
            Form70.CheckBox99.BackColor = Color.LightSteelBlue
            Form70.CheckBox99.Checked = False

        End If

        If flytande_gruppfilter(4, 27) = True Then
            Form70.CheckBox98.BackColor = Color.LightGreen
            Form70.CheckBox98.Checked = True

        Else
            Form70.CheckBox98.BackColor = Color.LightSteelBlue
            Form70.CheckBox98.Checked = False

        End If

        If flytande_gruppfilter(4, 28) = True Then
            Form70.CheckBox97.BackColor = Color.LightGreen
            Form70.CheckBox97.Checked = True

        Else
            Form70.CheckBox97.BackColor = Color.LightSteelBlue
            Form70.CheckBox97.Checked = False

        End If

        ' Cell (4,29) maps to CheckBox96. As in the other groups, Checked comes before BackColor
        ' in this block.
        If flytande_gruppfilter(4, 29) = True Then
            Form70.CheckBox96.Checked = True
            Form70.CheckBox96.BackColor = Color.LightGreen

        Else
            Form70.CheckBox96.BackColor = Color.LightSteelBlue
            Form70.CheckBox96.Checked = False

        End If

        ' Cell (4,30) maps to CheckBox95, the lowest box in group 4. It sits directly above group
        ' 3's highest box, 94.
        If flytande_gruppfilter(4, 30) = True Then
            Form70.CheckBox95.BackColor = Color.LightGreen
            Form70.CheckBox95.Checked = True
        Else
            Form70.CheckBox95.BackColor = Color.LightSteelBlue
            ' This is the method's last write. The method never calls Show. When it returns,
            ' Form70 has all spinners bounded to 0–250, sits at (140, 0) and shows all 120 boxes
            ' in step with flytande_gruppfilter; showing the dialog is left to whatever calls this
            ' method.
            Form70.CheckBox95.Checked = False

        End If

    End Sub
End Class
