Imports System.IO
Imports System.ComponentModel
Imports System.Net

''' <summary>
''' Checks a remote version file against the installed version and, if the remote one is newer,
''' downloads the build it points to. SearchUpdate pings a host, reads the file and parses it into
''' CurrentVersion and BuildURL. BuildFileName and DownloadBuildAsync depend on BuildURL, so
''' SearchUpdate, or setting BuildURL directly, must come first. The download runs on a WebClient,
''' and its progress and completion events are re-raised as this class's own events, with completion
''' reduced to a success flag.
''' </summary>
Public Class Updater

    ' CurrentVersion
    Dim _CurrentVersion As Version

    Public Property CurrentVersion As Version
        Get
            Return _CurrentVersion
        End Get
        Set(value As Version)
            Me._CurrentVersion = value
        End Set
    End Property

    ' InstalledVersion
    Dim _InstalledVersion As Version = My.Application.Info.Version

    Public Property InstalledVersion As Version
        Get
            Return _InstalledVersion
        End Get
        Set(value As Version)
            Me._InstalledVersion = value
        End Set
    End Property

    ' VersionFileURL
    Dim _VersionFileURL As String

    Public Property VersionFileURL As String
        Get
            Return _VersionFileURL
        End Get
        Set(value As String)
            Me._VersionFileURL = value
        End Set
    End Property

    ' VersionFileContent
    Dim _VersionFileContent As String

    ' BuildURL
    Dim _BuildURL As String

    Public Property BuildURL As String
        Get
            Return _BuildURL
        End Get
        Set(value As String)
            _BuildURL = value
        End Set
    End Property

    ' BuildFileName
    Public ReadOnly Property BuildFileName As String
        Get
            ' Takes the text after the last slash, so ".../app/setup.exe" gives "setup.exe". A URL
            ' ending in "/" gives an empty string, and a BuildURL of Nothing throws.
            Return _BuildURL.Split("/"c)(_BuildURL.Split("/"c).GetUpperBound(0))
        End Get
    End Property

    Public ReadOnly Property BuildFileExtention As String
        Get
            ' Takes the text after the last dot, so "setup.exe" gives "exe". A name with no dot is
            ' returned whole.
            Return BuildFileName.Split("."c)(BuildFileName.Split("."c).GetUpperBound(0))
        End Get
    End Property

    Private WithEvents _WebClient As WebClient

    Public Event DownloadProgressChanged(sender As Object, e As System.Net.DownloadProgressChangedEventArgs)
    Public Event DownloadFileCompleted(sender As Object, success As Boolean)

    Public Event FoundUpdate(sender As Object)

    Public Enum SearchResult As Integer
        No
        Yes
        ''' <summary>
        ''' Err is given the value 3 explicitly, so no member has the value 2.
        ''' </summary>
        Err = 3
    End Enum


    Public ReadOnly Property IsBusy As Boolean
        Get
            ' Returns False before any download has started, because the client is only created in
            ' DownloadBuildAsync.
            If Not _WebClient Is Nothing AndAlso _WebClient.IsBusy Then
                Return True
            End If
            Return False
        End Get
    End Property

    Public Sub New()

    End Sub

    Public Sub New(ByVal fileUrl As String)
        _VersionFileURL = fileUrl
    End Sub

    ''' <summary>
    ''' Returns Err when there is no network, the ping fails, or reading or parsing throws.
    ''' FoundUpdate is raised synchronously, and only before returning Yes.
    ''' </summary>
    Public Function SearchUpdate() As SearchResult
        If InternetAvailable() Then
            Try
                _VersionFileContent = ReadInternetFile(_VersionFileURL)

                ParseVersionFileContent()

                ' Versions compare component by component, so 1.10 counts as newer than 1.9.
                If _CurrentVersion > _InstalledVersion Then
                    RaiseEvent FoundUpdate(Me)
                    Return SearchResult.Yes
                Else
                    Return SearchResult.No
                End If
            Catch ex As Exception
                Return SearchResult.Err
            End Try
        Else
            Return SearchResult.Err
        End If
    End Function

    Private Function IsURLAvailable(sURL As String) As Boolean
        Try
            ' GetResponse throws on HTTP error statuses, so those, like any other exception, give
            ' False.
            Dim request As HttpWebRequest = DirectCast(WebRequest.Create(sURL), HttpWebRequest)
            With request
                .Proxy = WebRequest.DefaultWebProxy
                .Credentials = CredentialCache.DefaultCredentials
            End With
            Dim response As WebResponse = request.GetResponse

            response.Close()
            Return True
        Catch ex As Exception
            Return False
        End Try
    End Function

    Private Function InternetAvailable() As Boolean
        If My.Computer.Network.IsAvailable Then
            Try
                ' Pings the host from settings with a 500 ms timeout, and a ping that throws
                ' counts as unavailable.
                Return My.Computer.Network.Ping(My.Settings.PingHost, 500)
            Catch
                Return False
            End Try
        Else : Return False
        End If
    End Function

    Private Function ReadInternetFile(url As String) As String
        Dim req As WebRequest = WebRequest.Create(url)
        req.Method = "GET"
        ' Blocks the calling thread until the response arrives and the whole body has been read.
        Dim res As WebResponse = req.GetResponse()
        Dim str As StreamReader = New StreamReader(res.GetResponseStream)

        Dim content As String = str.ReadToEnd()
        str.Close()
        res.Close()

        Return content
    End Function

    Private Sub ParseVersionFileContent()
        Dim a() As String = _VersionFileContent.Split(";"c)
        Me._CurrentVersion = New Version(a(0))
        Me._BuildURL = a(1)
    End Sub

    ''' <summary>
    ''' True only means the download started, and the outcome arrives later through
    ''' DownloadFileCompleted. Each call creates a new WebClient, and WithEvents moves the handlers
    ''' to it.
    ''' </summary>
    Public Function DownloadBuildAsync(ziel As String) As Boolean
        Try
            _WebClient = New WebClient
            Dim uri As New Uri(_BuildURL)
            _WebClient.DownloadFileAsync(uri, ziel)
            Return True
        Catch ex As UriFormatException
            MessageBox.Show(ex.Message)
            RaiseEvent DownloadFileCompleted(Me, False)
            Return False
        End Try
    End Function

    Public Sub CancelDownload()
        ' Throws if no download was ever started, because the client is still Nothing.
        _WebClient.CancelAsync()
    End Sub

    Private Sub WebClient_DownloadProgressChanged(
 ByVal sender As Object, ByVal e As System.Net.DownloadProgressChangedEventArgs
 ) Handles _WebClient.DownloadProgressChanged
        RaiseEvent DownloadProgressChanged(Me, e)
    End Sub

    Private Sub WebClient_DownloadFileCompleted(
 ByVal sender As Object, ByVal e As System.ComponentModel.AsyncCompletedEventArgs
 ) Handles _WebClient.DownloadFileCompleted
        ' Success depends only on e.Error, and the downloaded file itself is not checked.
        If e.Error Is Nothing Then
            RaiseEvent DownloadFileCompleted(Me, True)
        Else : RaiseEvent DownloadFileCompleted(Me, False)

        End If
    End Sub

End Class
