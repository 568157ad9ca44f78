Imports System.Windows.Forms

' Answers the program's message boxes in the tests: a timer started before the click that shows one
' calls Besvara, which clicks the first button of the open message box whose text is one of svar.
Module Meddelanderutor

    Sub Besvara(ParamArray svar() As String)
        For Each ruta As Form In Application.OpenForms
            If ruta.GetType().Name <> "MessageBoxForm" Then Continue For
            For Each knapp As Button In ruta.Controls.OfType(Of Button)()
                If svar.Contains(knapp.Text.Replace("&", "")) Then knapp.PerformClick() : Return
            Next
        Next
    End Sub

End Module
