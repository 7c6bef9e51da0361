Namespace DalnoZo.Radical.RCFEditor

    Public Class MainWindow
        Public Function Initialise(CommandLine As List(Of String)) As Boolean
            Return True
        End Function
    End Class
End Namespace
