Imports System.Windows.Forms

' Answers the program's message boxes and input boxes (a plain Form, not one of the program's) in the
' tests: Klicka_och_besvara runs the click that shows one with a timer that calls Besvara, which
' clicks the first button of the open box whose text is one of svar.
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

End Module
