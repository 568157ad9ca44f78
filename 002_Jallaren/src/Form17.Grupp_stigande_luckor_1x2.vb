Partial Public Class Form17
  Inherits Form

  ''' <summary>
  ''' Counts runs of exactly three strict steps in the ranking numbers of neighbouring positions
  ''' where the row's sign is in the base system. The steps rise when stigande(aktivgrupprad, 3) is
  ''' set and fall otherwise. Three steps span four positions: with rising values 2, 5, 7, 9, 4, the
  ''' first three steps go up and the fourth drops, so konsekutivtreor becomes 1.
  ''' </summary>
  Sub Kontrollera_grupp_stigande_tripplar()

    Dim konsekutiv As Integer
    Dim man As Single
    Dim nr As Integer
    konsekutiv = 0
    ' Resetting the flag first means a failed check leaves 0 rather than the result of whichever
    ' check ran before.
    grupp_true = 0
    ' Index 0 is unused. 250 marks a position whose row sign is not in the base system, and any
    ' pair touching such a slot ends the current run.
    Dim stigandetal(30) As Byte
    For man = 1 To spelobjekt
      stigandetal(man) = 250
      ' Only the line whose digit matches the row's character can apply, so each position gets at
      ' most one ranking number, read with Val from that sign's stigande_utgangsram entry.
      If utgangssystem(aktivgrupprad, man, 1) And Mid(aktiv_enkelrad_grupp, man, 1) = "1" Then stigandetal(man) = Val(stigande_utgangsram(aktivgrupprad, 1, man))
      If utgangssystem(aktivgrupprad, man, 2) And Mid(aktiv_enkelrad_grupp, man, 1) = "2" Then stigandetal(man) = Val(stigande_utgangsram(aktivgrupprad, 2, man))
      If utgangssystem(aktivgrupprad, man, 3) And Mid(aktiv_enkelrad_grupp, man, 1) = "3" Then stigandetal(man) = Val(stigande_utgangsram(aktivgrupprad, 3, man))
    Next man
    Dim konsekutivtreor As Single
    konsekutivtreor = 0
    If stigande(aktivgrupprad, 3) Then
      For nr = 1 To spelobjekt - 1
        ' A run that reaches a marked position is closed here. It counts only if it had exactly
        ' three steps, so longer and shorter runs are never counted.
        If stigandetal(nr) = 250 Or stigandetal(nr + 1) = 250 Then
          'talet upphör att följa stigandeplan
          If konsekutiv = 3 Then konsekutivtreor = konsekutivtreor + 1
          konsekutiv = 0
        ElseIf stigandetal(nr) < stigandetal(nr + 1) Then
          konsekutiv = konsekutiv + 1
        Else
          ' Equal neighbours land here too, because the test is strict, and close the run like a
          ' step in the wrong direction.
          If konsekutiv = 3 Then konsekutivtreor = konsekutivtreor + 1
          konsekutiv = 0
        End If
      Next nr
    Else
      For nr = 1 To spelobjekt - 1
        If stigandetal(nr) = 250 Or stigandetal(nr + 1) = 250 Then
          'talet upphör att följa stigandeplan
          If konsekutiv = 3 Then konsekutivtreor = konsekutivtreor + 1
          konsekutiv = 0
        ElseIf stigandetal(nr) > stigandetal(nr + 1) Then
          konsekutiv = konsekutiv + 1
        Else
          If konsekutiv = 3 Then konsekutivtreor = konsekutivtreor + 1
          konsekutiv = 0
        End If
      Next nr
    End If

    ' A run still open after the last pair was never closed inside the loop, so it is checked once
    ' more here. Without this, a run ending on the final position would be lost.
    If konsekutiv = 3 Then konsekutivtreor = konsekutivtreor + 1

    ' e_tecken_stigandeval receives the sign index 3 and the count, and its answer alone decides
    ' the flag.
    If e_tecken_stigandeval(aktivgrupprad, 3, konsekutivtreor) Then grupp_true = 1

    ' Lets the form process pending messages between the many row checks.
    My.Application.DoEvents()
  End Sub
  ''' <summary>
  ''' Same scheme as the triples check but counts runs of exactly two strict steps (three
  ''' positions), with the direction taken from stigande(aktivgrupprad, 2). In falling mode, 8, 6,
  ''' 3, 3 gives two falls and then an equal pair, so konsekutivdubletter is 1.
  ''' </summary>
  Sub Kontrollera_grupp_stigande_dubletter()

    Dim konsekutiv As Integer
    Dim man As Single
    Dim nr As Integer
    konsekutiv = 0
    grupp_true = 0
    Dim stigandetal(30) As Byte
    For man = 1 To spelobjekt
      stigandetal(man) = 250
      If utgangssystem(aktivgrupprad, man, 1) And Mid(aktiv_enkelrad_grupp, man, 1) = "1" Then stigandetal(man) = Val(stigande_utgangsram(aktivgrupprad, 1, man))
      If utgangssystem(aktivgrupprad, man, 2) And Mid(aktiv_enkelrad_grupp, man, 1) = "2" Then stigandetal(man) = Val(stigande_utgangsram(aktivgrupprad, 2, man))
      If utgangssystem(aktivgrupprad, man, 3) And Mid(aktiv_enkelrad_grupp, man, 1) = "3" Then stigandetal(man) = Val(stigande_utgangsram(aktivgrupprad, 3, man))
    Next man
    Dim konsekutivdubletter As Single
    konsekutivdubletter = 0
    If stigande(aktivgrupprad, 2) Then
      For nr = 1 To spelobjekt - 1
        If stigandetal(nr) = 250 Or stigandetal(nr + 1) = 250 Then
          'talet upphör att följa stigandeplan
          If konsekutiv = 2 Then konsekutivdubletter = konsekutivdubletter + 1
          konsekutiv = 0
        ElseIf stigandetal(nr) < stigandetal(nr + 1) Then
          konsekutiv = konsekutiv + 1
        Else
          ' Equal or wrong-direction neighbours close the run; only a run of exactly two steps
          ' adds to the count.
          If konsekutiv = 2 Then konsekutivdubletter = konsekutivdubletter + 1
          konsekutiv = 0
        End If
      Next nr
    Else
      For nr = 1 To spelobjekt - 1
        If stigandetal(nr) = 250 Or stigandetal(nr + 1) = 250 Then
          'talet upphör att följa stigandeplan
          If konsekutiv = 2 Then konsekutivdubletter = konsekutivdubletter + 1
          konsekutiv = 0
        ElseIf stigandetal(nr) > stigandetal(nr + 1) Then
          konsekutiv = konsekutiv + 1
        Else
          If konsekutiv = 2 Then konsekutivdubletter = konsekutivdubletter + 1
          konsekutiv = 0
        End If
      Next nr
    End If

    ' Catches a two-step run that ends on the last position.
    If konsekutiv = 2 Then konsekutivdubletter = konsekutivdubletter + 1

    If e_tecken_stigandeval(aktivgrupprad, 2, konsekutivdubletter) Then grupp_true = 1

    My.Application.DoEvents()
  End Sub
  ''' <summary>
  ''' Counts isolated single steps, meaning runs of exactly one strict step bounded by breaks.
  ''' Rising values 1, 4, 2, 6, 9 give one step, a drop that closes it (count 1), then two steps
  ''' that end unclosed with konsekutiv = 2. The total is 1.
  ''' </summary>
  Sub Kontrollera_grupp_stigande_singlar()
    Dim konsekutiv As Integer
    Dim man As Single
    Dim nr As Integer
    konsekutiv = 0
    grupp_true = 0
    Dim stigandetal(30) As Byte
    For man = 1 To spelobjekt
      stigandetal(man) = 250
      If utgangssystem(aktivgrupprad, man, 1) And Mid(aktiv_enkelrad_grupp, man, 1) = "1" Then stigandetal(man) = Val(stigande_utgangsram(aktivgrupprad, 1, man))
      If utgangssystem(aktivgrupprad, man, 2) And Mid(aktiv_enkelrad_grupp, man, 1) = "2" Then stigandetal(man) = Val(stigande_utgangsram(aktivgrupprad, 2, man))
      If utgangssystem(aktivgrupprad, man, 3) And Mid(aktiv_enkelrad_grupp, man, 1) = "3" Then stigandetal(man) = Val(stigande_utgangsram(aktivgrupprad, 3, man))
    Next man
    Dim konsekutivsinglar As Single
    konsekutivsinglar = 0
    If stigande(aktivgrupprad, 1) Then
      For nr = 1 To spelobjekt - 1
        If stigandetal(nr) = 250 Or stigandetal(nr + 1) = 250 Then
          'talet upphör att följa stigandeplan
          If konsekutiv = 1 Then konsekutivsinglar = konsekutivsinglar + 1
          konsekutiv = 0
        ElseIf stigandetal(nr) < stigandetal(nr + 1) Then
          konsekutiv = konsekutiv + 1
        Else
          If konsekutiv = 1 Then konsekutivsinglar = konsekutivsinglar + 1
          konsekutiv = 0
        End If
      Next nr
    Else
      For nr = 1 To spelobjekt - 1
        If stigandetal(nr) = 250 Or stigandetal(nr + 1) = 250 Then
          'talet upphör att följa stigandeplan
          If konsekutiv = 1 Then konsekutivsinglar = konsekutivsinglar + 1
          konsekutiv = 0
        ElseIf stigandetal(nr) > stigandetal(nr + 1) Then
          konsekutiv = konsekutiv + 1
        Else
          If konsekutiv = 1 Then konsekutivsinglar = konsekutivsinglar + 1
          konsekutiv = 0
        End If
      Next nr
    End If

    If konsekutiv = 1 Then konsekutivsinglar = konsekutivsinglar + 1

    ' Pending messages are processed before the final check. If avbryt is set when it is tested,
    ' the criterion is skipped and grupp_true stays 0.
    My.Application.DoEvents()
    If Not avbryt Then
      If e_tecken_stigandeval(aktivgrupprad, 1, konsekutivsinglar) Then grupp_true = 1

      My.Application.DoEvents()
    End If
  End Sub

  ''' <summary>
  ''' For each sign, finds the longest stretch of consecutive positions whose row sign is one of the
  ''' other two and is in the base system: max1 for stretches without "1", max12 without "2", max13
  ''' without "3". The row passes if antallucka_utgangssystem_ekt accepts any of the three lengths.
  ''' With row 2312 and all its signs in the base system, each maximum is 2: positions 1–2, 2–3 and
  ''' 3–4.
  ''' </summary>
  Sub Kontrollera_grupp_tecken_luckaekt()
    grupp_true = 0
    Dim luck1, luck12, luck13 As Byte
    Dim max1, max12, max13 As Byte
    Dim man As Byte
    luck1 = 0 : luck12 = 0 : luck13 = 0
    max1 = 0 : max12 = 0 : max13 = 0
    For man = 1 To spelobjekt
      Dim lucka2tecken, luckanor2tecken As Byte
      Dim lucka3tecken, luckanor3tecken As Byte
      Dim lucka1tecken, luckanor1tecken As Byte
      ' Block variables declared without an initializer keep their value across loop iterations,
      ' so these explicit zeroings are what start each position fresh.
      lucka2tecken = 0 : luckanor2tecken = 0
      lucka3tecken = 0 : luckanor3tecken = 0
      lucka1tecken = 0 : luckanor1tecken = 0
      ' Any other character at this position, including the empty result Mid gives past the end of
      ' the row, leaves the flag at 0.
      If Not Mid(aktiv_enkelrad_grupp, man, 1) = "1" Then
        If Mid(aktiv_enkelrad_grupp, man, 1) = "2" And utgangssystem(aktivgrupprad, man, 2) Then
          lucka2tecken = 1
        End If
        If Mid(aktiv_enkelrad_grupp, man, 1) = "3" And utgangssystem(aktivgrupprad, man, 3) Then
          lucka2tecken = 1
        End If
      End If
      ' A position where none of the three signs is in the base system always breaks the stretch.
      If Not utgangssystem(aktivgrupprad, man, 1) And Not utgangssystem(aktivgrupprad, man, 2) And Not utgangssystem(aktivgrupprad, man, 3) Then
        luckanor2tecken = 1
      End If
      ' The current stretch grows while the position qualifies and drops to zero at the first
      ' position that does not. max1 keeps the longest length seen.
      If lucka2tecken = 1 And luckanor2tecken = 0 Then
        luck1 = luck1 + 1
        If luck1 > max1 Then max1 = luck1
      Else
        luck1 = 0
      End If

      If Not Mid(aktiv_enkelrad_grupp, man, 1) = "2" Then
        If Mid(aktiv_enkelrad_grupp, man, 1) = "1" And utgangssystem(aktivgrupprad, man, 1) Then
          lucka3tecken = 1
        End If
        If Mid(aktiv_enkelrad_grupp, man, 1) = "3" And utgangssystem(aktivgrupprad, man, 3) Then
          lucka3tecken = 1
        End If
      End If
      If Not utgangssystem(aktivgrupprad, man, 1) And Not utgangssystem(aktivgrupprad, man, 2) And Not utgangssystem(aktivgrupprad, man, 3) Then
        luckanor3tecken = 1
      End If
      If lucka3tecken = 1 And luckanor3tecken = 0 Then
        luck12 = luck12 + 1
        If luck12 > max12 Then max12 = luck12
      Else
        luck12 = 0
      End If

      If Not Mid(aktiv_enkelrad_grupp, man, 1) = "3" Then
        If Mid(aktiv_enkelrad_grupp, man, 1) = "1" And utgangssystem(aktivgrupprad, man, 1) Then
          lucka1tecken = 1
        End If
        If Mid(aktiv_enkelrad_grupp, man, 1) = "2" And utgangssystem(aktivgrupprad, man, 2) Then
          lucka1tecken = 1
        End If
      End If
      If Not utgangssystem(aktivgrupprad, man, 1) And Not utgangssystem(aktivgrupprad, man, 2) And Not utgangssystem(aktivgrupprad, man, 3) Then
        luckanor1tecken = 1
      End If
      If lucka1tecken = 1 And luckanor1tecken = 0 Then
        luck13 = luck13 + 1
        If luck13 > max13 Then max13 = luck13
      Else
        luck13 = 0
      End If


      'Totalt för rad:
      If luck1 > max1 Then max1 = luck1
      If luck12 > max12 Then max12 = luck12
      If luck13 > max13 Then max13 = luck13
    Next man

    If luck1 > max1 Then max1 = luck1
    If luck12 > max12 Then max12 = luck12
    If luck13 > max13 Then max13 = luck13

    If antallucka_utgangssystem_ekt(aktivgrupprad, max1) Or antallucka_utgangssystem_ekt(aktivgrupprad, max12) Or antallucka_utgangssystem_ekt(aktivgrupprad, max13) Then grupp_true = 1

    My.Application.DoEvents()
  End Sub
  ''' <summary>
  ''' Longest stretch of consecutive positions whose row sign is "1" or "2" and is in the base
  ''' system. A "3", a sign outside the base system or an empty base position ends it. Row 1213 with
  ''' all signs allowed gives a stretch of 3 and then a reset, so max is 3.
  ''' </summary>
  Sub Kontrollera_grupp_tecken_luckatvaor()
    grupp_true = 0
    Dim luck As Byte
    Dim max As Byte
    Dim man As Integer
    luck = 0
    max = 0
    For man = 1 To spelobjekt
      Dim lucka2tecken, luckanor2tecken As Byte
      ' Zeroed on every pass because the loop-scoped variables would otherwise carry the previous
      ' position's values.
      lucka2tecken = 0 : luckanor2tecken = 0
      If Not Mid(aktiv_enkelrad_grupp, man, 1) = "3" Then
        If Mid(aktiv_enkelrad_grupp, man, 1) = "1" And utgangssystem(aktivgrupprad, man, 1) Then
          lucka2tecken = 1
        End If
        If Mid(aktiv_enkelrad_grupp, man, 1) = "2" And utgangssystem(aktivgrupprad, man, 2) Then
          lucka2tecken = 1
        End If
      End If
      If Not utgangssystem(aktivgrupprad, man, 1) And Not utgangssystem(aktivgrupprad, man, 2) And Not utgangssystem(aktivgrupprad, man, 3) Then
        luckanor2tecken = 1
      End If
      If lucka2tecken = 1 And luckanor2tecken = 0 Then
        luck = luck + 1
        If luck > max Then max = luck
      Else
        luck = 0
      End If
    Next man
    ' The final length is passed to antallucka_utgangssystem_tvaor, which alone decides the flag.
    If luck > max Then max = luck
    If antallucka_utgangssystem_tvaor(aktivgrupprad, max) Then grupp_true = 1
    My.Application.DoEvents()
  End Sub
  ''' <summary>
  ''' Same stretch logic, but a qualifying position holds a "1" or "3" from the base system, so
  ''' every row "2" ends it. Row 13121 gives 3 from positions 1–3, a reset at the "2", then 1, so
  ''' max is 3.
  ''' </summary>
  Sub Kontrollera_grupp_tecken_luckakryss()
    grupp_true = 0
    Dim luck As Byte
    Dim max As Byte
    Dim man As Integer
    luck = 0
    max = 0
    For man = 1 To spelobjekt
      Dim lucka2tecken, luckanor2tecken As Byte
      lucka2tecken = 0 : luckanor2tecken = 0
      If Not Mid(aktiv_enkelrad_grupp, man, 1) = "2" Then
        If Mid(aktiv_enkelrad_grupp, man, 1) = "1" And utgangssystem(aktivgrupprad, man, 1) Then
          lucka2tecken = 1
        End If
        If Mid(aktiv_enkelrad_grupp, man, 1) = "3" And utgangssystem(aktivgrupprad, man, 3) Then
          lucka2tecken = 1
        End If
      End If
      If Not utgangssystem(aktivgrupprad, man, 1) And Not utgangssystem(aktivgrupprad, man, 2) And Not utgangssystem(aktivgrupprad, man, 3) Then
        luckanor2tecken = 1
      End If
      If lucka2tecken = 1 And luckanor2tecken = 0 Then
        luck = luck + 1
        If luck > max Then max = luck
      Else
        luck = 0
      End If
    Next man
    If luck > max Then max = luck
    If antallucka_utgangssystem_kryss(aktivgrupprad, max) Then grupp_true = 1
    My.Application.DoEvents()
  End Sub

  ''' <summary>
  ''' Same stretch logic with "2" or "3" as the qualifying signs, so every row "1" ends a stretch.
  ''' max is raised on each extension inside the loop, so it already holds the final stretch when
  ''' the loop ends.
  ''' </summary>
  Sub Kontrollera_grupp_tecken_luckaettor()
    grupp_true = 0
    Dim luck As Byte
    Dim max As Byte
    Dim man As Integer
    luck = 0
    max = 0
    For man = 1 To spelobjekt
      Dim lucka2tecken, luckanor2tecken As Byte
      lucka2tecken = 0 : luckanor2tecken = 0
      If Not Mid(aktiv_enkelrad_grupp, man, 1) = "1" Then
        If Mid(aktiv_enkelrad_grupp, man, 1) = "2" And utgangssystem(aktivgrupprad, man, 2) Then
          lucka2tecken = 1
        End If
        If Mid(aktiv_enkelrad_grupp, man, 1) = "3" And utgangssystem(aktivgrupprad, man, 3) Then
          lucka2tecken = 1
        End If
      End If
      If Not utgangssystem(aktivgrupprad, man, 1) And Not utgangssystem(aktivgrupprad, man, 2) And Not utgangssystem(aktivgrupprad, man, 3) Then
        luckanor2tecken = 1
      End If
      If lucka2tecken = 1 And luckanor2tecken = 0 Then
        luck = luck + 1
        If luck > max Then max = luck
      Else
        luck = 0
      End If
    Next man
    If antallucka_utgangssystem_ettor(aktivgrupprad, max) Then grupp_true = 1
    My.Application.DoEvents()
  End Sub
  'OK
  Sub Kontrollera_grupp_trettlingar_1x2()
    ' Builds one string per sign that shows where the row plays that sign from the base system,
    ' then counts series of exactly 13 in a row. The sum of the three counts goes to
    ' antal_serie_1x2_trettlingar_utgangssystem, which sets grupp_true when it accepts.
    grupp_true = 0
    Dim ettor, tvaor_, tretor As String
    Dim strtalet As Byte
    ettor = "-" : tvaor_ = "-" : tretor = "-" : strtalet = 0
    Dim found As Byte
    Dim man As Integer
    ' Every position appends exactly one character to each string: the digit to its own string
    ' when the row sign is in the base system, otherwise a dash. All three strings stay aligned at
    ' spelobjekt + 2 characters.
    For man = 1 To spelobjekt
      found = 0
      If utgangssystem(aktivgrupprad, man, 1) And Mid(aktiv_enkelrad_grupp, man, 1) = "1" Then
        ettor = ettor + "1"
        tvaor_ = tvaor_ + "-" : tretor = tretor + "-"
        found = 1
      End If
      If utgangssystem(aktivgrupprad, man, 2) And Mid(aktiv_enkelrad_grupp, man, 1) = "2" Then
        ettor = ettor + "-"
        tvaor_ = tvaor_ + "2"
        tretor = tretor + "-"
        found = 1
      End If
      If utgangssystem(aktivgrupprad, man, 3) And Mid(aktiv_enkelrad_grupp, man, 1) = "3" Then
        ettor = ettor + "-"
        tvaor_ = tvaor_ + "-" : tretor = tretor + "3"
        found = 1
      End If
      ' A row sign outside the base system breaks every series at this position.
      If found = 0 Then
        ettor = ettor + "-"
        tvaor_ = tvaor_ + "-" : tretor = tretor + "-"
      End If
    Next man
    ettor = ettor + "-" : tvaor_ = tvaor_ + "-" : tretor = tretor + "-"
    ' The pattern needs a dash on both sides, so it matches only a series of exactly 13. A series
    ' of 14 has a digit where the closing dash should be.
    strtalet = strtalet + StrCount(ettor, "-1111111111111-")
    strtalet = strtalet + StrCount(tvaor_, "-2222222222222-")
    strtalet = strtalet + StrCount(tretor, "-3333333333333-")
    If antal_serie_1x2_trettlingar_utgangssystem(aktivgrupprad, strtalet) Then grupp_true = 1
    My.Application.DoEvents()
  End Sub
  'OK
  Sub Kontrollera_grupp_tolvingar_1x2()
    ' Same string scheme as the thirteen check, counting series of exactly 12 equal signs from the
    ' base system, with the total judged by antal_serie_1x2_tolvingar_utgangssystem.
    grupp_true = 0
    Dim ettor, tvaor_, tretor As String
    Dim strtalet As Byte
    ettor = "-" : tvaor_ = "-" : tretor = "-" : strtalet = 0
    Dim found As Byte
    Dim man As Integer
    For man = 1 To spelobjekt
      found = 0
      If utgangssystem(aktivgrupprad, man, 1) And Mid(aktiv_enkelrad_grupp, man, 1) = "1" Then
        ettor = ettor + "1"
        tvaor_ = tvaor_ + "-" : tretor = tretor + "-"
        found = 1
      End If
      If utgangssystem(aktivgrupprad, man, 2) And Mid(aktiv_enkelrad_grupp, man, 1) = "2" Then
        ettor = ettor + "-"
        tvaor_ = tvaor_ + "2"
        tretor = tretor + "-"
        found = 1
      End If
      If utgangssystem(aktivgrupprad, man, 3) And Mid(aktiv_enkelrad_grupp, man, 1) = "3" Then
        ettor = ettor + "-"
        tvaor_ = tvaor_ + "-" : tretor = tretor + "3"
        found = 1
      End If
      If found = 0 Then
        ettor = ettor + "-"
        tvaor_ = tvaor_ + "-" : tretor = tretor + "-"
      End If
    Next man
    ettor = ettor + "-" : tvaor_ = tvaor_ + "-" : tretor = tretor + "-"
    ' The dashes at both ends stop a series of 13 from being counted as 12.
    strtalet = strtalet + StrCount(ettor, "-111111111111-")
    strtalet = strtalet + StrCount(tvaor_, "-222222222222-")
    strtalet = strtalet + StrCount(tretor, "-333333333333-")
    If antal_serie_1x2_tolvingar_utgangssystem(aktivgrupprad, strtalet) Then grupp_true = 1
    My.Application.DoEvents()
  End Sub
  'sub är OK
  Sub Kontrollera_grupp_elvingar_1x2()
    ' Same string scheme, counting series of exactly 11. With 11 base-system "1" signs at
    ' positions 1–11 and something else at position 12, ettor begins "-11111111111-" and adds 1.
    grupp_true = 0
    Dim ettor, tvaor_, tretor As String
    Dim strtalet As Byte
    ettor = "-" : tvaor_ = "-" : tretor = "-" : strtalet = 0
    Dim found As Byte
    Dim man As Integer
    For man = 1 To spelobjekt
      found = 0
      If utgangssystem(aktivgrupprad, man, 1) And Mid(aktiv_enkelrad_grupp, man, 1) = "1" Then
        ettor = ettor + "1"
        tvaor_ = tvaor_ + "-" : tretor = tretor + "-"
        found = 1
      End If
      If utgangssystem(aktivgrupprad, man, 2) And Mid(aktiv_enkelrad_grupp, man, 1) = "2" Then
        ettor = ettor + "-"
        tvaor_ = tvaor_ + "2"
        tretor = tretor + "-"
        found = 1
      End If
      If utgangssystem(aktivgrupprad, man, 3) And Mid(aktiv_enkelrad_grupp, man, 1) = "3" Then
        ettor = ettor + "-"
        tvaor_ = tvaor_ + "-" : tretor = tretor + "3"
        found = 1
      End If
      If found = 0 Then
        ettor = ettor + "-"
        tvaor_ = tvaor_ + "-" : tretor = tretor + "-"
      End If
    Next man
    ettor = ettor + "-" : tvaor_ = tvaor_ + "-" : tretor = tretor + "-"
    strtalet = strtalet + StrCount(ettor, "-11111111111-")
    strtalet = strtalet + StrCount(tvaor_, "-22222222222-")
    strtalet = strtalet + StrCount(tretor, "-33333333333-")
    ' strtalet sums the series of all three signs, so one series of ones and one of twos give 2.
    If antal_serie_1x2_elvingar_utgangssystem(aktivgrupprad, strtalet) Then grupp_true = 1
    My.Application.DoEvents()
  End Sub
  'sub OK
  Sub Kontrollera_grupp_tiolingar_1x2()
    ' Same string scheme, counting series of exactly 10 equal signs from the base system, with the
    ' total judged by antal_serie_1x2_tiolingar_utgangssystem.
    grupp_true = 0
    Dim ettor, tvaor_, tretor As String
    Dim strtalet As Byte
    ettor = "-" : tvaor_ = "-" : tretor = "-" : strtalet = 0
    Dim found As Byte
    Dim man As Integer
    For man = 1 To spelobjekt
      found = 0
      If utgangssystem(aktivgrupprad, man, 1) And Mid(aktiv_enkelrad_grupp, man, 1) = "1" Then
        ettor = ettor + "1"
        tvaor_ = tvaor_ + "-" : tretor = tretor + "-"
        found = 1
      End If
      If utgangssystem(aktivgrupprad, man, 2) And Mid(aktiv_enkelrad_grupp, man, 1) = "2" Then
        ettor = ettor + "-"
        tvaor_ = tvaor_ + "2"
        tretor = tretor + "-"
        found = 1
      End If
      If utgangssystem(aktivgrupprad, man, 3) And Mid(aktiv_enkelrad_grupp, man, 1) = "3" Then
        ettor = ettor + "-"
        tvaor_ = tvaor_ + "-" : tretor = tretor + "3"
        found = 1
      End If
      If found = 0 Then
        ettor = ettor + "-"
        tvaor_ = tvaor_ + "-" : tretor = tretor + "-"
      End If
    Next man
    ettor = ettor + "-" : tvaor_ = tvaor_ + "-" : tretor = tretor + "-"
    ' A series of 11 or more does not match, because the eleventh digit sits where the pattern
    ' needs a dash.
    strtalet = strtalet + StrCount(ettor, "-1111111111-")
    strtalet = strtalet + StrCount(tvaor_, "-2222222222-")
    strtalet = strtalet + StrCount(tretor, "-3333333333-")
    If antal_serie_1x2_tiolingar_utgangssystem(aktivgrupprad, strtalet) Then grupp_true = 1
    My.Application.DoEvents()
  End Sub

End Class
