Partial Public Class ClsIdioma
    ''' <summary>
    ''' Shared fields, so every reader sees whichever value was assigned last.
    ''' </summary>
    Public Shared decimalSeparator As String = ""
    Public Shared NumberDecimalSeparator As String = ""
    ' The program's file version (AssemblyFileVersion, from the project's Version), shown in the titles.
    Public Shared FileVersion As String = CType(Attribute.GetCustomAttribute(GetType(ClsIdioma).Assembly, GetType(Reflection.AssemblyFileVersionAttribute)), Reflection.AssemblyFileVersionAttribute).Version


End Class
