' Shared helpers: two HTTP calls that return the response text, or log the error and return
' Nothing; a browser launcher that uses xdg-open under Mono; and an audio file filter built from
' the BASS plugins in the application directory. VerifyExtension rebuilds that filter, reloading
' the plugins, on each call, so it accepts the extensions the filter lists. CheckForDBNull makes
' row values displayable.
Imports Un4seen.Bass
Imports Un4seen.Bass.Misc
Imports Un4seen.Bass.AddOn

Imports System.IO
Imports System.Net

Module MRM_Lib

    ''' <summary>
    ''' Both request functions write their failures to Log.txt beside the executable instead of
    ''' raising them.
    ''' </summary>
    Public Logger As ErrorLog = New ErrorLog(My.Application.Info.DirectoryPath & "\Log.txt")


    ''' <summary>
    ''' Posts data as a form-encoded body and returns the whole response text; proxy, credentials
    ''' and cookies are each applied only when their argument is non-empty.
    ''' </summary>
    Function Post_request(ByVal url As String, ByVal data As String, Optional ByVal cookies As String = "", Optional ByVal proxy As String = Nothing, Optional ByVal proxyport As Integer = 0, Optional ByVal timeout As Integer = 5000, Optional ByVal login As String = "", Optional ByVal pass As String = "") As String

        Dim _streamreader As StreamReader
        Dim retstring As String = ""
        Dim _streamwriter As StreamWriter
        Dim response As HttpWebResponse = Nothing

        Try
            'Build the webrequest
            Dim req As HttpWebRequest = WebRequest.Create(url)

            If proxy <> "" Then
                Dim proxyob As New WebProxy(proxy, proxyport)
                ' The proxy goes into WebRequest.DefaultWebProxy, which the whole process shares,
                ' so it stays set for later requests too.
                WebRequest.DefaultWebProxy = proxyob
            End If
            If login <> "" Then
                Dim logincrede As New NetworkCredential(login, pass)
                req.Credentials = logincrede
            End If
            If cookies <> "" Then
                'if the page requires forms authentication,
                'supply the info here
                req.CookieContainer = New CookieContainer()
                req.CookieContainer.SetCookies(New Uri(url.Substring(0, url.IndexOf("/", 8))), cookies)
            End If

            req.Method = "POST"

            req.ContentType = "application/x-www-form-urlencoded"
            req.ContentLength = data.Length
            req.Timeout = timeout

            'Open the pipe to send the data
            _streamwriter = New StreamWriter(req.GetRequestStream())
            _streamwriter.Write(data)
            ' The request stream has to be closed before GetResponse is called.
            _streamwriter.Close()

            'Get the response
            response = req.GetResponse()

            'Stream the results back
            _streamreader = New StreamReader(response.GetResponseStream())
            retstring = _streamreader.ReadToEnd()

            _streamreader.Close()
            _streamreader.Dispose()
            _streamwriter.Dispose()

            _streamreader = Nothing
            _streamwriter = Nothing

            Return retstring
        Catch ex As Exception
            ' The response is closed, so the connection is released.
            If response IsNot Nothing Then response.Close()
            _streamreader = Nothing
            _streamwriter = Nothing
            Logger.LogMessage("Impossible de récupérer un flux HTTP/POST : """ & ex.Message & """")
            ' Any failure is logged and yields Nothing, as for Get_request.
            Return Nothing
        End Try

    End Function

    ''' <summary>
    ''' Same steps as Post_request without a body: the timeout is set first, then the optional
    ''' proxy, credentials and cookies.
    ''' </summary>
    Function Get_request(ByVal url As String, Optional ByVal cookies As String = "", Optional ByVal proxy As String = Nothing, Optional ByVal proxyport As Integer = 0, Optional ByVal timeout As Integer = 5000, Optional ByVal login As String = "", Optional ByVal pass As String = "") As String

        Dim _streamreader As StreamReader
        Dim response As HttpWebResponse = Nothing
        Try
            'Build the webrequest
            Dim req As HttpWebRequest = WebRequest.Create(url)
            req.Timeout = timeout

            If proxy <> "" Then
                Dim proxyob As New WebProxy(proxy, proxyport)
                WebRequest.DefaultWebProxy = proxyob
            End If

            If login <> "" Then
                Dim logincrede As New NetworkCredential(login, pass)
                req.Credentials = logincrede
            End If

            If cookies <> "" Then
                req.CookieContainer = New CookieContainer()
                req.CookieContainer.SetCookies(New Uri(url.Substring(0, url.IndexOf("/", 8))), cookies)
            End If

            response = req.GetResponse()

            _streamreader = New StreamReader(response.GetResponseStream())
            Dim Render As String = ""
            Render = _streamreader.ReadToEnd()

            _streamreader.Close()
            ' Closing the response on success releases the connection, as the Catch does on
            ' failure.
            response.Close()

            Return Render
        Catch ex As Exception
            ' The response is closed, so the connection is released.
            If response IsNot Nothing Then response.Close()
            _streamreader = Nothing
            Logger.LogMessage("Impossible de récupérer un flux HTTP/GET : """ & ex.Message & """")
            Return Nothing
        End Try

    End Function

    Sub Ouvrir_Page(ByVal url As String)
        'Ouvre la page dans le navigateur ; sous Mono, Process.Start d'une adresse échoue ("Cannot find the specified file") : xdg-open s'en charge
        If Type.GetType("Mono.Runtime") Is Nothing Then
            Process.Start(url)
        Else
            Process.Start("xdg-open", url)
        End If
    End Sub

    ''' <summary>
    ''' Loads every BASS plugin in the application directory and asks the library for a dialog
    ''' filter of their extensions, labelled Fichiers audios; then only the first semicolon is
    ''' removed and doubled bars become single ones.
    ''' </summary>
    Function Get_Filter() As String

        Dim plugins As Dictionary(Of Integer, String)
        Dim filter As String

        plugins = Bass.BASS_PluginLoadDirectory(My.Application.Info.DirectoryPath)
        filter = Utils.BASSAddOnGetPluginFileFilter(plugins, "Fichiers audios")
        filter = filter.Remove(filter.IndexOf(";"), 1).Replace("||", "|")

        Return filter

    End Function

    ''' <summary>
    ''' Compares the file's last extension, lowercased, with each semicolon-separated filter entry
    ''' minus its first character: Song.MP3 gives .mp3, and the entry *.mp3 gives .mp3 after
    ''' Substring(1), so the result is True.
    ''' </summary>
    Function VerifyExtension(ByVal fichier As String) As Boolean

        Dim exten As String
        Dim filtre As String = Get_Filter.ToLower
        Dim tabExten() As String = filtre.Split(CChar(";"))

        exten = fichier.Substring(fichier.LastIndexOf(".")).ToLower

        For i = 0 To tabExten.Length - 1
            If tabExten(i).Substring(1) = exten Then
                Return True
            End If
        Next

        Return False

    End Function

    Function CheckForDBNull(ByVal Values() As Object) As Object

        ' resultat is Static: every call returns the same array, so a caller's earlier result is
        ' overwritten by the next call.
        Static resultat() As Object
        Static i As Integer

        ' The shared array is resized to the input length; an empty input gives an empty array.
        ReDim Preserve resultat(Values.Length - 1)

        ' Each DBNull, and any value whose test throws, becomes an empty string: {5, DBNull.Value,
        ' "a"} returns {5, "", "a"}.
        For i = 0 To Values.Length - 1
            Try
                If IsDBNull(Values(i)) Then
                    resultat(i) = ""
                Else
                    resultat(i) = Values(i)
                End If
            Catch
                resultat(i) = ""
            End Try
        Next

        Return resultat

    End Function

End Module
