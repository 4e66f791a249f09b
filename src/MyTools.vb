''' <summary>
''' Builds a path two folders above the current working directory.
''' </summary>
Public Class MyTools
    Public Class CommonProc
        Public Shared Function GetProjectPath() As String
            Return My.Computer.FileSystem.CurrentDirectory + "\..\.."
        End Function
    End Class
End Class
