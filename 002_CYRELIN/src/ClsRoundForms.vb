''' <summary>
''' Rounds the corners of a whole form, the way ClsRoundObjetos rounds a control.
''' </summary>
Public Class ClsRoundForms

    ''' <summary>
    ''' A Form has the Width, Height and Region that ClsRoundObjetos.ArredondaObjetos reads, so the
    ''' same outline is used for forms and controls.
    ''' </summary>
    Public Shared Sub ArredondaForm(ByVal Frm As Form)
        ClsRoundObjetos.ArredondaObjetos(Frm)
    End Sub

End Class
