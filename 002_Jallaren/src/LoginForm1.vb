Imports System.IO


Partial Public Class LoginForm1
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Holds the licence code typed by the user. OK_Click reads it, and LoginForm1_Load may fill it
    ''' with the setup code built from the matrix file.
    ''' </summary>
    Friend WithEvents UsernameTextBox As TextBox
    Friend WithEvents Label3 As Label
    ''' <summary>
    ''' Shown only from the Felpunkt error handler in LoginForm1_Load, so its visibility signals
    ''' that loading or building the setup code raised a runtime error.
    ''' </summary>
    Friend WithEvents PictureBox8 As PictureBox

    ''' <summary>
    ''' Handles three cases in order: an empty box (offer demo), any text other than DEMO in any
    ''' letter case (check the code through Kontrolleralosenord), and DEMO itself.
    ''' </summary>
    Private Sub OK_Click(sender As System.Object, e As System.EventArgs) Handles OK.Click
        ' Len of an empty box is 0, so only a completely empty entry leads to the demo question; a
        ' single space counts as text and goes to the licence check.
        If Len(UsernameTextBox.Text) < 1 Then
            If MsgBox("Du har inte  anget licenskod. Vill du öppa programmet i DEMOLÄGE", MsgBoxStyle.YesNo + MsgBoxStyle.Question, "begränsning") = MsgBoxResult.Yes Then
                ' The box is set to DEMO before anvandare copies it, so Form2.Label33 shows DEMO
                ' while Form2 is coloured orange for the limited mode.
                UsernameTextBox.Text = "DEMO"
                ' losenord is set to 0 both before and after opening Form1, so demo mode never
                ' leaves the value 1 that the licence branch tests for.
                losenord = 0

                oppnaspelilen = True
                anvandare = UsernameTextBox.Text
                Form2.Label33.Text = anvandare
                Form2.BackColor = Color.Orange
                Form1.Show()
                losenord = 0
                Exit Sub
            Else
                losenord = 0


                ' Leaving here skips the licence check below, so refusing the demo does nothing
                ' further and the form stays open.
                Exit Sub
            End If

        End If
        ' UCase makes the comparison ignore case, so demo, Demo and DEMO all match.
        If UCase(UsernameTextBox.Text) <> "DEMO" Then

            ' Only losenord equal to 1 after Kontrolleralosenord opens Form1; any other value
            ' leaves the login window as it is.
            Kontrolleralosenord()
            If losenord = 1 Then
                oppnaspelilen = True
                Form1.Show()
                ' The user name is copied after Form1.Show, so Form2.Label33 gets the typed code
                ' once the main form is already open.
                anvandare = UsernameTextBox.Text
                Form2.Label33.Text = anvandare
            Else
                'annars behöver vi inte göra något
            End If
        Else
            ' Typing DEMO by hand is answered with a length hint instead of opening demo mode; the
            ' demo is reached only through the empty-box question above.
            MsgBox("Lösenordet har minst 29 tecken", MsgBoxStyle.Exclamation + MsgBoxStyle.OkOnly, "Information")
            losenord = 0

        End If

    End Sub

    ''' <summary>
    ''' Closing the login window is the whole action; nothing shared is reset here.
    ''' </summary>
    Private Sub Cancel_Click(sender As System.Object, e As System.EventArgs) Handles Cancel.Click
        Me.Close()

    End Sub

    ''' <summary>
    ''' Creates the matrix file next to the executable on first start and reads its first 100 lines
    ''' back. It then picks 29 single characters from fixed line and column positions into setupkod,
    ''' and puts the result into the licence box when it differs from the fixed string at the end.
    ''' </summary>
    Private Sub LoginForm1_Load(sender As System.Object, e As System.EventArgs) Handles MyBase.Load
        Label3.BackColor = Color.Transparent
        ' From here on any runtime error, for example a failed file open or read, jumps to
        ' Felpunkt, which only shows PictureBox8 and skips the rest of the setup.
        On Error GoTo Felpunkt
        Dim MyFile As StreamReader
        Dim Line As String
        ' Indices run 0 to 100. The read loop fills 1 to 100 so that FileData(n) matches line n of
        ' the file, and index 0 stays unused.
        Dim FileData(100) As String
        ' A Byte holds 0 to 255, enough for the loop counter up to 100.
        Dim i As Byte
        ' The template only gives setupkod its 29-character length; every position, dashes
        ' included, is overwritten by the Mid statements below.
        Dim setupkod As String = "XXXX-XXXX-XXXX-XXXX-XXXX-XXXX"
        passordet = "XXXX-XXXX-XXXX-XXXX-XXXX-XXXX" 'det är värdet man skriver in

        ' Application.StartupPath is the folder of the executable, so the matrix file is created
        ' and read next to the program and needs write access there on first start.
        exePath = Application.StartupPath
        FileClose(1)

        Dim pathString As String = exePath & "\matriskoder.dat"
        Dim pathString2 As String
        pathString2 = exePath & "\matriskoder.dat"

        ' The lines are written only when the file is missing, so an existing file, edited or not,
        ' is read as it is on every later start.
        If Not System.IO.File.Exists(pathString2) Then
            ' Dispose releases the handle from File.Create at once; otherwise the writer opened on
            ' the next line would find the file still open.
            System.IO.File.Create(pathString2).Dispose()
            pathString = exePath & "\matriskoder.dat"
            ' The True argument opens the writer in append mode. Since the file was just created
            ' empty, the 100 lines below become the whole file.
            Dim objWriter As IO.StreamWriter = My.Computer.FileSystem.OpenTextFileWriter(pathString, True)
            objWriter.WriteLine("dJDsCRMe2upaLkkDvsHSAJgySFPr65zPHPDJ8JRY2SnakmLNel")
            objWriter.WriteLine("500VTqLC3p5tHWepB81WEzwdbI9XjUZtcLW6ZWMDxWjo3TbNWb")
            objWriter.WriteLine("1008qhxPrD31EfQ8OIBsZvvcmYBqhdll2whP6obB7KUp5IXupw")
            objWriter.WriteLine("oDiDdR3wJ3KDNybn8DkePgkNuLlCl2lRrUEYxSkUHvxJ2gKDba")
            objWriter.WriteLine("LBfvBUwOXSObf2c4yULecySbqEaDUKFAiHr0Ltc2Y8Iqdj2Ycl")
            objWriter.WriteLine("mdy6HkMR3UuVwpNDTWMWZCwocsUTmlkfy88bMULult7MICZkST")
            objWriter.WriteLine("jENu2iPO2HZJ08uIpDVdSiwKWDx1KCH6YVaBPhJCwleNAkkjdY")
            objWriter.WriteLine("mqm9FoSnc7gn4CQP4WIPtuWX1B3YxIQEl7rFluizgrQpCuCvgd")
            objWriter.WriteLine("tIeI5ANxVlfntYj8963CqCPoZZ6kI4ybkRSEuSproOzBOsnbjj")
            objWriter.WriteLine("0kftDfknl7UHZ5jAED2PibkadEbQyFuGvI3dHjfYCFiovMshN5")
            objWriter.WriteLine("XvkjdipKZstQN4QckR0zwFvQq6f05nG7xdVfeOqNTi9UCjquFg")
            objWriter.WriteLine("CvCnrSvmp48C1uYKQOmAoBJICEfoSVzTjwfNriPMURl3mo6ntU")
            objWriter.WriteLine("eKNOtIeTpJxVKiHSSq4IRiNNZaUU21opOZsWsI5Wu6wXIl5itt")
            objWriter.WriteLine("wXw3J1bONV3T4aGwUnNFRB0cPqKm9ZwlsA732hFkLhkkIHZtH9")
            objWriter.WriteLine("uslkMaCS1gdqSQzioqmvXRNCvNIOaXCJGcXpLq4p9CpmitBSn1")
            objWriter.WriteLine("lorhuUXEXCJyP9jFAaYPltAcYg7CZHFfWNyq5NXTtuuvqVMXPJ")
            objWriter.WriteLine("IuJHWvSe1KO83pd83fepncNdgBZ4G2S1vvJHkMxys5bjWHbEhU")
            objWriter.WriteLine("dNHPpcGafJQsBi5JdhaJonbgbJBiF7I0HplhD28Unf3tbxjNtO")
            objWriter.WriteLine("NXRzb3BYW4zjN52WGkVIfkWDMdZ5p5z9yIGkL0S06LYR3mbFwW")
            objWriter.WriteLine("Tp6j3JfJQwdOBXkrCdzlN3nQJUb2AHtUPSghzi8vtvWKEpOAlm")
            objWriter.WriteLine("F7tiPt1kbIPosvM5XO8FWelkdBUFyW3mjXIm9kVupLFz2EIaJA")
            objWriter.WriteLine("p3WNr7crgFH5MyKTwdnbUxtDIFsb0IiPiiUcmLQTMLPNq1lUCi")
            objWriter.WriteLine("EG9J9odOYZyQB66WrUGgRkJLPI0zXiFIEp2B2O540YfXyuLQb4")
            objWriter.WriteLine("WE1x1wqvpIsM9ya4DUmfMlq6nweF54N4n8zqNhw2gOUMZUzZ3u")
            objWriter.WriteLine("uI6wIs592jjYRhUhvgzZTt9QjCMcOQRYpilob1mgFIuDdwxDUy")
            objWriter.WriteLine("SdY1TkMk4D0KyvR6q1iBkYJ2ztJkLyNyzYAXZ5WbqJnvM1mR7p")
            objWriter.WriteLine("bNRofe15V5DWmKNc961cTBBR56mC3a1ofChmVZapRiDHZPPj4z")
            objWriter.WriteLine("hALxbFTyM9j78obb2NOndDFLOf5s7BcvalihMu2saTdns5QGzK")
            objWriter.WriteLine("Pm4oxVSD9SHJPLjOyYMniBAHenMcQmXluV9wDDbVFAnqMoABzu")
            objWriter.WriteLine("ffMLnwl7xnCIyt84HKlcqU5aG9MiRlNLcza7YFW6R1gNKQ7bb4")
            objWriter.WriteLine("n5ZS3n2TopolQHZ92oXaXRtkMd9ylP6hrVVpy3EvccJWA1eyb2")
            objWriter.WriteLine("7IlsBpHOIvIYm1Xhu11jk8g37M5WbRdmoWuxdOIBsR1fHi8HaC")
            objWriter.WriteLine("3AafzjIHHIrCdbDQyPHhAqJsv9QSivBvuvyFtKLClVO3unVOLn")
            objWriter.WriteLine("p7FGUe5PWhWILXcmpIUuGhbghVGxZu4LglqpSXAsqjv8n2IgTz")
            objWriter.WriteLine("HA1cp3klCR3rFHlsDch7tIpWYngZtKXUVyxZu5DymtLHUGiM7c")
            objWriter.WriteLine("aFDVNeFBLtlQwfMnBtG7D4KhTjeIZqvDu7IF2YBJ51YK3rq77r")
            objWriter.WriteLine("jWyBJMsQDKdN3gkyctdkWznpkidIy9W0QwUzh0dtsLqxpOglhg")
            objWriter.WriteLine("Q58cYG62gh448NgGu45hk6XP3aZJ0lnAr4xIGqex8LFrdf5jqp")
            objWriter.WriteLine("nlZ0Bwk5KFP5mEqwy0k1WvYmsQUs5rftQO81DGA2Zas0EVFOm3")
            objWriter.WriteLine("DYsaslD6ZWqmHQsbxbqxSeBbhzoMCe1OrEj4ebrDt4sqbIBrTG")
            objWriter.WriteLine("xpPNjbijq5ax52lYxZStsqij3IXDVTTFhFOUQIfvDT8QISMSdc")
            objWriter.WriteLine("JP8JNXYXCp1Y7FTYcfqrR58qJrv9EOfH3HJyNQ8PO3FRrU5YPO")
            objWriter.WriteLine("DK0zG5oKpbwlYz9uneafO2hNCvccsdhVZHVZnudBubOtVmhhSa")
            objWriter.WriteLine("o0wP2YA70sgAmAhNrctpv4QWRxFRduxDQgt62NQO5lc6Z9kZzL")
            objWriter.WriteLine("pbc9qri1ZEooH71IxdbQgF1TuUFTxmP8k423f1xCZYmKq4yfIJ")
            objWriter.WriteLine("9WBmxayeoDivIFWYy5HnpqSWwFJyETBRKf3BJeF2PQ6Bf6BDfu")
            objWriter.WriteLine("iV9NsFI74oXoA2rDTnHG8LtujMPGKchpWPyBaPPsKR7G8CqEAQ")
            objWriter.WriteLine("jv2H1RwgAXalrSmzl84CMcJbZNEtUsYRDHlPYfHndEFT6YjrJq")
            objWriter.WriteLine("zzDqUSrqxDr5w2bApxvR8jV01n63VH1Hta5Gc2JCCnIalPqVJW")
            objWriter.WriteLine("N41kx2E0EkXNV7RkWClfq2X4pueJVmC6FHfBwTRD7OdmodPrBK")
            objWriter.WriteLine("5YYzDsMdb4RbdjVAZzO00N4iAvJQzR0nluTKj78nrdnn7jRp8N")
            objWriter.WriteLine("3UnGpkgHRPzHshaAYTaRFAf1Y44sN4lQJARxJUgOjtiMXA3bdL")
            objWriter.WriteLine("BoPHczK8SInYiFJYVWdnPz8zyrNWFvzkN44UgqWl8O5jpE6bX3")
            objWriter.WriteLine("XASCembTdVuQSOozQTvfLXRpLWO6fpeBPO7WYVCYAOB0c4LSI0")
            objWriter.WriteLine("SM50r33by7BBsJGoQGaND63b6Ll6HaUjRAjENq0gThTB7GFe4L")
            objWriter.WriteLine("0D7IOYPh390UcF4UGnOMRrpYrmb0TEtfahlNtiKTQdXUkPm6yh")
            objWriter.WriteLine("NO8NQD62VI1oAZPfQq8iOgugdRb2jR33k0ybbod82HWKnZ9plr")
            objWriter.WriteLine("7AV7ja3yBdve0mI5Ad8pJfmZx3lB4zH4TVqfRTLAi5PV8V6xly")
            objWriter.WriteLine("q2QwiEZmI1rjaDafNi4RbImAkBQvQ60ZXCmEfI0LgxhBNngf7G")
            objWriter.WriteLine("4ExpES3WR0sN8PDyfOcnvhX7ILgVDIRKxRedXFDZmMgEVoL96i")
            objWriter.WriteLine("xqOKy3HAuAD1QwbxcMwbvcocRxyZUxvxIHvs3bBuatZcFciXnS")
            objWriter.WriteLine("142LZOcfOFIBrYlBjomTERejHaPHMxnAsEomlJOMcJDgPSm0ke")
            objWriter.WriteLine("NxQM4C9E3iIpQGQn4XHXmv6nvOgDKs5vbFWGxCT8SWizRWQwSD")
            objWriter.WriteLine(" aLZwpQzlMqL6foZ63ESaOopf3z732P8WKjq3ZDVYjdhQXihtq")
            objWriter.WriteLine("EHko7198antcODkhSzVK9tMWraZPxV3Nabs4UADsThhyIW407Q")
            objWriter.WriteLine("KBivla8Ue2nUZ45b9pbtDrAGiuztV73aQr0BtmuHUm8AUgkIeq")
            objWriter.WriteLine("GLGDXRd4uITQfkOfohSgFpf9NfJNsA8iRladCJx5f3XBoSygl2")
            objWriter.WriteLine("8WXu2XAFmZTYDFm0fSGh8A8snUVdpvplBr9CrssZia3zjlMied")
            objWriter.WriteLine("HhQEm9cnvzerw5WsFKZteTBOo6lo4x9J4mGRMYePFSopLGmILA")
            objWriter.WriteLine("PuQuFrt48PQXyiGlvqsrx6jInmS09Rq1lu3oF2fdm3qXoOoYGE")
            objWriter.WriteLine("kqxE9wXSs53I2rZhXM3CkcktPy8qhK3gR7NRXXGZj04BksN1Fn")
            objWriter.WriteLine("cl0Cl0SLN2sgYdY12KlO7twNXnhTC46Ll3xQiSWavZd8lpUDSq")
            objWriter.WriteLine("1AtORGb0H8SU8aSAlhSfenfW0NkywIgizQCOe9fLCLU0ZmkFBu")
            objWriter.WriteLine("ETYacJEgO9o6PdRWaeGFi6sokSegA9y1z9lGRqsSSrB4U9W7CQ")
            objWriter.WriteLine("g900SPHTU0sepS3k90vWPW0bTLGZUdrqGJqTh9vMQKdfX1Fqnp")
            objWriter.WriteLine("e530Dfhoc7cPbCCL5KEzxSSmlpwctuXWllpUzWykJbUyL5Gyut")
            objWriter.WriteLine("du54RaFAublU4pkR6YFquU2lCZfJ571v6kLv02yATOESxtPWVX")
            objWriter.WriteLine("8tRLG72g0dWIDWjfpwevDBXYlkfgVOeMlKmymyMYqyw6w8FT2m")
            objWriter.WriteLine("mwsaAnrYWIX5lP5zX78bAzMTm7ijVeGPwD7DnKGe1uw6FlUBo2")
            objWriter.WriteLine("fhuMJ2fFkDWW6itL064SEDKJhciUe3SibtMOak68ViVFCM6ODg")
            objWriter.WriteLine("jmu7SZBfcvJy070dJGjrQICKP9LkLvIx0EKaPSJT7uiOsUriNm")
            objWriter.WriteLine("VbkbLXEmkjeoVU2xVM1wvvPQ5lQ2omJzbVoRhcJ9tGFfzKR8JB")
            objWriter.WriteLine("LrHfdK7P2GxR316D3Sa5zZgxxguwDrHbzrUsu9fV8fAuu8evIO")
            objWriter.WriteLine("fNl0vVYllrphK6A3EEgFTIuCijRGemH8TJ91PewY9bsDxQUKNK")
            objWriter.WriteLine("zcBkWAqc1kDtF05xsteapjPpn0Oo5tBncWkN4NoW0YaWcLDSEl")
            objWriter.WriteLine("EvciZXxQ4RXNwFky5VrCypVHMp7LyMlDM6dqQOb2wzJN0DXVtR")
            objWriter.WriteLine("VFb2eKP8RsNcBQU35l1mJxkdWJdbzrYIjx8UmFmUoxbPPixc4T")
            objWriter.WriteLine("blGwNVzY7dkYvgcABtWA5YJM33vAlCfFFODlvP6ZT3vQpcFHIS")
            objWriter.WriteLine("wgw7abiMAt40C4t1MU6OKiS2eKueFHoVkOsTfaCW2gQ71tehqS")
            objWriter.WriteLine("iO2EBzOULmPpWyIXA7XyFa9ZyshCOqU67oNwu9JqgHc2laTf2C")
            objWriter.WriteLine("eX075R03W8Jhd3xxZwCIri22FEpWavzlETXfTZXb136Y0cYywM")
            objWriter.WriteLine("7hjm5crwNydtvTY6CvfHKgdGLKYJvlfNgMaGY3zrThcrKZNdhz")
            objWriter.WriteLine("JrRYqJJTlMgkpTEYNrqgkvkjlfarZW15wHTafCCfmxr28l7YDd")
            objWriter.WriteLine("rMhP59QmGDApA9dzJyHs9vobwGIHLteZbIKdKbrBl8SYsgTzBr")
            objWriter.WriteLine("xpoh6CfzF4hrld2g1UJZUsGd7QAjM27URW6l2a1CxWviw9npPm")
            objWriter.WriteLine("M8IpJBlIYresDZWseJsWvDDq83Mcy65YphFjSjACsNVYQD6fW1")
            objWriter.WriteLine("OIuWXtSSXHfTIopHLcIW0r5Um9bdA1KB55lZ8HPHffHQz6Wo2X")
            objWriter.WriteLine("ItQ0ClSWQA8svJbHHYGSz734HNkr89M55xPTYs3o1VUq5auHO4")
            objWriter.WriteLine("itRsf3LXWUHu6wIA2jgpB7sLrtnP8enZAzEVpf8taBsHdrg9A9")
            objWriter.WriteLine("aEVBIlGrtwW8F6Uj5RVKgkst7W1YyDhjum5kq2ljQkGJNMHj1R")
            ' Closing flushes the written lines to disk before the StreamReader opens the same
            ' path.
            objWriter.Close()

        End If

        ' Opens pathString, which at this point always names the same file as pathString2.
        MyFile = New StreamReader(pathString)

        ' Reads exactly 100 lines; the writer above produces 100, so a file made by this code
        ' fills every slot from 1 to 100.
        For i = 1 To 100
            Line = MyFile.ReadLine()
            FileData(i) = Line
        Next
        MyFile.Close()

        ' Each Mid statement overwrites one character of setupkod in place with one character of a
        ' file line, keeping the length at 29. Here position 1 takes character 13 of FileData(2),
        ' the file's second line; Mid counts from 1, not 0.
        Mid(setupkod, 1, 1) = Mid(FileData(2), 13, 1)
        Mid(setupkod, 2, 1) = Mid(FileData(3), 23, 1)
        Mid(setupkod, 3, 1) = Mid(FileData(4), 33, 1)
        Mid(setupkod, 4, 1) = Mid(FileData(6), 11, 1)
        Mid(setupkod, 5, 1) = Mid(FileData(8), 19, 1)
        Mid(setupkod, 6, 1) = Mid(FileData(10), 23, 1)
        Mid(setupkod, 7, 1) = Mid(FileData(12), 2, 1)
        Mid(setupkod, 8, 1) = Mid(FileData(14), 5, 1)
        Mid(setupkod, 9, 1) = Mid(FileData(15), 7, 1)
        Mid(setupkod, 10, 1) = Mid(FileData(20), 11, 1)
        Mid(setupkod, 11, 1) = Mid(FileData(23), 19, 1)
        Mid(setupkod, 12, 1) = Mid(FileData(27), 1, 1)
        Mid(setupkod, 13, 1) = Mid(FileData(30), 7, 1)
        Mid(setupkod, 14, 1) = Mid(FileData(33), 8, 1)
        Mid(setupkod, 15, 1) = Mid(FileData(37), 11, 1)
        Mid(setupkod, 16, 1) = Mid(FileData(41), 15, 1)
        Mid(setupkod, 17, 1) = Mid(FileData(42), 20, 1)
        Mid(setupkod, 18, 1) = Mid(FileData(44), 2, 1)
        Mid(setupkod, 19, 1) = Mid(FileData(47), 3, 1)
        Mid(setupkod, 20, 1) = Mid(FileData(52), 11, 1)
        Mid(setupkod, 21, 1) = Mid(FileData(53), 18, 1)
        Mid(setupkod, 22, 1) = Mid(FileData(56), 19, 1)
        Mid(setupkod, 23, 1) = Mid(FileData(61), 3, 1)
        Mid(setupkod, 24, 1) = Mid(FileData(63), 6, 1)
        Mid(setupkod, 25, 1) = Mid(FileData(66), 10, 1)
        Mid(setupkod, 26, 1) = Mid(FileData(69), 13, 1)

        Mid(setupkod, 27, 1) = Mid(FileData(71), 3, 1)
        Mid(setupkod, 28, 1) = Mid(FileData(75), 5, 1)
        Mid(setupkod, 29, 1) = Mid(FileData(80), 8, 1)

        ' When the built code equals this fixed 29-character string the box is left as it is. Any
        ' other result, such as one from an altered file, is written into the licence box.
        If setupkod <> "HvruIkvJCdGblHdlr09zWOOC2wxSF" Then
            UsernameTextBox.Text = setupkod
        End If


        ' Exit Sub keeps normal runs from falling through into the error label below.
        Exit Sub
Felpunkt:
        PictureBox8.Visible = True
    End Sub
End Class
