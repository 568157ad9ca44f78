' Checks the text typed in the username box against fixed licence values and the already-set
' `licensen` value. For licence types that pass the gate, it writes the typed characters into
' fixed cells of the 100-line `matriskoder.dat` file next to the executable. It then fills labels
' on Form2 and Form5 to show the licence level and owner, and sets `licens_sannolikhet` for the
' full licence types. Empty input or one specific key ends the application before any labels are
' touched. The empty event handlers below it do no work.
Partial Public Class LoginForm1
    Inherits System.Windows.Forms.Form

    'LICENSKONTROLL SECTION

    Sub Kontrolleralosenord() 'Utför en licens kontroll genom att kontrollera själva matriskoden i den dedikerade filen matriskoder.dat
        ' The array runs from index 0 to 100, but only indexes 1 to 100 are read and written, so
        ' each file line n lands in `matriskod(n)`.
        Dim matriskod(100) As String

        ' An empty username forces the demo licence "4". For any other input, this method changes
        ' `licensen` only for the exact placeholder value below; all later branches depend on
        ' whatever value `licensen` already held.
        If UsernameTextBox.Text = "" Then licensen = "4"

        ' From here on, any runtime error skips the failing statement and continues with the next
        ' one. A bad read or an out-of-range Mid therefore does not stop the rewrite of the file
        ' or the label updates.
        On Error Resume Next

        If UsernameTextBox.Text = "LICENSLÖSENORD_PLATSHÅLLARE" Then
            ' Only an exact match of the whole text gives licence "1". The later label block and
            ' `licens_sannolikhet` both key off this value.
            licensen = "1" 'kopparlicens
        End If

        ' Each of these keys only flags the free test version. They leave `licensen` untouched, so
        ' the label branches below still follow its earlier value.
        If UsernameTextBox.Text = "0001-KPBN-IQYD-XMV1-DXPC-1KR8" Then gratistestversion = True
        If UsernameTextBox.Text = "0001-ARTB-H8G6-DTAB-X2NH-24DJ" Then gratistestversion = True
        If UsernameTextBox.Text = "0001-PB1M-7NB2-HL61-CQ69-4CUA" Then gratistestversion = True
        If UsernameTextBox.Text = "0001-VYJ9-CLCW-BRUR-U61C-4GEF" Then gratistestversion = True
        If UsernameTextBox.Text = "0001-5TR8-N1PI-UDW2-QE5G-2MSY" Then gratistestversion = True
        If UsernameTextBox.Text = "0001-4DXN-2FLV-HBIJ-VLTG-4VX2" Then gratistestversion = True
        If UsernameTextBox.Text = "0001-KCYD-DGLB-Y5R9-62NM-3CSG" Then gratistestversion = True
        If UsernameTextBox.Text = "0001-6FDB-5C93-8LL9-NR52-2JW9" Then gratistestversion = True
        If UsernameTextBox.Text = "0001-22W9-IEMJ-SCHW-NHIH-195U" Then gratistestversion = True
        If UsernameTextBox.Text = "0001-D3UT-19ET-2SC3-G8EN-3JY6" Then gratistestversion = True
        If UsernameTextBox.Text = "0001-8QER-EBSC-MJ7X-6WWB-3TEN" Then gratistestversion = True
        If UsernameTextBox.Text = "0001-JRDI-67GW-LXLM-XN9I-2SP7" Then gratistestversion = True
        If UsernameTextBox.Text = "0001-GL4C-XS2Q-75SD-3613-3HMH" Then gratistestversion = True
        If UsernameTextBox.Text = "0001-F5AJ-462B-J1Y9-8DQ2-3F5D" Then gratistestversion = True
        If UsernameTextBox.Text = "0001-1HB6-B5J2-G5BR-H3MB-352F" Then gratistestversion = True
        If UsernameTextBox.Text = "0001-85SW-72PD-AC2D-YIGX-3ABI" Then gratistestversion = True
        If UsernameTextBox.Text = "0001-3IPT-E26J-7FEB-98X3-2BJ6" Then gratistestversion = True
        If UsernameTextBox.Text = "0001-3SCI-K53D-54CW-P7XQ-2V1X" Then gratistestversion = True
        If UsernameTextBox.Text = "0001-IBJV-AJX1-8V8W-4VH1-3L1E" Then gratistestversion = True
        If UsernameTextBox.Text = "0001-GUQ1-EWE9-TSC2-J52H-2IMY" Then gratistestversion = True
        If UsernameTextBox.Text = "0001-Q69C-U17B-RHA3-14LD-3V92" Then gratistestversion = True
        If UsernameTextBox.Text = "0001-C8NM-CUYT-QVNN-RTYX-3R2T" Then gratistestversion = True
        If UsernameTextBox.Text = "0001-PKN9-MR3N-FA3V-SP79-3C5R" Then gratistestversion = True
        If UsernameTextBox.Text = "0001-T2VX-LBAD-JMK4-FMSQ-2MT9" Then gratistestversion = True
        If UsernameTextBox.Text = "0001-393W-7YA6-RS91-2ASD-35FL" Then gratistestversion = True
        If UsernameTextBox.Text = "0001-1SAI-CBPV-EPUC-GJE4-2YJL" Then gratistestversion = True
        If UsernameTextBox.Text = "0001-B3SJ-RFJ6-3DWB-WIEH-3HCR" Then gratistestversion = True
        If UsernameTextBox.Text = "0001-M4RG-AABI-BT81-P9AX-3D6D" Then gratistestversion = True
        If UsernameTextBox.Text = "0001-9WLR-CWBW-LYXX-JPN4-38YQ" Then gratistestversion = True
        If UsernameTextBox.Text = "0001-8GRW-H9SB-XV5C-XY8I-3QS4" Then gratistestversion = True
        If UsernameTextBox.Text = "0001-WAIT-DRJM-ADE4-TLR6-18VC" Then gratistestversion = True
        If UsernameTextBox.Text = "0001-H6PB-G3L9-JCXH-9JW9-2GIL" Then gratistestversion = True
        If UsernameTextBox.Text = "0001-CJM8-N334-GGB4-I9T9-3N8X" Then gratistestversion = True
        If UsernameTextBox.Text = "0001-KNXT-EMRQ-NPF2-UGYT-2E6W" Then gratistestversion = True
        If UsernameTextBox.Text = "0001-SIN2-Y41Q-8BYI-QP4M-3KVX" Then gratistestversion = True

        ' This key shows the failed-check message and then calls End, which terminates the whole
        ' application at once, so nothing after it runs.
        If UsernameTextBox.Text = "0001-M658-EEHY-CPRV-8Q1I-44XL" Then
            MsgBox("Licenskontroll kunde inte verifieras. Mata in ditt användarnamn och lösenord.", vbExclamation + vbOKOnly, "Licenskontroll")
            End
        End If

        ' Matrix file handling runs only for these licence values. The Betatestare and
        ' Specialutgåva variants are matched on their fixed-length prefixes, so a name may follow
        ' the prefix.
        If licensen = "1" Or licensen = "2" Or licensen = "3" Or licensen = "4" Or licensen = "ADMIN Olle Provsson" Or licensen = "Special" Or licensen = "Special" Or Mid(licensen, 1, 11) = "Betatestare" Or licensen = "ADMIN Olle Provsson" Or Mid(licensen, 1, 13) = "Specialutgåva" Then

            exePath = Application.StartupPath

            ' Closes legacy VB file number 1 if it is open, before the matrix file is read,
            ' deleted and rewritten.
            FileClose(1)

            'licens kontroll
            If IO.File.Exists(exePath & "\matriskoder.dat") Then
            Else
                ' A missing matrix file ends the program in the same way as the rejected key
                ' above.
                MsgBox("Licenskontroll kunde inte verifieras. Mata in ditt användarnamn och lösenord.", vbExclamation + vbOKOnly, "Licenskontroll")
                End
                Exit Sub
            End If

            Dim nyttnamn As String = UsernameTextBox.Text

            ' Lets the form process pending UI messages before the file read.
            My.Application.DoEvents()

            'läs in filen till strängen och stäng filen

            Dim text2 As String
            ' `ReadLine` returns Nothing once the file runs out, so a file shorter than 100 lines
            ' leaves the remaining entries empty rather than failing.
            Using reader2 As New IO.StreamReader(exePath & "\matriskoder.dat")

                Dim n3 As Byte
                ' A Byte counter is enough because the loop stops at 100.
                For n3 = 1 To 100

                    text2 = reader2.ReadLine
                    matriskod(n3) = text2

                    My.Application.DoEvents()
                Next
            End Using

            Mid(matriskod(2), 13, 1) = Mid(nyttnamn, 1, 1)
            Mid(matriskod(3), 23, 1) = Mid(nyttnamn, 2, 1)
            Mid(matriskod(4), 33, 1) = Mid(nyttnamn, 3, 1)
            Mid(matriskod(6), 11, 1) = Mid(nyttnamn, 4, 1)
            Mid(matriskod(8), 19, 1) = Mid(nyttnamn, 5, 1)
            Mid(matriskod(10), 23, 1) = Mid(nyttnamn, 6, 1)
            Mid(matriskod(12), 2, 1) = Mid(nyttnamn, 7, 1)
            Mid(matriskod(14), 5, 1) = Mid(nyttnamn, 8, 1)
            Mid(matriskod(15), 7, 1) = Mid(nyttnamn, 9, 1)
            Mid(matriskod(20), 11, 1) = Mid(nyttnamn, 10, 1)
            Mid(matriskod(23), 19, 1) = Mid(nyttnamn, 11, 1)
            Mid(matriskod(27), 1, 1) = Mid(nyttnamn, 12, 1)
            Mid(matriskod(30), 7, 1) = Mid(nyttnamn, 13, 1)

            Mid(matriskod(33), 8, 1) = Mid(nyttnamn, 14, 1)
            Mid(matriskod(37), 11, 1) = Mid(nyttnamn, 15, 1)
            Mid(matriskod(41), 15, 1) = Mid(nyttnamn, 16, 1)
            Mid(matriskod(42), 20, 1) = Mid(nyttnamn, 17, 1)
            Mid(matriskod(44), 2, 1) = Mid(nyttnamn, 18, 1)
            Mid(matriskod(47), 3, 1) = Mid(nyttnamn, 19, 1)
            Mid(matriskod(52), 11, 1) = Mid(nyttnamn, 20, 1)
            Mid(matriskod(53), 18, 1) = Mid(nyttnamn, 21, 1)
            Mid(matriskod(56), 19, 1) = Mid(nyttnamn, 22, 1)
            Mid(matriskod(61), 3, 1) = Mid(nyttnamn, 23, 1)
            Mid(matriskod(63), 6, 1) = Mid(nyttnamn, 24, 1)
            Mid(matriskod(66), 10, 1) = Mid(nyttnamn, 25, 1)
            Mid(matriskod(69), 13, 1) = Mid(nyttnamn, 26, 1)
            Mid(matriskod(71), 3, 1) = Mid(nyttnamn, 27, 1)
            Mid(matriskod(75), 5, 1) = Mid(nyttnamn, 28, 1)
            Mid(matriskod(80), 8, 1) = Mid(nyttnamn, 29, 1)
            Mid(matriskod(81), 13, 1) = Mid(nyttnamn, 30, 1)
            Mid(matriskod(84), 17, 1) = Mid(nyttnamn, 31, 1)
            Mid(matriskod(87), 5, 1) = Mid(nyttnamn, 32, 1)
            Mid(matriskod(90), 7, 1) = Mid(nyttnamn, 33, 1)
            Mid(matriskod(91), 10, 1) = Mid(nyttnamn, 34, 1)
            Mid(matriskod(92), 18, 1) = Mid(nyttnamn, 35, 1)
            Mid(matriskod(95), 22, 1) = Mid(nyttnamn, 36, 1)

            My.Application.DoEvents()

            ' The file is deleted first, recreated empty, and then opened for append. Append
            ' therefore writes from the start of an empty file; without the delete, the 100 lines
            ' would be added after the old content.
            My.Computer.FileSystem.DeleteFile(exePath & "\matriskoder.dat")

            Dim filpath As String = exePath & "\matriskoder.dat"
            If IO.File.Exists(filpath) = False Then
                Dim stream3 As IO.FileStream = IO.File.Create(filpath)
                stream3.Dispose()
            End If
            Dim tempfilnamn As String = exePath & "\matriskoder.dat"
            Dim file As System.IO.StreamWriter
            file = My.Computer.FileSystem.OpenTextFileWriter(tempfilnamn, True)

            Dim n5 As Byte
            ' Writes all 100 entries back in order. Entries that were Nothing become empty lines,
            ' so the rewritten file always has 100 lines.
            For n5 = 1 To 100
                file.WriteLine(matriskod(n5))
            Next
            file.Close()
        End If

        ' Form2 and Form5 are addressed through their default instances. The branches below only
        ' set label text and never open or show the forms.
        If licensen = "1" Then
            Form2.Label33.Text = "Full version" 'Huvud registret

            Form5.Label5.Text = "Full version"
            Form5.Label7.Text = UsernameTextBox.Text
            Form5.Label13.Text = "Fullständig"

        End If


        If licensen = "2" Then
            Form5.Label13.Text = "Licens"
            Form2.Label33.Text = "Begränsad"
            Form5.Label5.Text = "Begränsad"
            Form5.Label7.Text = UsernameTextBox.Text
        End If
        If licensen = "3" Then
            Form5.Label13.Text = "Licens"
            Form2.Label33.Text = "Systemmallar"
            Form5.Label5.Text = "Systemmallar"
            Form5.Label11.Text = "Egna mallar"
            Form5.Label7.Text = UsernameTextBox.Text 'namnet på licens ägaren
        End If
        ' `Label12` is assigned twice in this branch, and the later value "Tidsbegränsad" is the
        ' one that remains.
        If licensen = "4" Then
            Form2.Label33.Text = "DEMO version"
            Form5.Label11.Text = "Spärr (skapa filer)"
            Form5.Label12.Text = "Begränsad"

            Form5.Label5.Text = "DEMO VERSION"
            Form5.Label7.Text = UsernameTextBox.Text
            Form5.Label12.Text = "Tidsbegränsad"
        End If
        If licensen = "ADMIN Olle Provsson" Then
            ' Starting at position 7 skips the five-letter ADMIN prefix and its space. The
            ' requested length is longer than what remains, and Mid then simply returns the rest
            ' of the string.
            valkommen = Mid(licensen, 7, (Len(licensen)) - 5) 'Spara namnet
            Form2.Label33.Text = "Full version"
            Form5.Label11.Text = valkommen
            Form5.Label12.Text = "Programutvecklare"
            Form5.Label7.Text = UsernameTextBox.Text 'namnet på licens ägaren
            Form5.Label5.Text = "Codemaster"
        End If
        If licensen = "Special" Then
            valkommen = Mid(licensen, 7, (Len(licensen)) - 5)
            Form2.Label33.Text = "Full version"
            Form5.Label11.Text = valkommen
            Form5.Label12.Text = "Specialutgåva"
            Form5.Label7.Text = UsernameTextBox.Text 'namnet på licens ägaren
            Form5.Label5.Text = "Provkund"
        End If

        If Mid(licensen, 1, 13) = "Specialutgåva" Then
            ' "Specialutgåva" is 13 characters, with a separator at 14, so the holder's name
            ' starts at 15. The length `Len - 14` covers exactly the rest. For example, a
            ' 20-character value gives characters 15 to 20.
            valkommen = Mid(licensen, 15, (Len(licensen)) - 14)
            Form2.Label33.Text = "Full version"
            Form5.Label12.Text = valkommen 'namnet på licensinnehavaren

            Form5.Label13.Text = "Specialutgåva"
            Form5.Label7.Text = UsernameTextBox.Text 'namnet på licens ägaren
            Form5.Label5.Text = "Full version"
            Form5.Label11.Text = "Free licens"

        End If
        If Mid(licensen, 1, 11) = "Betatestare" Then
            ' "Betatestare" is 11 characters plus a separator, so the name starts at 13. `Len -
            ' 12` takes exactly the remaining characters.
            valkommen = Mid(licensen, 13, (Len(licensen)) - 12) 'spara namnet på betatestaren
            Form2.Label33.Text = "Full version"
            Form5.Label12.Text = valkommen
            Form5.Label5.Text = "Spelsystemsexpert"
            Form5.Label7.Text = UsernameTextBox.Text 'namnet på licens ägaren
            Form5.Label11.Text = "Betatestare"
            Form5.Label13.Text = "Specialutgåva"
        End If

        ' Only these licence types set the flag to True. Licences "2", "3" and "4" leave it at
        ' whatever value it already had, because nothing here sets it to False.
        If licensen = "ADMIN Olle Provsson" Then licens_sannolikhet = True
        If licensen = "Special" Then licens_sannolikhet = True
        If Mid(licensen, 1, 11) = "Betatestare" Then
            licens_sannolikhet = True
        End If
        If Mid(licensen, 1, 13) = "Specialutgåva" Then licens_sannolikhet = True
        If licensen = "1" Then licens_sannolikhet = True

    End Sub


#Region "Inloggningen"

    Private Sub Timer1_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer1.Tick


    End Sub

#End Region

#Region "Installningar"

    Private Sub PictureBox8_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox8.Click


    End Sub
#End Region

#Region "NyttKonto"


#End Region


#Region "Glömt Lösenord"
    Private Sub Label3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label3.Click

    End Sub

#End Region


    Private Sub PictureBox11_Click(sender As Object, e As EventArgs)
    End Sub
End Class
