''' <summary>
''' Form23 keeps no state of its own. Every selection lives in Module1's five Boolean arrays and the
''' filter flags at indices 30 to 34, and the buttons' BackColor is the only visible record of those
''' arrays on this form.
''' </summary>
Public Class Form23


    ''' <summary>
    ''' Rebuilds filter(30) from antalettor_uppkomster. The flag is true when at least one count in
    ''' indices 0 to 14 is selected and false when none is. Every change this form makes to that
    ''' array is followed by this call, which keeps the flag in step with the array.
    ''' </summary>
    Public Sub Check_antal_ettor_uppkomster()
        ' The flag is reset before the scan because the loop can only raise it. Without the reset,
        ' removing the last selected count would leave the flag on.
        Module1.filter(30) = False

        Dim i As Integer = 0
        ' Do...Loop Until tests after the body, so indices 0 through 14 are read, 15 elements,
        ' even though this row's buttons only set 0 to 7. The array therefore needs an upper bound
        ' of at least 14, or the read throws IndexOutOfRangeException. The scan does not stop at
        ' the first hit, which changes only the work done, not the result.
        Do
            If Module1.antalettor_uppkomster(i) = True Then Module1.filter(30) = True
            i = i + 1
        Loop Until i > 14
        ' This call comes after the flag is final, so the shared indicator and the recalculation
        ' always see the updated value.
        Check_knappar_farg()
    End Sub
    ''' <summary>
    ''' Same scheme for antalkryss_uppkomster and filter(31). For example, with only index 3 set the
    ''' flag ends true; after index 3 is cleared, the reset leaves it false and no element raises it
    ''' again.
    ''' </summary>
    Public Sub Check_antal_kryss_uppkomster()
        Module1.filter(31) = False

        Dim i As Integer = 0
        Do
            If Module1.antalkryss_uppkomster(i) = True Then Module1.filter(31) = True
            i = i + 1
        Loop Until i > 14
        Check_knappar_farg()
    End Sub
    ''' <summary>
    ''' Same scheme for antaltvaor_uppkomster and filter(32), scanning indices 0 to 14.
    ''' </summary>
    Public Sub Check_antal_tvaor_uppkomster()
        Module1.filter(32) = False
        Dim i As Integer = 0
        Do
            If Module1.antaltvaor_uppkomster(i) = True Then Module1.filter(32) = True
            i = i + 1
        Loop Until i > 14
        Check_knappar_farg()
    End Sub
    ''' <summary>
    ''' Same scheme for antal1x2_uppkomster and filter(33). This is the only array whose whole
    ''' scanned range, 0 to 14, has buttons: Button70 to Button77 cover 0 to 7 and Button13 to
    ''' Button19 cover 8 to 14.
    ''' </summary>
    Public Sub Check_antal_1x2_uppkomster()
        Module1.filter(33) = False
        Dim i As Integer = 0
        Do
            If Module1.antal1x2_uppkomster(i) = True Then Module1.filter(33) = True
            i = i + 1
        Loop Until i > 14
        Check_knappar_farg()
    End Sub
    ''' <summary>
    ''' Same scheme for antalekt_uppkomster and filter(34), scanning indices 0 to 14.
    ''' </summary>
    Public Sub Check_antal_ekt_uppkomster()
        Module1.filter(34) = False
        Dim i As Integer = 0
        Do
            If Module1.antalekt_uppkomster(i) = True Then Module1.filter(34) = True
            i = i + 1
        Loop Until i > 14
        Check_knappar_farg()
    End Sub

    ''' <summary>
    ''' Combines the five flags into one indicator. Form6.Button8 turns Gold when any of filter(30)
    ''' to filter(34) is on and WhiteSmoke when all are off, so that button reflects the whole form
    ''' rather than one row. Form6 and Form2 are reached through their default instances.
    ''' Form2.Stoppared is then called on every change, whether a selection, a deselection or a bin
    ''' clear.
    ''' </summary>
    Public Sub Check_knappar_farg()
        ' Or evaluates all five operands without short-circuiting, which only costs five array
        ' reads here. Example: if only filter(32) is true, the condition holds and Button8 turns
        ' Gold.
        If Module1.filter(30) = True Or Module1.filter(31) = True Or Module1.filter(32) = True Or Module1.filter(33) = True Or Module1.filter(34) = True Then
            Form6.Button8.BackColor = Color.Gold
        Else
            Form6.Button8.BackColor = Color.WhiteSmoke
        End If
        ' This runs after the colour update on every call, including each of the five calls made
        ' by PictureBox6_Click.
        Form2.Stoppared()

    End Sub

    ''' <summary>
    ''' Button1 is count 0 of the first row, Panel1 ("Uppkomster ettor"). Each click flips
    ''' antalettor_uppkomster(0) and paints the button Gold when the count becomes selected and
    ''' White when it is cleared, so the colour matches the stored value after every click. A second
    ''' click restores the previous state.
    ''' </summary>
    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click
        ' The branch reads the array, not the button colour, so the array decides whether this
        ' click sets or clears the count.
        If Module1.antalettor_uppkomster(0) = True Then
            Module1.antalettor_uppkomster(0) = False
            Button1.BackColor = Color.White
        Else
            Module1.antalettor_uppkomster(0) = True
            Button1.BackColor = Color.Gold
        End If
        ' The flag is recomputed only after the array has changed, so the scan sees this click's
        ' result.
        Check_antal_ettor_uppkomster()
    End Sub

    ''' <summary>
    ''' Button2 maps to index 1. In every row the button text, the array index and the count it
    ''' stands for are the same number.
    ''' </summary>
    Private Sub Button2_Click(sender As Object, e As EventArgs) Handles Button2.Click
        If Module1.antalettor_uppkomster(1) = True Then
            Module1.antalettor_uppkomster(1) = False
            Button2.BackColor = Color.White
        Else
            Module1.antalettor_uppkomster(1) = True
            Button2.BackColor = Color.Gold
        End If
        Check_antal_ettor_uppkomster()
    End Sub

    ''' <summary>
    ''' Button3 maps to antalettor_uppkomster(2).
    ''' </summary>
    Private Sub Button3_Click(sender As Object, e As EventArgs) Handles Button3.Click
        If Module1.antalettor_uppkomster(2) = True Then
            Module1.antalettor_uppkomster(2) = False
            Button3.BackColor = Color.White
        Else
            Module1.antalettor_uppkomster(2) = True
            Button3.BackColor = Color.Gold
        End If
        Check_antal_ettor_uppkomster()
    End Sub

    ''' <summary>
    ''' Button4 maps to index 3. Skapaantalspelobjekt never hides this count, whatever spelobjekt
    ''' is.
    ''' </summary>
    Private Sub Button4_Click(sender As Object, e As EventArgs) Handles Button4.Click
        If Module1.antalettor_uppkomster(3) = True Then
            Module1.antalettor_uppkomster(3) = False
            Button4.BackColor = Color.White
        Else
            Module1.antalettor_uppkomster(3) = True
            Button4.BackColor = Color.Gold
        End If
        Check_antal_ettor_uppkomster()
    End Sub

    ''' <summary>
    ''' Button5 maps to index 4. Skapaantalspelobjekt hides it when spelobjekt is below 7, but
    ''' hiding leaves the stored value and the filter flag unchanged.
    ''' </summary>
    Private Sub Button5_Click(sender As Object, e As EventArgs) Handles Button5.Click
        If Module1.antalettor_uppkomster(4) = True Then
            Module1.antalettor_uppkomster(4) = False
            Button5.BackColor = Color.White
        Else
            Module1.antalettor_uppkomster(4) = True
            Button5.BackColor = Color.Gold
        End If
        Check_antal_ettor_uppkomster()
    End Sub

    ''' <summary>
    ''' Button6 maps to index 5 and is hidden when spelobjekt is below 9.
    ''' </summary>
    Private Sub Button6_Click(sender As Object, e As EventArgs) Handles Button6.Click
        If Module1.antalettor_uppkomster(5) = True Then
            Module1.antalettor_uppkomster(5) = False
            Button6.BackColor = Color.White
        Else
            Module1.antalettor_uppkomster(5) = True
            Button6.BackColor = Color.Gold
        End If
        Check_antal_ettor_uppkomster()
    End Sub

    ''' <summary>
    ''' Button7 maps to index 6 and is hidden when spelobjekt is below 11.
    ''' </summary>
    Private Sub Button7_Click(sender As Object, e As EventArgs) Handles Button7.Click
        If Module1.antalettor_uppkomster(6) = True Then
            Module1.antalettor_uppkomster(6) = False
            Button7.BackColor = Color.White
        Else
            Module1.antalettor_uppkomster(6) = True
            Button7.BackColor = Color.Gold
        End If
        Check_antal_ettor_uppkomster()
    End Sub

    ''' <summary>
    ''' Button8 maps to index 7, the highest index this row can set, and is hidden when spelobjekt
    ''' is below 13.
    ''' </summary>
    Private Sub Button8_Click(sender As Object, e As EventArgs) Handles Button8.Click
        If Module1.antalettor_uppkomster(7) = True Then
            Module1.antalettor_uppkomster(7) = False
            Button8.BackColor = Color.White
        Else
            Module1.antalettor_uppkomster(7) = True
            Button8.BackColor = Color.Gold
        End If
        Check_antal_ettor_uppkomster()
    End Sub


    ''' <summary>
    ''' The second row, Panel2 ("Uppkomster kryss"), runs against its name order: Button30 is count
    ''' 0, down to Button25 for count 5, then Button9 and Button10 for counts 6 and 7. This handler
    ''' toggles antalkryss_uppkomster(0).
    ''' </summary>
    Private Sub Button30_Click(sender As Object, e As EventArgs) Handles Button30.Click
        If Module1.antalkryss_uppkomster(0) = True Then
            Module1.antalkryss_uppkomster(0) = False
            Button30.BackColor = Color.White
        Else
            Module1.antalkryss_uppkomster(0) = True
            Button30.BackColor = Color.Gold
        End If
        Check_antal_kryss_uppkomster()
    End Sub

    ''' <summary>
    ''' Button29 maps to antalkryss_uppkomster(1).
    ''' </summary>
    Private Sub Button29_Click(sender As Object, e As EventArgs) Handles Button29.Click
        If Module1.antalkryss_uppkomster(1) = True Then
            Module1.antalkryss_uppkomster(1) = False
            Button29.BackColor = Color.White
        Else
            Module1.antalkryss_uppkomster(1) = True
            Button29.BackColor = Color.Gold
        End If
        Check_antal_kryss_uppkomster()
    End Sub

    ''' <summary>
    ''' Button28 maps to antalkryss_uppkomster(2).
    ''' </summary>
    Private Sub Button28_Click(sender As Object, e As EventArgs) Handles Button28.Click
        If Module1.antalkryss_uppkomster(2) = True Then
            Module1.antalkryss_uppkomster(2) = False
            Button28.BackColor = Color.White
        Else
            Module1.antalkryss_uppkomster(2) = True
            Button28.BackColor = Color.Gold
        End If
        Check_antal_kryss_uppkomster()
    End Sub

    ''' <summary>
    ''' Button27 maps to index 3 and is never hidden by Skapaantalspelobjekt.
    ''' </summary>
    Private Sub Button27_Click(sender As Object, e As EventArgs) Handles Button27.Click
        If Module1.antalkryss_uppkomster(3) = True Then
            Module1.antalkryss_uppkomster(3) = False
            Button27.BackColor = Color.White
        Else
            Module1.antalkryss_uppkomster(3) = True
            Button27.BackColor = Color.Gold
        End If
        Check_antal_kryss_uppkomster()
    End Sub

    ''' <summary>
    ''' Button26 maps to index 4 and is hidden when spelobjekt is below 7.
    ''' </summary>
    Private Sub Button26_Click(sender As Object, e As EventArgs) Handles Button26.Click
        If Module1.antalkryss_uppkomster(4) = True Then
            Module1.antalkryss_uppkomster(4) = False
            Button26.BackColor = Color.White
        Else
            Module1.antalkryss_uppkomster(4) = True
            Button26.BackColor = Color.Gold
        End If
        Check_antal_kryss_uppkomster()
    End Sub

    ''' <summary>
    ''' Button25 maps to index 5 and is hidden when spelobjekt is below 9.
    ''' </summary>
    Private Sub Button25_Click(sender As Object, e As EventArgs) Handles Button25.Click
        If Module1.antalkryss_uppkomster(5) = True Then
            Module1.antalkryss_uppkomster(5) = False
            Button25.BackColor = Color.White
        Else
            Module1.antalkryss_uppkomster(5) = True
            Button25.BackColor = Color.Gold
        End If
        Check_antal_kryss_uppkomster()
    End Sub

    ''' <summary>
    ''' Button9 maps to index 6 of the draws row, not to index 9, and is hidden when spelobjekt is
    ''' below 11.
    ''' </summary>
    Private Sub Button9_Click(sender As Object, e As EventArgs) Handles Button9.Click
        If Module1.antalkryss_uppkomster(6) = True Then
            Module1.antalkryss_uppkomster(6) = False
            Button9.BackColor = Color.White
        Else
            Module1.antalkryss_uppkomster(6) = True
            Button9.BackColor = Color.Gold
        End If
        Check_antal_kryss_uppkomster()
    End Sub

    ''' <summary>
    ''' Button10 maps to index 7 and is hidden when spelobjekt is below 13.
    ''' </summary>
    Private Sub Button10_Click(sender As Object, e As EventArgs) Handles Button10.Click
        If Module1.antalkryss_uppkomster(7) = True Then
            Module1.antalkryss_uppkomster(7) = False
            Button10.BackColor = Color.White
        Else
            Module1.antalkryss_uppkomster(7) = True
            Button10.BackColor = Color.Gold
        End If
        Check_antal_kryss_uppkomster()
    End Sub

    ''' <summary>
    ''' The third row, Panel3 ("Uppkomster tvåor"), follows the same reversed order: Button45 is
    ''' count 0, down to Button40 for count 5, then Button11 and Button12 for counts 6 and 7. Each
    ''' toggles antaltvaor_uppkomster and recomputes filter(32).
    ''' </summary>
    Private Sub Button45_Click(sender As Object, e As EventArgs) Handles Button45.Click
        If Module1.antaltvaor_uppkomster(0) = True Then
            Module1.antaltvaor_uppkomster(0) = False
            Button45.BackColor = Color.White
        Else
            Module1.antaltvaor_uppkomster(0) = True
            Button45.BackColor = Color.Gold
        End If
        Check_antal_tvaor_uppkomster()
    End Sub

    ''' <summary>
    ''' Button44 maps to antaltvaor_uppkomster(1).
    ''' </summary>
    Private Sub Button44_Click(sender As Object, e As EventArgs) Handles Button44.Click
        If Module1.antaltvaor_uppkomster(1) = True Then
            Module1.antaltvaor_uppkomster(1) = False
            Button44.BackColor = Color.White
        Else
            Module1.antaltvaor_uppkomster(1) = True
            Button44.BackColor = Color.Gold
        End If
        Check_antal_tvaor_uppkomster()
    End Sub

    ''' <summary>
    ''' Button43 maps to antaltvaor_uppkomster(2).
    ''' </summary>
    Private Sub Button43_Click(sender As Object, e As EventArgs) Handles Button43.Click
        If Module1.antaltvaor_uppkomster(2) = True Then
            Module1.antaltvaor_uppkomster(2) = False
            Button43.BackColor = Color.White
        Else
            Module1.antaltvaor_uppkomster(2) = True
            Button43.BackColor = Color.Gold
        End If
        Check_antal_tvaor_uppkomster()
    End Sub

    ''' <summary>
    ''' Button42 maps to index 3 and stays visible for any spelobjekt.
    ''' </summary>
    Private Sub Button42_Click(sender As Object, e As EventArgs) Handles Button42.Click
        If Module1.antaltvaor_uppkomster(3) = True Then
            Module1.antaltvaor_uppkomster(3) = False
            Button42.BackColor = Color.White
        Else
            Module1.antaltvaor_uppkomster(3) = True
            Button42.BackColor = Color.Gold
        End If
        Check_antal_tvaor_uppkomster()
    End Sub

    ''' <summary>
    ''' Button41 maps to index 4 and is hidden when spelobjekt is below 7.
    ''' </summary>
    Private Sub Button41_Click(sender As Object, e As EventArgs) Handles Button41.Click
        If Module1.antaltvaor_uppkomster(4) = True Then
            Module1.antaltvaor_uppkomster(4) = False
            Button41.BackColor = Color.White
        Else
            Module1.antaltvaor_uppkomster(4) = True
            Button41.BackColor = Color.Gold
        End If
        Check_antal_tvaor_uppkomster()
    End Sub

    ''' <summary>
    ''' Button40 maps to index 5 and is hidden when spelobjekt is below 9.
    ''' </summary>
    Private Sub Button40_Click(sender As Object, e As EventArgs) Handles Button40.Click
        If Module1.antaltvaor_uppkomster(5) = True Then
            Module1.antaltvaor_uppkomster(5) = False
            Button40.BackColor = Color.White
        Else
            Module1.antaltvaor_uppkomster(5) = True
            Button40.BackColor = Color.Gold
        End If
        Check_antal_tvaor_uppkomster()
    End Sub

    ''' <summary>
    ''' Button11 maps to index 6 and is hidden when spelobjekt is below 11.
    ''' </summary>
    Private Sub Button11_Click(sender As Object, e As EventArgs) Handles Button11.Click
        If Module1.antaltvaor_uppkomster(6) = True Then
            Module1.antaltvaor_uppkomster(6) = False
            Button11.BackColor = Color.White
        Else
            Module1.antaltvaor_uppkomster(6) = True
            Button11.BackColor = Color.Gold
        End If
        Check_antal_tvaor_uppkomster()
    End Sub

    ''' <summary>
    ''' Button12 maps to index 7 and is hidden when spelobjekt is below 13.
    ''' </summary>
    Private Sub Button12_Click(sender As Object, e As EventArgs) Handles Button12.Click
        If Module1.antaltvaor_uppkomster(7) = True Then
            Module1.antaltvaor_uppkomster(7) = False
            Button12.BackColor = Color.White
        Else
            Module1.antaltvaor_uppkomster(7) = True
            Button12.BackColor = Color.Gold
        End If
        Check_antal_tvaor_uppkomster()
    End Sub

    ''' <summary>
    ''' Panel9 ("Uppkomster 1X2") feeds antal1x2_uppkomster and filter(33). Button70 is count 0; the
    ''' designer starts it invisible, and only Skapaantalspelobjekt makes it visible.
    ''' </summary>
    Private Sub Button70_Click(sender As Object, e As EventArgs) Handles Button70.Click
        If Module1.antal1x2_uppkomster(0) = True Then
            Module1.antal1x2_uppkomster(0) = False
            Button70.BackColor = Color.White
        Else
            Module1.antal1x2_uppkomster(0) = True
            Button70.BackColor = Color.Gold
        End If
        Check_antal_1x2_uppkomster()
    End Sub

    ''' <summary>
    ''' Button71 maps to antal1x2_uppkomster(1).
    ''' </summary>
    Private Sub Button71_Click(sender As Object, e As EventArgs) Handles Button71.Click
        If Module1.antal1x2_uppkomster(1) = True Then
            Module1.antal1x2_uppkomster(1) = False
            Button71.BackColor = Color.White
        Else
            Module1.antal1x2_uppkomster(1) = True
            Button71.BackColor = Color.Gold
        End If
        Check_antal_1x2_uppkomster()
    End Sub

    ''' <summary>
    ''' Button72 maps to antal1x2_uppkomster(2).
    ''' </summary>
    Private Sub Button72_Click(sender As Object, e As EventArgs) Handles Button72.Click
        If Module1.antal1x2_uppkomster(2) = True Then
            Module1.antal1x2_uppkomster(2) = False
            Button72.BackColor = Color.White
        Else
            Module1.antal1x2_uppkomster(2) = True
            Button72.BackColor = Color.Gold
        End If
        Check_antal_1x2_uppkomster()
    End Sub

    ''' <summary>
    ''' Button73 maps to antal1x2_uppkomster(3).
    ''' </summary>
    Private Sub Button73_Click(sender As Object, e As EventArgs) Handles Button73.Click
        If Module1.antal1x2_uppkomster(3) = True Then
            Module1.antal1x2_uppkomster(3) = False
            Button73.BackColor = Color.White
        Else
            Module1.antal1x2_uppkomster(3) = True
            Button73.BackColor = Color.Gold
        End If
        Check_antal_1x2_uppkomster()
    End Sub

    ''' <summary>
    ''' Button74 maps to antal1x2_uppkomster(4).
    ''' </summary>
    Private Sub Button74_Click(sender As Object, e As EventArgs) Handles Button74.Click
        If Module1.antal1x2_uppkomster(4) = True Then
            Module1.antal1x2_uppkomster(4) = False
            Button74.BackColor = Color.White
        Else
            Module1.antal1x2_uppkomster(4) = True
            Button74.BackColor = Color.Gold
        End If
        Check_antal_1x2_uppkomster()
    End Sub

    ''' <summary>
    ''' Button75 maps to antal1x2_uppkomster(5).
    ''' </summary>
    Private Sub Button75_Click(sender As Object, e As EventArgs) Handles Button75.Click
        If Module1.antal1x2_uppkomster(5) = True Then
            Module1.antal1x2_uppkomster(5) = False
            Button75.BackColor = Color.White
        Else
            Module1.antal1x2_uppkomster(5) = True
            Button75.BackColor = Color.Gold
        End If
        Check_antal_1x2_uppkomster()
    End Sub

    ''' <summary>
    ''' Button76 maps to index 6, the highest count in this row that Skapaantalspelobjekt never
    ''' hides.
    ''' </summary>
    Private Sub Button76_Click(sender As Object, e As EventArgs) Handles Button76.Click
        If Module1.antal1x2_uppkomster(6) = True Then
            Module1.antal1x2_uppkomster(6) = False
            Button76.BackColor = Color.White
        Else
            Module1.antal1x2_uppkomster(6) = True
            Button76.BackColor = Color.Gold
        End If
        Check_antal_1x2_uppkomster()
    End Sub

    ''' <summary>
    ''' Button77 maps to index 7 and is hidden when spelobjekt is below 7.
    ''' </summary>
    Private Sub Button77_Click(sender As Object, e As EventArgs) Handles Button77.Click
        If Module1.antal1x2_uppkomster(7) = True Then
            Module1.antal1x2_uppkomster(7) = False
            Button77.BackColor = Color.White
        Else
            Module1.antal1x2_uppkomster(7) = True
            Button77.BackColor = Color.Gold
        End If
        Check_antal_1x2_uppkomster()
    End Sub

    ''' <summary>
    ''' From here the 1X2 row switches to lower-numbered buttons: Button13 maps to index 8 and is
    ''' hidden when spelobjekt is below 8.
    ''' </summary>
    Private Sub Button13_Click(sender As Object, e As EventArgs) Handles Button13.Click
        If Module1.antal1x2_uppkomster(8) = True Then
            Module1.antal1x2_uppkomster(8) = False
            Button13.BackColor = Color.White
        Else
            Module1.antal1x2_uppkomster(8) = True
            Button13.BackColor = Color.Gold
        End If
        Check_antal_1x2_uppkomster()
    End Sub

    ''' <summary>
    ''' Button14 maps to index 9 and is hidden when spelobjekt is below 9.
    ''' </summary>
    Private Sub Button14_Click(sender As Object, e As EventArgs) Handles Button14.Click
        If Module1.antal1x2_uppkomster(9) = True Then
            Module1.antal1x2_uppkomster(9) = False
            Button14.BackColor = Color.White
        Else
            Module1.antal1x2_uppkomster(9) = True
            Button14.BackColor = Color.Gold
        End If
        Check_antal_1x2_uppkomster()
    End Sub

    ''' <summary>
    ''' Button15 maps to index 10 and is hidden when spelobjekt is below 10.
    ''' </summary>
    Private Sub Button15_Click(sender As Object, e As EventArgs) Handles Button15.Click
        If Module1.antal1x2_uppkomster(10) = True Then
            Module1.antal1x2_uppkomster(10) = False
            Button15.BackColor = Color.White
        Else
            Module1.antal1x2_uppkomster(10) = True
            Button15.BackColor = Color.Gold
        End If
        Check_antal_1x2_uppkomster()
    End Sub

    ''' <summary>
    ''' Button16 maps to index 11 and is hidden when spelobjekt is below 11.
    ''' </summary>
    Private Sub Button16_Click(sender As Object, e As EventArgs) Handles Button16.Click
        If Module1.antal1x2_uppkomster(11) = True Then
            Module1.antal1x2_uppkomster(11) = False
            Button16.BackColor = Color.White
        Else
            Module1.antal1x2_uppkomster(11) = True
            Button16.BackColor = Color.Gold
        End If
        Check_antal_1x2_uppkomster()
    End Sub

    ''' <summary>
    ''' Button17 maps to index 12 and is hidden when spelobjekt is below 12.
    ''' </summary>
    Private Sub Button17_Click(sender As Object, e As EventArgs) Handles Button17.Click
        If Module1.antal1x2_uppkomster(12) = True Then
            Module1.antal1x2_uppkomster(12) = False
            Button17.BackColor = Color.White
        Else
            Module1.antal1x2_uppkomster(12) = True
            Button17.BackColor = Color.Gold
        End If
        Check_antal_1x2_uppkomster()
    End Sub

    ''' <summary>
    ''' Button18 maps to index 13 and is hidden when spelobjekt is below 13.
    ''' </summary>
    Private Sub Button18_Click(sender As Object, e As EventArgs) Handles Button18.Click
        If Module1.antal1x2_uppkomster(13) = True Then
            Module1.antal1x2_uppkomster(13) = False
            Button18.BackColor = Color.White
        Else
            Module1.antal1x2_uppkomster(13) = True
            Button18.BackColor = Color.Gold
        End If
        Check_antal_1x2_uppkomster()
    End Sub

    ''' <summary>
    ''' Button19 maps to index 14, the last element the filter scans, and is hidden when spelobjekt
    ''' is below 14.
    ''' </summary>
    Private Sub Button19_Click(sender As Object, e As EventArgs) Handles Button19.Click
        If Module1.antal1x2_uppkomster(14) = True Then
            Module1.antal1x2_uppkomster(14) = False
            Button19.BackColor = Color.White
        Else
            Module1.antal1x2_uppkomster(14) = True
            Button19.BackColor = Color.Gold
        End If
        Check_antal_1x2_uppkomster()
    End Sub

    ''' <summary>
    ''' The bottom row, Panel4 ("Uppkomster 1/X/2"), feeds antalekt_uppkomster and filter(34):
    ''' Button60 is count 0, down to Button55 for count 5, then Button20 and Button21 for counts 6
    ''' and 7.
    ''' </summary>
    Private Sub Button60_Click(sender As Object, e As EventArgs) Handles Button60.Click
        If Module1.antalekt_uppkomster(0) = True Then
            Module1.antalekt_uppkomster(0) = False
            Button60.BackColor = Color.White
        Else
            Module1.antalekt_uppkomster(0) = True
            Button60.BackColor = Color.Gold
        End If
        Check_antal_ekt_uppkomster()
    End Sub

    ''' <summary>
    ''' Button59 maps to antalekt_uppkomster(1).
    ''' </summary>
    Private Sub Button59_Click(sender As Object, e As EventArgs) Handles Button59.Click
        If Module1.antalekt_uppkomster(1) = True Then
            Module1.antalekt_uppkomster(1) = False
            Button59.BackColor = Color.White
        Else
            Module1.antalekt_uppkomster(1) = True
            Button59.BackColor = Color.Gold
        End If
        Check_antal_ekt_uppkomster()
    End Sub

    ''' <summary>
    ''' Button58 maps to antalekt_uppkomster(2).
    ''' </summary>
    Private Sub Button58_Click(sender As Object, e As EventArgs) Handles Button58.Click
        If Module1.antalekt_uppkomster(2) = True Then
            Module1.antalekt_uppkomster(2) = False
            Button58.BackColor = Color.White
        Else
            Module1.antalekt_uppkomster(2) = True
            Button58.BackColor = Color.Gold
        End If
        Check_antal_ekt_uppkomster()
    End Sub

    ''' <summary>
    ''' Button57 maps to index 3 and stays visible for any spelobjekt.
    ''' </summary>
    Private Sub Button57_Click(sender As Object, e As EventArgs) Handles Button57.Click
        If Module1.antalekt_uppkomster(3) = True Then
            Module1.antalekt_uppkomster(3) = False
            Button57.BackColor = Color.White
        Else
            Module1.antalekt_uppkomster(3) = True
            Button57.BackColor = Color.Gold
        End If
        Check_antal_ekt_uppkomster()
    End Sub

    ''' <summary>
    ''' Button56 maps to index 4 and is hidden when spelobjekt is below 7.
    ''' </summary>
    Private Sub Button56_Click(sender As Object, e As EventArgs) Handles Button56.Click
        If Module1.antalekt_uppkomster(4) = True Then
            Module1.antalekt_uppkomster(4) = False
            Button56.BackColor = Color.White
        Else
            Module1.antalekt_uppkomster(4) = True
            Button56.BackColor = Color.Gold
        End If
        Check_antal_ekt_uppkomster()
    End Sub

    ''' <summary>
    ''' Button55 maps to index 5 and is hidden when spelobjekt is below 9.
    ''' </summary>
    Private Sub Button55_Click(sender As Object, e As EventArgs) Handles Button55.Click
        If Module1.antalekt_uppkomster(5) = True Then
            Module1.antalekt_uppkomster(5) = False
            Button55.BackColor = Color.White
        Else
            Module1.antalekt_uppkomster(5) = True
            Button55.BackColor = Color.Gold
        End If
        Check_antal_ekt_uppkomster()
    End Sub

    ''' <summary>
    ''' Button20 maps to index 6 and is hidden when spelobjekt is below 11.
    ''' </summary>
    Private Sub Button20_Click(sender As Object, e As EventArgs) Handles Button20.Click
        If Module1.antalekt_uppkomster(6) = True Then
            Module1.antalekt_uppkomster(6) = False
            Button20.BackColor = Color.White
        Else
            Module1.antalekt_uppkomster(6) = True
            Button20.BackColor = Color.Gold
        End If
        Check_antal_ekt_uppkomster()
    End Sub

    ''' <summary>
    ''' Button21 maps to index 7 and is hidden when spelobjekt is below 13.
    ''' </summary>
    Private Sub Button21_Click(sender As Object, e As EventArgs) Handles Button21.Click
        If Module1.antalekt_uppkomster(7) = True Then
            Module1.antalekt_uppkomster(7) = False
            Button21.BackColor = Color.White
        Else
            Module1.antalekt_uppkomster(7) = True
            Button21.BackColor = Color.Gold
        End If
        Check_antal_ekt_uppkomster()
    End Sub

    ''' <summary>
    ''' First shows every count button, then hides those above what Module1.spelobjekt allows. Only
    ''' Visible changes: array values and colours are untouched, so a count that was selected and is
    ''' later hidden stays set and keeps its filter flag on. Nothing in this form calls this method,
    ''' so callers must run it whenever spelobjekt changes.
    ''' </summary>
    Public Sub Skapaantalspelobjekt()
        Button1.Visible = True
        Button2.Visible = True
        Button3.Visible = True
        Button4.Visible = True
        Button5.Visible = True
        Button6.Visible = True
        Button7.Visible = True
        Button8.Visible = True
        Button9.Visible = True
        Button10.Visible = True
        Button25.Visible = True
        Button26.Visible = True
        Button27.Visible = True
        Button28.Visible = True
        Button29.Visible = True
        Button30.Visible = True
        Button12.Visible = True
        Button11.Visible = True
        Button40.Visible = True
        Button41.Visible = True
        Button42.Visible = True
        Button43.Visible = True
        Button44.Visible = True
        Button45.Visible = True
        Button21.Visible = True
        Button20.Visible = True
        Button55.Visible = True
        Button56.Visible = True
        Button57.Visible = True
        Button58.Visible = True
        Button59.Visible = True
        Button60.Visible = True
        ' The designer starts Button70 invisible, so this line is what makes count 0 of the 1X2
        ' row available.
        Button70.Visible = True
        Button71.Visible = True
        Button72.Visible = True
        Button73.Visible = True
        Button74.Visible = True
        Button75.Visible = True
        Button76.Visible = True
        Button77.Visible = True
        Button13.Visible = True
        Button14.Visible = True
        Button15.Visible = True
        Button16.Visible = True
        Button17.Visible = True
        Button18.Visible = True
        Button19.Visible = True

        ' Each threshold is tested on its own with <, so a smaller spelobjekt passes more tests
        ' and hides more buttons. Worked example with spelobjekt = 8: the tests for 14, 13, 12,
        ' 11, 10 and 9 all hit, and 8 and 7 do not. The 1X2 row keeps counts 0 to 8, up to
        ' Button13, and the four single-outcome rows keep counts 0 to 4.
        If Module1.spelobjekt < 14 Then
            Button19.Visible = False
        End If
        ' Below 13, each single-outcome row loses count 7 (Button8, Button10, Button12, Button21)
        ' and the 1X2 row loses count 13. The single rows lose one count for every two steps (13,
        ' 11, 9, 7), while the 1X2 row loses one count per step.
        If Module1.spelobjekt < 13 Then
            Button18.Visible = False
            Button8.Visible = False
            Button10.Visible = False
            Button12.Visible = False
            Button21.Visible = False

        End If
        If Module1.spelobjekt < 12 Then
            Button17.Visible = False
        End If
        If Module1.spelobjekt < 11 Then
            Button16.Visible = False
            Button7.Visible = False
            Button9.Visible = False
            Button11.Visible = False
            Button20.Visible = False
        End If
        If Module1.spelobjekt < 10 Then
            Button15.Visible = False
        End If
        If Module1.spelobjekt < 9 Then
            Button14.Visible = False
            Button6.Visible = False
            Button25.Visible = False
            Button40.Visible = False
            Button55.Visible = False
        End If
        If Module1.spelobjekt < 8 Then
            Button13.Visible = False
        End If
        ' This is the lowest threshold. Whatever spelobjekt is, counts 0 to 3 of the single rows
        ' and counts 0 to 6 of the 1X2 row stay visible.
        If Module1.spelobjekt < 7 Then
            Button77.Visible = False
            Button5.Visible = False
            Button26.Visible = False
            Button41.Visible = False
            Button56.Visible = False
        End If
    End Sub

    ''' <summary>
    ''' The load handler does nothing, so every button starts with the designer's White whatever the
    ''' arrays hold; colours change only through the clicks and clears below.
    ''' </summary>
    Private Sub Form23_Load(sender As Object, e As EventArgs) Handles MyBase.Load

    End Sub

    ''' <summary>
    ''' The bin beside the first row clears every count its buttons can set, paints them White and
    ''' then recomputes filter(30), which also refreshes Form6.Button8 and calls Form2.Stoppared.
    ''' </summary>
    Private Sub PictureBox1_Click(sender As Object, e As EventArgs) Handles PictureBox1.Click
        Dim i As Integer
        i = 0
        ' The loop body runs for i = 0 to 7, eight elements, matching Button1 to Button8.
        ' Check_antal_ettor_uppkomster still scans up to index 14 afterwards.
        Do
            Module1.antalettor_uppkomster(i) = False
            i = i + 1
        Loop Until i > 7

        Button1.BackColor = Color.White
        Button2.BackColor = Color.White
        Button3.BackColor = Color.White
        Button4.BackColor = Color.White
        Button5.BackColor = Color.White
        Button6.BackColor = Color.White
        Button7.BackColor = Color.White
        Button8.BackColor = Color.White


        Check_antal_ettor_uppkomster()
    End Sub

    ''' <summary>
    ''' The bin beside the draws row clears antalkryss_uppkomster 0 to 7, whitens Button30 to
    ''' Button25, Button9 and Button10, then recomputes filter(31).
    ''' </summary>
    Private Sub PictureBox2_Click(sender As Object, e As EventArgs) Handles PictureBox2.Click
        Dim i As Integer
        i = 0
        Do
            Module1.antalkryss_uppkomster(i) = False
            i = i + 1
        Loop Until i > 7
        Button30.BackColor = Color.White
        Button29.BackColor = Color.White
        Button28.BackColor = Color.White
        Button27.BackColor = Color.White
        Button26.BackColor = Color.White
        Button25.BackColor = Color.White
        Button9.BackColor = Color.White
        Button10.BackColor = Color.White
        Check_antal_kryss_uppkomster()
    End Sub

    ''' <summary>
    ''' The bin beside the third row does the same for antaltvaor_uppkomster and filter(32).
    ''' </summary>
    Private Sub PictureBox3_Click(sender As Object, e As EventArgs) Handles PictureBox3.Click
        Dim i As Integer
        i = 0
        Do

            Module1.antaltvaor_uppkomster(i) = False
            i = i + 1
        Loop Until i > 7
        Button45.BackColor = Color.White
        Button44.BackColor = Color.White
        Button43.BackColor = Color.White
        Button42.BackColor = Color.White
        Button41.BackColor = Color.White
        Button40.BackColor = Color.White
        Button11.BackColor = Color.White
        Button12.BackColor = Color.White
        Check_antal_tvaor_uppkomster()
    End Sub

    ''' <summary>
    ''' Bin names do not follow row order. PictureBox5 sits beside Panel4, at y 263 against the
    ''' panel's 257, so it clears the antalekt_uppkomster row and filter(34).
    ''' </summary>
    Private Sub PictureBox5_Click(sender As Object, e As EventArgs) Handles PictureBox5.Click
        Dim i As Integer
        i = 0
        Do
            Module1.antalekt_uppkomster(i) = False
            i = i + 1
        Loop Until i > 7
        Button60.BackColor = Color.White
        Button59.BackColor = Color.White
        Button58.BackColor = Color.White
        Button57.BackColor = Color.White
        Button56.BackColor = Color.White
        Button55.BackColor = Color.White
        Button20.BackColor = Color.White
        Button21.BackColor = Color.White
        Check_antal_ekt_uppkomster()
    End Sub

    ''' <summary>
    ''' PictureBox4 sits beside Panel9 and clears all 15 entries of antal1x2_uppkomster, which
    ''' matches the range its recompute scans.
    ''' </summary>
    Private Sub PictureBox4_Click(sender As Object, e As EventArgs) Handles PictureBox4.Click
        Dim i As Integer
        i = 0
        Do
            Module1.antal1x2_uppkomster(i) = False
            i = i + 1
        Loop Until i > 14
        Button70.BackColor = Color.White
        Button71.BackColor = Color.White
        Button72.BackColor = Color.White
        Button73.BackColor = Color.White
        Button74.BackColor = Color.White
        Button75.BackColor = Color.White
        Button76.BackColor = Color.White
        Button77.BackColor = Color.White
        Button13.BackColor = Color.White
        Button14.BackColor = Color.White
        Button15.BackColor = Color.White
        Button16.BackColor = Color.White
        Button17.BackColor = Color.White
        Button18.BackColor = Color.White
        Button19.BackColor = Color.White
        Check_antal_1x2_uppkomster()
    End Sub

    ''' <summary>
    ''' The larger icon beside the title clears all five rows, repeating the five bins' steps in
    ''' order, with a separate counter for each block. Each recompute also runs Check_knappar_farg,
    ''' so Form6.Button8 and Form2.Stoppared are updated five times. The middle calls see a partly
    ''' cleared state: after the first block filter(30) is false, but filters 31 to 34 can still
    ''' hold Button8 at Gold.
    ''' </summary>
    Private Sub PictureBox6_Click(sender As Object, e As EventArgs) Handles PictureBox6.Click
        Dim i As Integer
        i = 0
        Do
            Module1.antalettor_uppkomster(i) = False
            i = i + 1
        Loop Until i > 7

        Button1.BackColor = Color.White
        Button2.BackColor = Color.White
        Button3.BackColor = Color.White
        Button4.BackColor = Color.White
        Button5.BackColor = Color.White
        Button6.BackColor = Color.White
        Button7.BackColor = Color.White
        Button8.BackColor = Color.White


        Check_antal_ettor_uppkomster()

        Dim j As Integer
        j = 0
        Do
            Module1.antalkryss_uppkomster(j) = False
            j = j + 1
        Loop Until j > 7
        Button30.BackColor = Color.White
        Button29.BackColor = Color.White
        Button28.BackColor = Color.White
        Button27.BackColor = Color.White
        Button26.BackColor = Color.White
        Button25.BackColor = Color.White
        Button9.BackColor = Color.White
        Button10.BackColor = Color.White
        Check_antal_kryss_uppkomster()

        Dim k As Integer
        k = 0
        Do

            Module1.antaltvaor_uppkomster(k) = False
            k = k + 1
        Loop Until k > 7
        Button45.BackColor = Color.White
        Button44.BackColor = Color.White
        Button43.BackColor = Color.White
        Button42.BackColor = Color.White
        Button41.BackColor = Color.White
        Button40.BackColor = Color.White
        Button11.BackColor = Color.White
        Button12.BackColor = Color.White
        Check_antal_tvaor_uppkomster()

        Dim l As Integer
        l = 0
        Do
            Module1.antalekt_uppkomster(l) = False
            l = l + 1
        Loop Until l > 7
        Button60.BackColor = Color.White
        Button59.BackColor = Color.White
        Button58.BackColor = Color.White
        Button57.BackColor = Color.White
        Button56.BackColor = Color.White
        Button55.BackColor = Color.White
        Button20.BackColor = Color.White
        Button21.BackColor = Color.White
        Check_antal_ekt_uppkomster()

        ' Only this block clears 0 to 14; the four blocks above clear 0 to 7, the indices their
        ' buttons can set.
        Dim m As Integer
        m = 0
        Do
            Module1.antal1x2_uppkomster(m) = False
            m = m + 1
        Loop Until m > 14
        Button70.BackColor = Color.White
        Button71.BackColor = Color.White
        Button72.BackColor = Color.White
        Button73.BackColor = Color.White
        Button74.BackColor = Color.White
        Button75.BackColor = Color.White
        Button76.BackColor = Color.White
        Button77.BackColor = Color.White
        Button13.BackColor = Color.White
        Button14.BackColor = Color.White
        Button15.BackColor = Color.White
        Button16.BackColor = Color.White
        Button17.BackColor = Color.White
        Button18.BackColor = Color.White
        Button19.BackColor = Color.White
        ' This final recompute sees every row cleared. filter(33) ends false, and Button8 turns
        ' WhiteSmoke unless the scans still find entries 8 to 14 set in the other four arrays,
        ' which this method does not clear.
        Check_antal_1x2_uppkomster()

    End Sub
End Class
