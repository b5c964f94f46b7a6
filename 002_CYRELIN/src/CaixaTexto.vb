''' <summary>
''' A TextBox whose Text set from code clears Modified, as the property is documented: Modified
''' tells of a change by the user since the contents were last set. Mono's TextBoxBase keeps Modified
''' as it was when Text is set, so once a box had been typed in, loading another value left it True
''' and typing again raised no ModifiedChanged: a password changed alone after a user was loaded
''' again showed no GRAVAR. The password boxes of FrmUtilizadoresV2 and FrmOperadoresV2 are of this
''' class; clearing Modified raises ModifiedChanged, which their ValueChanged already takes.
''' </summary>
Public Class CaixaTexto
    Inherits TextBox

    Public Overrides Property Text As String
        Get
            Return MyBase.Text
        End Get
        Set(value As String)
            MyBase.Text = value
            Modified = False
        End Set
    End Property
End Class
