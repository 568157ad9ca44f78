''' <summary>
''' Form56's code half; its controls and layout come from the designer part.
''' </summary>
Public Class Form56

    ''' <summary>
    ''' Raised when DomainUpDown1 moves among Inaktiv, Aktiv and Grupp; the control starts disabled.
    ''' </summary>
    Private Sub DomainUpDown1_SelectedItemChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles DomainUpDown1.SelectedItemChanged

    End Sub

End Class
