Imports Xunit
Imports Jallaren

Public Class NativeStubTests

    <Fact>
    Public Sub LoneOnesFilterKeepsRowsWithTheChosenCount()
        Dim forms = Global.Jallaren.My.MyProject.Forms
        forms.Form3.Laddaform17()
        Dim rader = {"1313", "1133", "1333", "3131"}
        For i = 0 To rader.Length - 1
            Module1.filtreradenkelrad(i + 1) = rader(i)
        Next
        Module1.antalet_kombinationer_grundram = rader.Length
        Module1.antalet_kombinationer_grundram_fast = rader.Length
        Array.Clear(Module1.antalettor_singlar_grundram, 0, Module1.antalettor_singlar_grundram.Length)
        Module1.antalettor_singlar_grundram(2) = True

        forms.Form17.Filtrera_antal_ettor_singlar_grundram()

        Assert.Equal(2, CInt(Module1.antalet_kombinationer_grundram))
        Assert.Equal("1313", Module1.filtreradenkelrad(1))
        Assert.Equal("3131", Module1.filtreradenkelrad(2))
    End Sub

End Class
