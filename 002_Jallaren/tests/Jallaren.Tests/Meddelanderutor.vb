Imports System.Windows.Forms

' Answers the program's message boxes and input boxes (a plain Form, not one of the program's) in the
' tests: Klicka_och_besvara runs the click that shows one with a timer that calls Besvara, which
' clicks the first button of the open box whose text is one of svar; Klicka_och_ladda answers a
' file dialog.
Module Meddelanderutor

    Sub Klicka_och_besvara(klick As Action, ParamArray svar() As String)
        Using svara As New Timer With {.Interval = 200}
            AddHandler svara.Tick, Sub() Besvara(svar)
            svara.Start()
            klick()
        End Using
    End Sub

    Sub Besvara(ParamArray svar() As String)
        For Each ruta As Form In Application.OpenForms
            If ruta.GetType().Name <> "MessageBoxForm" AndAlso ruta.GetType() IsNot GetType(Form) Then Continue For
            For Each knapp As Button In ruta.Controls.OfType(Of Button)()
                If svar.Contains(knapp.Text.Replace("&", "")) Then knapp.PerformClick() : Return
            Next
        Next
    End Sub

    ' Clicks knapp and answers the file dialog it opens (Mono's own dialog form) with fil, and a
    ' message box after it with OK.
    Sub Klicka_och_ladda(knapp As Button, fil As String)
        Using svara As New Timer With {.Interval = 200}
            AddHandler svara.Tick,
                Sub()
                    For Each ruta In Application.OpenForms.OfType(Of Form)().Where(Function(r) r.GetType().Name = "DialogForm").ToList()
                        Dim delar = Delar_av(ruta)
                        delar.OfType(Of ComboBox)().First(Function(c) c.GetType() Is GetType(ComboBox) AndAlso c.DropDownStyle = ComboBoxStyle.DropDown).Text = fil
                        delar.OfType(Of Button)().First(Function(b) b.Text = "Open").PerformClick()
                    Next
                    Besvara("OK")
                End Sub
            svara.Start()
            knapp.PerformClick()
        End Using
    End Sub

    Function Delar_av(c As Control) As List(Of Control)
        Dim alla As New List(Of Control)
        For Each k As Control In c.Controls
            alla.Add(k)
            alla.AddRange(Delar_av(k))
        Next
        Return alla
    End Function

End Module
