Imports Xunit
Imports Jallaren

' Form40's count rows (Utgångssystem - Antal tecken) driven by their own buttons, then the output
' stage of the reduction engine (Form17.Utgangsstart) on a few base rows.
Public Class OutputFilterRowsTests

    ' Output system 5 holds every sign on matches 1-3; the base stage left rader (signs coded 1/2/3).
    Private Shared Function Form40medrader(ParamArray rader() As String) As Form40
        Array.Clear(Module1.utgangsfilter, 0, Module1.utgangsfilter.Length)
        Module1.spelobjekt = 3
        Module1.aktivtutgangssystem = 5
        Module1.avbryt = False
        For m = 1 To 14
            For k = 1 To 3
                Module1.utgangssystem(5, m, k) = (m <= 3)
            Next
        Next
        For i = 1 To rader.Length
            Module1.filtreradenkelrad(i) = rader(i - 1)
        Next
        Module1.antalet_kombinationer_grundram = rader.Length
        Module1.antalet_kombinationer_grundram_fast = rader.Length
        Dim f = Jallaren.My.MyProject.Forms.Form40
        f.Show()
        f.DomainUpDown2.Text = "Inaktiv"
        Return f
    End Function

    Private Shared Function Utgangsrader() As String()
        Return Enumerable.Range(1, CInt(Module1.antalet_kombinationer_utgangsram)).Select(Function(i) Module1.filtreradenkelrad_usystem(i)).ToArray()
    End Function

    <Fact>
    Public Sub Form40_ettor_count_buttons_alone_filter_the_output_stage()
        For k = 0 To 14 : Module1.antalutips_utgangssystem_ettor(5, k) = False : Next
        Dim f = Form40medrader("111", "112", "122", "131", "222", "313", "211")

        f.Button13.PerformClick() ' two 1s
        f.Button12.PerformClick() ' three 1s
        Jallaren.My.MyProject.Forms.Form17.Utgangsstart()

        ' By hand: 111 (three), 112, 131 and 211 (two) stay; 122 and 313 (one) and 222 (none) go.
        Assert.Equal(1, CInt(Module1.utgangsfilter(5, 23)))
        Assert.Equal({"111", "112", "131", "211"}, Utgangsrader())
    End Sub
End Class
