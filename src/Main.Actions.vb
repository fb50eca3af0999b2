' Manages the main window's ribbon actions for a vehicle handling table. They swap the game's
' installed handling.dat and filelist.pak between the originals and replacement copies, write the
' edited values of the selected vehicle into working copies, and start an update check. The game
' folder comes from My.Settings.Verz, and the working copies live in CurDir()\data. The two status
' labels also act as the mode state: the backup handler turns them green, the restore handler
' turns them red, and the insert handler refuses to write while either reads "nicht
' modifizierbar!". The update check runs on a BackgroundWorker and hands any result back to the
' form thread.
Imports System.IO
Partial Public Class Main
    Inherits DevComponents.DotNetBar.Office2007RibbonForm

    ''' <summary>
    ''' Makes the game modifiable by moving the installed originals aside as .bak files and copying
    ''' the working copies in. handling.dat is only backed up when no handling.dat.bak exists yet,
    ''' so a second click does not overwrite the saved original with the replacement. The labels
    ''' turn green before any file work, so they stay green even if the work fails, but the form is
    ''' then closed.
    ''' </summary>
    Private Sub ButtonItem23_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonItem23.Click
        Try
            statuslbl.Text = ("modifizierbar!")
            statuslbl.ForeColor = Color.Green
            statlbl.Text = ("modifizierbar!")
            statlbl.ForeColor = Color.Green
            Dim zielpfad As String = My.Settings.Verz + "\common\data\handling.dat.bak"
            If Not My.Computer.FileSystem.FileExists(zielpfad) Then
                ' RenameFile takes only the new name and keeps the file in the same folder, which
                ' frees the original name for the copy on the next line.
                My.Computer.FileSystem.RenameFile(My.Settings.Verz + "\common\data\handling.dat", "handling.dat.bak")
                File.Copy(CurDir() + "\data\handling.dat", My.Settings.Verz + "\common\data\handling.dat")
            End If
            Dim fci As New FileInfo(My.Settings.Verz + "\pc\data\filelist.pak")
            ' The filelist.pak swap only happens when the file is exactly 13648076 bytes long. Any
            ' other size leaves the file in place and just shows a message. The restore handler
            ' uses the same byte count and filelist.pak.bak to tell whether a swap was made.
            If fci.Length = 13648076 Then
                My.Computer.FileSystem.RenameFile(My.Settings.Verz + "\pc\data\filelist.pak", "filelist.pak.bak")
                File.Copy(CurDir() + "\data\filelist.pak", My.Settings.Verz + "\pc\data\filelist.pak")
            Else
                MsgBox("Error: Ihre Filelist.pak entspricht nicht der Originalen Größe!")
            End If
        Catch
            ' Any exception from either swap lands here, and the form closes before the success
            ' message can appear.
            MessageBox.Show("Das Backup konnte nicht erstellt werden. Fehler: " & Err.Description, "Fehler")
            Me.Close()
            Exit Sub
        End Try
        MsgBox("Backup erfolgreich durchgeführt!")
    End Sub
    ''' <summary>
    ''' Puts the originals back from their .bak files. zurueckgesetzt stays False unless at least
    ''' one of the two files was actually restored, and it alone decides whether the success message
    ''' is shown.
    ''' </summary>
    Private Sub ButtonItem24_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonItem24.Click
        Dim zurueckgesetzt As Boolean
        Try
            statuslbl.Text = ("nicht modifizierbar!")
            statuslbl.ForeColor = Color.Red
            statlbl.Text = ("nicht modifizierbar!")
            statlbl.ForeColor = Color.Red
            Dim zielpfad As String = My.Settings.Verz + "\common\data\handling.dat.bak"
            If My.Computer.FileSystem.FileExists(zielpfad) Then
                ' The current file has to go first because RenameFile fails when the target name
                ' is already taken.
                File.Delete(My.Settings.Verz + "\common\data\handling.dat")
                My.Computer.FileSystem.RenameFile(My.Settings.Verz + "\common\data\handling.dat.bak", "handling.dat")
                ' After the rename no file is left under the .bak name, and File.Delete does
                ' nothing when the file is missing.
                File.Delete(My.Settings.Verz + "\common\data\handling.dat.bak")
                zurueckgesetzt = True
            Else
                MsgBox("Originale handling.dat ist vorhanden! Wiederherstellung nicht möglich!")
            End If
            Dim fci2 As New FileInfo(My.Settings.Verz + "\pc\data\filelist.pak")
            ' If the size still equals the fixed byte count, the file was never swapped, so there
            ' is nothing to restore from filelist.pak.bak. A file of another size is only swapped
            ' back when filelist.pak.bak exists; without it the backup left the file in place.
            If fci2.Length = 13648076 Then
                MsgBox("Error: Ihre Filelist.pak entspricht der Originalen Größe!")
            ElseIf My.Computer.FileSystem.FileExists(My.Settings.Verz + "\pc\data\filelist.pak.bak") Then
                File.Delete(My.Settings.Verz + "\pc\data\filelist.pak")
                My.Computer.FileSystem.RenameFile(My.Settings.Verz + "\pc\data\filelist.pak.bak", "filelist.pak")
                File.Delete(My.Settings.Verz + "\pc\data\filelist.pak.bak")
                zurueckgesetzt = True
            End If
        Catch
            MessageBox.Show("Es konnte nicht wiederhergestellt werden. Fehler: " & Err.Description, "Fehler")
            Me.Close()
            Exit Sub
        End Try
        If zurueckgesetzt Then MsgBox("Backup erfolgreich zurückgesetzt!")
    End Sub
    ''' <summary>
    ''' Writes the editor's values for the selected vehicle into the working handling.dat, then
    ''' replaces the game's copy with it. The success message is shown before any writing, so it
    ''' appears even when saving later fails.
    ''' </summary>
    Private Sub ButtonItem1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonItem1.Click
        If statuslbl.Text = ("nicht modifizierbar!") Or statlbl.Text = ("nicht modifizierbar!") Then
            MsgBox("Du musst Grand Theft Auto IV modifizierbar machen!")
        Else
            MsgBox("Erfolgreich eingefügt!")
            Dim zieldatei As String = My.Settings.Verz + "\common\data\handling.dat"
            ' Clears the read-only flag so that the File.Delete of the game copy further down can
            ' succeed, since File.Delete throws on read-only files. The returned flag is ignored,
            ' so a failure only shows up at that delete.
            Me.RemoveWriteProtection(zieldatei)
            Try
                Dim strs() As String = System.IO.File.ReadAllLines(CurDir() + "\data\handling.dat")
                Try
                    ' The selected list index is used as the line index, so list row n must be the
                    ' vehicle on file line n. The new line is the vehicle name followed by the
                    ' field values in fixed order, joined by three spaces; some values come from
                    ' the masse form. With nothing selected the index is -1, the assignment
                    ' throws, the empty Catch swallows it, and the file is rewritten unchanged.
                    strs(ListBox1.SelectedIndex) = ListBox1.SelectedItem & "   " & massetxt.Text & "   " & dragtxt.Text & "   " & supertxt.Text & "   " & masse.xtxt.Text & "   " & masse.ytxt.Text & "   " & masse.ztxt.Text & "   " & driverbiastxt.Text & "   " & drivergearstxt.Text & "   " & dirverforcetxt.Text & "   " & inertiatxt.Text & "   " & kmhtxt.Text & "   " & Brakeforcetxt.Text & "   " & Brakebiastxt.Text & "   " & thbtxt.Text & "   " & locktxt.Text & "   " & trcurvemax.Text & "   " & trcurvemin.Text & "   " & trcurvelat.Text & "   " & trspring.Text & "   " & trbias.Text & "   " & SuspensionForce.Text & "   " & SCompDamp.Text & "   " & SRebound.Text & "   " & upperlimit.Text & "   " & lowerlimit.Text & "   " & raise.Text & "   " & sbias.Text & "   " & colision.Text & "   " & waffe.Text & "   " & deform.Text & "   " & motor.Text & "   " & TextBox1.Text & "   " & TextBox2.Text & "   " & TextBox3.Text & "   " & TextBox4.Text & "   " & TextBox5.Text
                Catch
                End Try
                Try
                    ' The file is rebuilt line by line. The first write creates it with no leading
                    ' newline, and each later write appends vbNewLine plus the next line, so the
                    ' result ends without a trailing newline.
                    My.Computer.FileSystem.DeleteFile(CurDir() + "\data\handling.dat")
                    Dim i As Long
                    ' Indexes run from 0 to 1000. When the file has fewer lines, the first index
                    ' past the end throws and the empty Catch ends the loop with every existing
                    ' line written. Lines after index 1000 are not written back.
                    For i = 0 To 1000
                        If My.Computer.FileSystem.FileExists(CurDir() + "\data\handling.dat") Then
                            My.Computer.FileSystem.WriteAllText(CurDir() + "\data\handling.dat", vbNewLine + strs(i), True)
                        Else
                            My.Computer.FileSystem.WriteAllText(CurDir() + "\data\handling.dat", strs(i), False)
                        End If
                    Next
                Catch
                End Try
                ' The game copy is only replaced after the working file has been rebuilt. A failed
                ' delete or copy is reported by the outer Catch.
                File.Delete(My.Settings.Verz + "\common\data\handling.dat")
                File.Copy(CurDir() + "\data\handling.dat", My.Settings.Verz + "\common\data\handling.dat")
            Catch
                MessageBox.Show("Fehler beim speichern: " & Err.Description, "Fehler")
            End Try
        End If
    End Sub
    ''' <summary>
    ''' Clears the read-only flag of the file so that it can be replaced. False when that fails.
    ''' </summary>
    Private Function RemoveWriteProtection(ByVal datei As String) As Boolean
        Try
            Dim fi As New FileInfo(datei)
            If fi.IsReadOnly Then fi.IsReadOnly = False
            Return True
        Catch
            Return False
        End Try
    End Function
    ''' <summary>
    ''' Resets the working handling.dat from data\handling.dat.bak and pushes it into the game
    ''' folder. Unlike ButtonItem1, it does not check the modifiable state.
    ''' </summary>
    Private Sub ButtonItem37_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonItem37.Click
        Try
            File.Delete(CurDir() + "\data\handling.dat")
            File.Copy(CurDir() + "\data\handling.dat.bak", CurDir() + "\data\handling.dat")
            File.Delete(My.Settings.Verz + "\common\data\handling.dat")
            File.Copy(CurDir() + "\data\handling.dat", My.Settings.Verz + "\common\data\handling.dat")
        Catch
            MessageBox.Show("Es konnte nicht wiederhergestellt werden. Fehler: " & Err.Description, "Fehler")
            Exit Sub
        End Try
        MsgBox("Erfolgreich wiederhergestellt!")
    End Sub
    ''' <summary>
    ''' Performs the same edit as ButtonItem1, but into the second slot handling1.dat, and then
    ''' copies that slot over the working handling.dat. The game folder is not touched, and the
    ''' message again comes before the work.
    ''' </summary>
    Private Sub ButtonItem6_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonItem6.Click
        MsgBox("Erfolgreich gespeichert!")
        Try
            Dim strs1() As String = System.IO.File.ReadAllLines(CurDir() + "\data\handling1.dat")
            Try
                strs1(ListBox1.SelectedIndex) = ListBox1.SelectedItem & "   " & massetxt.Text & "   " & dragtxt.Text & "   " & supertxt.Text & "   " & masse.xtxt.Text & "   " & masse.ytxt.Text & "   " & masse.ztxt.Text & "   " & driverbiastxt.Text & "   " & drivergearstxt.Text & "   " & dirverforcetxt.Text & "   " & inertiatxt.Text & "   " & kmhtxt.Text & "   " & Brakeforcetxt.Text & "   " & Brakebiastxt.Text & "   " & thbtxt.Text & "   " & locktxt.Text & "   " & trcurvemax.Text & "   " & trcurvemin.Text & "   " & trcurvelat.Text & "   " & trspring.Text & "   " & trbias.Text & "   " & SuspensionForce.Text & "   " & SCompDamp.Text & "   " & SRebound.Text & "   " & upperlimit.Text & "   " & lowerlimit.Text & "   " & raise.Text & "   " & sbias.Text & "   " & colision.Text & "   " & waffe.Text & "   " & deform.Text & "   " & motor.Text & "   " & TextBox1.Text & "   " & TextBox2.Text & "   " & TextBox3.Text & "   " & TextBox4.Text & "   " & TextBox5.Text
            Catch
            End Try
            Try
                My.Computer.FileSystem.DeleteFile(CurDir() + "\data\handling1.dat")
                Dim i1 As Long
                For i1 = 0 To 1000
                    If My.Computer.FileSystem.FileExists(CurDir() + "\data\handling1.dat") Then
                        My.Computer.FileSystem.WriteAllText(CurDir() + "\data\handling1.dat", vbNewLine + strs1(i1), True)
                    Else
                        My.Computer.FileSystem.WriteAllText(CurDir() + "\data\handling1.dat", strs1(i1), False)
                    End If
                Next
            Catch
            End Try
            File.Delete(CurDir() + "\data\handling.dat")
            File.Copy(CurDir() + "\data\handling1.dat", CurDir() + "\data\handling.dat")
        Catch
            MessageBox.Show("Fehler beim speichern: " & Err.Description, "Fehler")
        End Try
    End Sub
    ''' <summary>
    ''' Loads the saved slot by copying handling1.dat over the working handling.dat. There is no Try
    ''' here, so a missing file raises an unhandled exception.
    ''' </summary>
    Private Sub ButtonItem7_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonItem7.Click
        MsgBox("Erfolgreich geladen!")
        File.Delete(CurDir() + "\data\handling.dat")
        File.Copy(CurDir() + "\data\handling1.dat", CurDir() + "\data\handling.dat")
    End Sub

    Private Sub Main_Load(ByVal sender As Object, ByVal e As EventArgs) Handles Me.Load
        ' Initialise has to run here because Main_Shown fires after Load and may start an update
        ' check that needs _UPD.
        Initialise()
        ' Each list holds the names its Click handler knows, in the order the handler tests them.
        AutoCombo.Items.AddRange(New Object() { _
            "ADMIRAL", "AIRTUG", "AMBULANCE", "BANSHEE", "BENSON", "BIFF", "BLISTA", "BOBCAT", "BOXVILLE", _
            "BUCCANEER", "BURRITO", "BURRITO2", "BUS", "CABBY", "CAVCADE", "CHAVOS", "COGNOS", "COMET", _
            "CONTENDER", "COQUETTE", "DF8", "DILETT", "DUKES", "EMPEROR", "EMPEROR2", "ESPERANT", "FACTION", _
            "FBI", "FELTZER", "FEROCI", "FIRETRUK", "FLATBED", "FORTUNE", "FORKLIFT", "FUTO", "FXT", "HABANERO", _
            "HAKUMAI", "HUNTLEY", "INFERNUS", "INGOT", "INTRUDER", "LANSTALK", "LOKUS", "MANANA", "MARBELLA", _
            "MERIT", "MINIVAN", "MOONBEAM", "MRTASTY", "MULE", "NOOSE", "ORACLE", "PACKER", "PATRIOT", _
            "PERENNIAL", "PEYOTE", "PHANTOM", "PINNACLE", "PMP600", "POLICE", "POLICE2", "POLPAT", "PONY", _
            "PREMIER", "PRES", "PRIMO", "RANCHER", "REBLA", "RIPLEY", "ROMAN", "ROMERO", "RUINER", "SABRE", _
            "SABRE2", "SABREGT", "SCHAFTER", "SENTINEL", "SOLAIR", "SPEEDO", "STALLION", "STEED", "STOCKADE", _
            "STRATUM", "STRETCH", "SULTAN", "SULTANRS", "SUPERGT", "SWAT", "TAXI", "TAXI2", "TRASH", "TURISMO", _
            "URANUS", "VIGERO", "VIGERO2", "VINCENT", "VIRGO", "VOODOO", "WASHINGTON", "WILLARD", "YANKEE"})
        BooteCombo.Items.AddRange(New Object() {"DINGHY", "MARQUIS", "PREDATOR", "REEFER", "SQUALO", "TROPIC", "TUG", "JETMAX"})
        FlugCombo.Items.AddRange(New Object() {"ANNHIL", "MAVERICK", "POLMAV", "TOURMAV", "ANDROM", "DODO", "FIGHTER"})
        RadCombo.Items.AddRange(New Object() {"FAGGIO", "HELLFURY", "NRG900", "PCJ", "SANCHEZ", "ZOMBIE"})
        SonstigesCombo.Items.AddRange(New Object() {"SUBWAY", "CABLECAR"})
    End Sub

    Private Sub ButtonItem15_Click(ByVal sender As Object, ByVal e As EventArgs) Handles ButtonItem15.Click
        viewer.Show()
    End Sub

    Private Sub ButtonItem17_Click(ByVal sender As Object, ByVal e As EventArgs) Handles ButtonItem17.Click
        masse.Show()
    End Sub

    Private Sub ButtonItem12_Click(ByVal sender As Object, ByVal e As EventArgs) Handles ButtonItem12.Click
        optionen.Show()
    End Sub

    Private Sub ButtonItem16_Click(ByVal sender As Object, ByVal e As EventArgs) Handles ButtonItem16.Click
        Check4UpdateAsync()
    End Sub

    Private Sub ButtonItem13_Click(ByVal sender As Object, ByVal e As EventArgs) Handles ButtonItem13.Click
        Me.Close()
    End Sub

    Private Sub Main_Shown(ByVal sender As Object, ByVal e As EventArgs) Handles Me.Shown
        ' The automatic check depends on a user setting; otherwise updates are only looked for
        ' through ButtonItem16.
        If My.Settings.Check4UpdateOnLoad = True Then Check4UpdateAsync()

    End Sub

    Private Sub Initialise()
        _UPD = New Updater(My.Settings.UpdateURL)

    End Sub

#Region "AppUpdate"
    ''' <summary>
    ''' Each call creates a fresh BackgroundWorker whose DoWork runs _UPD.SearchUpdate on a pool
    ''' thread. FoundUpdate is therefore raised off the UI thread, which is why UpdateAvailable goes
    ''' through Invoke.
    ''' </summary>
    Private Sub Check4UpdateAsync()
        Dim _BGW As New System.ComponentModel.BackgroundWorker
        _BGW.WorkerReportsProgress = False
        _BGW.WorkerSupportsCancellation = False
        AddHandler _BGW.DoWork, AddressOf _UPD.SearchUpdate
        AddHandler _UPD.FoundUpdate, AddressOf UpdateAvailable
        _BGW.RunWorkerAsync()

    End Sub

    ''' <summary>
    ''' Fired if an update is discovered by the updating thread.
    ''' </summary>
    ''' <param name="sender">Instance of _UPD</param>
    Private Sub UpdateAvailable(ByVal sender As Object)

        ' The dialog is shown on the form's own thread: under Mono, a window painted from the
        ' worker thread breaks the painting of both.
        Me.Invoke(New MethodInvoker(AddressOf RunUpdate))
    End Sub

    ''' <summary>
    ''' Fills the shared UpdateDialog with the application title, the updater's current version and
    ''' the _UPD instance, then shows it modally. Answering Yes closes the main window.
    ''' </summary>
    Private Sub RunUpdate()

        With UpdateDialog
            .ProgramName = My.Application.Info.Title
            .ProgramVersionText = My.Application.Info.Title + " " + _UPD.CurrentVersion.ToString
            .InfoLinkURL = "http://community.example/board/index.php?topic=7.0"
            .Updater = _UPD
            .Text = My.Application.Info.Title + " Update"

        End With
        If UpdateDialog.ShowDialog = Windows.Forms.DialogResult.Yes Then Me.Close()

    End Sub

#End Region
End Class
