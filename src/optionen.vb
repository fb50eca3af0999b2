''' <summary>
''' Options form for the update-on-load check and a stored directory path. The load handler fills
''' the controls from My.Settings, and the buttons write the settings back and save them.
''' </summary>
Public Class optionen

    Private Sub KryptonButton1_Click(ByVal sender As Object, ByVal e As EventArgs) Handles KryptonButton1.Click
        If KryptonRadioButton1.Checked = True Then
            ' Comparing Checked with "True" yields True when the button is checked, and that
            ' result is stored.
            My.Settings.Check4UpdateOnLoad = KryptonRadioButton1.Checked = "True"
            My.Settings.Save()
        Else
            My.Settings.Check4UpdateOnLoad = KryptonRadioButton2.Checked = "False"
            My.Settings.Save()
        End If
    End Sub

    Private Sub KryptonButton3_Click(ByVal sender As Object, ByVal e As EventArgs) Handles KryptonButton3.Click
        ' An empty box opens the folder dialog and saves its path, while a filled box starts the
        ' typed path.
        If KryptonTextBox1.Text = "" Then
            Main.Verzeichnis.ShowDialog()
            My.Settings.Verz = Main.Verzeichnis.SelectedPath
            My.Settings.Save()
        Else
            System.Diagnostics.Process.Start(KryptonTextBox1.Text)
        End If
    End Sub

    Private Sub optionen_Load(ByVal sender As Object, ByVal e As EventArgs) Handles Me.Load
        KryptonTextBox1.Text = My.Settings.Verz
        ' Only the exact value "False" selects the second button, and any other value selects the
        ' first.
        If My.Settings.Check4UpdateOnLoad = "False" Then
            KryptonRadioButton2.Checked = True
        Else
            KryptonRadioButton1.Checked = True
        End If
    End Sub
End Class
