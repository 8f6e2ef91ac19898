' Stand-in for the TurboActivate licence library, which no registry serves. It holds only the
' member that the program reads (ActivateTA.vb); it checks and grants nothing.
Public Class TurboActivate
    Public Shared VersionGUID As String = ""
End Class
