' Loads one vehicle's handling values into the editor when a boat or aircraft entry is clicked in
' its combo box. Both handlers take the same path: copy the combo choice into ListBox1, show the
' form, read data\handling.dat under the current directory, and take the line whose index equals
' ListBox1's selected index. That line is split on three-space runs, and fields 1 to 36 are copied
' into text boxes on this form and on masse. The viewer picture is then set from the chosen name,
' so ListBox1 must list vehicles in the same order as the file's lines.
Imports IO = System.IO

Partial Public Class Main
    Inherits DevComponents.DotNetBar.Office2007RibbonForm

    ''' <summary>
    ''' Handler for the boat combo; a name not matched below leaves the viewer image unchanged.
    ''' </summary>
    Private Sub BooteCombo_Click(ByVal sender As Object, ByVal e As EventArgs) Handles BooteCombo.Click
        ' Going through ListBox1 turns the name into a line number, because the file is indexed by
        ' ListBox1.SelectedIndex and not by the combo's own index.
        ListBox1.SelectedItem = BooteCombo.SelectedItem
        Me.Show()

        Try
            ' The file is read again on every click, and its path depends on the process's current
            ' directory, not on the executable's folder.
            Dim lines As String() = IO.File.ReadAllLines(CurDir() + "\data\handling.dat")
            ' Declared as Object, so fields(n) is resolved by late binding and needs Option Strict
            ' Off.
            Dim fields As Object
            ' With no selection in ListBox1, SelectedIndex is -1 and this indexing throws, which
            ' the Catch below reports.
            Dim zeile = lines(ListBox1.SelectedIndex)
            ' Split treats the whole three-space string as one delimiter, so "X   1.5   2" gives
            ' fields(0) = "X", fields(1) = "1.5" and fields(2) = "2"; fields(0) is never copied to
            ' a box.
            fields = Split(zeile, "   ")
            ' The assignments run in order, so a line with fewer than 37 fields fills the boxes up
            ' to the missing index and then jumps to Catch, leaving the later boxes with their old
            ' values.
            massetxt.Text = fields(1)
            dragtxt.Text = fields(2)
            supertxt.Text = fields(3)
            ' Fields 4 to 6 go to boxes on the masse form rather than on this one.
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
            TextBox3.Text = fields(34)
            TextBox4.Text = fields(35)
            TextBox5.Text = fields(36)
        Catch
            ' Err.Description holds the caught exception's message, and the picture update below
            ' still runs after a failure.
            MessageBox.Show("Fehler beim laden: " & Err.Description, "Fehler")
        End Try
        ' Matching uses the exact name string, and TUG maps to the resource named tuga.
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
            viewer.PictureBox1.Image = My.Resources.tuga
        ElseIf BooteCombo.SelectedItem = "JETMAX" Then
            viewer.PictureBox1.Image = My.Resources.jetmax
        End If

    End Sub

    ''' <summary>
    ''' Does the same load as BooteCombo_Click but is driven by FlugCombo, so a change to the field
    ''' mapping must be made in both handlers.
    ''' </summary>
    Private Sub FlugCombo_Click(ByVal sender As Object, ByVal e As EventArgs) Handles FlugCombo.Click
        ListBox1.SelectedItem = FlugCombo.SelectedItem
        Me.Show()

        Try
            Dim lines As String() = IO.File.ReadAllLines(CurDir() + "\data\handling.dat")
            Dim fields As Object
            Dim zeile = lines(ListBox1.SelectedIndex)
            fields = Split(zeile, "   ")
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
            TextBox3.Text = fields(34)
            TextBox4.Text = fields(35)
            TextBox5.Text = fields(36)
        Catch
            MessageBox.Show("Fehler beim laden: " & Err.Description, "Fehler")
        End Try
        ' Every listed aircraft name gets the same nicht image, and names outside this list keep
        ' the current picture.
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
