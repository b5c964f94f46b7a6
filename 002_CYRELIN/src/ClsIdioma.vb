Partial Public Class ClsIdioma
    ''' <summary>
    ''' Shared fields, so every reader sees whichever value was assigned last.
    ''' </summary>
    Public Shared decimalSeparator As String = ""
    Public Shared NumberDecimalSeparator As String = ""
    Public Shared FileVersion As String = ""


End Class
