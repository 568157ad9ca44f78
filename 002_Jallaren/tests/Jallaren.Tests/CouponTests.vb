Imports System.Net
Imports System.Net.Sockets
Imports System.Windows.Forms
Imports Newtonsoft.Json.Linq
Imports Xunit
Imports Jallaren

' Coupons from the draw API (Form3's list, laddakupongen, and its click handler) and the result
' check ("Rätta", Form2 Button7), against the API's stand-in (stubs/DrawApi), which each test
' starts on a free port with the setting Apiadress pointed at it; and coupons pasted as text.
Public Class CouponTests

    Private Shared ReadOnly Mapp As String = AppDomain.CurrentDomain.BaseDirectory

    Private Shared Sub MedStandIn(atgard As Action)
        Dim ledig As New TcpListener(IPAddress.Loopback, 0)
        ledig.Start()
        Dim port = CType(ledig.LocalEndpoint, IPEndPoint).Port
        ledig.Stop()
        Dim server As New DrawApi.DrawServer(port, Path.Combine(Mapp, "draws"))
        Dim installningar = Global.Jallaren.My.MySettings.Default
        Dim adress = installningar.Apiadress
        server.Start()
        installningar("Apiadress") = "http://127.0.0.1:" & port
        Try
            atgard()
        Finally
            installningar("Apiadress") = adress
            server.Stop()
        End Try
    End Sub

    ' The draw as the stand-in's file holds it.
    Private Shared Function Dragning(spel As String, nummer As Object) As JToken
        Dim fil = JObject.Parse(File.ReadAllText(Path.Combine(Mapp, "draws", spel & ".json")))
        Return fil("draws").Single(Function(d) CStr(d("drawNumber")) = CStr(nummer))
    End Function

    ' Lists the draws, then clicks the content of row rad as the mouse does.
    Private Shared Function Valj(rad As Integer) As DataGridView
        Dim lista = Jallaren.My.MyProject.Forms.Form3.DataGridView1
        Jallaren.My.MyProject.Forms.Form3.laddakupongen()
        Dim klick = GetType(DataGridView).GetMethod("OnCellContentClick", Reflection.BindingFlags.Instance Or Reflection.BindingFlags.NonPublic)
        ' With no graph drawn (xstegvarde_graf_FT 0) the handler stops once the coupon is in
        ' Module1, before it reloads every window, whichever tests ran before.
        Dim graf = Module1.xstegvarde_graf_FT
        Module1.xstegvarde_graf_FT = 0
        klick.Invoke(lista, New Object() {New DataGridViewCellEventArgs(0, rad)})
        Module1.xstegvarde_graf_FT = graf
        Return lista
    End Function

    ' Teams, odds, start odds (TTT) and distribution (SFT) of every match, read back in the
    ' current culture as the program reads them.
    Private Shared Sub Kupongen_ar(dragningen As JToken)
        Dim matcher = dragningen("events").Count()
        Assert.Equal(matcher, CInt(Module1.spelobjekt))
        Assert.Equal(CStr(dragningen("drawNumber")), Module1.omgang)
        For i = 1 To matcher
            Dim match = dragningen("events")(i - 1)
            Assert.Equal(CStr(match("participants")(0)("name")), Module1.hemmalag(i))
            Assert.Equal(CStr(match("participants")(1)("name")), Module1.bortalag(i))
            For k = 1 To 3
                Dim utfall = {"home", "draw", "away"}(k - 1)
                Assert.Equal(CDbl(match("odds")(utfall)), CDbl(Module1.Odds(i, k)))
                Assert.Equal(CDbl(match("startOdds")(utfall)), CDbl(Module1.TTT(i, k)))
                Assert.Equal(CInt(match("distribution")(utfall)), CInt(Module1.SFT(i, k)))
            Next
        Next
    End Sub

    <Fact>
    Public Sub Stryktipset_row_loads_the_first_open_draw_of_the_list()
        MedStandIn(Sub()
                       Dim lista = Valj(0)
                       ' The four list games, then the two open Topptipset and the two Powerplay draws.
                       Assert.Equal({"STRYKTIPSET", "TOPPTIPSETSTRYK", "EUROPATIPSET", "TOPPTIPSETEUROPA", "TOPPTIPSET", "TOPPTIPSET", "POWERPLAY", "POWERPLAY"},
                                    lista.Rows.Cast(Of DataGridViewRow)().Select(Function(r) CStr(r.Cells(0).Value)).ToArray())
                       Assert.Equal(2, CInt(Module1.antalspelkuponger(5)))
                       Kupongen_ar(Dragning("stryktipset", lista.Rows(0).Cells(7).Value))
                       Assert.Equal("STRYKTIPSET", Module1.aktivkupongnamn)
                   End Sub)
    End Sub

    <Fact>
    Public Sub Topptipset_row_loads_the_draw_of_its_number()
        MedStandIn(Sub()
                       ' Row 5 is the second open Topptipset draw.
                       Dim lista = Valj(5)
                       Dim dragningen = Dragning("topptipset", lista.Rows(5).Cells(7).Value)
                       Kupongen_ar(dragningen)
                       Assert.Equal("TOPPTIPSET", Module1.aktivkupongnamn)
                       ' The turnover box reads back as the draw's turnover.
                       Assert.Equal(CDbl(dragningen("turnover")), Val(Jallaren.My.MyProject.Forms.Form73.TextBox45.Text))
                       ' The total prize sum reads back whole when the pane is reloaded.
                       Dim summa = Val(Jallaren.My.MyProject.Forms.Form73.TextBox42.Text)
                       Jallaren.My.MyProject.Forms.Form3.Laddaform73()
                       Assert.Equal(summa, Val(Jallaren.My.MyProject.Forms.Form73.TextBox42.Text))
                   End Sub)
    End Sub

    <Fact>
    Public Sub Coupon_list_survives_a_fetch_that_fails_after_the_probe()
        ' An API that answers each probe but fails the fetch after it (500), as a slow one does
        ' when the fetch times out.
        Dim ledig As New TcpListener(IPAddress.Loopback, 0)
        ledig.Start()
        Dim port = CType(ledig.LocalEndpoint, IPEndPoint).Port
        ledig.Stop()
        Dim api As New HttpListener()
        api.Prefixes.Add("http://127.0.0.1:" & port & "/")
        api.Start()
        Dim svara As New Threading.Thread(Sub()
                                              Try
                                                  For n = 1 To Integer.MaxValue
                                                      Dim svar = api.GetContext().Response
                                                      svar.StatusCode = If(n Mod 2 = 1, 200, 500)
                                                      svar.Close()
                                                  Next
                                              Catch
                                              End Try
                                          End Sub) With {.IsBackground = True}
        svara.Start()
        Dim installningar = Global.Jallaren.My.MySettings.Default
        Dim adress = installningar.Apiadress
        installningar("Apiadress") = "http://127.0.0.1:" & port
        Try
            ' Each failed fetch shows its error, which is answered.
            Klicka_och_besvara(Sub() Jallaren.My.MyProject.Forms.Form3.laddakupongen(), "OK")
            Assert.Equal("STRYKTIPSET", CStr(Jallaren.My.MyProject.Forms.Form3.DataGridView1.Rows(0).Cells(0).Value))
        Finally
            installningar("Apiadress") = adress
            api.Close()
        End Try
    End Sub

    ' Pastes text into Form3's coupon box and clicks "Läs in kupong" (Button1).
    Private Shared Sub Klistra_in(text As String)
        Dim f3 = Jallaren.My.MyProject.Forms.Form3
        f3.TextBox3.Text = "4711"
        f3.TextBox1.Text = text
        GetType(Form3).GetMethod("Button1_Click", Reflection.BindingFlags.Instance Or Reflection.BindingFlags.NonPublic).Invoke(f3, New Object() {f3.Button1, EventArgs.Empty})
        ' The reload makes Form40 a child of the main window, which no test shows: others get a new one.
        Jallaren.My.MyProject.Forms.Form40 = Nothing
    End Sub

    ' Eight matches as the pasted coupon gives them: teams, START, RADF and ODDS blocks.
    Private Shared Function Atta_matcher() As String
        Return String.Concat(Enumerable.Range(1, 8).Select(Function(m) $"Hemma {m}{vbCrLf}Borta {m}{vbCrLf}START 16:00{vbCrLf}RADF{vbCrLf}45{vbCrLf}30{vbCrLf}25{vbCrLf}ODDS{vbCrLf}2{vbCrLf}3{vbCrLf}4{vbCrLf}"))
    End Function

    <Fact>
    Public Sub Pasted_coupon_with_its_matches_past_line_255_is_read()
        ' A pasted page often has its matches below a long head of other text.
        Klistra_in(String.Concat(Enumerable.Repeat("Kupong" & vbCrLf, 250)) & Atta_matcher())
        Assert.Equal(8, CInt(Module1.spelobjekt))
        Assert.Equal("Hemma 8", Module1.hemmalag(8))
        Assert.Equal({45, 30, 25}, {CInt(Module1.SFT(8, 1)), CInt(Module1.SFT(8, 2)), CInt(Module1.SFT(8, 3))})
    End Sub

    <Fact>
    Public Sub Pasted_coupon_with_START_on_its_second_line_is_read()
        ' The paste lost the first home team: START stands on line 2 of the text.
        Klistra_in("Borta 0" & vbCrLf & "START 16:00" & vbCrLf & Atta_matcher())
        Assert.Equal(8, CInt(Module1.spelobjekt))
        Assert.Equal("Hemma 1", Module1.hemmalag(1))
    End Sub

    <Fact>
    Public Sub Ratta_counts_the_reduced_rows_against_the_result_of_the_draw()
        MedStandIn(Sub()
                       Module1.aktivkupongnamn = "TOPPTIPSET"
                       Module1.spelobjekt = 8
                       ' The rows a reduction leaves, as Spelfilstart hands them on. The stand-in's
                       ' result of draw 2231 is 2-1 0-1 1-1 2-1 0-2 2-2 3-0 1-2: the correct row 13213213.
                       Dim rader = {"13213213", "13213211", "33213213", "22222222", "11111111"}
                       For i = 1 To rader.Length
                           Module1.filtreradenkelrad_usystem(i) = rader(i - 1)
                       Next
                       Module1.antalet_kombinationer_utgangsram = rader.Length
                       Jallaren.My.MyProject.Forms.Form17.Spelfilstart()
                       Dim f31 = Jallaren.My.MyProject.Forms.Form31
                       Jallaren.My.MyProject.Forms.Form2.Show()
                       Dim tally = Function() Enumerable.Range(18, 9).Select(Function(n) f31.Controls("Label" & n).Text).ToArray()

                       Module1.kupong_drawnr = 2231
                       Jallaren.My.MyProject.Forms.Form2.Button7.PerformClick()
                       Assert.Equal({"2", "1", "1", "2"}, {Module1.rattresultat(1, 1), Module1.rattresultat(1, 2), Module1.rattresultat(8, 1), Module1.rattresultat(8, 2)})
                       Assert.Equal({"8 Rätt   1", "7 Rätt   2", "6 Rätt   0", "5 Rätt   0", "4 Rätt   0", "3 Rätt   1", "2 Rätt   1", "1 Rätt   0", "0 Rätt   0"}, tally())

                       ' Draw 2232 has no result yet (404): no match has a result, no row a sign right.
                       Module1.kupong_drawnr = 2232
                       Jallaren.My.MyProject.Forms.Form2.Button7.PerformClick()
                       Assert.Equal("", Module1.rattresultat(1, 1))
                       Assert.Equal("0 Rätt   5", tally()(8))
                   End Sub)
    End Sub

    <Fact>
    Public Sub Row_whose_draw_cannot_be_fetched_loads_no_coupon()
        MedStandIn(Sub()
                       ' The listed draw is gone when its row is clicked: the API answers 404.
                       Dim lista = Valj(4)
                       lista.Rows(5).Cells(7).Value = "9999"
                       Dim klick = GetType(DataGridView).GetMethod("OnCellContentClick", Reflection.BindingFlags.Instance Or Reflection.BindingFlags.NonPublic)
                       Dim graf = Module1.xstegvarde_graf_FT
                       Module1.xstegvarde_graf_FT = 0
                       Klicka_och_besvara(Sub() klick.Invoke(lista, New Object() {New DataGridViewCellEventArgs(0, 5)}), "OK")
                       Module1.xstegvarde_graf_FT = graf
                       ' No coupon of zeros: no matches, no teams.
                       Assert.Equal(0, CInt(Module1.spelobjekt))
                       Assert.Equal("", Module1.hemmalag(1))
                   End Sub)
    End Sub

End Class
