''' <summary>
''' Uploads one local file over FTP on a background thread started by the constructor, so every
''' field is set before Start. The URL is plain concatenation of host, remote folder and file name,
''' so the folder needs its own leading and trailing slashes. After a successful upload the thread
''' calls Dispose to clear the credentials; on failure the exception message goes to
''' Logger.LogMessage instead. Dispose aborts the thread only when called from another thread.
''' </summary>
Public Class FtpUpload
    Private thr As New Threading.Thread(AddressOf FTPThread)
    Private user As String
    Private pass As String
    Private serveur As String
    Private fichier As String
    Private distant As String

    Public Sub New(ByVal Utilisateur As String, ByVal MotDePasse As String, ByVal Hote As String, ByVal FichierLocal As String, ByVal DossierDistant As String)
        user = Utilisateur
        pass = MotDePasse
        serveur = Hote
        fichier = FichierLocal
        distant = DossierDistant
        thr.Start()
    End Sub

    Protected Sub Dispose()
        If thr.IsAlive AndAlso Not Threading.Thread.CurrentThread Is thr Then
            thr.Abort()
        End If
        thr = Nothing
        user = Nothing
        pass = Nothing
        serveur = Nothing
        fichier = Nothing
        distant = Nothing
    End Sub

    Private Sub FTPThread()
        Try
            My.Computer.Network.UploadFile(fichier, "ftp://" & serveur & distant & IO.Path.GetFileName(fichier), user, pass)
            Dispose()
        Catch ex As Exception
            Logger.LogMessage(ex.Message)
        End Try
    End Sub

End Class
