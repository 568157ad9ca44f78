''' <summary>
''' Recomputes range-filter statistics each time the user moves a rank box or slider, and toggles
''' two filter flags. ValueChanged and Scroll handlers branch on the shared aktivkupongnamn string
''' to a coupon-specific routine. That routine clamps the low bound below the high bound and scans
''' shared rank and payout tables. It then writes the payout span, a return estimate, the table
''' share, the combination share and the row count into labels. The first row uses
''' NumericUpDown4/NumericUpDown3, Label95, Panel1 and sannolikhet column 1; the TOPPTIPSET second
''' row uses NumericUpDown1/NumericUpDown2, Label96, Panel3 and column 2. Assigning a box's Value
''' raises ValueChanged again, so handlers and routines re-enter each other.
''' </summary>
Public Class Form95


    ''' <summary>
    ''' Routes to the first-row routine that matches aktivkupongnamn. The three If tests are
    ''' independent, so at most one of them matches, and a name none of them matches runs nothing.
    ''' </summary>
    Private Sub numericupdown4_Scroll(ByVal sender As System.Object, ByVal e As System.EventArgs)


        If aktivkupongnamn = "STRYKTIPSET" Then
            Call trackaettanstryktipset()
        End If
        If aktivkupongnamn = "EUROPATIPSET" Then
            Call trackaettaneuropatipset()
        End If
        If aktivkupongnamn = "TOPPTIPSET" Then
            Call trackaettantopptipset()
        End If

    End Sub

    ''' <summary>
    ''' Computes the first-row figures for STRYKTIPSET from table entries 1 to 84, with
    ''' NumericUpDown4 as the low bound and NumericUpDown3 as the high bound. It also runs as the
    ''' follow-up call at the end of trackatvaanstryktipset, so every high-bound change on this
    ''' coupon ends in this routine.
    ''' </summary>
    Public Sub trackaettanstryktipset()


        Dim sum_sannolikhet As Single
        Dim odds As Integer
        Dim antal_intervall, antal_intervall_inom_min_tar As Integer
        Dim maxminsannolikhetstryktipset As Single
        Dim utdelningwinmax As Single
        Dim utdelningwinmin As Single
        Dim intervallfoertjanst As Single

        Dim summamax, summamin As Single
        Dim pi_vektor(4) As Single

        If NumericUpDown3.Value > NumericUpDown3.Maximum Then
            NumericUpDown3.Value = (1594323)
            Exit Sub
        End If
        If NumericUpDown4.Value > NumericUpDown4.Maximum Then
            NumericUpDown4.Value = (1594323)
            Exit Sub


        End If

        ' A low bound above the high bound is reset to 1. The assignment raises ValueChanged,
        ' which re-enters the handler and this routine before execution returns here.
        If NumericUpDown4.Value > NumericUpDown3.Value Then
            NumericUpDown4.Value = 1
        End If

        ' These are sentinels for the scan: any payout below 30000000 replaces the minimum and any
        ' payout above 0 replaces the maximum. If no entry is in range both survive, so Label25
        ' later reads Ensam and Label26 reads 0.
        utdelningwinmax = 0
        utdelningwinmin = 30000000
        maxminsannolikhetstryktipset = 2000000

        If NumericUpDown4.Value > 1594323 Then
            NumericUpDown4.Value = 1594322
        End If
        If NumericUpDown3.Value > 1594323 Then

            NumericUpDown3.Value = 1594323
        End If

        ' This second guard runs after the caps above: a low bound above the high bound becomes
        ' high minus 1, which keeps the range at least one rank wide.
        If NumericUpDown4.Value > NumericUpDown3.Value Then
            NumericUpDown4.Value = NumericUpDown3.Value - 1

        End If

        Dim andelen As Single


        Dim intervallflytt, intervallmitten, intervallmittenantal As Single
        ' This is the pixels per rank. 1594323 ranks times this factor comes to about 1355, the
        ' width the designer gives Label95 inside Panel13, so the bar fills the strip when the
        ' full range is chosen.
        andelen = 0.0008498905F

        ' Example: low 100000 and high 500000 give a width of 400000 × 0.0008498905 ≈ 339.96 and
        ' an offset of 100000 × 0.0008498905 ≈ 84.99. Int truncates these to Width 339 and Left
        ' 84.
        intervallflytt = (NumericUpDown3.Value - NumericUpDown4.Value) * andelen
        intervallmitten = (NumericUpDown4.Value) * andelen

        Label95.Left = Int(intervallmitten)
        Label95.Width = Int(intervallflytt)

        ' Keeps each table entry whose rank value lies in [low, high], with both ends inclusive.
        ' For the kept entries it counts them and tracks the smallest, the largest and the summed
        ' payout.
        For odds = 1 To 84
            If rad_sannolikhetstryktipset(odds) >= NumericUpDown4.Value And rad_sannolikhetstryktipset(odds) <= NumericUpDown3.Value Then
                sum_sannolikhet = sum_sannolikhet + rad_sannolikhetstryktipset(odds)
                antal_intervall = antal_intervall + 1

                If utdelning_sannolikhet_maxstryktipset(odds) < utdelningwinmin Then utdelningwinmin = utdelning_sannolikhet_maxstryktipset(odds)
                If utdelning_sannolikhet_maxstryktipset(odds) > utdelningwinmax Then utdelningwinmax = utdelning_sannolikhet_maxstryktipset(odds)
                summamax += utdelning_sannolikhet_maxstryktipset(odds)

                If maxminsannolikhetstryktipset < rad_sannolikhetstryktipset(odds) Then maxminsannolikhetstryktipset = rad_sannolikhetstryktipset(odds)
                If intervallmittenantal < rad_sannolikhetstryktipset(odds) Then intervallmittenantal = rad_sannolikhetstryktipset(odds)

            End If

        Next

        ' pi_vektor(1) is the mean payout of the kept entries, pi_vektor(3) divides it by the
        ' range width (high minus low, at least 1), and pi_vektor(4) scales the result by the fraction of the
        ' 84 entries kept. Example: 3 kept entries whose payouts sum to 300000, over the range 1
        ' to 100001, give 100000 / 100000 = 1, and then 1 × 3/84 ≈ 0.0357. With no kept entry the
        ' Single division is 0/0, which gives NaN, and NaN fails the > 1 test below.
        pi_vektor(1) = summamax / antal_intervall
        pi_vektor(2) = Math.Max(1D, NumericUpDown3.Value - NumericUpDown4.Value)
        pi_vektor(3) = pi_vektor(1) / pi_vektor(2)
        pi_vektor(4) = pi_vektor(3) * (antal_intervall / 84)
        Label3.Text = pi_vektor(4)

        Label25.Text = utdelningwinmin
        Label26.Text = utdelningwinmax

        ' Payout display rules: a value under 1 shows 0, and a value of 10000000 or more,
        ' including the untouched 30000000 sentinel, shows Ensam.
        If utdelningwinmin < 1 Then Label25.Text = 0
        If Val(Label25.Text) >= 10000000 Then Label25.Text = "Ensam"
        If Val(Label26.Text) >= 10000000 Then Label26.Text = "Ensam"
        ' When the chosen bound lies below the rank of the first table entry, the label shows that
        ' first rank instead of a payout.
        If NumericUpDown4.Value < rad_sannolikhetstryktipset(1) Then Label25.Text = rad_sannolikhetstryktipset(1)
        If NumericUpDown3.Value < rad_sannolikhetstryktipset(1) Then Label26.Text = rad_sannolikhetstryktipset(1)

        ' This is the share of table entries in range, truncated to two decimals. For 3 of 84:
        ' 0.035714 × 10000 = 357.14, Int gives 357, and /100 gives 3.57 %.
        Label21.Text = Int((antal_intervall / 84) * 10000) / 100 & " %"


        ' This is the inclusive rank count, so the range 1 to 1000 shows 1000.
        Label22.Text = (NumericUpDown3.Value - NumericUpDown4.Value) + 1
        NumericUpDown4.Value = NumericUpDown4.Value
        NumericUpDown3.Value = NumericUpDown3.Value
        ' An estimate above 1 paints the ROI label and the whole first-row panel light green.
        ' Otherwise they go back to white and light steel blue.
        If pi_vektor(4) > 1 Then
            Label3.BackColor = Color.LightGreen
            Panel1.BackColor = Color.LightGreen
        Else
            Label3.BackColor = Color.White
            Panel1.BackColor = Color.LightSteelBlue

        End If


        ' The combination share uses the exclusive width over 1594323. Low 100000 and high 500000
        ' give 400000/1594323 ≈ 0.25089, which shows as 25.08 %.
        Label11.Text = Int((NumericUpDown3.Value - NumericUpDown4.Value) / 1594323 * 10000) / 100 & " %"

        ' Stores the first-row bounds in column 1 of the shared sannolikhet array; row 1 holds the
        ' low bound and row 2 the high bound.
        sannolikhet(1, 1) = NumericUpDown4.Value
        sannolikhet(2, 1) = NumericUpDown3.Value

    End Sub

    ''' <summary>
    ''' Runs the same computation as the STRYKTIPSET routine over the EUROPATIPSET tables, scanning
    ''' entries 1 to 253 and using 253 as the divisor of the kept fraction. Unlike that routine, a
    ''' low bound above the high bound becomes high minus 1, not 1.
    ''' </summary>
    Public Sub trackaettaneuropatipset()

        Dim sum_sannolikhet As Single
        Dim odds As Integer
        Dim antal_intervall, antal_intervall_inom_min_tar As Integer
        Dim maxminsannolikhetstryktipset As Single
        Dim utdelningwinmax As Single
        Dim utdelningwinmin As Single
        Dim intervallfoertjanst As Single
        Dim pi_vektor(4) As Single
        Dim summamax, summamin As Single


        If NumericUpDown3.Value > NumericUpDown3.Maximum Then
            NumericUpDown3.Value = (100000)
            NumericUpDown3.Value = (100000)
            Exit Sub
        End If
        If NumericUpDown4.Value > NumericUpDown4.Maximum Then

            NumericUpDown3.Value = 1
            NumericUpDown3.Value = 1
            Exit Sub
        End If

        If NumericUpDown4.Value > NumericUpDown3.Value Then
            NumericUpDown4.Value = NumericUpDown3.Value - 1
        End If

        utdelningwinmin = 30000000
        utdelningwinmax = 0

        maxminsannolikhetstryktipset = 2000000


        Dim andelen As Single


        Dim intervallflytt, intervallmitten, intervallmittenantal As Single
        ' Uses the same pixels-per-rank factor as the STRYKTIPSET routine, so the bar scale
        ' assumes a full range of 1594323 ranks.
        andelen = 0.0008498905F

        intervallflytt = (NumericUpDown3.Value - NumericUpDown4.Value) * andelen
        intervallmitten = (NumericUpDown4.Value) * andelen

        Label95.Left = Int(intervallmitten)
        Label95.Width = Int(intervallflytt)


        If NumericUpDown4.Value <= NumericUpDown4.Maximum And NumericUpDown3.Value <= NumericUpDown3.Maximum Then

            Label21.Text = NumericUpDown3.Value - NumericUpDown4.Value
        End If

        ' Scans entries 1 to 253 with the same inclusive rank test. The count feeds both the
        ' return estimate and the table-share label.
        For odds = 1 To 253
            If rad_sannolikheteuropatipset(odds) >= NumericUpDown4.Value And rad_sannolikheteuropatipset(odds) <= NumericUpDown3.Value Then
                sum_sannolikhet = sum_sannolikhet + rad_sannolikheteuropatipset(odds)
                antal_intervall = antal_intervall + 1


                If utdelning_sannolikhet_maxeuropatipset(odds) < utdelningwinmin Then utdelningwinmin = utdelning_sannolikhet_maxeuropatipset(odds)
                If utdelning_sannolikhet_maxeuropatipset(odds) > utdelningwinmax Then utdelningwinmax = utdelning_sannolikhet_maxeuropatipset(odds)
                summamax += utdelning_sannolikhet_maxeuropatipset(odds)

                If maxminsannolikhetstryktipset < rad_sannolikheteuropatipset(odds) Then maxminsannolikhetstryktipset = rad_sannolikheteuropatipset(odds)
                If intervallmittenantal < rad_sannolikheteuropatipset(odds) Then intervallmittenantal = rad_sannolikheteuropatipset(odds)
            End If

        Next

        pi_vektor(1) = summamax / antal_intervall
        pi_vektor(2) = Math.Max(1D, NumericUpDown3.Value - NumericUpDown4.Value)
        pi_vektor(3) = pi_vektor(1) / pi_vektor(2)
        pi_vektor(4) = pi_vektor(3) * (antal_intervall / 253)
        Label3.Text = pi_vektor(4)

        Label25.Text = utdelningwinmin
        Label26.Text = utdelningwinmax
        If utdelningwinmin < 1 Then Label25.Text = 0
        If Val(Label25.Text) >= 10000000 Then Label25.Text = "Ensam"
        If Val(Label26.Text) >= 10000000 Then Label26.Text = "Ensam"
        If NumericUpDown4.Value < rad_sannolikheteuropatipset(1) Then Label25.Text = rad_sannolikheteuropatipset(1)
        If NumericUpDown3.Value < rad_sannolikheteuropatipset(1) Then Label26.Text = rad_sannolikheteuropatipset(1)

        ' Example: 23 of 253 kept entries give 0.090909, so the label reads 9.09 %.
        Label21.Text = Int((antal_intervall / 253) * 10000) / 100 & " %"
        Label22.Text = (NumericUpDown3.Value - NumericUpDown4.Value) + 1
        NumericUpDown4.Value = NumericUpDown4.Value
        NumericUpDown3.Value = NumericUpDown3.Value
        If pi_vektor(4) > 1 Then
            Label3.BackColor = Color.LightGreen
            Panel1.BackColor = Color.LightGreen
        Else
            Label3.BackColor = Color.White
            Panel1.BackColor = Color.LightSteelBlue

        End If


        Label11.Text = Int((NumericUpDown3.Value - NumericUpDown4.Value) / 1594323 * 10000) / 100 & " %"
        sannolikhet(1, 1) = NumericUpDown4.Value
        sannolikhet(2, 1) = NumericUpDown3.Value


    End Sub

    ''' <summary>
    ''' TOPPTIPSET version of the first-row computation. It narrows the box limits to 6561 and 6560,
    ''' scans entries 1 to 1212, and uses 6561 as the total for the combination share.
    ''' </summary>
    Public Sub trackaettantopptipset()

        Dim sum_sannolikhet As Single
        Dim odds As Integer
        Dim antal_intervall, antal_intervall_inom_min_tar As Integer
        Dim maxminsannolikhetstryktipset As Single
        Dim utdelningwinmax As Single
        Dim utdelningwinmin As Single
        Dim intervallfoertjanst As Single
        Dim pi_vektor(4) As Single
        Dim summamax, summamin As Single

        ' A zero in the shared sannolikhet column counts as unset and is replaced by the default
        ' range 1 to 6561 before the boxes are read.
        If sannolikhet(1, 1) = 0 Then sannolikhet(1, 1) = 1
        If sannolikhet(2, 1) = 0 Then sannolikhet(2, 1) = 6561


        ' Lowering Maximum pulls a larger current Value down to the new limit, and that change
        ' raises ValueChanged and re-enters the handlers before the next line runs. The low box's
        ' limit is one lower, which leaves room for low below high.
        NumericUpDown3.Maximum = 6561
        NumericUpDown4.Maximum = 6560
        If NumericUpDown3.Value > NumericUpDown3.Maximum Then
            NumericUpDown3.Value = (1000)
            NumericUpDown3.Value = (1000)
            Exit Sub
        End If
        If NumericUpDown4.Value > NumericUpDown4.Maximum Then
            NumericUpDown3.Value = 1
            NumericUpDown3.Value = 1
            Exit Sub
        End If

        ' A low bound above the high bound becomes high minus 1.
        If NumericUpDown4.Value > NumericUpDown3.Value Then
            NumericUpDown4.Value = NumericUpDown3.Value - 1
        End If

        utdelningwinmin = 30000000
        utdelningwinmax = 0

        maxminsannolikhetstryktipset = 2000000


        Dim andelen As Single


        Dim intervallflytt, intervallmitten, intervallmittenantal As Single
        ' This is the pixels per rank for the shorter range: 6561 × 0.20652339 ≈ 1355, again the
        ' Label95 width. The range 1000 to 2000 therefore draws Left 206 and Width 206.
        andelen = 0.20652339F
        intervallflytt = (NumericUpDown3.Value - NumericUpDown4.Value) * andelen
        intervallmitten = (NumericUpDown4.Value) * andelen

        Label95.Left = Int(intervallmitten)
        Label95.Width = Int(intervallflytt)


        Label21.Text = NumericUpDown3.Value - NumericUpDown4.Value


        ' Uses the same inclusive rank scan as the other coupons, over entries 1 to 1212.
        For odds = 1 To 1212
            If rad_sannolikhettopptipset(odds) >= NumericUpDown4.Value And rad_sannolikhettopptipset(odds) <= NumericUpDown3.Value Then
                sum_sannolikhet = sum_sannolikhet + rad_sannolikhettopptipset(odds)
                antal_intervall = antal_intervall + 1


                If utdelning_sannolikhet_maxtopptipset(odds) < utdelningwinmin Then utdelningwinmin = utdelning_sannolikhet_maxtopptipset(odds)
                If utdelning_sannolikhet_maxtopptipset(odds) > utdelningwinmax Then utdelningwinmax = utdelning_sannolikhet_maxtopptipset(odds)
                summamax += utdelning_sannolikhet_maxtopptipset(odds)

                If maxminsannolikhetstryktipset < rad_sannolikhettopptipset(odds) Then maxminsannolikhetstryktipset = rad_sannolikhettopptipset(odds)
                If intervallmittenantal < rad_sannolikhettopptipset(odds) Then intervallmittenantal = rad_sannolikhettopptipset(odds)
            End If

        Next

        pi_vektor(1) = summamax / antal_intervall
        pi_vektor(2) = Math.Max(1D, NumericUpDown3.Value - NumericUpDown4.Value)
        pi_vektor(3) = pi_vektor(1) / pi_vektor(2)

        pi_vektor(4) = pi_vektor(3) * (antal_intervall / 1212)


        Label3.Text = pi_vektor(4)

        Label25.Text = utdelningwinmin
        Label26.Text = utdelningwinmax

        If utdelningwinmin < 1 Then Label25.Text = 0
        If Val(Label25.Text) >= 10000000 Then Label25.Text = "Ensam"
        If Val(Label26.Text) >= 10000000 Then Label26.Text = "Ensam"

        ' Example: 5 of 1212 entries give 0.0041254 × 10000 = 41.25, Int gives 41, and the label
        ' shows 0.41 %.
        Label21.Text = Int((antal_intervall / 1212) * 10000) / 100 & " %"
        Label22.Text = (NumericUpDown3.Value - NumericUpDown4.Value) + 1
        If pi_vektor(4) > 1 Then
            Label3.BackColor = Color.LightGreen
            Panel1.BackColor = Color.LightGreen
        Else
            Label3.BackColor = Color.White
            Panel1.BackColor = Color.LightSteelBlue


        End If


        ' The combination share is measured against 6561. A width of 656 gives 0.099985, which
        ' shows as 9.99 %.
        Label11.Text = Int((NumericUpDown3.Value - NumericUpDown4.Value) / 6561 * 10000) / 100 & " %"
        sannolikhet(1, 1) = NumericUpDown4.Value
        sannolikhet(2, 1) = NumericUpDown3.Value


    End Sub



    ''' <summary>
    ''' Second-row TOPPTIPSET computation. It reads NumericUpDown1 as the low bound and
    ''' NumericUpDown2 as the high bound, draws Label96 in Panel12, writes Label14, Label17,
    ''' Label18, Label29, Label30 and Label6, tints Panel3, and keeps its bounds in column 2 of
    ''' sannolikhet. It sets the first-row boxes' maxima, and its range checks compare the
    ''' second-row values against those maxima.
    ''' </summary>
    Public Sub trackaettantopptipset_tva()

        Dim sum_sannolikhet As Single
        Dim odds As Integer
        Dim antal_intervall, antal_intervall_inom_min_tar As Integer
        Dim maxminsannolikhetstryktipset As Single
        Dim utdelningwinmax As Single
        Dim utdelningwinmin As Single
        Dim intervallfoertjanst As Single
        Dim pi_vektor(4) As Single
        Dim summamax, summamin As Single

        ' Column 2 defaults to 1 to 6561 when it is zero, just as column 1 does in the first-row
        ' routine.
        If sannolikhet(1, 2) = 0 Then sannolikhet(1, 2) = 1
        If sannolikhet(2, 2) = 0 Then sannolikhet(2, 2) = 6561
        NumericUpDown3.Maximum = 6561
        NumericUpDown4.Maximum = 6560
        If NumericUpDown2.Value > NumericUpDown3.Maximum Then
            NumericUpDown2.Value = (1000)
            NumericUpDown2.Value = (1000)
            Exit Sub
        End If
        If NumericUpDown1.Value > NumericUpDown4.Maximum Then
            NumericUpDown2.Value = 1
            NumericUpDown2.Value = 1
            Exit Sub


        End If

        ' A low bound above the high bound becomes high minus 1. The assignment raises
        ' NumericUpDown1.ValueChanged again, which re-enters this routine through its handler.
        If NumericUpDown1.Value > NumericUpDown2.Value Then
            NumericUpDown1.Value = NumericUpDown2.Value - 1
        End If


        utdelningwinmin = 30000000
        utdelningwinmax = 0

        maxminsannolikhetstryktipset = 2000000


        Dim andelen As Single


        Dim intervallflytt, intervallmitten, intervallmittenantal As Single
        andelen = 0.20652339F
        ' Uses the same 0.20652339 pixels per rank as the first-row TOPPTIPSET routine, here to
        ' position Label96 inside Panel12.
        intervallflytt = (NumericUpDown2.Value - NumericUpDown1.Value) * andelen
        intervallmitten = (NumericUpDown1.Value) * andelen


        Label96.Left = Int(intervallmitten)
        Label96.Width = Int(intervallflytt)


        Label30.Text = NumericUpDown2.Value - NumericUpDown1.Value

        For odds = 1 To 1212
            If rad_sannolikhettopptipset(odds) >= NumericUpDown1.Value And rad_sannolikhettopptipset(odds) <= NumericUpDown2.Value Then
                sum_sannolikhet = sum_sannolikhet + rad_sannolikhettopptipset(odds)
                antal_intervall = antal_intervall + 1


                If utdelning_sannolikhet_maxtopptipset(odds) < utdelningwinmin Then utdelningwinmin = utdelning_sannolikhet_maxtopptipset(odds)
                If utdelning_sannolikhet_maxtopptipset(odds) > utdelningwinmax Then utdelningwinmax = utdelning_sannolikhet_maxtopptipset(odds)
                summamax += utdelning_sannolikhet_maxtopptipset(odds)

                If maxminsannolikhetstryktipset < rad_sannolikhettopptipset(odds) Then maxminsannolikhetstryktipset = rad_sannolikhettopptipset(odds)
                If intervallmittenantal < rad_sannolikhettopptipset(odds) Then intervallmittenantal = rad_sannolikhettopptipset(odds)
            End If

        Next

        ' Builds the same estimate as the first row, mean payout over the range width times
        ' kept/1212. A result above 1 tints Label14 and Panel3 light green.
        pi_vektor(1) = summamax / antal_intervall
        pi_vektor(2) = Math.Max(1D, NumericUpDown2.Value - NumericUpDown1.Value)
        pi_vektor(3) = pi_vektor(1) / pi_vektor(2)

        pi_vektor(4) = pi_vektor(3) * (antal_intervall / 1212)

        Label14.Text = pi_vektor(4)

        Label18.Text = utdelningwinmin
        Label17.Text = utdelningwinmax

        If utdelningwinmin < 1 Then Label18.Text = 0
        If Val(Label18.Text) >= 10000000 Then Label18.Text = "Ensam"
        If Val(Label17.Text) >= 10000000 Then Label17.Text = "Ensam"

        Label30.Text = Int((antal_intervall / 1212) * 10000) / 100 & " %"

        Label29.Text = (NumericUpDown2.Value - NumericUpDown1.Value) + 1

        If pi_vektor(4) > 1 Then
            Label14.BackColor = Color.LightGreen
            Panel3.BackColor = Color.LightGreen
        Else
            Label14.BackColor = Color.White
            Panel3.BackColor = Color.LightSteelBlue
        End If

        Label6.Text = Int((NumericUpDown2.Value - NumericUpDown1.Value) / 6561 * 10000) / 100 & " %"

        ' Stores the second-row bounds in column 2 of sannolikhet, which the zero-default check at
        ' the top reads on the next call.
        sannolikhet(1, 2) = NumericUpDown1.Value
        sannolikhet(2, 2) = NumericUpDown2.Value


    End Sub

    ''' <summary>
    ''' High-bound routine for STRYKTIPSET, reached when NumericUpDown3 or NumericUpDown2 changes on
    ''' that coupon. It computes the same labels as trackaettanstryktipset, then runs the first-row
    ''' routine for the active coupon, and calls Form2.Stoppared last. A single high-bound change
    ''' therefore computes the figures twice before Form2 is called.
    ''' </summary>
    Public Sub trackatvaanstryktipset()



        Dim sum_sannolikhet As Single
        Dim odds As Integer
        Dim antal_intervall, antal_intervall_inom_min_tar As Integer
        Dim maxminsannolikhetstryktipset As Single
        Dim utdelningwinmax As Single
        Dim utdelningwinmin As Single
        Dim intervallfoertjanst As Single
        Dim pi_vektor(4) As Single
        Dim summamax, summamin As Single

        If NumericUpDown3.Value > NumericUpDown3.Maximum Then
            NumericUpDown3.Value = (100000)
            NumericUpDown3.Value = (100000)
            Exit Sub
        End If
        If NumericUpDown4.Value > NumericUpDown4.Maximum Then

            NumericUpDown3.Value = 1
            NumericUpDown3.Value = 1
            Exit Sub
        End If

        If NumericUpDown4.Value > NumericUpDown3.Value Then
            NumericUpDown4.Value = NumericUpDown3.Value - 1

        End If

        utdelningwinmin = 30000000
        utdelningwinmax = 0
        maxminsannolikhetstryktipset = 2000000


        ' sum_utdelning does the job summamax does in the other routines: it holds the sum of the
        ' kept payouts.
        Dim andelen, sum_utdelning As Single


        Dim intervallflytt, intervallmitten, intervallmittenantal As Single
        andelen = 0.0008498905F

        intervallflytt = (NumericUpDown3.Value - NumericUpDown4.Value) * andelen
        intervallmitten = (NumericUpDown4.Value) * andelen

        Label95.Left = Int(intervallmitten)
        Label95.Width = Int(intervallflytt)

        NumericUpDown4.Value = NumericUpDown4.Value
        NumericUpDown3.Value = NumericUpDown3.Value

        Label21.Text = NumericUpDown3.Value - NumericUpDown4.Value

        For odds = 1 To 84
            If rad_sannolikhetstryktipset(odds) >= NumericUpDown4.Value And rad_sannolikhetstryktipset(odds) <= NumericUpDown3.Value Then
                sum_sannolikhet = sum_sannolikhet + rad_sannolikhetstryktipset(odds)
                antal_intervall = antal_intervall + 1


                If utdelning_sannolikhet_maxstryktipset(odds) < utdelningwinmin Then utdelningwinmin = utdelning_sannolikhet_maxstryktipset(odds)
                If utdelning_sannolikhet_maxstryktipset(odds) > utdelningwinmax Then utdelningwinmax = utdelning_sannolikhet_maxstryktipset(odds)
                sum_utdelning += utdelning_sannolikhet_maxstryktipset(odds)

                If maxminsannolikhetstryktipset < rad_sannolikhetstryktipset(odds) Then maxminsannolikhetstryktipset = rad_sannolikhetstryktipset(odds)
                If intervallfoertjanst > rad_sannolikhetstryktipset(odds) Then intervallfoertjanst = rad_sannolikhetstryktipset(odds)
            End If

        Next

        ' The estimate is the mean kept payout divided by the range width, times the fraction of
        ' the 84 entries kept.
        pi_vektor(1) = sum_utdelning / antal_intervall
        pi_vektor(2) = Math.Max(1D, NumericUpDown3.Value - NumericUpDown4.Value)
        pi_vektor(3) = pi_vektor(1) / pi_vektor(2)
        pi_vektor(4) = pi_vektor(3) * (antal_intervall / 84)

        Label3.Text = pi_vektor(4)

        Label25.Text = utdelningwinmin
        Label26.Text = utdelningwinmax


        ' There is no under-1 rule here, so a minimum payout below 1 shows its own value. The
        ' first-row routine called below recomputes and rewrites these labels with its own rules.
        If Val(Label25.Text) >= 10000000 Then Label25.Text = "Ensam"
        If Val(Label26.Text) >= 10000000 Then Label26.Text = "Ensam"
        If NumericUpDown4.Value < rad_sannolikhetstryktipset(1) Then Label25.Text = rad_sannolikhetstryktipset(1)
        If NumericUpDown3.Value < rad_sannolikhetstryktipset(1) Then Label26.Text = rad_sannolikhetstryktipset(1)

        Label21.Text = Int((antal_intervall / 84) * 10000) / 100 & " %"

        Label22.Text = (NumericUpDown3.Value - NumericUpDown4.Value) + 1
        NumericUpDown4.Value = NumericUpDown4.Value
        NumericUpDown3.Value = NumericUpDown3.Value
        If pi_vektor(4) > 1 Then
            Label3.BackColor = Color.LightGreen
            Panel1.BackColor = Color.LightGreen
        Else
            Label3.BackColor = Color.White
            Panel1.BackColor = Color.LightSteelBlue

        End If

        Label11.Text = Int((NumericUpDown3.Value - NumericUpDown4.Value) / 1594323 * 10000) / 100 & " %"

        sannolikhet(1, 1) = NumericUpDown4.Value
        sannolikhet(2, 1) = NumericUpDown3.Value

        NumericUpDown4.Value = NumericUpDown4.Value

        ' Hands over to the first-row routine of the active coupon, which re-reads both boxes and
        ' rewrites every first-row label. Form2.Stoppared runs only after that.
        If aktivkupongnamn = "STRYKTIPSET" Then
            Call trackaettanstryktipset()
        End If
        If aktivkupongnamn = "EUROPATIPSET" Then
            Call trackaettaneuropatipset()
        End If
        If aktivkupongnamn = "TOPPTIPSET" Then
            Call trackaettantopptipset()
        End If
        Form2.Stoppared()

    End Sub


    ''' <summary>
    ''' EUROPATIPSET high-bound routine with the same structure as the STRYKTIPSET one: it computes
    ''' over entries 1 to 253, then runs the active coupon's first-row routine, then calls
    ''' Form2.Stoppared.
    ''' </summary>
    Public Sub trackatvaaneuropatipset()

        Dim sum_sannolikhet As Single
        Dim odds As Integer
        Dim antal_intervall, antal_intervall_inom_min_tar As Integer
        Dim maxminsannolikhetstryktipset As Single
        Dim utdelningwinmax As Single
        Dim utdelningwinmin As Single
        Dim intervallfoertjanst As Single
        Dim pi_vektor(4) As Single
        Dim summamax, summamin As Single


        If NumericUpDown3.Value > NumericUpDown3.Maximum Then
            NumericUpDown3.Value = (100000)
            NumericUpDown3.Value = (100000)
            Exit Sub
        End If
        If NumericUpDown4.Value > NumericUpDown4.Maximum Then

            NumericUpDown3.Value = 1
            NumericUpDown3.Value = 1
            Exit Sub
        End If

        If NumericUpDown4.Value > NumericUpDown3.Value Then
            NumericUpDown4.Value = NumericUpDown3.Value - 1

        End If

        utdelningwinmin = 30000000
        utdelningwinmax = 0

        maxminsannolikhetstryktipset = 2000000


        Dim andelen As Single


        Dim intervallflytt, intervallmitten, intervallmittenantal As Single
        andelen = 0.0008498905F

        intervallflytt = (NumericUpDown3.Value - NumericUpDown4.Value) * andelen
        intervallmitten = (NumericUpDown4.Value) * andelen

        Label95.Left = Int(intervallmitten)
        Label95.Width = Int(intervallflytt)

        NumericUpDown4.Value = NumericUpDown4.Value
        NumericUpDown3.Value = NumericUpDown3.Value

        Label21.Text = NumericUpDown3.Value - NumericUpDown4.Value

        For odds = 1 To 253
            If rad_sannolikheteuropatipset(odds) >= NumericUpDown4.Value And rad_sannolikheteuropatipset(odds) <= NumericUpDown3.Value Then
                sum_sannolikhet = sum_sannolikhet + rad_sannolikheteuropatipset(odds)
                antal_intervall = antal_intervall + 1


                If utdelning_sannolikhet_maxeuropatipset(odds) < utdelningwinmin Then utdelningwinmin = utdelning_sannolikhet_maxeuropatipset(odds)
                If utdelning_sannolikhet_maxeuropatipset(odds) > utdelningwinmax Then utdelningwinmax = utdelning_sannolikhet_maxeuropatipset(odds)
                summamax += utdelning_sannolikhet_maxeuropatipset(odds)

                If maxminsannolikhetstryktipset < rad_sannolikheteuropatipset(odds) Then maxminsannolikhetstryktipset = rad_sannolikheteuropatipset(odds)
                If intervallfoertjanst > rad_sannolikheteuropatipset(odds) Then intervallfoertjanst = rad_sannolikheteuropatipset(odds)
            End If

        Next

        pi_vektor(1) = summamax / antal_intervall
        pi_vektor(2) = Math.Max(1D, NumericUpDown3.Value - NumericUpDown4.Value)
        pi_vektor(3) = pi_vektor(1) / pi_vektor(2)

        pi_vektor(4) = pi_vektor(3) * (antal_intervall / 253)

        Label3.Text = pi_vektor(4)

        Label25.Text = utdelningwinmin
        Label26.Text = utdelningwinmax
        If Val(Label25.Text) >= 10000000 Then Label25.Text = "Ensam"
        If Val(Label26.Text) >= 10000000 Then Label26.Text = "Ensam"
        If NumericUpDown4.Value < rad_sannolikheteuropatipset(1) Then Label25.Text = rad_sannolikheteuropatipset(1)
        If NumericUpDown3.Value < rad_sannolikheteuropatipset(1) Then Label26.Text = rad_sannolikheteuropatipset(1)

        Label21.Text = Int((antal_intervall / 253) * 10000) / 100 & " %"

        Label22.Text = (NumericUpDown3.Value - NumericUpDown4.Value) + 1
        NumericUpDown4.Value = NumericUpDown4.Value
        NumericUpDown3.Value = NumericUpDown3.Value
        If pi_vektor(4) > 1 Then
            Label3.BackColor = Color.LightGreen
            Panel1.BackColor = Color.LightGreen
        Else
            Label3.BackColor = Color.White
            Panel1.BackColor = Color.LightSteelBlue

        End If

        Label11.Text = Int((NumericUpDown3.Value - NumericUpDown4.Value) / 1594323 * 10000) / 100 & " %"

        sannolikhet(1, 1) = NumericUpDown4.Value
        sannolikhet(2, 1) = NumericUpDown3.Value

        NumericUpDown4.Value = NumericUpDown4.Value

        If aktivkupongnamn = "STRYKTIPSET" Then
            Call trackaettanstryktipset()
        End If
        If aktivkupongnamn = "EUROPATIPSET" Then
            Call trackaettaneuropatipset()
        End If
        If aktivkupongnamn = "TOPPTIPSET" Then
            Call trackaettantopptipset()
        End If

        Form2.Stoppared()

    End Sub
    ''' <summary>
    ''' TOPPTIPSET high-bound routine. It narrows the box limits to 6561 and 6560, computes over
    ''' entries 1 to 1212, then runs the active coupon's first-row routine, and calls
    ''' Form2.Stoppared last.
    ''' </summary>
    Public Sub trackatvaantopptipset()

        Dim sum_sannolikhet As Single
        Dim odds As Integer
        Dim antal_intervall, antal_intervall_inom_min_tar As Integer
        Dim maxminsannolikhetstryktipset As Single
        Dim utdelningwinmax As Single
        Dim utdelningwinmin As Single
        Dim intervallfoertjanst As Single
        Dim pi_vektor(4) As Single
        Dim summamax, summamin As Single

        NumericUpDown3.Maximum = 6561
        NumericUpDown4.Maximum = 6560
        If NumericUpDown3.Value > NumericUpDown3.Maximum Then
            NumericUpDown3.Value = (6561)
            Exit Sub
        End If
        If NumericUpDown4.Value > NumericUpDown4.Maximum Then
            NumericUpDown3.Value = 1
            NumericUpDown3.Value = 1
            Exit Sub
        End If

        If NumericUpDown4.Value > NumericUpDown3.Value Then
            NumericUpDown4.Value = NumericUpDown3.Value - 1
        End If

        utdelningwinmin = 30000000
        utdelningwinmax = 0

        maxminsannolikhetstryktipset = 2000000


        Dim andelen As Single


        Dim intervallflytt, intervallmitten, intervallmittenantal As Single
        andelen = 0.20652339F
        intervallflytt = (NumericUpDown3.Value - NumericUpDown4.Value) * andelen
        intervallmitten = (NumericUpDown4.Value) * andelen

        Label95.Left = Int(intervallmitten)
        Label95.Width = Int(intervallflytt)


        Label21.Text = NumericUpDown3.Value - NumericUpDown4.Value

        For odds = 1 To 1212
            If rad_sannolikhettopptipset(odds) >= NumericUpDown4.Value And rad_sannolikhettopptipset(odds) <= NumericUpDown3.Value Then
                sum_sannolikhet = sum_sannolikhet + rad_sannolikhettopptipset(odds)
                antal_intervall = antal_intervall + 1


                If utdelning_sannolikhet_maxtopptipset(odds) < utdelningwinmin Then utdelningwinmin = utdelning_sannolikhet_maxtopptipset(odds)
                If utdelning_sannolikhet_maxtopptipset(odds) > utdelningwinmax Then utdelningwinmax = utdelning_sannolikhet_maxtopptipset(odds)
                summamax += utdelning_sannolikhet_maxtopptipset(odds)

                If maxminsannolikhetstryktipset < rad_sannolikhettopptipset(odds) Then maxminsannolikhetstryktipset = rad_sannolikhettopptipset(odds)
                If intervallfoertjanst > rad_sannolikhettopptipset(odds) Then intervallfoertjanst = rad_sannolikhettopptipset(odds)
            End If

        Next

        pi_vektor(1) = summamax / antal_intervall
        pi_vektor(2) = Math.Max(1D, NumericUpDown3.Value - NumericUpDown4.Value)
        pi_vektor(3) = pi_vektor(1) / pi_vektor(2)
        pi_vektor(4) = pi_vektor(3) * (antal_intervall / 1212)
        Label3.Text = pi_vektor(4)


        Label25.Text = utdelningwinmin
        Label26.Text = utdelningwinmax
        If Val(Label25.Text) >= 10000000 Then Label25.Text = "Ensam"
        If Val(Label26.Text) >= 10000000 Then Label26.Text = "Ensam"
        ' When a bound lies below the first entry's rank, the payout labels read 1 here, whereas
        ' the other coupons show that rank.
        If NumericUpDown4.Value < rad_sannolikhettopptipset(1) Then Label25.Text = 1
        If NumericUpDown3.Value < rad_sannolikhettopptipset(1) Then Label26.Text = 1
        Label21.Text = Int((antal_intervall / 1212) * 10000) / 100 & " %"

        Label22.Text = (NumericUpDown3.Value - NumericUpDown4.Value) + 1
        NumericUpDown4.Value = NumericUpDown4.Value
        NumericUpDown3.Value = NumericUpDown3.Value
        If pi_vektor(4) > 1 Then
            Label3.BackColor = Color.LightGreen
            Panel1.BackColor = Color.LightGreen
        Else
            Label3.BackColor = Color.White
            Panel1.BackColor = Color.LightSteelBlue

        End If

        Label11.Text = Int((NumericUpDown3.Value - NumericUpDown4.Value) / 6561 * 10000) / 100 & " %"

        sannolikhet(1, 1) = NumericUpDown4.Value
        sannolikhet(2, 1) = NumericUpDown3.Value

        NumericUpDown4.Value = NumericUpDown4.Value

        If aktivkupongnamn = "STRYKTIPSET" Then
            Call trackaettanstryktipset()
        End If
        If aktivkupongnamn = "EUROPATIPSET" Then
            Call trackaettaneuropatipset()
        End If
        If aktivkupongnamn = "TOPPTIPSET" Then
            Call trackaettantopptipset()
        End If

        Form2.Stoppared()

    End Sub


    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)


    End Sub

    ''' <summary>
    ''' Records the high bound in talangen(2,1), then places Panel1 by the low bound's share of
    ''' NumericUpDown4.Maximum, scaled to 1594 pixels plus a 65-pixel margin. Example: low 3280 of a
    ''' maximum of 6560 gives Left 65 + 797 = 862. A row count of 656 in Label22 gives Width Int(0.1
    ''' × 1594) = 159.
    ''' </summary>
    Private Sub NumericUpDown3_ValueChanged(ByVal sender As Object, ByVal e As System.EventArgs)

        talangen(2, 1) = NumericUpDown3.Value
        Panel1.Left = 65 + Int(NumericUpDown4.Value / NumericUpDown4.Maximum * 1594)
        Panel1.Width = Int(Val(Label22.Text) / (NumericUpDown4.Maximum) * 1594)

        If aktivkupongnamn = "STRYKTIPSET" Then
            Call trackaettanstryktipset()
        End If
        If aktivkupongnamn = "EUROPATIPSET" Then
            Call trackaettaneuropatipset()
        End If
        If aktivkupongnamn = "TOPPTIPSET" Then
            Call trackaettantopptipset()
        End If
        Form2.Stoppared()

    End Sub

    ''' <summary>
    ''' Does the same as the high-bound variant but records the low bound in talangen(1,1). It
    ''' places Panel1 from the low bound and the Label22 row count, then dispatches and calls
    ''' Form2.Stoppared.
    ''' </summary>
    Private Sub NumericUpDown4_ValueChanged(ByVal sender As Object, ByVal e As System.EventArgs)
        talangen(1, 1) = NumericUpDown4.Value

        Panel1.Left = 65 + Int(NumericUpDown4.Value / NumericUpDown4.Maximum * 1594)
        Panel1.Width = Int(Val(Label22.Text) / (NumericUpDown4.Maximum) * 1594)
        If aktivkupongnamn = "STRYKTIPSET" Then
            Call trackaettanstryktipset()
        End If
        If aktivkupongnamn = "EUROPATIPSET" Then
            Call trackaettaneuropatipset()
        End If
        If aktivkupongnamn = "TOPPTIPSET" Then
            Call trackaettantopptipset()
        End If
        Form2.Stoppared()
    End Sub

    ''' <summary>
    ''' Wired to NumericUpDown4. It keeps the low bound below the high bound, records it in
    ''' talangen(1,1), and runs the active coupon's first-row routine. The clamp assignment raises
    ''' ValueChanged again: with low 500 and high 400, the nested call computes with 399, and then
    ''' this call computes a second time.
    ''' </summary>
    Private Sub NumericUpDown4_ValueChanged_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles NumericUpDown4.ValueChanged
        If NumericUpDown4.Value > NumericUpDown3.Value Then
            NumericUpDown4.Value = NumericUpDown3.Value - 1
        End If

        talangen(1, 1) = NumericUpDown4.Value
        If aktivkupongnamn = "STRYKTIPSET" Then
            Call trackaettanstryktipset()
        End If
        If aktivkupongnamn = "EUROPATIPSET" Then
            Call trackaettaneuropatipset()
        End If
        If aktivkupongnamn = "TOPPTIPSET" Then
            Call trackaettantopptipset()
        End If
    End Sub

    ''' <summary>
    ''' Wired to NumericUpDown3. It records the high bound in talangen(2,1) and dispatches to the
    ''' high-bound routine, which itself ends in the low-bound routine and Form2.Stoppared.
    ''' </summary>
    Private Sub NumericUpDown3_ValueChanged_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles NumericUpDown3.ValueChanged

        talangen(2, 1) = NumericUpDown3.Value
        If aktivkupongnamn = "STRYKTIPSET" Then
            Call trackatvaanstryktipset()
        End If
        If aktivkupongnamn = "EUROPATIPSET" Then
            Call trackatvaaneuropatipset()
        End If
        If aktivkupongnamn = "TOPPTIPSET" Then
            Call trackatvaantopptipset()
        End If

    End Sub

    ''' <summary>
    ''' Records NumericUpDown4 in column 5 of talangen and runs the first-row routine for the active
    ''' coupon.
    ''' </summary>
    Private Sub NumericUpDown9_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs)

        talangen(1, 5) = NumericUpDown4.Value
        If aktivkupongnamn = "STRYKTIPSET" Then
            Call trackaettanstryktipset()
        End If
        If aktivkupongnamn = "EUROPATIPSET" Then
            Call trackaettaneuropatipset()
        End If
        If aktivkupongnamn = "TOPPTIPSET" Then
            Call trackaettantopptipset()
        End If
    End Sub

    ''' <summary>
    ''' Wired to NumericUpDown1. On TOPPTIPSET the second-row routine recomputes. On the other
    ''' coupons the first-row routine runs, so there the second-row boxes trigger an update of the
    ''' first-row labels.
    ''' </summary>
    Private Sub NumericUpDown1_ValueChanged_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles NumericUpDown1.ValueChanged


        talangen(1, 2) = NumericUpDown4.Value


        If aktivkupongnamn = "STRYKTIPSET" Then
            Call trackaettanstryktipset()
        End If
        If aktivkupongnamn = "EUROPATIPSET" Then
            Call trackaettaneuropatipset()
        End If
        If aktivkupongnamn = "TOPPTIPSET" Then
            Call trackaettantopptipset_tva()
        End If

    End Sub

    ''' <summary>
    ''' Records NumericUpDown4 in column 3 of talangen and runs the first-row routine for the active
    ''' coupon.
    ''' </summary>
    Private Sub NumericUpDown5_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs)



        talangen(1, 3) = NumericUpDown4.Value
        If aktivkupongnamn = "STRYKTIPSET" Then
            Call trackaettanstryktipset()
        End If
        If aktivkupongnamn = "EUROPATIPSET" Then
            Call trackaettaneuropatipset()
        End If
        If aktivkupongnamn = "TOPPTIPSET" Then
            Call trackaettantopptipset()
        End If

    End Sub

    ''' <summary>
    ''' Records NumericUpDown4 in column 4 of talangen and runs the first-row routine for the active
    ''' coupon.
    ''' </summary>
    Private Sub NumericUpDown7_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs)

        talangen(1, 4) = NumericUpDown4.Value
        If aktivkupongnamn = "STRYKTIPSET" Then
            Call trackaettanstryktipset()
        End If
        If aktivkupongnamn = "EUROPATIPSET" Then
            Call trackaettaneuropatipset()
        End If
        If aktivkupongnamn = "TOPPTIPSET" Then
            Call trackaettantopptipset()
        End If

    End Sub

    ''' <summary>
    ''' Wired to NumericUpDown2. On TOPPTIPSET it runs the second-row routine. On the other coupons
    ''' it runs the first-row high-bound routines, which read NumericUpDown3 and NumericUpDown4.
    ''' </summary>
    Private Sub NumericUpDown2_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles NumericUpDown2.ValueChanged


        talangen(2, 2) = NumericUpDown3.Value

        If aktivkupongnamn = "STRYKTIPSET" Then
            Call trackatvaanstryktipset()
        End If
        If aktivkupongnamn = "EUROPATIPSET" Then
            Call trackatvaaneuropatipset()
        End If
        If aktivkupongnamn = "TOPPTIPSET" Then
            Call trackaettantopptipset_tva()
        End If

    End Sub

    ''' <summary>
    ''' Records NumericUpDown3 in column 3 of talangen and runs the high-bound routine for the
    ''' active coupon.
    ''' </summary>
    Private Sub NumericUpDown6_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs)


        talangen(2, 3) = NumericUpDown3.Value
        If aktivkupongnamn = "STRYKTIPSET" Then
            Call trackatvaanstryktipset()
        End If
        If aktivkupongnamn = "EUROPATIPSET" Then
            Call trackatvaaneuropatipset()
        End If
        If aktivkupongnamn = "TOPPTIPSET" Then
            Call trackatvaantopptipset()
        End If
    End Sub

    ''' <summary>
    ''' Records NumericUpDown3 in column 4 of talangen and runs the high-bound routine for the
    ''' active coupon.
    ''' </summary>
    Private Sub NumericUpDown8_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs)


        talangen(2, 4) = NumericUpDown3.Value
        If aktivkupongnamn = "STRYKTIPSET" Then
            Call trackatvaanstryktipset()
        End If
        If aktivkupongnamn = "EUROPATIPSET" Then
            Call trackatvaaneuropatipset()
        End If
        If aktivkupongnamn = "TOPPTIPSET" Then
            Call trackatvaantopptipset()
        End If
    End Sub

    ''' <summary>
    ''' Records NumericUpDown3 in column 5 of talangen and runs the high-bound routine for the
    ''' active coupon.
    ''' </summary>
    Private Sub NumericUpDown10_ValueChanged_1(ByVal sender As System.Object, ByVal e As System.EventArgs)

        talangen(2, 5) = NumericUpDown3.Value

        If aktivkupongnamn = "STRYKTIPSET" Then
            Call trackatvaanstryktipset()
        End If
        If aktivkupongnamn = "EUROPATIPSET" Then
            Call trackatvaaneuropatipset()
        End If
        If aktivkupongnamn = "TOPPTIPSET" Then
            Call trackatvaantopptipset()
        End If

    End Sub

    ''' <summary>
    ''' Toggles the first filter: sannolikhet_aktiverat and filter(141) flip together, and Button1
    ''' and Form6.Button27 turn gold when on and white when off. Form2.Stoppared runs after either
    ''' branch. The caption keeps the designer's AKTIVERA until the first click.
    ''' </summary>
    Private Sub Button1_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click

        If sannolikhet_aktiverat = False Then

            sannolikhet_aktiverat = True
            Button1.Text = "Aktiverad"

            filter(141) = True
            Button1.BackColor = Color.Gold
            Form6.Button27.BackColor = Color.Gold

        Else
            sannolikhet_aktiverat = False
            Button1.BackColor = Color.White
            filter(141) = False
            Form6.Button27.BackColor = Color.White

            Button1.Text = "Inaktiverad"

        End If
        Form2.Stoppared()

    End Sub

    ''' <summary>
    ''' Does the same toggle for the second row, using sannolikhet_aktiverat_tva and filter(142).
    ''' Both buttons set the colour of Form6.Button27, so it shows the state set by whichever button
    ''' was clicked last.
    ''' </summary>
    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        If sannolikhet_aktiverat_tva = False Then


            sannolikhet_aktiverat_tva = True
            Button2.Text = "Aktiverad"

            filter(142) = True
            Button2.BackColor = Color.Gold
            Form6.Button27.BackColor = Color.Gold

        Else
            sannolikhet_aktiverat_tva = False
            Button2.BackColor = Color.White
            filter(142) = False
            Form6.Button27.BackColor = Color.White

            Button2.Text = "Inaktiverad"

        End If
        Form2.Stoppared()


    End Sub

    ''' <summary>
    ''' Copies the low thumb into NumericUpDown4, whose ValueChanged runs the computation. The clamp
    ''' after it keeps the low thumb below the high one but moves only the thumb; the box keeps the
    ''' value assigned above.
    ''' </summary>
    Private Sub TrackBar1_Scroll(ByVal sender As Object, ByVal e As System.EventArgs) Handles TrackBar1.Scroll
        NumericUpDown4.Value = TrackBar1.Value

        If TrackBar1.Value > TrackBar2.Value Then TrackBar1.Value = TrackBar2.Value - 1


    End Sub

    ''' <summary>
    ''' Copies the high thumb into NumericUpDown3, which starts the high-bound routine. The clamp
    ''' then lifts only the thumb above the low thumb, while the box keeps the value already
    ''' assigned.
    ''' </summary>
    Private Sub TrackBar2_Scroll(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TrackBar2.Scroll
        NumericUpDown3.Value = TrackBar2.Value

        If TrackBar2.Value < TrackBar1.Value Then TrackBar2.Value = TrackBar1.Value + 1

    End Sub
End Class
