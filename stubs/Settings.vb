' Stand-in for the maker's settings classes, which can't be had: values are kept in the
' registry under HKEY_CURRENT_USER (Mono keeps that registry in files under the home folder).
Public MustInherit Class Settings
    Friend ReadOnly KeyPath As String

    Protected Sub New(KeyPath As String)
        Me.KeyPath = KeyPath
    End Sub

    Default Public Property Item(Name As String) As String
        Get
            Using Key As RegistryKey = Registry.CurrentUser.OpenSubKey(KeyPath)
                If Key Is Nothing Then Return Nothing
                Return Key.GetValue(Name)
            End Using
        End Get
        Set(Value As String)
            Using Key As RegistryKey = Registry.CurrentUser.CreateSubKey(KeyPath)
                Key.SetValue(Name, Value)
            End Using
        End Set
    End Property
End Class

' Values under HKEY_CURRENT_USER\Software\Name.
Public Class RegistrySettings
    Inherits Settings

    Public Sub New(Name As String)
        MyBase.New("Software\" & Name)
    End Sub
End Class

' Values in the sub key Name of the parent's key.
Public Class SubSettings
    Inherits Settings

    Public Sub New(Parent As Settings, Name As String)
        MyBase.New(Parent.KeyPath & "\" & Name)
    End Sub
End Class
