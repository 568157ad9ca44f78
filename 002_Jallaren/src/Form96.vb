''' <summary>
''' Code half of the partial form; its grids, panels, labels and navigator are all built in
''' InitializeComponent.
''' </summary>
Public Class Form96
    Private Sub BindingNavigatorAddNewItem_Click(sender As Object, e As EventArgs) 
        
    End Sub

    Private Sub ToolStripLabel1_Click(sender As Object, e As EventArgs) 
        
    End Sub

    Private Sub BindingNavigator1_RefreshItems(sender As Object, e As EventArgs) 
        
    End Sub
End Class
