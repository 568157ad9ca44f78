Imports System.Windows.Forms

' Answers the program's message boxes and input boxes (a plain Form, not one of the program's) in the
' tests: a timer started before the click that shows one calls Besvara, which clicks the first
' button of the open box whose text is one of svar.
Module Meddelanderutor

    Sub Besvara(ParamArray svar() As String)
        For Each ruta As Form In Application.OpenForms
            If ruta.GetType().Name <> "MessageBoxForm" AndAlso ruta.GetType() IsNot GetType(Form) Then Continue For
            For Each knapp As Button In ruta.Controls.OfType(Of Button)()
                If svar.Contains(knapp.Text.Replace("&", "")) Then knapp.PerformClick() : Return
            Next
        Next
    End Sub

End Module
