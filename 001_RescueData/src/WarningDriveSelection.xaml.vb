''' <summary>
''' Code-behind for the WarningDriveSelection window; declares no members of its own.
''' </summary>
Public Class WarningDriveSelection

End Class
