''' <summary>
''' A TextBox whose Text set from code clears Modified, as the property is documented: Modified
''' tells of a change by the user since the contents were last set. Mono's TextBoxBase keeps Modified
''' as it was when Text is set, so once a box had been typed in, loading another value left it True
''' and typing again raised no ModifiedChanged, so the screen showed no GRAVAR. A screen's box is of
''' this class when its designer's New line makes it one; clearing Modified raises ModifiedChanged,
''' so the screen's handler of that event also runs when a value is loaded into a box typed in before.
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
