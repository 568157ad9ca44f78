''' <summary>
''' Form with five rows of count buttons. Each row is tied to one Boolean array, indexed by count,
''' and to one slot of the filter array. A click flips the array entry and the button colour, then
''' calls the row's check routine. That routine rebuilds the filter slot and calls
''' check_knappar_farg, which updates Form6's indicator, clears the reduction-done flags and stops
''' Form2's run. A button's colour is the only on-screen record of its array entry, and only the
''' handlers in this class keep the two in step.
''' </summary>
Public Class Form11

    Private Sub Form11_Load(sender As Object, e As EventArgs) Handles MyBase.Load




    End Sub
    ''' <summary>
    ''' Sets which count buttons can be seen, based on spelobjekt. Every button is first made
    ''' visible, so a later call with a larger spelobjekt brings back buttons hidden by an earlier
    ''' call; the thresholds below then hide the high counts. In the four eight-button rows, count k
    ''' (k = 4 to 7) stays visible only when spelobjekt is at least 2k − 1, and counts 0 to 3 are
    ''' never hidden. In the 1X2 row, count k (k = 7 to 14) needs spelobjekt of at least k. Hiding a
    ''' button leaves its array entry and colour as they were.
    ''' </summary>
    Public Sub skapaantalspelobjekt()
        Button1.Visible = True
        Button2.Visible = True
        Button3.Visible = True
        Button4.Visible = True
        Button5.Visible = True
        Button6.Visible = True
        Button7.Visible = True
        Button8.Visible = True

        Button23.Visible = True
        Button24.Visible = True
        Button25.Visible = True
        Button26.Visible = True
        Button27.Visible = True
        Button28.Visible = True
        Button29.Visible = True
        Button30.Visible = True

        Button38.Visible = True
        Button39.Visible = True
        Button40.Visible = True
        Button41.Visible = True
        Button42.Visible = True
        Button43.Visible = True
        Button44.Visible = True
        Button45.Visible = True

        Button53.Visible = True
        Button54.Visible = True
        Button55.Visible = True
        Button56.Visible = True
        Button57.Visible = True
        Button58.Visible = True
        Button59.Visible = True
        Button60.Visible = True

        Button70.Visible = True
        Button71.Visible = True
        Button72.Visible = True
        Button73.Visible = True
        Button74.Visible = True
        Button75.Visible = True
        Button76.Visible = True
        Button77.Visible = True
        Button78.Visible = True
        Button79.Visible = True
        Button80.Visible = True
        Button81.Visible = True
        Button82.Visible = True
        Button83.Visible = True
        Button84.Visible = True

        ' Example: spelobjekt = 12 hides Button84 (14) and Button83 (13), plus the count-7 buttons
        ' Button8, Button23, Button38 and Button53. Button82 (12) stays, because 12 is not less
        ' than 12, and every later test is false.
        If spelobjekt < 14 Then Button84.Visible = False
        ' Each threshold is its own If rather than an ElseIf chain, so a small value falls through
        ' all of them. For example, spelobjekt = 6 hides counts 7 to 14 in the 1X2 row and counts
        ' 4 to 7 in the other four rows.
        If spelobjekt < 13 Then
            Button83.Visible = False
            Button8.Visible = False
            Button23.Visible = False
            Button38.Visible = False
            Button53.Visible = False
        End If
        ' Even thresholds touch only the 1X2 row. Odd thresholds also hide the same count in the
        ' four eight-button rows, which is why those rows lose a button only every second step.
        If spelobjekt < 12 Then Button82.Visible = False
        If spelobjekt < 11 Then
            Button81.Visible = False
            Button7.Visible = False
            Button24.Visible = False
            Button39.Visible = False
            Button54.Visible = False
        End If
        If spelobjekt < 10 Then Button80.Visible = False
        If spelobjekt < 9 Then
            Button79.Visible = False
            Button6.Visible = False
            Button25.Visible = False
            Button40.Visible = False
            Button55.Visible = False
        End If
        If spelobjekt < 8 Then Button78.Visible = False
        If spelobjekt < 7 Then
            Button77.Visible = False
            Button5.Visible = False
            Button26.Visible = False
            Button41.Visible = False
            Button56.Visible = False
        End If
    End Sub

    ''' <summary>
    ''' Rebuilds filter(10) from scratch, so it is true exactly when at least one entry of the ones
    ''' array is set. The loop scans indices 0 to 14 even though this row's buttons only write 0 to
    ''' 7, so any true entry up to 14 switches the filter on.
    ''' </summary>
    Public Sub check_antal_ettor_singlar_grundram()

        ' Clearing first is what lets deselecting the last chosen count turn the filter off, since
        ' the loop can only ever set it to True.
        filter(10) = False
        Dim i As Integer
        For i = 0 To 14
            If antalettor_singlar_grundram(i) = True Then filter(10) = True
        Next
        ' Runs even when filter(10) did not change, so every click invalidates the reductions and
        ' stops Form2's run.
        check_knappar_farg()


    End Sub

    ''' <summary>
    ''' Same OR rebuild as for ones, applied to the crosses array and filter(11).
    ''' </summary>
    Public Sub check_antal_kryss_singlar_grundram()

        filter(11) = False
        Dim i As Integer
        For i = 0 To 14
            If antalkryss_singlar_grundram(i) = True Then filter(11) = True
        Next
        ' As with the other rows, the shared tail runs after the flag is final, so Form6's
        ' indicator sees this row's new state.
        check_knappar_farg()


    End Sub

    ''' <summary>
    ''' Drives filter(25) from the array written by Button53 to Button60, the Panel4 row captioned
    ''' Singlar 1/X/2. The reset-then-OR pattern is the same as in the other rows.
    ''' </summary>
    Public Sub check_antal_ekt_singlar_grundram()

        filter(25) = False
        Dim i As Integer
        For i = 0 To 14
            If antal_ekt_singlar_grundram(i) = True Then filter(25) = True
        Next
        check_knappar_farg()


    End Sub

    ''' <summary>
    ''' Drives filter(24) from the array written by Panel9's fifteen buttons, Button70 to Button84
    ''' (counts 0 to 14). This is the only row whose buttons reach the full 0 to 14 range the loop
    ''' scans.
    ''' </summary>
    Public Sub check_antal_1x2_singlar_grundram()

        filter(24) = False
        Dim i As Integer
        For i = 0 To 14
            If antal_1x2_singlar_grundram(i) = True Then filter(24) = True
        Next
        check_knappar_farg()


    End Sub

    ''' <summary>
    ''' Same rebuild for the twos array, driving filter(12).
    ''' </summary>
    Public Sub check_antal_tvaor_singlar_grundram()

        filter(12) = False
        Dim i As Integer
        For i = 0 To 14
            If antaltvaor_singlar_grundram(i) = True Then filter(12) = True
        Next
        check_knappar_farg()


    End Sub

    ''' <summary>
    ''' Shared tail of every check routine, also reached through the clear icons. It recolours
    ''' Form6's indicator, then marks both reductions as not done and stops the running one. Form2
    ''' and Form6 are reached through their default instances, so the calls act on whichever
    ''' instances those names resolve to.
    ''' </summary>
    Public Sub check_knappar_farg()

        ' The indicator is gold if any of the five single-count filters (10, 11, 12, 24, 25) is
        ' on, and WhiteSmoke otherwise. For example, with only filter(24) true the button is gold.
        ' Clearing that row makes all five false and turns it WhiteSmoke.
        If filter(10) = True Or filter(11) = True Or filter(12) = True Or filter(24) = True Or filter(25) = True Then
            Form6.Button4.BackColor = Color.Gold
        Else
            Form6.Button4.BackColor = Color.WhiteSmoke

        End If

        ' Any change to these selections makes earlier results stale, so grundramsreduceringklar
        ' and utgangsramsreduceringklar are both set to False before Stoppared is called.
        grundramsreduceringklar = False
        utgangsramsreduceringklar = False

        Form2.Stoppared()

    End Sub
    ''' <summary>
    ''' Toggle pattern shared by every count button: the array index equals the count on the
    ''' button's face (Button1 shows 0, so it uses index 0). A False entry becomes True and the
    ''' button turns gold; a True entry becomes False and the button turns white. The colour is set
    ''' next to the flag, not read from it.
    ''' </summary>
    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click
        If antalettor_singlar_grundram(0) = False Then
            antalettor_singlar_grundram(0) = True
            Button1.BackColor = Color.Gold
        Else
            antalettor_singlar_grundram(0) = False
            Button1.BackColor = Color.White
        End If
        ' The recompute comes after the toggle, so filter(10) already reflects this click.
        check_antal_ettor_singlar_grundram()
    End Sub

    Private Sub Button2_Click(sender As Object, e As EventArgs) Handles Button2.Click
        If antalettor_singlar_grundram(1) = False Then
            antalettor_singlar_grundram(1) = True
            Button2.BackColor = Color.Gold
        Else
            antalettor_singlar_grundram(1) = False
            Button2.BackColor = Color.White
        End If
        check_antal_ettor_singlar_grundram()
    End Sub

    Private Sub Button3_Click(sender As Object, e As EventArgs) Handles Button3.Click
        If antalettor_singlar_grundram(2) = False Then
            antalettor_singlar_grundram(2) = True
            Button3.BackColor = Color.Gold
        Else
            antalettor_singlar_grundram(2) = False
            Button3.BackColor = Color.White
        End If
        check_antal_ettor_singlar_grundram()
    End Sub

    Private Sub Button4_Click(sender As Object, e As EventArgs) Handles Button4.Click
        If antalettor_singlar_grundram(3) = False Then
            antalettor_singlar_grundram(3) = True
            Button4.BackColor = Color.Gold
        Else
            antalettor_singlar_grundram(3) = False
            Button4.BackColor = Color.White
        End If
        check_antal_ettor_singlar_grundram()
    End Sub

    ''' <summary>
    ''' Button5 is count 4, the lowest ones button that skapaantalspelobjekt can hide (when
    ''' spelobjekt &lt; 7).
    ''' </summary>
    Private Sub Button5_Click(sender As Object, e As EventArgs) Handles Button5.Click
        If antalettor_singlar_grundram(4) = False Then
            antalettor_singlar_grundram(4) = True
            Button5.BackColor = Color.Gold
        Else
            antalettor_singlar_grundram(4) = False
            Button5.BackColor = Color.White
        End If
        check_antal_ettor_singlar_grundram()
    End Sub

    Private Sub Button6_Click(sender As Object, e As EventArgs) Handles Button6.Click
        If antalettor_singlar_grundram(5) = False Then
            antalettor_singlar_grundram(5) = True
            Button6.BackColor = Color.Gold
        Else
            antalettor_singlar_grundram(5) = False
            Button6.BackColor = Color.White
        End If
        check_antal_ettor_singlar_grundram()
    End Sub

    Private Sub Button7_Click(sender As Object, e As EventArgs) Handles Button7.Click
        If antalettor_singlar_grundram(6) = False Then
            antalettor_singlar_grundram(6) = True
            Button7.BackColor = Color.Gold
        Else
            antalettor_singlar_grundram(6) = False
            Button7.BackColor = Color.White
        End If
        check_antal_ettor_singlar_grundram()
    End Sub

    ''' <summary>
    ''' Button8 is count 7, the highest index this row writes. It is hidden while spelobjekt &lt;
    ''' 13.
    ''' </summary>
    Private Sub Button8_Click(sender As Object, e As EventArgs) Handles Button8.Click
        If antalettor_singlar_grundram(7) = False Then
            antalettor_singlar_grundram(7) = True
            Button8.BackColor = Color.Gold
        Else
            antalettor_singlar_grundram(7) = False
            Button8.BackColor = Color.White
        End If
        check_antal_ettor_singlar_grundram()
    End Sub

    ''' <summary>
    ''' The crosses row is numbered backwards: Button30 is count 0 and Button23 is count 7, so index
    ''' k belongs to Button(30 − k).
    ''' </summary>
    Private Sub Button30_Click(sender As Object, e As EventArgs) Handles Button30.Click
        If antalkryss_singlar_grundram(0) = False Then
            antalkryss_singlar_grundram(0) = True
            Button30.BackColor = Color.Gold
        Else
            antalkryss_singlar_grundram(0) = False
            Button30.BackColor = Color.White
        End If
        check_antal_kryss_singlar_grundram()
    End Sub

    Private Sub Button29_Click(sender As Object, e As EventArgs) Handles Button29.Click
        If antalkryss_singlar_grundram(1) = False Then
            antalkryss_singlar_grundram(1) = True
            Button29.BackColor = Color.Gold
        Else
            antalkryss_singlar_grundram(1) = False
            Button29.BackColor = Color.White
        End If
        check_antal_kryss_singlar_grundram()
    End Sub

    Private Sub Button28_Click(sender As Object, e As EventArgs) Handles Button28.Click
        If antalkryss_singlar_grundram(2) = False Then
            antalkryss_singlar_grundram(2) = True
            Button28.BackColor = Color.Gold
        Else
            antalkryss_singlar_grundram(2) = False
            Button28.BackColor = Color.White
        End If
        check_antal_kryss_singlar_grundram()
    End Sub

    Private Sub Button27_Click(sender As Object, e As EventArgs) Handles Button27.Click
        If antalkryss_singlar_grundram(3) = False Then
            antalkryss_singlar_grundram(3) = True
            Button27.BackColor = Color.Gold
        Else
            antalkryss_singlar_grundram(3) = False
            Button27.BackColor = Color.White
        End If
        check_antal_kryss_singlar_grundram()
    End Sub

    ''' <summary>
    ''' Button26 is count 4 for crosses, the lowest button in this row that can be hidden
    ''' (spelobjekt &lt; 7).
    ''' </summary>
    Private Sub Button26_Click(sender As Object, e As EventArgs) Handles Button26.Click
        If antalkryss_singlar_grundram(4) = False Then
            antalkryss_singlar_grundram(4) = True
            Button26.BackColor = Color.Gold
        Else
            antalkryss_singlar_grundram(4) = False
            Button26.BackColor = Color.White
        End If
        check_antal_kryss_singlar_grundram()
    End Sub

    Private Sub Button25_Click(sender As Object, e As EventArgs) Handles Button25.Click
        If antalkryss_singlar_grundram(5) = False Then
            antalkryss_singlar_grundram(5) = True
            Button25.BackColor = Color.Gold
        Else
            antalkryss_singlar_grundram(5) = False
            Button25.BackColor = Color.White
        End If
        check_antal_kryss_singlar_grundram()
    End Sub

    Private Sub Button24_Click(sender As Object, e As EventArgs) Handles Button24.Click
        If antalkryss_singlar_grundram(6) = False Then
            antalkryss_singlar_grundram(6) = True
            Button24.BackColor = Color.Gold
        Else
            antalkryss_singlar_grundram(6) = False
            Button24.BackColor = Color.White
        End If
        check_antal_kryss_singlar_grundram()
    End Sub

    ''' <summary>
    ''' Count 7 for crosses. Like the other rows' count-7 buttons, it is hidden while spelobjekt
    ''' &lt; 13.
    ''' </summary>
    Private Sub Button23_Click(sender As Object, e As EventArgs) Handles Button23.Click
        If antalkryss_singlar_grundram(7) = False Then
            antalkryss_singlar_grundram(7) = True
            Button23.BackColor = Color.Gold
        Else
            antalkryss_singlar_grundram(7) = False
            Button23.BackColor = Color.White
        End If
        check_antal_kryss_singlar_grundram()
    End Sub

    ''' <summary>
    ''' The twos row is also backwards: Button45 is count 0 down to Button38 at count 7, so index k
    ''' belongs to Button(45 − k).
    ''' </summary>
    Private Sub Button45_Click(sender As Object, e As EventArgs) Handles Button45.Click
        If antaltvaor_singlar_grundram(0) = False Then
            antaltvaor_singlar_grundram(0) = True
            Button45.BackColor = Color.Gold
        Else
            antaltvaor_singlar_grundram(0) = False
            Button45.BackColor = Color.White
        End If
        check_antal_tvaor_singlar_grundram()
    End Sub

    Private Sub Button44_Click(sender As Object, e As EventArgs) Handles Button44.Click
        If antaltvaor_singlar_grundram(1) = False Then
            antaltvaor_singlar_grundram(1) = True
            Button44.BackColor = Color.Gold
        Else
            antaltvaor_singlar_grundram(1) = False
            Button44.BackColor = Color.White
        End If
        check_antal_tvaor_singlar_grundram()
    End Sub

    Private Sub Button43_Click(sender As Object, e As EventArgs) Handles Button43.Click
        If antaltvaor_singlar_grundram(2) = False Then
            antaltvaor_singlar_grundram(2) = True
            Button43.BackColor = Color.Gold
        Else
            antaltvaor_singlar_grundram(2) = False
            Button43.BackColor = Color.White
        End If
        check_antal_tvaor_singlar_grundram()
    End Sub

    Private Sub Button42_Click(sender As Object, e As EventArgs) Handles Button42.Click
        If antaltvaor_singlar_grundram(3) = False Then
            antaltvaor_singlar_grundram(3) = True
            Button42.BackColor = Color.Gold
        Else
            antaltvaor_singlar_grundram(3) = False
            Button42.BackColor = Color.White
        End If
        check_antal_tvaor_singlar_grundram()
    End Sub

    ''' <summary>
    ''' Button41 is count 4 for twos and is hidden while spelobjekt &lt; 7.
    ''' </summary>
    Private Sub Button41_Click(sender As Object, e As EventArgs) Handles Button41.Click
        If antaltvaor_singlar_grundram(4) = False Then
            antaltvaor_singlar_grundram(4) = True
            Button41.BackColor = Color.Gold
        Else
            antaltvaor_singlar_grundram(4) = False
            Button41.BackColor = Color.White
        End If
        check_antal_tvaor_singlar_grundram()
    End Sub

    Private Sub Button40_Click(sender As Object, e As EventArgs) Handles Button40.Click
        If antaltvaor_singlar_grundram(5) = False Then
            antaltvaor_singlar_grundram(5) = True
            Button40.BackColor = Color.Gold
        Else
            antaltvaor_singlar_grundram(5) = False
            Button40.BackColor = Color.White
        End If
        check_antal_tvaor_singlar_grundram()
    End Sub

    Private Sub Button39_Click(sender As Object, e As EventArgs) Handles Button39.Click
        If antaltvaor_singlar_grundram(6) = False Then
            antaltvaor_singlar_grundram(6) = True
            Button39.BackColor = Color.Gold
        Else
            antaltvaor_singlar_grundram(6) = False
            Button39.BackColor = Color.White
        End If
        check_antal_tvaor_singlar_grundram()
    End Sub

    ''' <summary>
    ''' Count 7 for twos, the last index this row sets. It is visible only when spelobjekt is 13 or
    ''' more.
    ''' </summary>
    Private Sub Button38_Click(sender As Object, e As EventArgs) Handles Button38.Click
        If antaltvaor_singlar_grundram(7) = False Then
            antaltvaor_singlar_grundram(7) = True
            Button38.BackColor = Color.Gold
        Else
            antaltvaor_singlar_grundram(7) = False
            Button38.BackColor = Color.White
        End If
        check_antal_tvaor_singlar_grundram()
    End Sub

    ''' <summary>
    ''' The Panel4 row is backwards too: Button60 is count 0 through Button53 at count 7, so index k
    ''' belongs to Button(60 − k). It writes antal_ekt_singlar_grundram, which feeds filter(25).
    ''' </summary>
    Private Sub Button60_Click(sender As Object, e As EventArgs) Handles Button60.Click
        If antal_ekt_singlar_grundram(0) = False Then
            antal_ekt_singlar_grundram(0) = True
            Button60.BackColor = Color.Gold
        Else
            antal_ekt_singlar_grundram(0) = False
            Button60.BackColor = Color.White
        End If
        check_antal_ekt_singlar_grundram()
    End Sub

    Private Sub Button59_Click(sender As Object, e As EventArgs) Handles Button59.Click
        If antal_ekt_singlar_grundram(1) = False Then
            antal_ekt_singlar_grundram(1) = True
            Button59.BackColor = Color.Gold
        Else
            antal_ekt_singlar_grundram(1) = False
            Button59.BackColor = Color.White
        End If
        check_antal_ekt_singlar_grundram()
    End Sub

    Private Sub Button58_Click(sender As Object, e As EventArgs) Handles Button58.Click
        If antal_ekt_singlar_grundram(2) = False Then
            antal_ekt_singlar_grundram(2) = True
            Button58.BackColor = Color.Gold
        Else
            antal_ekt_singlar_grundram(2) = False
            Button58.BackColor = Color.White
        End If
        check_antal_ekt_singlar_grundram()
    End Sub

    Private Sub Button57_Click(sender As Object, e As EventArgs) Handles Button57.Click
        If antal_ekt_singlar_grundram(3) = False Then
            antal_ekt_singlar_grundram(3) = True
            Button57.BackColor = Color.Gold
        Else
            antal_ekt_singlar_grundram(3) = False
            Button57.BackColor = Color.White
        End If
        check_antal_ekt_singlar_grundram()
    End Sub

    ''' <summary>
    ''' Button56 is count 4 in the Panel4 row and is hidden while spelobjekt &lt; 7.
    ''' </summary>
    Private Sub Button56_Click(sender As Object, e As EventArgs) Handles Button56.Click
        If antal_ekt_singlar_grundram(4) = False Then
            antal_ekt_singlar_grundram(4) = True
            Button56.BackColor = Color.Gold
        Else
            antal_ekt_singlar_grundram(4) = False
            Button56.BackColor = Color.White
        End If
        check_antal_ekt_singlar_grundram()
    End Sub

    Private Sub Button55_Click(sender As Object, e As EventArgs) Handles Button55.Click
        If antal_ekt_singlar_grundram(5) = False Then
            antal_ekt_singlar_grundram(5) = True
            Button55.BackColor = Color.Gold
        Else
            antal_ekt_singlar_grundram(5) = False
            Button55.BackColor = Color.White
        End If
        check_antal_ekt_singlar_grundram()
    End Sub

    Private Sub Button54_Click(sender As Object, e As EventArgs) Handles Button54.Click
        If antal_ekt_singlar_grundram(6) = False Then
            antal_ekt_singlar_grundram(6) = True
            Button54.BackColor = Color.Gold
        Else
            antal_ekt_singlar_grundram(6) = False
            Button54.BackColor = Color.White
        End If
        check_antal_ekt_singlar_grundram()
    End Sub

    Private Sub Button53_Click(sender As Object, e As EventArgs) Handles Button53.Click
        If antal_ekt_singlar_grundram(7) = False Then
            antal_ekt_singlar_grundram(7) = True
            Button53.BackColor = Color.Gold
        Else
            antal_ekt_singlar_grundram(7) = False
            Button53.BackColor = Color.White
        End If
        check_antal_ekt_singlar_grundram()
    End Sub

    ''' <summary>
    ''' The Panel9 row counts forward: Button70 is count 0, and Button(70 + k) handles index k, up
    ''' to Button84 at 14.
    ''' </summary>
    Private Sub Button70_Click(sender As Object, e As EventArgs) Handles Button70.Click
        If antal_1x2_singlar_grundram(0) = False Then
            antal_1x2_singlar_grundram(0) = True
            Button70.BackColor = Color.Gold
        Else
            antal_1x2_singlar_grundram(0) = False
            Button70.BackColor = Color.White
        End If
        check_antal_1x2_singlar_grundram()
    End Sub

    Private Sub Button71_Click(sender As Object, e As EventArgs) Handles Button71.Click
        If antal_1x2_singlar_grundram(1) = False Then
            antal_1x2_singlar_grundram(1) = True
            Button71.BackColor = Color.Gold
        Else
            antal_1x2_singlar_grundram(1) = False
            Button71.BackColor = Color.White
        End If
        check_antal_1x2_singlar_grundram()
    End Sub

    Private Sub Button72_Click(sender As Object, e As EventArgs) Handles Button72.Click
        If antal_1x2_singlar_grundram(2) = False Then
            antal_1x2_singlar_grundram(2) = True
            Button72.BackColor = Color.Gold
        Else
            antal_1x2_singlar_grundram(2) = False
            Button72.BackColor = Color.White
        End If
        check_antal_1x2_singlar_grundram()
    End Sub

    Private Sub Button73_Click(sender As Object, e As EventArgs) Handles Button73.Click
        If antal_1x2_singlar_grundram(3) = False Then
            antal_1x2_singlar_grundram(3) = True
            Button73.BackColor = Color.Gold
        Else
            antal_1x2_singlar_grundram(3) = False
            Button73.BackColor = Color.White
        End If
        check_antal_1x2_singlar_grundram()
    End Sub

    Private Sub Button74_Click(sender As Object, e As EventArgs) Handles Button74.Click
        If antal_1x2_singlar_grundram(4) = False Then
            antal_1x2_singlar_grundram(4) = True
            Button74.BackColor = Color.Gold
        Else
            antal_1x2_singlar_grundram(4) = False
            Button74.BackColor = Color.White
        End If
        check_antal_1x2_singlar_grundram()
    End Sub

    Private Sub Button75_Click(sender As Object, e As EventArgs) Handles Button75.Click
        If antal_1x2_singlar_grundram(5) = False Then
            antal_1x2_singlar_grundram(5) = True
            Button75.BackColor = Color.Gold
        Else
            antal_1x2_singlar_grundram(5) = False
            Button75.BackColor = Color.White
        End If
        check_antal_1x2_singlar_grundram()
    End Sub

    Private Sub Button76_Click(sender As Object, e As EventArgs) Handles Button76.Click
        If antal_1x2_singlar_grundram(6) = False Then
            antal_1x2_singlar_grundram(6) = True
            Button76.BackColor = Color.Gold
        Else
            antal_1x2_singlar_grundram(6) = False
            Button76.BackColor = Color.White
        End If
        check_antal_1x2_singlar_grundram()
    End Sub

    ''' <summary>
    ''' Button77 (count 7) is the lowest 1X2 button that skapaantalspelobjekt can hide, which
    ''' happens when spelobjekt &lt; 7.
    ''' </summary>
    Private Sub Button77_Click(sender As Object, e As EventArgs) Handles Button77.Click
        If antal_1x2_singlar_grundram(7) = False Then
            antal_1x2_singlar_grundram(7) = True
            Button77.BackColor = Color.Gold
        Else
            antal_1x2_singlar_grundram(7) = False
            Button77.BackColor = Color.White
        End If
        check_antal_1x2_singlar_grundram()
    End Sub

    ''' <summary>
    ''' From count 8 upward, each 1X2 button has its own threshold: Button78 is hidden below 8,
    ''' Button79 below 9, and so on.
    ''' </summary>
    Private Sub Button78_Click(sender As Object, e As EventArgs) Handles Button78.Click
        If antal_1x2_singlar_grundram(8) = False Then
            antal_1x2_singlar_grundram(8) = True
            Button78.BackColor = Color.Gold
        Else
            antal_1x2_singlar_grundram(8) = False
            Button78.BackColor = Color.White
        End If
        check_antal_1x2_singlar_grundram()
    End Sub

    Private Sub Button79_Click(sender As Object, e As EventArgs) Handles Button79.Click
        If antal_1x2_singlar_grundram(9) = False Then
            antal_1x2_singlar_grundram(9) = True
            Button79.BackColor = Color.Gold
        Else
            antal_1x2_singlar_grundram(9) = False
            Button79.BackColor = Color.White
        End If
        check_antal_1x2_singlar_grundram()
    End Sub

    Private Sub Button80_Click(sender As Object, e As EventArgs) Handles Button80.Click
        If antal_1x2_singlar_grundram(10) = False Then
            antal_1x2_singlar_grundram(10) = True
            Button80.BackColor = Color.Gold
        Else
            antal_1x2_singlar_grundram(10) = False
            Button80.BackColor = Color.White
        End If
        check_antal_1x2_singlar_grundram()
    End Sub

    Private Sub Button81_Click(sender As Object, e As EventArgs) Handles Button81.Click
        If antal_1x2_singlar_grundram(11) = False Then
            antal_1x2_singlar_grundram(11) = True
            Button81.BackColor = Color.Gold
        Else
            antal_1x2_singlar_grundram(11) = False
            Button81.BackColor = Color.White
        End If
        check_antal_1x2_singlar_grundram()
    End Sub

    Private Sub Button82_Click(sender As Object, e As EventArgs) Handles Button82.Click
        If antal_1x2_singlar_grundram(12) = False Then
            antal_1x2_singlar_grundram(12) = True
            Button82.BackColor = Color.Gold
        Else
            antal_1x2_singlar_grundram(12) = False
            Button82.BackColor = Color.White
        End If
        check_antal_1x2_singlar_grundram()
    End Sub

    Private Sub Button83_Click(sender As Object, e As EventArgs) Handles Button83.Click
        If antal_1x2_singlar_grundram(13) = False Then
            antal_1x2_singlar_grundram(13) = True
            Button83.BackColor = Color.Gold
        Else
            antal_1x2_singlar_grundram(13) = False
            Button83.BackColor = Color.White
        End If
        check_antal_1x2_singlar_grundram()
    End Sub

    ''' <summary>
    ''' Index 14 is the last slot of the 0 to 14 range every check loop scans. Button84 starts
    ''' hidden in the designer and is shown only after skapaantalspelobjekt runs with spelobjekt of
    ''' 14 or more.
    ''' </summary>
    Private Sub Button84_Click(sender As Object, e As EventArgs) Handles Button84.Click
        If antal_1x2_singlar_grundram(14) = False Then
            antal_1x2_singlar_grundram(14) = True
            Button84.BackColor = Color.Gold
        Else
            antal_1x2_singlar_grundram(14) = False
            Button84.BackColor = Color.White
        End If
        check_antal_1x2_singlar_grundram()
    End Sub


    ''' <summary>
    ''' The bin beside Panel1. It clears the whole ones array, indices 0 to 14, not just the eight
    ''' the buttons can set. It then whitens all eight buttons, including hidden ones, and
    ''' recomputes so filter(10) ends False.
    ''' </summary>
    Private Sub PictureBox1_Click(sender As Object, e As EventArgs) Handles PictureBox1.Click
        For i = 0 To 14
            antalettor_singlar_grundram(i) = False
        Next
        Button1.BackColor = Color.White
        Button2.BackColor = Color.White
        Button3.BackColor = Color.White
        Button4.BackColor = Color.White
        Button5.BackColor = Color.White
        Button6.BackColor = Color.White
        Button7.BackColor = Color.White
        Button8.BackColor = Color.White
        check_antal_ettor_singlar_grundram()

    End Sub

    ''' <summary>
    ''' The bin beside Panel2 does the same for crosses, ending with filter(11) False.
    ''' </summary>
    Private Sub PictureBox2_Click(sender As Object, e As EventArgs) Handles PictureBox2.Click
        For i = 0 To 14
            antalkryss_singlar_grundram(i) = False
        Next
        Button30.BackColor = Color.White
        Button29.BackColor = Color.White
        Button28.BackColor = Color.White
        Button27.BackColor = Color.White
        Button26.BackColor = Color.White
        Button25.BackColor = Color.White
        Button24.BackColor = Color.White
        Button23.BackColor = Color.White
        check_antal_kryss_singlar_grundram()

    End Sub

    ''' <summary>
    ''' The bin beside Panel3 does the same for twos, ending with filter(12) False.
    ''' </summary>
    Private Sub PictureBox3_Click(sender As Object, e As EventArgs) Handles PictureBox3.Click
        For i = 0 To 14
            antaltvaor_singlar_grundram(i) = False
        Next
        Button45.BackColor = Color.White
        Button44.BackColor = Color.White
        Button43.BackColor = Color.White
        Button42.BackColor = Color.White
        Button41.BackColor = Color.White
        Button40.BackColor = Color.White
        Button39.BackColor = Color.White
        Button38.BackColor = Color.White
        check_antal_tvaor_singlar_grundram()

    End Sub

    ''' <summary>
    ''' The bin beside Panel9 clears the 1X2 array and whitens all fifteen buttons, ending with
    ''' filter(24) False.
    ''' </summary>
    Private Sub PictureBox4_Click(sender As Object, e As EventArgs) Handles PictureBox4.Click
        For i = 0 To 14
            antal_1x2_singlar_grundram(i) = False
        Next
        Button70.BackColor = Color.White
        Button71.BackColor = Color.White
        Button72.BackColor = Color.White
        Button73.BackColor = Color.White
        Button74.BackColor = Color.White
        Button75.BackColor = Color.White
        Button76.BackColor = Color.White
        Button77.BackColor = Color.White
        Button78.BackColor = Color.White
        Button79.BackColor = Color.White
        Button80.BackColor = Color.White
        Button81.BackColor = Color.White
        Button82.BackColor = Color.White
        Button83.BackColor = Color.White
        Button84.BackColor = Color.White
        check_antal_1x2_singlar_grundram()

    End Sub

    ''' <summary>
    ''' PictureBox5 sits beside Panel4, below PictureBox4. It clears antal_ekt_singlar_grundram and
    ''' the eight Panel4 buttons, ending with filter(25) False.
    ''' </summary>
    Private Sub PictureBox5_Click(sender As Object, e As EventArgs) Handles PictureBox5.Click
        For i = 0 To 14
            antal_ekt_singlar_grundram(i) = False
        Next
        Button60.BackColor = Color.White
        Button59.BackColor = Color.White
        Button58.BackColor = Color.White
        Button57.BackColor = Color.White
        Button56.BackColor = Color.White
        Button55.BackColor = Color.White
        Button54.BackColor = Color.White
        Button53.BackColor = Color.White
        check_antal_ekt_singlar_grundram()

    End Sub

    ''' <summary>
    ''' The icon beside the title clears all five rows in turn, using the same steps as the five
    ''' single-row bins. Each group calls its own check routine, so check_knappar_farg runs five
    ''' times and Form2.Stoppared is called five times. Form6.Button4 stays gold on the early calls
    ''' while later rows still hold selections.
    ''' </summary>
    Private Sub PictureBox6_Click(sender As Object, e As EventArgs) Handles PictureBox6.Click
        For i = 0 To 14
            antalettor_singlar_grundram(i) = False
        Next
        Button1.BackColor = Color.White
        Button2.BackColor = Color.White
        Button3.BackColor = Color.White
        Button4.BackColor = Color.White
        Button5.BackColor = Color.White
        Button6.BackColor = Color.White
        Button7.BackColor = Color.White
        Button8.BackColor = Color.White
        ' After this call, filter(10) is False, but the indicator stays gold if crosses, twos, 1X2
        ' or the Panel4 row still have selections.
        check_antal_ettor_singlar_grundram()

        For i = 0 To 14
            antalkryss_singlar_grundram(i) = False
        Next
        Button30.BackColor = Color.White
        Button29.BackColor = Color.White
        Button28.BackColor = Color.White
        Button27.BackColor = Color.White
        Button26.BackColor = Color.White
        Button25.BackColor = Color.White
        Button24.BackColor = Color.White
        Button23.BackColor = Color.White
        check_antal_kryss_singlar_grundram()

        For i = 0 To 14
            antaltvaor_singlar_grundram(i) = False
        Next
        Button45.BackColor = Color.White
        Button44.BackColor = Color.White
        Button43.BackColor = Color.White
        Button42.BackColor = Color.White
        Button41.BackColor = Color.White
        Button40.BackColor = Color.White
        Button39.BackColor = Color.White
        Button38.BackColor = Color.White
        check_antal_tvaor_singlar_grundram()

        For i = 0 To 14
            antal_1x2_singlar_grundram(i) = False
        Next
        Button70.BackColor = Color.White
        Button71.BackColor = Color.White
        Button72.BackColor = Color.White
        Button73.BackColor = Color.White
        Button74.BackColor = Color.White
        Button75.BackColor = Color.White
        Button76.BackColor = Color.White
        Button77.BackColor = Color.White
        Button78.BackColor = Color.White
        Button79.BackColor = Color.White
        Button80.BackColor = Color.White
        Button81.BackColor = Color.White
        Button82.BackColor = Color.White
        Button83.BackColor = Color.White
        Button84.BackColor = Color.White
        check_antal_1x2_singlar_grundram()

        For i = 0 To 14
            antal_ekt_singlar_grundram(i) = False
        Next
        Button60.BackColor = Color.White
        Button59.BackColor = Color.White
        Button58.BackColor = Color.White
        Button57.BackColor = Color.White
        Button56.BackColor = Color.White
        Button55.BackColor = Color.White
        Button54.BackColor = Color.White
        Button53.BackColor = Color.White
        ' Only after this final recompute are all five filter slots False, so the indicator ends
        ' WhiteSmoke.
        check_antal_ekt_singlar_grundram()

    End Sub
End Class
