' Checks GetJsonSection reading a dotted, indexed path from a parsed JSON object, and StrRep
' rewriting a string passed by reference.
Imports Newtonsoft.Json.Linq
Imports Xunit
Imports Jallaren

Public Class ModuleHelpersTests

    <Fact>
    Public Sub GetJsonSectionGivesThePathsValueOrZero()
        Dim kupong = JObject.Parse("{'draws':[{'drawNumber':4711,'events':[{'eventNumber':1}]}]}")
        Assert.Equal("4711", JsonHandler.GetJsonSection(kupong, "draws[0].drawNumber"))
        Assert.Equal("1", JsonHandler.GetJsonSection(kupong, "draws[0].events[0].eventNumber"))
        Assert.Equal("0", JsonHandler.GetJsonSection(kupong, "draws[0].jackpot"))
    End Sub

    <Fact>
    Public Sub StrRepReplacesEveryMatchInPlace()
        Dim rad = "-1-1-X-1-"
        ' Matches are taken left to right without overlap. The "-1-" that shares a dash with the
        ' first match stays, and the last one is replaced.
        XAPI2000.StrRep("-1-", "-2-", rad)
        Assert.Equal("-2-1-X-2-", rad)
    End Sub

End Class
