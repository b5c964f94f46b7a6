''' <summary>
''' Holds one shared, parameterless procedure that callers invoke without creating an instance.
''' </summary>
Public Class ClsAlterarEstruturas
    Public Shared Sub Alterar_Tabelas()


    End Sub
End Class
