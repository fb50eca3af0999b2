''' <summary>
''' Declares the masse class; this declaration adds no members or behaviour.
''' </summary>
Public Class masse

End Class
