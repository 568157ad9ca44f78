Partial Public Class Form17
    Inherits System.Windows.Forms.Form

#Region " Filtrera grundram på sekvenser och poänginverser i E-tabellerna A-H."

    ''' <summary>
    ''' Sequence filter for E-table 1 (A), flag filter(75), grid row 74. See
    ''' Filtrera_etecken_sekvenser_tabell.
    ''' </summary>
    Public Sub Filtrera_etecken_sekvenser_tal_grundram_a()
        Filtrera_etecken_sekvenser_tabell(1, 74)
    End Sub

    Public Sub Filtrera_etecken_sekvenser_tal_grundram_b()
        Filtrera_etecken_sekvenser_tabell(2, 75)
    End Sub

    Public Sub Filtrera_etecken_sekvenser_tal_grundram_c()
        Filtrera_etecken_sekvenser_tabell(3, 76)
    End Sub

    Public Sub Filtrera_etecken_sekvenser_tal_grundram_d()
        Filtrera_etecken_sekvenser_tabell(4, 77)
    End Sub

    Public Sub Filtrera_etecken_sekvenser_tal_grundram_e()
        Filtrera_etecken_sekvenser_tabell(5, 78)
    End Sub

    Public Sub Filtrera_etecken_sekvenser_tal_grundram_f()
        Filtrera_etecken_sekvenser_tabell(6, 79)
    End Sub

    Public Sub Filtrera_etecken_sekvenser_tal_grundram_g()
        Filtrera_etecken_sekvenser_tabell(7, 80)
    End Sub

    Public Sub Filtrera_etecken_sekvenser_tal_grundram_h()
        Filtrera_etecken_sekvenser_tabell(8, 81)
    End Sub

    ''' <summary>
    ''' Points-inverse filter for E-table 1 (A), flag filter(107), grid row 106. See
    ''' Filtrera_etecken_poang_inverser_tabell.
    ''' </summary>
    Public Sub Filtrera_etecken_poang_inverser_a()
        Filtrera_etecken_poang_inverser_tabell(1, 106)
    End Sub

    Public Sub Filtrera_etecken_poang_inverser_b()
        Filtrera_etecken_poang_inverser_tabell(2, 107)
    End Sub

    Public Sub Filtrera_etecken_poang_inverser_c()
        Filtrera_etecken_poang_inverser_tabell(3, 108)
    End Sub

    Public Sub Filtrera_etecken_poang_inverser_d()
        Filtrera_etecken_poang_inverser_tabell(4, 109)
    End Sub

    Public Sub Filtrera_etecken_poang_inverser_e()
        Filtrera_etecken_poang_inverser_tabell(5, 110)
    End Sub

    Public Sub Filtrera_etecken_poang_inverser_f()
        Filtrera_etecken_poang_inverser_tabell(6, 111)
    End Sub

    Public Sub Filtrera_etecken_poang_inverser_g()
        Filtrera_etecken_poang_inverser_tabell(7, 112)
    End Sub

    Public Sub Filtrera_etecken_poang_inverser_h()
        Filtrera_etecken_poang_inverser_tabell(8, 113)
    End Sub

    ''' <summary>
    ''' Like the sequence-type filters, each row becomes a dash-separated string of the E-table
    ''' values antal_Etecken_sekvenser_tabell_grundram(position, sign, tabell), closed by a dash.
    ''' Unlike them, every pattern esekvenser_etabell_grundram(1 to
    ''' antal_etabell_sekvens_grundram(tabell), tabell) adds how many times StrCount finds it, so a
    ''' pattern found twice adds 2. The row is kept when antal_etabell_sekvenser_grundram(total,
    ''' tabell) is True. Survivors are packed in place and the pass is reported on grid row gridrad.
    ''' </summary>
    Private Sub Filtrera_etecken_sekvenser_tabell(ByVal tabell As Integer, ByVal gridrad As Integer)
        Dim antal_kandidater As Single
        Dim antal_i_sekvenser As Integer
        Dim eUndersekvens, esekvens As String
        Dim I As Single

        For I = 1 To antalet_kombinationer_grundram
            eUndersekvens = ""
            For J As Integer = 1 To spelobjekt
                If Mid(filtreradenkelrad(I), J, 1) = "1" Then eUndersekvens = eUndersekvens + "-" & antal_Etecken_sekvenser_tabell_grundram(J, 1, tabell)
                If Mid(filtreradenkelrad(I), J, 1) = "2" Then eUndersekvens = eUndersekvens + "-" & antal_Etecken_sekvenser_tabell_grundram(J, 2, tabell)
                If Mid(filtreradenkelrad(I), J, 1) = "3" Then eUndersekvens = eUndersekvens + "-" & antal_Etecken_sekvenser_tabell_grundram(J, 3, tabell)
            Next J
            eUndersekvens = eUndersekvens + "-"

            ' Example: values 1, 0, 1, 0, 1 give "-1-0-1-0-1-"; patterns "1-0" and "0-1" are
            ' found twice each, so the total is 4.
            antal_i_sekvenser = 0
            For K As Integer = 1 To antal_etabell_sekvens_grundram(tabell)
                esekvens = esekvenser_etabell_grundram(K, tabell)
                If esekvens <> "" Then antal_i_sekvenser = antal_i_sekvenser + XAPI2000.StrCount(eUndersekvens, esekvens)
            Next K

            If antal_i_sekvenser <= 100 AndAlso antal_etabell_sekvenser_grundram(antal_i_sekvenser, tabell) = True Then
                antal_kandidater = antal_kandidater + 1
                filtreradenkelrad(antal_kandidater) = filtreradenkelrad(I)
            End If
        Next I

        Skriv_grundramsstatistik(gridrad, antal_kandidater)
    End Sub

    ''' <summary>
    ''' Builds the row string as the points inverse-type filters do, from
    ''' antal_Etecken_inverser_tabell_grundram(position, sign, tabell) padded with "---" at both
    ''' ends. A pattern einverser_etabell_grundram(1 to antal_etabell_invers_grundram(tabell),
    ''' tabell) counts only when it occurs both in the string and in its reverse, and then adds how
    ''' many times StrCount finds it in the reversed string (the occurrences of its mirror image).
    ''' The row is kept when antal_etabell_inverser_grundram(total, tabell) is True.
    ''' </summary>
    Private Sub Filtrera_etecken_poang_inverser_tabell(ByVal tabell As Integer, ByVal gridrad As Integer)
        Dim antal_kandidater As Single
        Dim antal_inverser As Integer
        Dim sst, omvand, einvers As String
        Dim D As Single

        For D = 1 To antalet_kombinationer_grundram
            sst = ""
            For rad As Integer = 1 To spelobjekt
                If Mid(filtreradenkelrad(D), rad, 1) = "1" Then sst = sst + "-" + CStr(antal_Etecken_inverser_tabell_grundram(rad, 1, tabell))
                If Mid(filtreradenkelrad(D), rad, 1) = "2" Then sst = sst + "-" + CStr(antal_Etecken_inverser_tabell_grundram(rad, 2, tabell))
                If Mid(filtreradenkelrad(D), rad, 1) = "3" Then sst = sst + "-" + CStr(antal_Etecken_inverser_tabell_grundram(rad, 3, tabell))
            Next rad
            sst = "---" + sst + "---"
            omvand = StrReverse(sst)

            ' Example: values 1, 2, 1, 2, 1 give "----1-2-1-2-1---"; pattern "1-2" occurs and so
            ' does its mirror "2-1" (twice), so the total is 2.
            antal_inverser = 0
            For zz As Integer = 1 To antal_etabell_invers_grundram(tabell)
                einvers = einverser_etabell_grundram(zz, tabell)
                If einvers <> "" Then
                    If sst Like "*" + einvers + "*" And omvand Like "*" + einvers + "*" Then
                        antal_inverser = antal_inverser + XAPI2000.StrCount(omvand, einvers)
                    End If
                End If
            Next zz

            If antal_inverser <= 100 AndAlso antal_etabell_inverser_grundram(antal_inverser, tabell) = True Then
                antal_kandidater = antal_kandidater + 1
                filtreradenkelrad(antal_kandidater) = filtreradenkelrad(D)
            End If
        Next D

        Skriv_grundramsstatistik(gridrad, antal_kandidater)
    End Sub

    ''' <summary>
    ''' Writes a base-frame filter pass to row gridrad of DataGridView1 and Form89.DataGridView1,
    ''' as the other base filters do, then shrinks antalet_kombinationer_grundram to the kept rows.
    ''' </summary>
    Private Sub Skriv_grundramsstatistik(ByVal gridrad As Integer, ByVal antal_kandidater As Single)
        DataGridView1.Rows(gridrad).Cells(1).Value = antal_kandidater
        DataGridView1.Rows(gridrad).Cells(2).Value = Int(10000 * antal_kandidater / antalet_kombinationer_grundram) / 100
        DataGridView1.Rows(gridrad).Cells(3).Value = antalet_kombinationer_grundram - antal_kandidater
        DataGridView1.Rows(gridrad).Cells(4).Value = Int(10000 * (antalet_kombinationer_grundram - antal_kandidater) / antalet_kombinationer_grundram) / 100
        DataGridView1.Rows(gridrad).Cells(5).Value = Int(10000 * (antal_kandidater / antalet_kombinationer_grundram_fast)) / 100

        Form89.DataGridView1.Rows(gridrad).Cells(1).Value = antal_kandidater
        Form89.DataGridView1.Rows(gridrad).Cells(2).Value = Int(10000 * antal_kandidater / antalet_kombinationer_grundram) / 100
        Form89.DataGridView1.Rows(gridrad).Cells(3).Value = antalet_kombinationer_grundram - antal_kandidater
        Form89.DataGridView1.Rows(gridrad).Cells(4).Value = Int(10000 * (antalet_kombinationer_grundram - antal_kandidater) / antalet_kombinationer_grundram) / 100
        Form89.DataGridView1.Rows(gridrad).Cells(5).Value = Int(10000 * (antal_kandidater / antalet_kombinationer_grundram_fast)) / 100

        antalet_kombinationer_grundram = antal_kandidater
        My.Application.DoEvents()
    End Sub

#End Region

End Class
