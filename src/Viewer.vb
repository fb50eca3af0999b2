''' <summary>
''' Resizes the form to its picture box plus a 10-pixel margin.
''' </summary>
Public Class viewer

    Private Sub PictureBox1_SizeChanged(sender As Object, e As EventArgs) Handles PictureBox1.SizeChanged
        Me.ClientSize = New Size(PictureBox1.Width + 10, PictureBox1.Height + 10)
    End Sub
End Class
