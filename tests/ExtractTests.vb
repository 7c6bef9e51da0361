''' <summary>
''' Opens sample.rcf through the application's Initialise, extracts the 'scripts' folder node into a
''' new temporary folder, and checks that the nested layout is rebuilt with both files' exact
''' contents and no other files.
''' </summary>
Public Class ExtractTests
    <Fact>
    Public Sub FolderIsWrittenWithEverythingUnderIt()
        Assert.True(Global.My.MyProject.Application.Initialise(New List(Of String) From {"sample.rcf"}))
        Dim Window = Global.My.MyProject.Forms.MainWindow
        Dim Folder As String = Path.Combine(Path.GetTempPath(), Guid.NewGuid().ToString())
        Window.Extract(Window.FileTree.Nodes("scripts"), Folder)
        Assert.Equal("[setup]" & vbCrLf & "level=1" & vbCrLf, File.ReadAllText(Path.Combine(Folder, "scripts", "setup.ini")))
        Assert.Equal("// first mission" & vbCrLf, File.ReadAllText(Path.Combine(Folder, "scripts", "missions", "level01.mfk")))
        Assert.Equal(2, Directory.GetFiles(Folder, "*", SearchOption.AllDirectories).Length)
    End Sub
End Class
