Imports System.IO

Partial Public Class Main
    Inherits DevComponents.DotNetBar.Office2007RibbonForm

    ''' <summary>
    ''' Loads the selected vehicle's handling.dat line into the edit fields, then sets the preview
    ''' picture. Fills values only up to index 33.
    ''' </summary>
    Private Sub SonstigesCombo_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SonstigesCombo.Click
        ' The list box index is used as the line number in handling.dat, so the list order must
        ' match the file's line order. An item not in the list gives index -1, which fails inside
        ' the Try.
        ListBox1.SelectedItem = SonstigesCombo.SelectedItem
        Me.Show()
        ' Any failure below is reported. Fields already set keep their new values, and the rest
        ' keep the previous vehicle's values.
        Try
            ' Die Textdatei in einem Array einlesen
            Dim filename() As String = IO.File.ReadAllLines(CurDir() & "\data\handling.dat")
            Dim vehiclecode As String = filename(ListBox1.SelectedIndex)
            ' Die Zeile anhand des vereinbarten Trennzeichens trennen
            Dim NameParts As Object = Split(vehiclecode, "   ")

            ' Index 0 is not copied into any field.
            massetxt.Text = NameParts(1)
            dragtxt.Text = NameParts(2)
            supertxt.Text = NameParts(3)
            ' Indexes 4 to 6 go to three fields on masse rather than on this form.
            masse.xtxt.Text = NameParts(4)
            masse.ytxt.Text = NameParts(5)
            masse.ztxt.Text = NameParts(6)
            driverbiastxt.Text = NameParts(7)
            drivergearstxt.Text = NameParts(8)
            dirverforcetxt.Text = NameParts(9)
            inertiatxt.Text = NameParts(10)
            kmhtxt.Text = NameParts(11)
            Brakeforcetxt.Text = NameParts(12)
            Brakebiastxt.Text = NameParts(13)
            thbtxt.Text = NameParts(14)
            locktxt.Text = NameParts(15)
            trcurvemax.Text = NameParts(16)
            trcurvemin.Text = NameParts(17)
            trcurvelat.Text = NameParts(18)
            trspring.Text = NameParts(19)
            trbias.Text = NameParts(20)
            SuspensionForce.Text = NameParts(21)
            SCompDamp.Text = NameParts(22)
            SRebound.Text = NameParts(23)
            upperlimit.Text = NameParts(24)
            lowerlimit.Text = NameParts(25)
            raise.Text = NameParts(26)
            sbias.Text = NameParts(27)
            colision.Text = NameParts(28)
            waffe.Text = NameParts(29)
            deform.Text = NameParts(30)
            motor.Text = NameParts(31)
            TextBox1.Text = NameParts(32)
            TextBox2.Text = NameParts(33)
        Catch
            MessageBox.Show("Fehler beim laden: " & Err.Description, "Fehler")
        End Try
        ' A name with no match here leaves the previous picture in place.
        If SonstigesCombo.SelectedItem = "SUBWAY" Then
            viewer.PictureBox1.Image = My.Resources.subway
        ElseIf SonstigesCombo.SelectedItem = "CABLECAR" Then
            viewer.PictureBox1.Image = My.Resources.nicht
        End If
    End Sub

    ''' <summary>
    ''' Same loading as SonstigesCombo_Click, but fills values up to index 36.
    ''' </summary>
    Private Sub RadCombo_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadCombo.Click
        ' The list order must match the file's line order, because the index is used as the line
        ' number.
        ListBox1.SelectedItem = RadCombo.SelectedItem
        Me.Show()
        Try
            ' Die Textdatei in einem Array einlesen
            Dim filename() As String = IO.File.ReadAllLines(CurDir() & "\data\handling.dat")
            Dim vehiclecode As String = filename(ListBox1.SelectedIndex)
            ' Die Zeile anhand des vereinbarten Trennzeichens trennen
            Dim NameParts As Object = Split(vehiclecode, "   ")

            massetxt.Text = NameParts(1)
            dragtxt.Text = NameParts(2)
            supertxt.Text = NameParts(3)
            masse.xtxt.Text = NameParts(4)
            masse.ytxt.Text = NameParts(5)
            masse.ztxt.Text = NameParts(6)
            driverbiastxt.Text = NameParts(7)
            drivergearstxt.Text = NameParts(8)
            dirverforcetxt.Text = NameParts(9)
            inertiatxt.Text = NameParts(10)
            kmhtxt.Text = NameParts(11)
            Brakeforcetxt.Text = NameParts(12)
            Brakebiastxt.Text = NameParts(13)
            thbtxt.Text = NameParts(14)
            locktxt.Text = NameParts(15)
            trcurvemax.Text = NameParts(16)
            trcurvemin.Text = NameParts(17)
            trcurvelat.Text = NameParts(18)
            trspring.Text = NameParts(19)
            trbias.Text = NameParts(20)
            SuspensionForce.Text = NameParts(21)
            SCompDamp.Text = NameParts(22)
            SRebound.Text = NameParts(23)
            upperlimit.Text = NameParts(24)
            lowerlimit.Text = NameParts(25)
            raise.Text = NameParts(26)
            sbias.Text = NameParts(27)
            colision.Text = NameParts(28)
            waffe.Text = NameParts(29)
            deform.Text = NameParts(30)
            motor.Text = NameParts(31)
            TextBox1.Text = NameParts(32)
            TextBox2.Text = NameParts(33)
            ' Only this handler sets TextBox3 to TextBox5. Choosing from SonstigesCombo leaves
            ' their old values.
            TextBox3.Text = NameParts(34)
            TextBox4.Text = NameParts(35)
            TextBox5.Text = NameParts(36)
        Catch
            MessageBox.Show("Fehler beim laden: " & Err.Description, "Fehler")
        End Try
        ' A name with no match here leaves the previous picture in place.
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
