Partial Public Class Form3
    Inherits System.Windows.Forms.Form

    Friend WithEvents DataGridView1 As DataGridView

    Private Sub Form3_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' Sets indices 1 through 250 of both flag sets to True on every load, leaving index 0 as
        ' it was, so all flags start set.
        For i = 1 To 250
            jamna_poang(i) = True
            ojamna_poang(i) = True
        Next


    End Sub
    ''' <summary>
    ''' Fills the coupon grid with the open draws of the draw API, in the order
    ''' DataGridView1_CellContentClick reads the rows: 0 Stryktipset, 1 Topptipset Stryk, 2
    ''' Europatipset, 3 Topptipset Europa (the first open draw of each, the one the click fetches),
    ''' then one row per open Topptipset draw (antalspelkuponger(5) rows) and one per open Powerplay
    ''' draw. Columns: game, round, sale start, sale stop, matches, turnover, state and the draw
    ''' number in Cells(7), which the click puts in the address of the Topptipset and Powerplay rows.
    ''' </summary>
    Sub laddakupongen()
        spelbolag = "Svenskaspel"
        DataGridView1.Rows.Clear()
        For Each spel In {"STRYKTIPSET", "TOPPTIPSETSTRYK", "EUROPATIPSET", "TOPPTIPSETEUROPA", "TOPPTIPSET", "POWERPLAY"}
            Dim jObj As Newtonsoft.Json.Linq.JObject = JsonHandler.GetJsonObject("https://api.www.svenskaspel.se/external/1/draw/" & LCase(spel) & "/draws?accesskey=YOUR_ACCESS_KEY")
            ' The first four games keep their row even with no open draw, so the rows after them
            ' stay where the click handler looks for them.
            Dim antal As Integer = 1
            If spel = "TOPPTIPSET" Or spel = "POWERPLAY" Then
                antal = 0
                Do While JsonHandler.GetJsonSection(jObj, $"draws[{antal}].drawNumber") <> "0"
                    antal += 1
                Loop
                If spel = "TOPPTIPSET" Then antalspelkuponger(5) = antal
            End If
            For i = 0 To antal - 1
                Dim drawNumber = JsonHandler.GetJsonSection(jObj, $"draws[{i}].drawNumber")
                DataGridView1.Rows.Add(spel, drawNumber, JsonHandler.GetJsonSection(jObj, $"draws[{i}].openTime"),
                                       JsonHandler.GetJsonSection(jObj, $"draws[{i}].closeTime"), If(spel = "STRYKTIPSET" Or spel = "EUROPATIPSET", 13, 8),
                                       JsonHandler.GetJsonSection(jObj, $"draws[{i}].turnover"), JsonHandler.GetJsonSection(jObj, $"draws[{i}].drawState"), drawNumber)
            Next
        Next
    End Sub


    Private Sub ListBox1_SelectedIndexChanged(sender As Object, e As EventArgs)


    End Sub
End Class
