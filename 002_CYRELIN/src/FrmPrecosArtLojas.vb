''' <summary>
''' Controls and layout for this form come from its designer partial.
''' </summary>
Public Class FrmPrecosArtLojas

End Class
