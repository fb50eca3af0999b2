Imports Handling_Editor

Public Class MainFormTests

    <Fact>
    Public Sub OpensWithRibbonVehicleListAndStatus()
        Ui.Run(Sub()
                   Dim form As Main = Global.Handling_Editor.My.MyProject.Forms.Main
                   Ui.Show(form)
                   Assert.True(Ui.Find(form, "StartTab").Visible)
                   Assert.Equal("Handling", Ui.Find(form, "HandlingTab").Text)
                   Assert.True(form.RibbonPanel1.Visible)
                   ' The form lists 126 vehicles on open. UseDataFolder writes one data line per
                   ' item, so line indexes in other tests follow this list.
                   Assert.Equal(126, form.ListBox1.Items.Count)
                   Assert.Equal("nicht modifizierbar!", form.statuslbl.Text)
               End Sub)
    End Sub
End Class
