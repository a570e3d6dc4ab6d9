' Stands in for Google.Apis.Drive.v3 (not served by any registry): the Drive service the program declares.
Namespace Google.Apis.Drive.v3
    Public Class DriveService
    End Class
End Namespace
