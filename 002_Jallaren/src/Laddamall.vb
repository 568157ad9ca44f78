Imports System.IO

''' <summary>
''' Loads the mathematical row templates that Form69 offers into mall(h, u, g): h full hedges, u
''' half hedges and g = 1, 2, 3 for the 10, 11 and 12 guarantee over 13 matches.
''' </summary>
Module Mallar

    ''' <summary>
    ''' Reads mallar\matematiska_mallar.dat beside the program. Each template starts with a line
    ''' "h;u;g;rows", followed by that many 14-character rows. Full hedges are matches 1 to h
    ''' (signs 1, 2, 3), half hedges the next u matches (signs 1, 2), and the other places hold the
    ''' fixed sign 1. The rows are stored concatenated, 14 characters a row, as Form69 reads them.
    ''' A template that is not in the file leaves its mall entry empty, so Form69 shows 0 rows.
    ''' </summary>
    Public Sub Laddamall()
        Dim fil As String = exePath & "\mallar\matematiska_mallar.dat"
        If Not File.Exists(fil) Then Exit Sub

        Using sr As StreamReader = File.OpenText(fil)
            While sr.EndOfStream = False
                Dim falt() As String = Split(sr.ReadLine(), ";")
                If UBound(falt) < 3 Then Continue While
                Dim h As Integer = Val(falt(0))
                Dim u As Integer = Val(falt(1))
                Dim g As Integer = Val(falt(2))
                Dim rader As Integer = Val(falt(3))
                Dim mallen As New System.Text.StringBuilder(rader * 14)
                For r = 1 To rader
                    mallen.Append(Left(sr.ReadLine() & "11111111111111", 14))
                Next
                If h <= 14 And u <= 14 And g >= 1 And g <= 3 Then mall(h, u, g) = mallen.ToString()
            End While
        End Using
    End Sub

End Module
