Imports DevComponents.DotNetBar.Controls
Imports DevComponents.DotNetBar
Imports IO = System.IO

Partial Public Class Main
    Inherits DevComponents.DotNetBar.Office2007RibbonForm

    Private Sub BooteCombo_Click(ByVal sender As Object, ByVal e As EventArgs) Handles BooteCombo.Click
        ' This must run before SelectedIndex is read below, because it moves the list to the entry
        ' whose text equals the chosen combo item.
        ListBox1.SelectedItem = BooteCombo.SelectedItem
        Me.Show()

        Try
            ' The path is built from the process's current directory, not the executable's folder. The
            ' file is read again on every click.
            Dim sites As String() = IO.File.ReadAllLines(CurDir() + "\data\handling.dat")
            ' Declared as Object, so array(n) is resolved by late binding and needs Option Strict
            ' Off.
            Dim array As Object
            ' SelectedIndex doubles as the line number in handling.dat, so the list entries must
            ' stay in the same order as the file's lines. If no entry matched, the index is -1,
            ' the lookup throws, and every box keeps its previous text.
            Dim zeile = sites(ListBox1.SelectedIndex)
            ' This splits on exactly three spaces. "NAME   1.5   2" gives {"NAME", "1.5", "2"}. A
            ' wider gap produces empty fields and shifts every later index.
            array = Split(zeile, "   ")
            ' Field 0 is never copied. Fields 1 to 36 fill the boxes in file order. On a short
            ' line, the first missing index throws, so boxes before it show the new line and boxes
            ' after it keep the old values.
            massetxt.Text = array(1)
            dragtxt.Text = array(2)
            supertxt.Text = array(3)
            ' Fields 4 to 6 go into boxes on masse, not on this form.
            masse.xtxt.Text = array(4)
            masse.ytxt.Text = array(5)
            masse.ztxt.Text = array(6)
            driverbiastxt.Text = array(7)
            drivergearstxt.Text = array(8)
            dirverforcetxt.Text = array(9)
            inertiatxt.Text = array(10)
            kmhtxt.Text = array(11)
            Brakeforcetxt.Text = array(12)
            Brakebiastxt.Text = array(13)
            thbtxt.Text = array(14)
            locktxt.Text = array(15)
            trcurvemax.Text = array(16)
            trcurvemin.Text = array(17)
            trcurvelat.Text = array(18)
            trspring.Text = array(19)
            trbias.Text = array(20)
            SuspensionForce.Text = array(21)
            SCompDamp.Text = array(22)
            SRebound.Text = array(23)
            upperlimit.Text = array(24)
            lowerlimit.Text = array(25)
            raise.Text = array(26)
            sbias.Text = array(27)
            colision.Text = array(28)
            waffe.Text = array(29)
            deform.Text = array(30)
            motor.Text = array(31)
            TextBox1.Text = array(32)
            TextBox2.Text = array(33)
            TextBox3.Text = array(34)
            TextBox4.Text = array(35)
            TextBox5.Text = array(36)
        Catch
            MessageBox.Show("Fehler beim laden: " & Err.Description, "Fehler")
        End Try
        ' A name with no branch here leaves the previous picture in the viewer.
        If BooteCombo.SelectedItem = "DINGHY" Then
            viewer.PictureBox1.Image = My.Resources.dinghy
        ElseIf BooteCombo.SelectedItem = "MARQUIS" Then
            viewer.PictureBox1.Image = My.Resources.marquis
        ElseIf BooteCombo.SelectedItem = "PREDATOR" Then
            viewer.PictureBox1.Image = My.Resources.predator
        ElseIf BooteCombo.SelectedItem = "REEFER" Then
            viewer.PictureBox1.Image = My.Resources.reefer
        ElseIf BooteCombo.SelectedItem = "SQUALO" Then
            viewer.PictureBox1.Image = My.Resources.squalo
        ElseIf BooteCombo.SelectedItem = "TROPIC" Then
            viewer.PictureBox1.Image = My.Resources.tropic
        ElseIf BooteCombo.SelectedItem = "TUG" Then
            ' TUG maps to the resource named tuga.
            viewer.PictureBox1.Image = My.Resources.tuga
        ElseIf BooteCombo.SelectedItem = "JETMAX" Then
            viewer.PictureBox1.Image = My.Resources.jetmax
        End If

    End Sub

    ''' <summary>
    ''' Reads the file and fills the fields exactly as the boat handler does; only the picture
    ''' choice differs.
    ''' </summary>
    Private Sub FlugCombo_Click(ByVal sender As Object, ByVal e As EventArgs) Handles FlugCombo.Click
        ListBox1.SelectedItem = FlugCombo.SelectedItem
        Me.Show()

        Try
            Dim sites As String() = IO.File.ReadAllLines(CurDir() + "\data\handling.dat")
            Dim array As Object
            Dim zeile = sites(ListBox1.SelectedIndex)
            array = Split(zeile, "   ")
            massetxt.Text = array(1)
            dragtxt.Text = array(2)
            supertxt.Text = array(3)
            masse.xtxt.Text = array(4)
            masse.ytxt.Text = array(5)
            masse.ztxt.Text = array(6)
            driverbiastxt.Text = array(7)
            drivergearstxt.Text = array(8)
            dirverforcetxt.Text = array(9)
            inertiatxt.Text = array(10)
            kmhtxt.Text = array(11)
            Brakeforcetxt.Text = array(12)
            Brakebiastxt.Text = array(13)
            thbtxt.Text = array(14)
            locktxt.Text = array(15)
            trcurvemax.Text = array(16)
            trcurvemin.Text = array(17)
            trcurvelat.Text = array(18)
            trspring.Text = array(19)
            trbias.Text = array(20)
            SuspensionForce.Text = array(21)
            SCompDamp.Text = array(22)
            SRebound.Text = array(23)
            upperlimit.Text = array(24)
            lowerlimit.Text = array(25)
            raise.Text = array(26)
            sbias.Text = array(27)
            colision.Text = array(28)
            waffe.Text = array(29)
            deform.Text = array(30)
            motor.Text = array(31)
            TextBox1.Text = array(32)
            TextBox2.Text = array(33)
            TextBox3.Text = array(34)
            TextBox4.Text = array(35)
            TextBox5.Text = array(36)
        Catch
            MessageBox.Show("Fehler beim laden: " & Err.Description, "Fehler")
        End Try
        ' Every aircraft branch assigns the same resource, nicht. A name not listed keeps the
        ' previous picture.
        If FlugCombo.SelectedItem = "ANNHIL" Then
            viewer.PictureBox1.Image = My.Resources.nicht
        ElseIf FlugCombo.SelectedItem = "MAVERICK" Then
            viewer.PictureBox1.Image = My.Resources.nicht
        ElseIf FlugCombo.SelectedItem = "POLMAV" Then
            viewer.PictureBox1.Image = My.Resources.nicht
        ElseIf FlugCombo.SelectedItem = "TOURMAV" Then
            viewer.PictureBox1.Image = My.Resources.nicht
        ElseIf FlugCombo.SelectedItem = "ANDROM" Then
            viewer.PictureBox1.Image = My.Resources.nicht
        ElseIf FlugCombo.SelectedItem = "DODO" Then
            viewer.PictureBox1.Image = My.Resources.nicht
        ElseIf FlugCombo.SelectedItem = "FIGHTER" Then
            viewer.PictureBox1.Image = My.Resources.nicht
        End If

    End Sub

End Class
