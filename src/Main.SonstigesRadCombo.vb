' Two click handlers fill the handling text boxes from data\handling.dat when a vehicle name is
' picked in one of two combo boxes. Each handler copies the chosen name into ListBox1 and reads
' the whole file from the current directory. It then uses ListBox1's selected index as the line
' number, so the file's lines must be in the same order as ListBox1's items. That line is split
' into fields, which go into the text boxes in a fixed order, and then a preview image is chosen
' by name.
Imports System.IO

Partial Public Class Main
    Inherits DevComponents.DotNetBar.Office2007RibbonForm

    Private Sub SonstigesCombo_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SonstigesCombo.Click
        ' The index selected here decides which line of handling.dat is loaded.
        ListBox1.SelectedItem = SonstigesCombo.SelectedItem
        Me.Show()
        ' Any failure below is reported. Fields already set keep their new values, and the rest
        ' keep the previous vehicle's values.
        Try
            ' Die Textdatei in einem Array einlesen
            Dim lines() As String = IO.File.ReadAllLines(CurDir() & "\data\handling.dat")
            Dim line As String = lines(ListBox1.SelectedIndex)
            ' Die Zeile anhand des vereinbarten Trennzeichens trennen
            Dim fields As Object = Split(line, "   ")

            ' fields(0) holds the name and is not shown. This handler needs at least 34 fields,
            ' and the first missing index jumps to the Catch.
            massetxt.Text = fields(1)
            dragtxt.Text = fields(2)
            supertxt.Text = fields(3)
            masse.xtxt.Text = fields(4)
            masse.ytxt.Text = fields(5)
            masse.ztxt.Text = fields(6)
            driverbiastxt.Text = fields(7)
            drivergearstxt.Text = fields(8)
            dirverforcetxt.Text = fields(9)
            inertiatxt.Text = fields(10)
            kmhtxt.Text = fields(11)
            Brakeforcetxt.Text = fields(12)
            Brakebiastxt.Text = fields(13)
            thbtxt.Text = fields(14)
            locktxt.Text = fields(15)
            trcurvemax.Text = fields(16)
            trcurvemin.Text = fields(17)
            trcurvelat.Text = fields(18)
            trspring.Text = fields(19)
            trbias.Text = fields(20)
            SuspensionForce.Text = fields(21)
            SCompDamp.Text = fields(22)
            SRebound.Text = fields(23)
            upperlimit.Text = fields(24)
            lowerlimit.Text = fields(25)
            raise.Text = fields(26)
            sbias.Text = fields(27)
            colision.Text = fields(28)
            waffe.Text = fields(29)
            deform.Text = fields(30)
            motor.Text = fields(31)
            TextBox1.Text = fields(32)
            TextBox2.Text = fields(33)
        Catch
            MessageBox.Show("Fehler beim laden: " & Err.Description, "Fehler")
        End Try
        ' This runs after the Try, so the image is still set when loading failed. Any other name
        ' keeps the previous image.
        If SonstigesCombo.SelectedItem = "SUBWAY" Then
            viewer.PictureBox1.Image = My.Resources.subway
        ElseIf SonstigesCombo.SelectedItem = "CABLECAR" Then
            viewer.PictureBox1.Image = My.Resources.nicht
        End If
    End Sub

    Private Sub RadCombo_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadCombo.Click
        ListBox1.SelectedItem = RadCombo.SelectedItem
        Me.Show()
        Try
            ' Die Textdatei in einem Array einlesen
            Dim lines() As String = IO.File.ReadAllLines(CurDir() & "\data\handling.dat")
            ' Same lookup as in SonstigesCombo_Click, so ListBox1 and the file must line up here
            ' too.
            Dim line As String = lines(ListBox1.SelectedIndex)
            ' Die Zeile anhand des vereinbarten Trennzeichens trennen
            Dim fields As Object = Split(line, "   ")

            massetxt.Text = fields(1)
            dragtxt.Text = fields(2)
            supertxt.Text = fields(3)
            masse.xtxt.Text = fields(4)
            masse.ytxt.Text = fields(5)
            masse.ztxt.Text = fields(6)
            driverbiastxt.Text = fields(7)
            drivergearstxt.Text = fields(8)
            dirverforcetxt.Text = fields(9)
            inertiatxt.Text = fields(10)
            kmhtxt.Text = fields(11)
            Brakeforcetxt.Text = fields(12)
            Brakebiastxt.Text = fields(13)
            thbtxt.Text = fields(14)
            locktxt.Text = fields(15)
            trcurvemax.Text = fields(16)
            trcurvemin.Text = fields(17)
            trcurvelat.Text = fields(18)
            trspring.Text = fields(19)
            trbias.Text = fields(20)
            SuspensionForce.Text = fields(21)
            SCompDamp.Text = fields(22)
            SRebound.Text = fields(23)
            upperlimit.Text = fields(24)
            lowerlimit.Text = fields(25)
            raise.Text = fields(26)
            sbias.Text = fields(27)
            colision.Text = fields(28)
            waffe.Text = fields(29)
            deform.Text = fields(30)
            motor.Text = fields(31)
            TextBox1.Text = fields(32)
            TextBox2.Text = fields(33)
            ' Only this handler reads fields 34 to 36, so it needs at least 37 fields. After a
            ' SonstigesCombo pick, TextBox3 to TextBox5 keep their earlier values.
            TextBox3.Text = fields(34)
            TextBox4.Text = fields(35)
            TextBox5.Text = fields(36)
        Catch
            MessageBox.Show("Fehler beim laden: " & Err.Description, "Fehler")
        End Try
        ' This check does not depend on the load succeeding. An unlisted name leaves
        ' viewer.PictureBox1 showing the previous picture.
        If RadCombo.SelectedItem = "FAGGIO" Then
            viewer.PictureBox1.Image = My.Resources.faggio
        ElseIf RadCombo.SelectedItem = "HELLFURY" Then
            viewer.PictureBox1.Image = My.Resources.hellfury
        ElseIf RadCombo.SelectedItem = "NRG900" Then
            viewer.PictureBox1.Image = My.Resources.nrg900
        ElseIf RadCombo.SelectedItem = "PCJ" Then
            viewer.PictureBox1.Image = My.Resources.pcj
        ElseIf RadCombo.SelectedItem = "SANCHEZ" Then
            viewer.PictureBox1.Image = My.Resources.sanchez
        ElseIf RadCombo.SelectedItem = "ZOMBIE" Then
            viewer.PictureBox1.Image = My.Resources.zombie
        End If
    End Sub
End Class
