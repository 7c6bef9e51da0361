Namespace DalnoZo.Radical.RCFEditor

    ''' <summary>
    ''' Holds at most one opened archive and shows its entry names as a folder tree; leaf nodes
    ''' carry their RCFEntry in Tag, and Extract writes nodes back out through that archive.
    ''' </summary>
    Public Class MainWindow
        ''' <summary>
        ''' Stays Nothing until a file opens; a failed open keeps the previous archive, because the
        ''' assignment never runs.
        ''' </summary>
        Private Archive As RCFFile

        Public Function Initialise(CommandLine As List(Of String)) As Boolean
            ' Only the first argument is opened; with none the window starts empty and reports
            ' success.
            If CommandLine.Count = 0 Then Return True
            Return OpenArchive(CommandLine(0))
        End Function

        Private Sub OpenButton_Click(sender As Object, e As EventArgs) Handles OpenButton.Click
            Using Dialog As New OpenFileDialog With {.Filter = "RCF archives (*.rcf)|*.rcf", .InitialDirectory = My.Application.RCFEditorSettings("OpenFolder")}
                If Dialog.ShowDialog(Me) = DialogResult.OK Then
                    ' The folder is saved before opening, so it is kept even when the file is not
                    ' a valid archive.
                    My.Application.RCFEditorSettings("OpenFolder") = Path.GetDirectoryName(Dialog.FileName)
                    OpenArchive(Dialog.FileName)
                End If
            End Using
        End Sub

        Private Function OpenArchive(FileName As String) As Boolean
            Try
                Archive = New RCFFile(FileName)
            Catch ex As Exception
                ' On failure the tree and title stay as they were, and the caller gets False.
                MessageBox.Show(ex.Message, "RCF Editor", MessageBoxButtons.OK, MessageBoxIcon.Error)
                Return False
            End Try
            FileTree.Nodes.Clear()
            For Each Entry As RCFEntry In Archive.Entries
                Dim Nodes As TreeNodeCollection = FileTree.Nodes
                ' Each backslash-separated part but the last becomes a folder node keyed by its
                ' text, reused if present, so 'scripts\missions\level01.mfk' finds or adds
                ' 'scripts', then 'missions', then a leaf; a name with no backslash skips the loop
                ' and lands at the root.
                Dim Parts As String() = Entry.Name.Split("\"c)
                For i As Integer = 0 To Parts.Length - 2
                    If Not Nodes.ContainsKey(Parts(i)) Then Nodes.Add(Parts(i), Parts(i), "Folder16", "Folder16")
                    Nodes = Nodes(Parts(i)).Nodes
                Next
                Dim Icon As String = IconFor(Entry.Name)
                ' Only leaves get a Tag, and Extract tells folders from files by that.
                Nodes.Add(Parts.Last(), Parts.Last(), Icon, Icon).Tag = Entry
            Next
            Text = Path.GetFileName(FileName) & " - RCF Editor"
            Return True
        End Function

        Private Sub ExtractButton_Click(sender As Object, e As EventArgs) Handles ExtractButton.Click
            If Archive Is Nothing OrElse FileTree.SelectedNode Is Nothing Then Return
            Using Dialog As New FolderBrowserDialog With {.SelectedPath = My.Application.RCFEditorSettings("ExtractFolder")}
                If Dialog.ShowDialog(Me) = DialogResult.OK Then
                    My.Application.RCFEditorSettings("ExtractFolder") = Dialog.SelectedPath
                    Extract(FileTree.SelectedNode, Dialog.SelectedPath)
                End If
            End Using
        End Sub

        ''' <summary>
        ''' A folder node adds its own name as one more path level for its children, and a leaf
        ''' writes its bytes into Folder under its node text, so extracting 'scripts' into F gives
        ''' F\scripts\setup.ini and F\scripts\missions\level01.mfk.
        ''' </summary>
        Friend Sub Extract(Node As TreeNode, Folder As String)
            If Node.Tag Is Nothing Then
                For Each Child As TreeNode In Node.Nodes
                    Extract(Child, Path.Combine(Folder, Node.Text))
                Next
            Else
                Directory.CreateDirectory(Folder)
                File.WriteAllBytes(Path.Combine(Folder, Node.Text), Archive.GetBytes(Node.Tag))
            End If
        End Sub

        Private Shared Function IconFor(Name As String) As String
            ' Matching is on the lower-cased extension, so 'A.PNG' gets Picture16; any other
            ' extension, or none, gets File16.
            Select Case Path.GetExtension(Name).ToLowerInvariant()
                Case ".bat" : Return "BAT16"
                Case ".con", ".mfk", ".cfg" : Return "Cogs_File16"
                Case ".txt" : Return "Document16"
                Case ".ini" : Return "INI16"
                Case ".rsd", ".wav", ".ogg", ".mp3" : Return "Music_File16"
                Case ".bmp" : Return "Painting16"
                Case ".jpg" : Return "Photo16"
                Case ".png" : Return "Picture16"
                Case ".exe", ".dll" : Return "Program16"
                Case ".ttf" : Return "TTF16"
                Case ".rmv", ".avi" : Return "Video16"
                Case Else : Return "File16"
            End Select
        End Function
    End Class
End Namespace
