''' <summary>
''' Has no members, so referencing it gives access to nothing.
''' </summary>
Public Class ClsRelease
End Class
