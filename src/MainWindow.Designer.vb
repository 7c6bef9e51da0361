Namespace DalnoZo.Radical.RCFEditor

    <Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
    Partial Class MainWindow
        Inherits System.Windows.Forms.Form

        'Form overrides dispose to clean up the component list.
        <System.Diagnostics.DebuggerNonUserCode()> _
        Protected Overrides Sub Dispose(ByVal disposing As Boolean)
            Try
                If disposing AndAlso components IsNot Nothing Then
                    components.Dispose()
                End If
            Finally
                MyBase.Dispose(disposing)
            End Try
        End Sub

        'Required by the Windows Form Designer
        Private components As System.ComponentModel.IContainer

        'NOTE: The following procedure is required by the Windows Form Designer
        'It can be modified using the Windows Form Designer.
        'Do not modify it using the code editor.
        <System.Diagnostics.DebuggerStepThrough()> _
        Private Sub InitializeComponent()
            Me.components = New System.ComponentModel.Container()
            Me.ToolStrip = New System.Windows.Forms.ToolStrip()
            Me.OpenButton = New System.Windows.Forms.ToolStripButton()
            Me.ExtractButton = New System.Windows.Forms.ToolStripButton()
            Me.FileTree = New System.Windows.Forms.TreeView()
            Me.FileIcons = New System.Windows.Forms.ImageList(Me.components)
            Me.ToolStrip.SuspendLayout()
            Me.SuspendLayout()
            '
            'ToolStrip
            '
            Me.ToolStrip.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.OpenButton, Me.ExtractButton})
            Me.ToolStrip.Location = New System.Drawing.Point(0, 0)
            Me.ToolStrip.Name = "ToolStrip"
            Me.ToolStrip.Size = New System.Drawing.Size(484, 25)
            Me.ToolStrip.TabIndex = 0
            '
            'OpenButton
            '
            Me.OpenButton.Image = Global.My.Resources.Resources.openHS
            Me.OpenButton.Name = "OpenButton"
            Me.OpenButton.Size = New System.Drawing.Size(56, 22)
            Me.OpenButton.Text = "Open"
            '
            'ExtractButton
            '
            Me.ExtractButton.Name = "ExtractButton"
            Me.ExtractButton.Size = New System.Drawing.Size(47, 22)
            Me.ExtractButton.Text = "Extract"
            '
            'FileIcons
            '
            Me.FileIcons.ColorDepth = System.Windows.Forms.ColorDepth.Depth32Bit
            Me.FileIcons.ImageSize = New System.Drawing.Size(16, 16)
            Me.FileIcons.Images.Add("Folder16", Global.My.Resources.Resources.Folder16)
            Me.FileIcons.Images.Add("File16", Global.My.Resources.Resources.File16)
            Me.FileIcons.Images.Add("BAT16", Global.My.Resources.Resources.BAT16)
            Me.FileIcons.Images.Add("Cogs_File16", Global.My.Resources.Resources.Cogs_File16)
            Me.FileIcons.Images.Add("Document16", Global.My.Resources.Resources.Document16)
            Me.FileIcons.Images.Add("INI16", Global.My.Resources.Resources.INI16)
            Me.FileIcons.Images.Add("Music_File16", Global.My.Resources.Resources.Music_File16)
            Me.FileIcons.Images.Add("Painting16", Global.My.Resources.Resources.Painting16)
            Me.FileIcons.Images.Add("Photo16", Global.My.Resources.Resources.Photo16)
            Me.FileIcons.Images.Add("Picture16", Global.My.Resources.Resources.Picture16)
            Me.FileIcons.Images.Add("Program16", Global.My.Resources.Resources.Program16)
            Me.FileIcons.Images.Add("TTF16", Global.My.Resources.Resources.TTF16)
            Me.FileIcons.Images.Add("Video16", Global.My.Resources.Resources.Video16)
            '
            'FileTree
            '
            Me.FileTree.Dock = System.Windows.Forms.DockStyle.Fill
            Me.FileTree.ImageList = Me.FileIcons
            Me.FileTree.Location = New System.Drawing.Point(0, 25)
            Me.FileTree.Name = "FileTree"
            Me.FileTree.Size = New System.Drawing.Size(484, 436)
            Me.FileTree.TabIndex = 1
            '
            'MainWindow
            '
            Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
            Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
            Me.ClientSize = New System.Drawing.Size(484, 461)
            Me.Controls.Add(Me.FileTree)
            Me.Controls.Add(Me.ToolStrip)
            Me.Name = "MainWindow"
            Me.Text = "RCF Editor"
            Me.ToolStrip.ResumeLayout(False)
            Me.ToolStrip.PerformLayout()
            Me.ResumeLayout(False)
            Me.PerformLayout()

        End Sub
        Friend WithEvents ToolStrip As System.Windows.Forms.ToolStrip
        Friend WithEvents OpenButton As System.Windows.Forms.ToolStripButton
        Friend WithEvents ExtractButton As System.Windows.Forms.ToolStripButton
        Friend WithEvents FileTree As System.Windows.Forms.TreeView
        Friend WithEvents FileIcons As System.Windows.Forms.ImageList
    End Class
End Namespace
