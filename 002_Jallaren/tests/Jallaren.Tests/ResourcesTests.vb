' Checks that designer-set images load. Each listed form is created through reflection, and the
' named PictureBox must hold an image. Form96 also checks one navigator button image and one
' My.Resources bitmap.
Imports Xunit
Imports Jallaren

Public Class ResourcesTests

    <Theory>
    <InlineData(GetType(Form1), "PictureBox1")>
    <InlineData(GetType(Form17), "PictureBox1")>
    <InlineData(GetType(Form30), "PictureBox5")>
    <InlineData(GetType(Form95), "PictureBox3")>
    <InlineData(GetType(Form98), "PictureBox1")>
    Public Sub DesignerImagesComeFromTheFormsResources(formular As Type, bild As String)
        Using f As Form = Activator.CreateInstance(formular)
            ' Find with True also searches nested containers. Indexing (0) throws if no control
            ' has that name.
            Assert.NotNull(CType(f.Controls.Find(bild, True)(0), PictureBox).Image)
        End Using
    End Sub

    <Fact>
    Public Sub Form96NavigatorImagesAndMyResourcesBitmapsLoad()
        Using f As New Form96
            Assert.NotNull(f.BindingNavigatorMoveFirstItem.Image)
        End Using
        Assert.NotNull(Global.Jallaren.My.Resources.Resources.Trash_Recyclebin_Empty_Closed)
    End Sub

End Class
