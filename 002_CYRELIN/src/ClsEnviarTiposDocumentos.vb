''' <summary>
''' Declares no members, so it sends nothing and holds no state.
''' </summary>
Public Class ClsEnviarTiposDocumentos

End Class
