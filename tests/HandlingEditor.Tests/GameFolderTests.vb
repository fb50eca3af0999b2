Imports System.IO
Imports Handling_Editor

''' <summary>The actions on the game folder (My.Settings.Verz), made by the stand-in script.</summary>
Public Class GameFolderTests

    ''' <summary>
    ''' Expected length of the game's original filelist.pak. Two checks use it: the .bak made by
    ''' ButtonItem23, and the file brought back by ButtonItem24. The editor refuses to swap a
    ''' filelist of any other length.
    ''' </summary>
    Private Const OriginalPakSize As Long = 13648076
    ''' <summary>
    ''' Root of this test's game folder, set in Open. GameFile resolves every game path below it.
    ''' </summary>
    Private _Game As String
    ''' <summary>
    ''' The Main default instance that Open shows. Tests click its controls and read its status
    ''' labels.
    ''' </summary>
    Private _Form As Main

    ''' <summary>Opens Main in a fresh working folder, with a fresh stand-in game folder as Verz.</summary>
    Private Sub Open()
        ' Ui.Run starts a new thread for each test, so this default instance is fresh each time.
        _Form = Global.Handling_Editor.My.MyProject.Forms.Main
        Ui.Show(_Form)
        ' UseDataFolder writes data\handling.dat with one line per ListBox1 item, whose fields
        ' read "i.j". It then makes the new folder the current directory, which is what DataFile
        ' relies on.
        Dim work As String = Ui.UseDataFolder(_Form)
        ' Gives the editor's own filelist.pak a recognizable text, so a test can see it arrive in
        ' the game folder.
        File.WriteAllText(Path.Combine(work, "data", "filelist.pak"), "modded list")
        ' A random temp path that nothing has created yet. The script below receives it as its
        ' argument.
        _Game = Path.Combine(Path.GetTempPath(), Path.GetRandomFileName())
        ' Goes five parent levels up from the folder holding the test assembly to reach
        ' stubs\make-gamefolder.sh.
        Dim script As String = Path.Combine(Path.GetDirectoryName(GetType(GameFolderTests).Assembly.Location), "..", "..", "..", "..", "..", "stubs", "make-gamefolder.sh")
        ' Both paths are quoted so spaces in them survive. Waiting for exit ensures the game
        ' folder exists before Verz points at it.
        Process.Start("bash", """" & script & """ """ & _Game & """").WaitForExit()
        ' Verz is the folder that the backup, restore, reset and insert actions work on.
        Global.Handling_Editor.My.Settings.Verz = _Game
    End Sub

    ''' <summary>
    ''' Mirrors the game layout: names starting with "filelist" go under pc\data and all others
    ''' under common\data. For example, GameFile("handling.dat.bak") gives
    ''' _Game\common\data\handling.dat.bak.
    ''' </summary>
    Private Function GameFile(ByVal name As String) As String
        Return Path.Combine(_Game, If(name.StartsWith("filelist"), "pc", "common"), "data", name)
    End Function

    ''' <summary>
    ''' The editor's working copy of a file, under data in the current directory that Open switched
    ''' to.
    ''' </summary>
    Private Shared Function DataFile(ByVal name As String) As String
        Return Path.Combine(Environment.CurrentDirectory, "data", name)
    End Function

    ''' <summary>
    ''' ButtonItem23 makes the game moddable. The game's handling.dat is kept as .bak and replaced
    ''' by the editor's copy. filelist.pak is backed up and replaced by the editor's "modded list".
    ''' Both status labels then read "modifizierbar!", with statuslbl in green.
    ''' </summary>
    <Fact>
    Public Sub MakeModdableKeepsTheOriginalsAndPutsTheEditorsFilesInPlace()
        Ui.Run(Sub()
                   Open()
                   Dim original As String = File.ReadAllText(GameFile("handling.dat"))
                   ' Click returns the text of every message box it closed, so this asserts
                   ' exactly one success box.
                   Dim said = Ui.Click(_Form, "ButtonItem23")
                   Assert.Equal({"Backup erfolgreich durchgeführt!"}, said)
                   Assert.Equal(original, File.ReadAllText(GameFile("handling.dat.bak")))
                   Assert.Equal(File.ReadAllText(DataFile("handling.dat")), File.ReadAllText(GameFile("handling.dat")))
                   ' The filelist backup is checked only by length, since the test knows the
                   ' original only by its size.
                   Assert.Equal(OriginalPakSize, New FileInfo(GameFile("filelist.pak.bak")).Length)
                   Assert.Equal("modded list", File.ReadAllText(GameFile("filelist.pak")))
                   Assert.Equal("modifizierbar!", _Form.statuslbl.Text)
                   Assert.Equal(Color.Green, _Form.statuslbl.ForeColor)
                   Assert.Equal("modifizierbar!", _Form.statlbl.Text)
               End Sub)
    End Sub

    ''' <summary>
    ''' The second click must not overwrite the .bak with the editor's file that the first click put
    ''' in place, so the backup still holds the game's original.
    ''' </summary>
    <Fact>
    Public Sub MakeModdableTwiceKeepsTheFirstBackup()
        Ui.Run(Sub()
                   Open()
                   Dim original As String = File.ReadAllText(GameFile("handling.dat"))
                   Ui.Click(_Form, "ButtonItem23")
                   Ui.Click(_Form, "ButtonItem23")
                   Assert.Equal(original, File.ReadAllText(GameFile("handling.dat.bak")))
               End Sub)
    End Sub

    ''' <summary>
    ''' filelist.pak is given a length other than OriginalPakSize. Making moddable must then report
    ''' the error, neither back the file up nor replace it, and a later restore must leave it
    ''' untouched too.
    ''' </summary>
    <Fact>
    Public Sub AFilelistOfAnotherSizeIsLeftInPlace()
        Ui.Run(Sub()
                   Open()
                   File.WriteAllText(GameFile("filelist.pak"), "other")
                   Dim said = Ui.Click(_Form, "ButtonItem23")
                   ' Only said(0) is checked, so any messages after the error are not constrained
                   ' here.
                   Assert.Equal("Error: Ihre Filelist.pak entspricht nicht der Originalen Größe!", said(0))
                   Assert.Equal("other", File.ReadAllText(GameFile("filelist.pak")))
                   Assert.False(File.Exists(GameFile("filelist.pak.bak")))
                   ' ButtonItem24 restores. With no filelist.pak.bak present, it must not put
                   ' another file in place.
                   Ui.Click(_Form, "ButtonItem24")
                   Assert.Equal("other", File.ReadAllText(GameFile("filelist.pak")))
               End Sub)
    End Sub

    ''' <summary>
    ''' Restore undoes making moddable. Both .bak files are moved back and no longer exist,
    ''' filelist.pak regains the original length, and the status turns to "nicht modifizierbar!"
    ''' with statlbl in red.
    ''' </summary>
    <Fact>
    Public Sub RestorePutsTheOriginalsBack()
        Ui.Run(Sub()
                   Open()
                   Dim original As String = File.ReadAllText(GameFile("handling.dat"))
                   Ui.Click(_Form, "ButtonItem23")
                   Dim said = Ui.Click(_Form, "ButtonItem24")
                   Assert.Equal({"Backup erfolgreich zurückgesetzt!"}, said)
                   Assert.Equal(original, File.ReadAllText(GameFile("handling.dat")))
                   Assert.False(File.Exists(GameFile("handling.dat.bak")))
                   Assert.Equal(OriginalPakSize, New FileInfo(GameFile("filelist.pak")).Length)
                   Assert.False(File.Exists(GameFile("filelist.pak.bak")))
                   Assert.Equal("nicht modifizierbar!", _Form.statuslbl.Text)
                   Assert.Equal(Color.Red, _Form.statlbl.ForeColor)
               End Sub)
    End Sub

    ''' <summary>
    ''' Restoring with no backup at all yields exactly two boxes in this order, first for
    ''' handling.dat and then for filelist.pak. The original filelist stays in place.
    ''' </summary>
    <Fact>
    Public Sub RestoreWithoutBackupSaysSo()
        Ui.Run(Sub()
                   Open()
                   Dim said = Ui.Click(_Form, "ButtonItem24")
                   Assert.Equal({"Originale handling.dat ist vorhanden! Wiederherstellung nicht möglich!",
                                 "Error: Ihre Filelist.pak entspricht der Originalen Größe!"}, said)
                   Assert.Equal(OriginalPakSize, New FileInfo(GameFile("filelist.pak")).Length)
               End Sub)
    End Sub

    ''' <summary>
    ''' Verz points at a folder that does not exist. Reset (ButtonItem37) and backup (ButtonItem23)
    ''' must each show a single box, holding a fixed prefix followed by the error text.
    ''' </summary>
    <Fact>
    Public Sub ResetAndBackupWithoutTheGameFolderReportOnlyTheError()
        Ui.Run(Sub()
                   Open()
                   Global.Handling_Editor.My.Settings.Verz = Path.Combine(_Game, "missing")
                   Dim said = Ui.Click(_Form, "ButtonItem37")
                   Assert.StartsWith("Es konnte nicht wiederhergestellt werden. Fehler: ", Assert.Single(said))
                   said = Ui.Click(_Form, "ButtonItem23")
                   Assert.StartsWith("Das Backup konnte nicht erstellt werden. Fehler: ", Assert.Single(said))
               End Sub)
    End Sub

    ''' <summary>
    ''' Insert (ButtonItem1) may only change the mass field of the chosen vehicle's line before
    ''' copying the file into the game. Example: if PCJ is item 50, its line holds "   50.1   50.2
    ''' …". The Replace turns "   50.1   " into "   999   ". It cannot hit "50.10", because three
    ''' spaces must follow ".1".
    ''' </summary>
    <Fact>
    Public Sub InsertRebuildsOnlyTheChosenLineAndCopiesItIntoTheGame()
        Ui.Run(Sub()
                   Open()
                   Dim lines As String() = File.ReadAllLines(DataFile("handling.dat"))
                   Ui.Click(_Form, "ButtonItem23")
                   Ui.Click(_Form, "HandlingTab")
                   Ui.Pick(_Form, "RadCombo", "PCJ")
                   _Form.massetxt.Text = "999"
                   Dim said = Ui.Click(_Form, "ButtonItem1")
                   Assert.Equal({"Erfolgreich eingefügt!"}, said)
                   ' The line number equals the ListBox1 index, because UseDataFolder wrote one
                   ' line per item in list order.
                   Dim line As Integer = _Form.ListBox1.Items.IndexOf("PCJ")
                   lines(line) = lines(line).Replace("   " & line & ".1   ", "   999   ")
                   ' Joined with no trailing line break, so the rewritten file must end without
                   ' one, unlike the file UseDataFolder wrote.
                   Dim expected As String = String.Join(vbNewLine, lines)
                   Assert.Equal(expected, File.ReadAllText(DataFile("handling.dat")))
                   Assert.Equal(expected, File.ReadAllText(GameFile("handling.dat")))
               End Sub)
    End Sub

    ''' <summary>
    ''' Without ButtonItem23 first, insert is refused with one message, and the editor's data file
    ''' keeps its exact text.
    ''' </summary>
    <Fact>
    Public Sub InsertIsRefusedWhileNotModdable()
        Ui.Run(Sub()
                   Open()
                   Dim before As String = File.ReadAllText(DataFile("handling.dat"))
                   Ui.Click(_Form, "HandlingTab")
                   Ui.Pick(_Form, "RadCombo", "PCJ")
                   _Form.massetxt.Text = "999"
                   Dim said = Ui.Click(_Form, "ButtonItem1")
                   Assert.Equal({"Du musst Grand Theft Auto IV modifizierbar machen!"}, said)
                   Assert.Equal(before, File.ReadAllText(DataFile("handling.dat")))
               End Sub)
    End Sub

    ''' <summary>
    ''' Reset copies data\handling.dat.bak over both the editor's handling.dat and the game's. The
    ''' arbitrary text makes the copy recognizable.
    ''' </summary>
    <Fact>
    Public Sub ResetCopiesTheBackupOverTheEditorsAndTheGamesFile()
        Ui.Run(Sub()
                   Open()
                   File.WriteAllText(DataFile("handling.dat.bak"), "ADMIRAL   1")
                   Dim said = Ui.Click(_Form, "ButtonItem37")
                   Assert.Equal({"Erfolgreich wiederhergestellt!"}, said)
                   Assert.Equal("ADMIRAL   1", File.ReadAllText(DataFile("handling.dat")))
                   Assert.Equal("ADMIRAL   1", File.ReadAllText(GameFile("handling.dat")))
               End Sub)
    End Sub

    ''' <summary>
    ''' Save (ButtonItem6, clicked after the start button as a user does) writes the shown vehicle
    ''' into handling1.dat. It then makes handling.dat equal to handling1.dat and leaves the game's
    ''' file as it was.
    ''' </summary>
    <Fact>
    Public Sub SpeichernWritesTheVehicleIntoHandling1AndTheEditorsFile()
        Ui.Run(Sub()
                   Open()
                   ' handling1.dat starts as a copy of the generated file, so the save rewrites
                   ' known lines.
                   File.Copy(DataFile("handling.dat"), DataFile("handling1.dat"))
                   Dim game As String = File.ReadAllText(GameFile("handling.dat"))
                   Ui.Click(_Form, "HandlingTab")
                   Ui.Pick(_Form, "AutoCombo", "FUTO")
                   ' TextBox5 shows field 36 of the line. If FUTO is item 10, its saved line must
                   ' end "   10.35   7": only the last field changes.
                   _Form.TextBox5.Text = "7"
                   Ui.Click(_Form, "Office2007StartButton1")
                   Dim said = Ui.Click(_Form, "ButtonItem6")
                   Assert.Equal({"Erfolgreich gespeichert!"}, said)
                   Dim line As Integer = _Form.ListBox1.Items.IndexOf("FUTO")
                   Assert.EndsWith("   " & line & ".35   7", File.ReadAllLines(DataFile("handling1.dat"))(line))
                   Assert.Equal(File.ReadAllText(DataFile("handling1.dat")), File.ReadAllText(DataFile("handling.dat")))
                   Assert.Equal(game, File.ReadAllText(GameFile("handling.dat")))
               End Sub)
    End Sub

    ''' <summary>
    ''' Load (ButtonItem7) copies handling1.dat over the editor's handling.dat. The arbitrary text
    ''' makes the copy recognizable.
    ''' </summary>
    <Fact>
    Public Sub LadenCopiesHandling1OverTheEditorsFile()
        Ui.Run(Sub()
                   Open()
                   File.WriteAllText(DataFile("handling1.dat"), "SAVED   1")
                   Ui.Click(_Form, "Office2007StartButton1")
                   Dim said = Ui.Click(_Form, "ButtonItem7")
                   Assert.Equal({"Erfolgreich geladen!"}, said)
                   Assert.Equal("SAVED   1", File.ReadAllText(DataFile("handling.dat")))
               End Sub)
    End Sub
End Class
