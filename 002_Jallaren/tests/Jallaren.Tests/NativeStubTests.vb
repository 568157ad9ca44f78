' Runs two routines on small hand-built inputs: Form17's lone-ones filter over the shared
' filtreradenkelrad rows, and XAPI2000.GetMP3TagData over temporary files.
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

        ' Only count 2 is allowed. 1313 and 3131 each have two 1s with no 1 beside them; 1133's 1s
        ' touch and 1333 has one. So two rows stay, compacted to the front in order.
        forms.Form17.Filtrera_antal_ettor_singlar_grundram()

        Assert.Equal(2, CInt(Module1.antalet_kombinationer_grundram))
        Assert.Equal("1313", Module1.filtreradenkelrad(1))
        Assert.Equal("3131", Module1.filtreradenkelrad(2))
    End Sub

    <Fact>
    Public Sub Mp3TagGivesLastByteAsGenreAndShortFileFalse()
        Dim tagg = IO.Path.GetTempFileName(), kort = IO.Path.GetTempFileName()
        ' In 200 bytes the last 128 start at offset 72. The 50-byte file is too short to hold
        ' them.
        Dim data(199) As Byte
        ' "TAG" opens the last 128 bytes, and the genre, their last byte, is a space.
        data(72) = 84 : data(73) = 65 : data(74) = 71
        data(199) = 32
        IO.File.WriteAllBytes(tagg, data)
        IO.File.WriteAllBytes(kort, New Byte(49) {})
        Dim mp3 As XAPI2000.TMP3Data
        Assert.True(XAPI2000.GetMP3TagData(tagg, mp3))
        Assert.Equal(32, mp3.Genre)
        Assert.False(XAPI2000.GetMP3TagData(kort, mp3))
        IO.File.Delete(tagg)
        IO.File.Delete(kort)
    End Sub

End Class
