' At startup, a fallback resolver is registered that loads missing assemblies from embedded
' resources. Then nested registry-backed settings are built and the command line goes to the main
' window's initialiser. Startup is cancelled if that initialiser returns False.
Imports DalnoZo.Radical

Namespace My
    
    Partial Friend Class MyApplication
        Public SharedSettings, RCFEditorSettings As Settings
        Private Function OnAssemblyResolve(sender As System.Object, e As System.ResolveEventArgs) As System.Reflection.Assembly
    Dim Asm As System.Reflection.AssemblyName
    Asm = New System.Reflection.AssemblyName(e.Name)
    ' Satellite resource lookups are declined outright rather than searched for in the resources.
    If Asm.Name.EndsWith(".resources", StringComparison.InvariantCulture) Then Return Nothing
    ' Resource names use underscores where assembly names have dots, so "DalnoZo.Radical" is looked
    ' up as "DalnoZo_Radical".
    Dim AssemblyBytes As Byte() = Resources.ResourceManager.GetObject(Asm.Name.Replace(".", "_"))
    If AssemblyBytes Is Nothing Then
      Return Nothing 'This will cause the default behaviour (almost certainly a "file not found" exception)
    Else
      Try
        Return System.Reflection.Assembly.Load(AssemblyBytes)
      Catch
        Return Nothing
      End Try
    End If
  End Function
  Public Sub InitialiseSettings()
    Dim SettingsBase As New RegistrySettings("DalnoZo")
    ' RCFEditorSettings nests under SharedSettings, which nests under SettingsBase, so these must
    ' be built in this order.
    SharedSettings = New SubSettings(SettingsBase, "Meldara' Simpsons Hit & Run Tools")
    RCFEditorSettings = New SubSettings(SharedSettings, "Meldara' RCF Editor")
  End Sub
        Public Function Initialise(CommandLine As List(Of String)) As Boolean
            InitialiseSettings()
            If Forms.MainWindow.Initialise(CommandLine) Then
                Return True
            Else
                Return False
            End If
        End Function

        Private Sub MyApplication_Shutdown(sender As Object, e As System.EventArgs) Handles Me.Shutdown
        End Sub

        Private Sub MyApplication_Startup(sender As Object, e As Microsoft.VisualBasic.ApplicationServices.StartupEventArgs) Handles Me.Startup
            Dim CommandLine As New List(Of String)(e.CommandLine)
            ' This is registered before Initialise so that any embedded assembly the main window
            ' needs can be resolved.
            AddHandler System.AppDomain.CurrentDomain.AssemblyResolve, AddressOf OnAssemblyResolve
            ' Cancelling ends the application instead of running it.
            If Not Initialise(CommandLine) Then e.Cancel = True
        End Sub
    End Class

End Namespace
