''' <summary>
''' Writes one timestamped message; WriteAllLines replaces the file, so it holds only the latest
''' entry.
''' </summary>
Public Class ErrorLog
    Private FileName As String

    Public Sub New(ByVal Fichier As String)
        FileName = Fichier
    End Sub

    Public Sub LogMessage(ByVal Message As String)
        Static str_Log(0) As String
        str_Log(0) = Now & " : " & Message
        IO.File.WriteAllLines(FileName, str_Log)
    End Sub

End Class
