Imports System.IO

''' <summary>
''' Modal update dialog. Before Load, the caller sets Updater and usually ProgramName and
''' ProgramVersionText. The Install button asks for a target path, downloads into a random temp file
''' and moves that file to the chosen path. The OK button then starts the saved file.
''' </summary>
Public Class UpdateDialog
    Inherits ComponentFactory.Krypton.Toolkit.KryptonForm

#Region "Fields"

    ''' <summary>
    ''' Inserted into every status text of Label1, so it should be set before the dialog is shown.
    ''' </summary>
    Private _ProgramName As String

    Private _ProgramVersionText As String

    ''' <summary>
    ''' Passed unchanged to Process.Start when the info link is clicked.
    ''' </summary>
    Private _InfoLinkURL As String

    ''' <summary>
    ''' Must be set before Load, because Initialise reads BuildFileExtention and BuildFileName from
    ''' it without a null check.
    ''' </summary>
    Private _ProgramUpdater As Updater

    ''' <summary>
    ''' Gibt an ob das Update erfolgreich heruntergeladen wurde
    ''' </summary>
    ''' <remarks></remarks>
    Private _downladsuccess As Boolean

    ''' <summary>
    ''' Speichert die SaveFileDialog-Instanz
    ''' </summary>
    ''' <remarks></remarks>
    Private _SFD As New SaveFileDialog

    ''' <summary>
    ''' Gibt den Namen einer zufällig gewählten Temp-Datei an
    ''' </summary>
    ''' <remarks></remarks>
    Private _tempfile As String

    Private _OptionDialog As Form

#End Region

#Region "Properties"

    Public Property ProgramName() As String
        Get
            Return _ProgramName
        End Get
        Set(ByVal Value As String)
            _ProgramName = Value
        End Set
    End Property

    Public Property ProgramVersionText() As String
        Get
            Return _ProgramVersionText
        End Get
        Set(ByVal Value As String)
            _ProgramVersionText = Value
        End Set
    End Property

    Public Property InfoLinkURL() As String
        Get
            Return _InfoLinkURL
        End Get
        Set(ByVal Value As String)
            _InfoLinkURL = Value
        End Set
    End Property

    ''' <summary>
    ''' Has no backing field and reads and writes the label's Visible state directly, so setting it
    ''' before Load acts on the designer-created control.
    ''' </summary>
    Public Property InfoLink() As Boolean
        Get
            Return InfoLinkLabel.Visible
        End Get
        Set(ByVal Value As Boolean)
            InfoLinkLabel.Visible = Value
        End Set
    End Property

    ''' <summary>
    ''' Gibt eine Instanz der Upater-Klasse an
    ''' </summary>
    ''' <remarks></remarks>
    Public Property Updater() As Updater
        Get
            Return _ProgramUpdater
        End Get
        Set(ByVal Value As Updater)
            _ProgramUpdater = Value
        End Set
    End Property

    Public Property OptionDialog() As Form
        Get
            Return _OptionDialog
        End Get
        Set(ByVal value As Form)
            _OptionDialog = value
        End Set
    End Property
#End Region

    Public Sub New()
        ' Dieser Aufruf ist für den Windows Form-Designer erforderlich.
        InitializeComponent()

        ' Fügen Sie beliebige Initialisierungen nach dem InitializeComponent()-Aufruf hinzu.

    End Sub

    Private Sub UpdateDialog_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Initialise()
    End Sub

    ''' <summary>
    ''' Runs on Load rather than in the constructor, so values assigned to the properties after New
    ''' are already present.
    ''' </summary>
    Private Sub Initialise()
        'Setzt Label-Texte
        Label1.Text = "Eine neuere Version von " & _ProgramName & " steht zur Verfügung. Klicken Sie auf die Schaltfläche ""Installieren"" um das Update herunterzuladen und zu installieren."
        ProgramVersionNameLabel.Text = _ProgramVersionText

        DownloadPercentageLabel.Visible = False
        DownloadProgressBar.Visible = False

        'Konfiguriert den Speicher-Dialog
        _SFD.DefaultExt = _ProgramUpdater.BuildFileExtention
        _SFD.FileName = _ProgramUpdater.BuildFileName
        ' The pattern part comes from the updater. With an extension of ".exe" the filter becomes
        ' "Anwendung (*.exe)|*.exe", while the display text always says *.exe.
        _SFD.Filter = "Anwendung (*.exe)|*" & _ProgramUpdater.BuildFileExtention
    End Sub

    Private Sub Cancel_Button_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles Cancel_Button.Click
        ' While a download runs, the same button only asks the updater to cancel and keeps the
        ' dialog open. The dialog is closed with Cancel only when the updater is idle.
        If _ProgramUpdater.IsBusy Then
            _ProgramUpdater.CancelDownload()
        Else
            Me.DialogResult = Windows.Forms.DialogResult.Cancel
            Me.Close()
        End If
    End Sub

    Private Sub InfoLinkLabel_LinkClicked(ByVal sender As Object, ByVal e As Windows.Forms.LinkLabelLinkClickedEventArgs) Handles InfoLinkLabel.LinkClicked
        Try
            ' Exceptions are swallowed, so an empty or invalid URL silently does nothing.
            System.Diagnostics.Process.Start(_InfoLinkURL)
        Catch ex As Exception
        End Try
    End Sub

#Region "Download"

    Private Sub Install_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles InstallButton.Click

        ' Handlers are attached on each click, and the button is hidden right after, so a single
        ' click per dialog attaches them once.
        AddHandler _ProgramUpdater.DownloadProgressChanged, AddressOf DownloadProgressChanged
        AddHandler _ProgramUpdater.DownloadFileCompleted, AddressOf DownloadComplete

        InstallButton.Visible = False

        DownloadProgressBar.Visible = True
        DownloadPercentageLabel.Visible = True
        DownloadPercentageLabel.Text = "0%"

        Cancel_Button.Text = "Abbrechen"

        ' The save dialog fixes the final path in _SFD.FileName. The download goes to a temp file
        ' first, so the chosen path is only touched after a successful download.
        If _SFD.ShowDialog() = Windows.Forms.DialogResult.OK Then
            Label1.Text = "Das Update für " & _ProgramName & " wird heruntergeladen."

            'Generiert Temp-Datei-Namen
            _tempfile = GetRandomTempFile()

            'Lädt das Update herunter
            _ProgramUpdater.DownloadBuildAsync(_tempfile)

        Else
            ' The user declined the save dialog, so no download was started and the dialog closes
            ' directly.
            DownloadProgressBar.Visible = False
            DownloadPercentageLabel.Visible = False
            DownloadPercentageLabel.Text = ""
            Me.Close()
        End If
    End Sub

    ''' <summary>
    ''' Aktualisiert den Fortschrittsanzeige
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub DownloadProgressChanged(ByVal sender As Object, ByVal e As Net.DownloadProgressChangedEventArgs)
        ' ProgressPercentage goes straight into the bar and the label. For example, 42 shows as
        ' "42%".
        DownloadProgressBar.Value = e.ProgressPercentage
        DownloadPercentageLabel.Text = e.ProgressPercentage.ToString & "%"
    End Sub

    ''' <summary>
    ''' Verarbeitet die Ereignisse nach Beendigung des Downloads
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="success">Gibt an, ob der Download erfolgreich war</param>
    ''' <remarks></remarks>
    Private Sub DownloadComplete(ByVal sender As Object, ByVal success As Boolean)

        'Wenn der Download erfolgreich war
        If success Then

            'Versucht die Temp-Datei zu verschieben und umzubenennen
            Try
                ' File.Move fails if the destination exists, so any existing file at the chosen
                ' path is removed first. File.Delete does not complain when the file is missing.
                IO.File.Delete(_SFD.FileName)
                IO.File.Move(_tempfile, _SFD.FileName)
            Catch ex As Exception
                MessageBox.Show(ex.Message)
                ' A failed move is treated like a cancelled download. The recursive call deletes
                ' the temp file and shows the aborted state, and Exit Sub keeps the success layout
                ' from being applied over it.
                DownloadComplete(sender, False)
                Exit Sub
            End Try

            Label1.Text = "Um das Update zu installieren muss " & _ProgramName & " beendet werden." & _
            "Klicken Sie auf OK um die Installation zu beginnen."

            'Passt die Größe des Dialoges an
            Me.Height = 160
            SeparatorLabel.Visible = False
            DownloadProgressBar.Visible = False
            DownloadPercentageLabel.Visible = False
            Cancel_Button.Visible = False
            OKButton.Visible = True
            Me.AcceptButton = OKButton

            ' Read by OKButton_Click to decide between starting the installer and returning Abort.
            _downladsuccess = True

        Else    'Wenn der Download abgebrochen wurde

            'Temp-Datei löschen
            Try
                ' Errors are ignored, for example when the temp file was already moved or never
                ' created.
                IO.File.Delete(_tempfile)
            Catch ex2 As Exception
            End Try

            _downladsuccess = False

            Label1.Text = "Der Download von " & _ProgramName & " wurde abgebrochen, bitte versuchen Sie es später erneut."
            'Passt die Größe des Dialoges an
            Me.Height = 160
            SeparatorLabel.Visible = False
            DownloadProgressBar.Visible = False
            DownloadPercentageLabel.Visible = False
            Cancel_Button.Visible = False
            OKButton.Visible = True
            Me.AcceptButton = OKButton
        End If
    End Sub

    ''' <summary>
    ''' Startet die Installation
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub OKButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles OKButton.Click
        ' The OK button is shown in both outcomes, so this flag is what tells them apart.
        If _downladsuccess Then
            ' Yes is set before the downloaded file is started, so the caller sees that the
            ' installer was launched. Abort is returned after a cancelled or failed download.
            Me.DialogResult = Windows.Forms.DialogResult.Yes
            System.Diagnostics.Process.Start(_SFD.FileName)
            Me.Close()
        Else
            Me.DialogResult = Windows.Forms.DialogResult.Abort
            Me.Close()
        End If
    End Sub

    ''' <summary>
    ''' Gibt den Namen einer nichtverwendeten Temp-Datei zurück
    ''' </summary>
    ''' <returns>Eine randomisierten TempDatei-Namen</returns>
    ''' <remarks></remarks>
    Private Function GetRandomTempFile() As String
        ' GetTempPath ends with a directory separator, so plain concatenation yields a full path
        ' to a random file name inside the temp folder.
        Dim TempFile As String

        ' Draws new random names until one does not exist yet. The file itself is not created
        ' here, only its name is returned.
        Do
            TempFile = Path.GetTempPath() & Path.GetRandomFileName()

            If Not File.Exists(TempFile) Then
                Return TempFile
            End If

        Loop
    End Function
#End Region

End Class
