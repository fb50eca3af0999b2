Imports Handling_Editor

''' <summary>Choosing a vehicle in a ribbon list loads its line of data\handling.dat.</summary>
Public Class VehicleTests

    ''' <summary>
    ''' Shows the default Main for the calling thread. Calling it inside Ui.Run gives each test a
    ''' fresh form.
    ''' </summary>
    Private Shared Function OpenMain() As Main
        Dim form As Main = Global.Handling_Editor.My.MyProject.Forms.Main
        Ui.Show(form)
        Return form
    End Function

    ''' <summary>
    ''' A pick loads the vehicle's line: field 1 goes to massetxt, 20 to trbias and 36 to TextBox5.
    ''' ButtonItem17's masse form shows fields 4 and 6. For example, BANSHEE at index k gives
    ''' massetxt "k.1".
    ''' </summary>
    <Fact>
    Public Sub ChoosingAVehicleFillsItsLineIntoTheBoxesAndMasse()
        Ui.Run(Sub()
                   Dim form As Main = OpenMain()
                   Ui.UseDataFolder(form)
                   Ui.Pick(form, "AutoCombo", "BANSHEE")
                   Dim line As Integer = form.ListBox1.Items.IndexOf("BANSHEE")
                   Assert.Equal(line & ".1", form.massetxt.Text)
                   Assert.Equal(line & ".20", form.trbias.Text)
                   Assert.Equal(line & ".36", form.TextBox5.Text)
                   Ui.Click(form, "HandlingTab")
                   Ui.Click(form, "ButtonItem17")
                   Dim masse As masse = Global.Handling_Editor.My.MyProject.Forms.masse
                   Assert.True(masse.Visible)
                   Assert.Equal(line & ".4", masse.xtxt.Text)
                   Assert.Equal(line & ".6", masse.ztxt.Text)

                   ' The masse form stays open, and a pick from BooteCombo refreshes its y box
                   ' with field 5.
                   Ui.Pick(form, "BooteCombo", "TUG")
                   line = form.ListBox1.Items.IndexOf("TUG")
                   Assert.Equal(line & ".1", form.massetxt.Text)
                   Assert.Equal(line & ".5", masse.ytxt.Text)
               End Sub)
    End Sub

    <Fact>
    Public Sub AShortLineFillsTheBoxesUpToTheMissingField()
        Ui.Run(Sub()
                   Dim form As Main = OpenMain()
                   Ui.UseDataFolder(form)
                   Ui.Pick(form, "RadCombo", "PCJ")
                   ' The data is rewritten with 20 fields per line. DODO fills boxes only up to
                   ' field 20. SuspensionForce (field 21) and TextBox5 (field 36) keep PCJ's
                   ' values from the first pick.
                   Ui.UseDataFolder(form, 20)
                   Ui.Pick(form, "FlugCombo", "DODO")
                   Dim line As Integer = form.ListBox1.Items.IndexOf("DODO")
                   Assert.Equal(line & ".20", form.trbias.Text)
                   Dim before As Integer = form.ListBox1.Items.IndexOf("PCJ")
                   Assert.Equal(before & ".21", form.SuspensionForce.Text)
                   Assert.Equal(before & ".36", form.TextBox5.Text)
               End Sub)
    End Sub

    <Fact>
    Public Sub ANameMissingFromTheVehicleListChangesNoBox()
        Ui.Run(Sub()
                   Dim form As Main = OpenMain()
                   Ui.UseDataFolder(form)
                   Ui.Pick(form, "AutoCombo", "COMET")
                   ' The name is added to the combo but not to ListBox1. Picking it must leave
                   ' COMET's values in every box.
                   form.AutoCombo.Items.Add("NOTINLIST")
                   Ui.Pick(form, "AutoCombo", "NOTINLIST")
                   Dim line As Integer = form.ListBox1.Items.IndexOf("COMET")
                   Assert.Equal(line & ".1", form.massetxt.Text)
                   Assert.Equal(line & ".36", form.TextBox5.Text)
               End Sub)
    End Sub

    <Fact>
    Public Sub AMissingDataFileIsReported()
        Ui.Run(Sub()
                   Dim form As Main = OpenMain()
                   ' The data file is deleted right after it is made. A pick must show a single
                   ' box starting "Fehler beim laden: ".
                   IO.File.Delete(IO.Path.Combine(Ui.UseDataFolder(form), "data", "handling.dat"))
                   Dim said = Ui.Pick(form, "AutoCombo", "COMET")
                   Assert.StartsWith("Fehler beim laden: ", Assert.Single(said))
               End Sub)
    End Sub

    <Fact>
    Public Sub SonstigesLeavesTextBox3To5AsTheyWere()
        Ui.Run(Sub()
                   Dim form As Main = OpenMain()
                   Ui.UseDataFolder(form)
                   Ui.Pick(form, "AutoCombo", "TAXI")
                   ' A SonstigesCombo pick fills TextBox2 with field 33. TextBox3 (34) and
                   ' TextBox5 (36) keep TAXI's values.
                   Ui.Pick(form, "SonstigesCombo", "SUBWAY")
                   Dim line As Integer = form.ListBox1.Items.IndexOf("SUBWAY")
                   Assert.Equal(line & ".33", form.TextBox2.Text)
                   Dim before As Integer = form.ListBox1.Items.IndexOf("TAXI")
                   Assert.Equal(before & ".34", form.TextBox3.Text)
                   Assert.Equal(before & ".36", form.TextBox5.Text)
               End Sub)
    End Sub

    <Fact>
    Public Sub TheViewerShowsThePictureAndTakesItsSize()
        Ui.Run(Sub()
                   Dim form As Main = OpenMain()
                   Ui.UseDataFolder(form)
                   Ui.Pick(form, "AutoCombo", "ADMIRAL")
                   ' The viewer (ButtonItem15) shows a 400 by 240 picture. Its client area must be
                   ' the picture box size plus 10 in each dimension.
                   Ui.Click(form, "ButtonItem15")
                   Dim viewer As viewer = Global.Handling_Editor.My.MyProject.Forms.viewer
                   Assert.True(viewer.Visible)
                   Assert.Equal(New Size(400, 240), viewer.PictureBox1.Image.Size)
                   Assert.Equal(New Size(viewer.PictureBox1.Width + 10, viewer.PictureBox1.Height + 10), viewer.ClientSize)
               End Sub)
    End Sub

    <Fact>
    Public Sub BeendenClosesTheEditor()
        Ui.Run(Sub()
                   Dim form As Main = OpenMain()
                   ' ButtonItem13 must close Main, leaving it disposed.
                   Ui.Click(form, "ButtonItem13")
                   Assert.True(form.IsDisposed)
               End Sub)
    End Sub
End Class
