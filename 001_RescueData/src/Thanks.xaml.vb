''' <summary>
''' Code-behind for the Thanks window; declares no members of its own.
''' </summary>
Public Class Thanks

End Class
