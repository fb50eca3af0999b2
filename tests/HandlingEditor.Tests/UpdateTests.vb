Imports System.Net
Imports System.Threading
Imports Handling_Editor

''' <summary>The options and the update search, against an HTTP server on 127.0.0.1 that the test starts.</summary>
Public Class UpdateTests
    Implements IDisposable

    ''' <summary>
    ''' Local server for this test instance. It is started in New and closed in Dispose.
    ''' </summary>
    Private ReadOnly _Server As New HttpListener
    ''' <summary>
    ''' A random port between 20000 and 39999 for each instance. AnUnreachableServerIsAnError
    ''' expects no listener on _Port + 1.
    ''' </summary>
    Private ReadOnly _Port As Integer = New Random().Next(20000, 40000)
    ''' <summary>
    ''' 300000 generated bytes served as /build.exe. The download test compares the file byte for
    ''' byte, so a truncated or reordered download fails.
    ''' </summary>
    Private ReadOnly _Build As Byte() = Enumerable.Range(0, 300000).Select(Function(i) CByte(i Mod 251)).ToArray()
    ''' <summary>
    ''' The "version;url" text served for every other path. Each test sets it before searching.
    ''' </summary>
    Private _VersionFile As String

    Public Sub New()
        ' Points PingHost at the loopback address where the listener runs.
        Global.Handling_Editor.My.Settings.PingHost = "127.0.0.1"
        ' Url("") yields the prefix ending in "/", which HttpListener requires.
        _Server.Prefixes.Add(Url(""))
        _Server.Start()
        ' Serves requests one at a time. When Close is called, GetContext throws; the empty Catch
        ' swallows that, and the IsListening check then ends the loop.
        Dim serving As New Thread(Sub()
                                      While _Server.IsListening
                                          Try
                                              Dim context As HttpListenerContext = _Server.GetContext()
                                              ' Only /build.exe gets the bytes. Any other path,
                                              ' such as /current.txt, gets _VersionFile as ASCII.
                                              Dim body As Byte() = If(context.Request.Url.AbsolutePath = "/build.exe", _Build, Text.Encoding.ASCII.GetBytes(_VersionFile))
                                              ' The length is set before writing, so the client
                                              ' knows the body size.
                                              context.Response.ContentLength64 = body.Length
                                              context.Response.OutputStream.Write(body, 0, body.Length)
                                              context.Response.Close()
                                          Catch
                                          End Try
                                      End While
                                  End Sub) With {.IsBackground = True}
        serving.Start()
    End Sub

    Private Function Url(ByVal file As String) As String
        Return "http://127.0.0.1:" & _Port & "/" & file
    End Function

    Public Sub Dispose() Implements IDisposable.Dispose
        ' Closing clears IsListening, which ends the serving thread's loop.
        _Server.Close()
    End Sub

    <Fact>
    Public Sub ANewerVersionIsFoundAndReported()
        _VersionFile = "99.0.0.0;" & Url("build.exe")
        Dim updater As New Updater(Url("current.txt"))
        Dim reported As Boolean = False
        AddHandler updater.FoundUpdate, Sub(sender) reported = True
        Assert.Equal(Updater.SearchResult.Yes, updater.SearchUpdate())
        Assert.True(reported)
        Assert.Equal(New Version(99, 0, 0, 0), updater.CurrentVersion)
        Assert.Equal("build.exe", updater.BuildFileName)
    End Sub

    <Fact>
    Public Sub TheSameVersionIsNoUpdate()
        Dim updater As New Updater(Url("current.txt"))
        ' The served version is taken from the updater's own InstalledVersion, so an equal version
        ' must count as No and raise no event.
        _VersionFile = updater.InstalledVersion.ToString() & ";" & Url("build.exe")
        Dim reported As Boolean = False
        AddHandler updater.FoundUpdate, Sub(sender) reported = True
        Assert.Equal(Updater.SearchResult.No, updater.SearchUpdate())
        Assert.False(reported)
    End Sub

    <Fact>
    Public Sub AnUnreachableServerIsAnError()
        ' Nothing listens on the next port, so the failed connection must come back as Err rather
        ' than as a thrown exception.
        Dim updater As New Updater("http://127.0.0.1:" & (_Port + 1) & "/current.txt")
        Assert.Equal(Updater.SearchResult.Err, updater.SearchUpdate())
    End Sub

    <Fact>
    Public Sub AStartedDownloadCompletesIntoTheFile()
        Ui.Run(Sub()
                   ' Runs on Ui.Run's STA thread. Only BuildURL is set; no version search happens
                   ' first.
                   Dim updater As New Updater With {.BuildURL = Url("build.exe")}
                   ' GetTempFileName already creates the file, so the download must overwrite an
                   ' existing file.
                   Dim target As String = IO.Path.GetTempFileName()
                   Dim done As New ManualResetEvent(False)
                   Dim succeeded As Boolean = False
                   AddHandler updater.DownloadFileCompleted, Sub(sender, success)
                                                                 succeeded = success
                                                                 done.Set()
                                                             End Sub
                   updater.DownloadBuildAsync(target)
                   ' Waits at most 10 seconds for DownloadFileCompleted to set the event.
                   Assert.True(done.WaitOne(10000))
                   Assert.True(succeeded)
                   Assert.Equal(_Build, IO.File.ReadAllBytes(target))
               End Sub)
    End Sub

    <Fact>
    Public Sub TheRibbonsSearchOpensTheUpdateDialog()
        ' Set before the form exists, so the server already answers with a newer version when the
        ' ribbon search runs.
        _VersionFile = "99.0.0.0;" & Url("build.exe")
        Ui.Run(Sub()
                   Dim form As Main = Global.Handling_Editor.My.MyProject.Forms.Main
                   Global.Handling_Editor.My.Settings.UpdateURL = Url("current.txt")
                   Ui.Show(form)
                   Dim shown As String = Nothing
                   Dim timer As New System.Windows.Forms.Timer With {.Interval = 100}
                   ' Closes UpdateDialog once it is visible. It keeps the label text with
                   ' ProgramName removed.
                   AddHandler timer.Tick, Sub()
                                              Dim dialog As UpdateDialog = Application.OpenForms.OfType(Of UpdateDialog)().FirstOrDefault()
                                              If dialog Is Nothing OrElse Not dialog.Visible Then Return
                                              shown = dialog.ProgramVersionNameLabel.Text.Replace(dialog.ProgramName, "")
                                              dialog.Close()
                                          End Sub
                   timer.Start()
                   Ui.Click(form, "ButtonItem16")
                   ' Polls up to 100 times at 100 ms, about 10 seconds, pumping messages so the
                   ' timer can tick.
                   For waited As Integer = 1 To 100
                       If shown IsNot Nothing Then Exit For
                       Application.DoEvents()
                       Thread.Sleep(100)
                   Next
                   timer.Stop()
                   ' The leading space remains because the label reads the program name, a space,
                   ' then the version.
                   Assert.Equal(" 99.0.0.0", shown)
               End Sub)
    End Sub

    <Fact>
    Public Sub OptionsShowTheGameFolderAndSaveTheUpdateChoice()
        Ui.Run(Sub()
                   ' Verz is set before Main opens. The options form (ButtonItem12) must show it
                   ' in KryptonTextBox1.
                   Global.Handling_Editor.My.Settings.Verz = "/tmp/game"
                   Dim form As Main = Global.Handling_Editor.My.MyProject.Forms.Main
                   Ui.Show(form)
                   Ui.Click(form, "Office2007StartButton1")
                   Ui.Click(form, "ButtonItem12")
                   Dim options As optionen = Global.Handling_Editor.My.MyProject.Forms.optionen
                   Assert.True(options.Visible)
                   Assert.Equal("/tmp/game", options.KryptonTextBox1.Text)
                   ' KryptonButton1 saves the choice: radio button 1 sets Check4UpdateOnLoad to
                   ' True, radio button 2 sets it to False.
                   options.KryptonRadioButton1.Checked = True
                   Ui.Click(options, "KryptonButton1")
                   Assert.True(Global.Handling_Editor.My.Settings.Check4UpdateOnLoad)
                   options.KryptonRadioButton2.Checked = True
                   Ui.Click(options, "KryptonButton1")
                   Assert.False(Global.Handling_Editor.My.Settings.Check4UpdateOnLoad)
               End Sub)
    End Sub

    <Fact>
    Public Sub SavedSettingsAndDefaultsHoldAfterReload()
        Dim settings As Global.Handling_Editor.My.MySettings = Global.Handling_Editor.My.Settings
        ' Deletes the per-user config file, so Reload starts from the defaults. A saved Verz must
        ' survive a further Reload, and UpdateURL keeps its default.
        IO.File.Delete(Global.System.Configuration.ConfigurationManager.OpenExeConfiguration(Global.System.Configuration.ConfigurationUserLevel.PerUserRoamingAndLocal).FilePath)
        settings.Reload()
        settings.Verz = "/tmp/kept"
        settings.Save()
        settings.Reload()
        Assert.Equal("/tmp/kept", settings.Verz)
        Assert.Equal("http://updates.example/handling/current.txt", settings.UpdateURL)
    End Sub
End Class
