Public NotInheritable Class StartScreen

    ''' <summary>
    ''' Timer1 starts enabled at creation with the default 100 ms interval; its first tick hides
    ''' the screen and stops it.
    ''' </summary>
    Private Sub Timer1_Tick(ByVal sender As Object, ByVal e As EventArgs) Handles Timer1.Tick
        Timer1.Stop()
        Me.Hide()
    End Sub
End Class
