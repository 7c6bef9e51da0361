<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

Public Class StartTests
    <Fact>
    Public Sub StartOpensTheWindowWithItsToolStripAndIcons()
        Assert.True(Global.My.MyProject.Application.Initialise(New List(Of String)))
        Dim Window = Global.My.MyProject.Forms.MainWindow
        ' Items must appear in this order, Open then Extract.
        Assert.Equal({"Open", "Extract"}, From Item As ToolStripItem In Window.ToolStrip.Items Select Item.Text)
        Assert.NotNull(Window.OpenButton.Image)
        ' Thirteen equals the twelve keys IconFor can return plus Folder16.
        Assert.Equal(13, Window.FileTree.ImageList.Images.Count)
    End Sub
End Class
