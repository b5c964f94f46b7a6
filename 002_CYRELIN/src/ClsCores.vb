Imports Microsoft.VisualBasic.PowerPacks

''' <summary>
''' Fixed colour theme as shared setters. Each overload sets one property of one control or shape to
''' one RGB value. The values are repeated literally in every overload, so changing a theme colour
''' means editing each overload that carries it. Passing Nothing throws NullReferenceException.
''' </summary>
Public Class ClsCores

#Region "Cores Texto"

    'VERMELHO FORTE
    Public Shared Sub CorTextos_Vermelho(NomeObjeto As Panel)
        ' 196,34,33 is the theme's one red. It is used unchanged for text, background, border and
        ' the VermelhoEditar variants.
        NomeObjeto.ForeColor = Color.FromArgb(196, 34, 33)
    End Sub
    Public Shared Sub CorTextos_Vermelho(NomeObjeto As PictureBox)
        NomeObjeto.ForeColor = Color.FromArgb(196, 34, 33)
    End Sub
    Public Shared Sub CorTextos_Vermelho(NomeObjeto As Label)
        NomeObjeto.ForeColor = Color.FromArgb(196, 34, 33)
    End Sub
    Public Shared Sub CorTextos_Vermelho(NomeObjeto As TextBox)
        NomeObjeto.ForeColor = Color.FromArgb(196, 34, 33)
    End Sub
    Public Shared Sub CorTextos_Vermelho(NomeObjeto As Button)
        NomeObjeto.ForeColor = Color.FromArgb(196, 34, 33)
    End Sub

    'PRETO FORTE
    Public Shared Sub CorTextos_Preto(NomeObjeto As Panel)
        NomeObjeto.ForeColor = Color.FromArgb(56, 61, 67)
    End Sub
    Public Shared Sub CorTextos_Preto(NomeObjeto As PictureBox)
        NomeObjeto.ForeColor = Color.FromArgb(56, 61, 67)
    End Sub
    Public Shared Sub CorTextos_Preto(NomeObjeto As Label)
        NomeObjeto.ForeColor = Color.FromArgb(56, 61, 67)
    End Sub
    Public Shared Sub CorTextos_Preto(NomeObjeto As TextBox)
        NomeObjeto.ForeColor = Color.FromArgb(56, 61, 67)
    End Sub
    Public Shared Sub CorTextos_Preto(NomeObjeto As Button)
        NomeObjeto.ForeColor = Color.FromArgb(56, 61, 67)
    End Sub

    'PRETO MUIITOOOO FORTE

    Public Shared Sub CorTextos_PretoMAX(NomeObjeto As Label)
        ' Pure black, 0,0,0. The background PretoMAX is 36,40,43, not black.
        NomeObjeto.ForeColor = Color.FromArgb(0, 0, 0)
    End Sub

    'CINZA CLARO
    Public Shared Sub CorTextos_Cinza(NomeObjeto As Panel)
        ' Same 241,241,241 as CorFundo_Cinza and CorBorder_Cinza, so this text does not stand out
        ' on a Cinza background.
        NomeObjeto.ForeColor = Color.FromArgb(241, 241, 241)
    End Sub
    Public Shared Sub CorTextos_Cinza(NomeObjeto As PictureBox)
        NomeObjeto.ForeColor = Color.FromArgb(241, 241, 241)
    End Sub
    Public Shared Sub CorTextos_Cinza(NomeObjeto As Label)
        NomeObjeto.ForeColor = Color.FromArgb(241, 241, 241)
    End Sub
    Public Shared Sub CorTextos_Cinza(NomeObjeto As TextBox)
        NomeObjeto.ForeColor = Color.FromArgb(241, 241, 241)
    End Sub

    'CINZA MENU
    Public Shared Sub CorTextos_CinzaMenuLateral(NomeObjeto As Button)
        ' Light grey 209,211,212. It pairs with the 51,55,60 background of
        ' CorFundo_CinzaMenuLateral.
        NomeObjeto.ForeColor = Color.FromArgb(209, 211, 212)
    End Sub

    'CINZA 2 MENU
    Public Shared Sub CorTextos_CinzaEscuro(NomeObjeto As Button)
        NomeObjeto.ForeColor = Color.FromArgb(103, 103, 103)
    End Sub
    Public Shared Sub CorTextos_CinzaEscuro(NomeObjeto As Label)
        NomeObjeto.ForeColor = Color.FromArgb(103, 103, 103)
    End Sub

    'BRANCO
    Public Shared Sub CorTextos_Branco(NomeObjeto As Panel)
        NomeObjeto.ForeColor = Color.FromArgb(255, 255, 255)
    End Sub
    Public Shared Sub CorTextos_Branco(NomeObjeto As PictureBox)
        NomeObjeto.ForeColor = Color.FromArgb(255, 255, 255)
    End Sub
    Public Shared Sub CorTextos_Branco(NomeObjeto As Label)
        NomeObjeto.ForeColor = Color.FromArgb(255, 255, 255)
    End Sub
    Public Shared Sub CorTextos_Branco(NomeObjeto As TextBox)
        NomeObjeto.ForeColor = Color.FromArgb(255, 255, 255)
    End Sub
    Public Shared Sub CorTextos_Branco(NomeObjeto As Button)
        NomeObjeto.ForeColor = Color.FromArgb(255, 255, 255)
    End Sub

#End Region

#Region "Cores Background"

    'vermelho

    Public Shared Sub CorFundo_Vermelho(NomeObjeto As Panel)
        NomeObjeto.BackColor = Color.FromArgb(196, 34, 33)
    End Sub

    ''' <summary>
    ''' Power Packs shapes are not Controls, so they need their own overloads. Their BackColor only
    ''' shows when BackStyle is Opaque.
    ''' </summary>
    Public Shared Sub CorFundo_Vermelho(NomeObjeto As OvalShape)
        NomeObjeto.BackColor = Color.FromArgb(196, 34, 33)
    End Sub

    Public Shared Sub CorFundo_Vermelho(NomeObjeto As RectangleShape)
        NomeObjeto.BackColor = Color.FromArgb(196, 34, 33)
    End Sub

    Public Shared Sub CorFundo_Vermelho(NomeObjeto As PictureBox)
        NomeObjeto.BackColor = Color.FromArgb(196, 34, 33)
    End Sub
    Public Shared Sub CorFundo_Vermelho(NomeObjeto As Label)
        NomeObjeto.BackColor = Color.FromArgb(196, 34, 33)
    End Sub
    Public Shared Sub CorFundo_Vermelho(NomeObjeto As TextBox)
        NomeObjeto.BackColor = Color.FromArgb(196, 34, 33)
    End Sub
    Public Shared Sub CorFundo_Vermelho(NomeObjeto As Button)
        NomeObjeto.BackColor = Color.FromArgb(196, 34, 33)
    End Sub
    Public Shared Sub CorFundo_VermelhoEditar(NomeObjeto As Panel)
        NomeObjeto.BackColor = Color.FromArgb(196, 34, 33)
    End Sub

    Public Shared Sub CorFundo_VermelhoEditar(NomeObjeto As Label)
        NomeObjeto.BackColor = Color.FromArgb(196, 34, 33)
    End Sub

    'preto
    Public Shared Sub CorFundo_Preto(NomeObjeto As Panel)
        NomeObjeto.BackColor = Color.FromArgb(56, 61, 67)
    End Sub

    Public Shared Sub CorFundo_Preto(NomeObjeto As RectangleShape)
        NomeObjeto.BackColor = Color.FromArgb(56, 61, 67)
    End Sub

    Public Shared Sub CorFundo_Preto(NomeObjeto As PictureBox)
        NomeObjeto.BackColor = Color.FromArgb(56, 61, 67)
    End Sub

    'preto muito forteeeeee
    Public Shared Sub CorFundo_PretoMAX(NomeObjeto As PictureBox)
        NomeObjeto.BackColor = Color.FromArgb(36, 40, 43)
    End Sub

    Public Shared Sub CorFundo_PretoMAX(NomeObjeto As Panel)
        NomeObjeto.BackColor = Color.FromArgb(36, 40, 43)
    End Sub

    ''' <summary>
    ''' 43,48,51, one step lighter than the PretoMAX background of 36,40,43.
    ''' </summary>
    Public Shared Sub CorFundo_PretoMAXPNL2(NomeObjeto As Panel)
        NomeObjeto.BackColor = Color.FromArgb(43, 48, 51)
    End Sub

    Public Shared Sub CorFundo_Preto(NomeObjeto As Label)
        NomeObjeto.BackColor = Color.FromArgb(56, 61, 67)
    End Sub

    Public Shared Sub CorFundo_Preto(NomeObjeto As TextBox)
        NomeObjeto.BackColor = Color.FromArgb(56, 61, 67)
    End Sub

    Public Shared Sub CorFundo_Preto(NomeObjeto As Button)
        NomeObjeto.BackColor = Color.FromArgb(56, 61, 67)
    End Sub

    Public Shared Sub CorFundo_PretoMAX(NomeObjeto As Button)
        NomeObjeto.BackColor = Color.FromArgb(36, 40, 43)
    End Sub

    'cinza

    Public Shared Sub CorFundo_Cinza(NomeObjeto As Panel)
        NomeObjeto.BackColor = Color.FromArgb(241, 241, 241)
    End Sub

    ''' <summary>
    ''' Same name, different colour: this Panel overload gives 51,55,60, the side menu grey, while
    ''' the Button overload of CorFundo_CinzaEscuro gives 103,103,103.
    ''' </summary>
    Public Shared Sub CorFundo_CinzaEscuro(NomeObjeto As Panel)
        NomeObjeto.BackColor = Color.FromArgb(51, 55, 60)
    End Sub

    Public Shared Sub CorFundo_Cinza(NomeObjeto As RectangleShape)
        NomeObjeto.BackColor = Color.FromArgb(241, 241, 241)
    End Sub

    Public Shared Sub CorFundo_Cinza(NomeObjeto As PictureBox)
        NomeObjeto.BackColor = Color.FromArgb(241, 241, 241)
    End Sub

    Public Shared Sub CorFundo_Cinza(NomeObjeto As Label)
        NomeObjeto.BackColor = Color.FromArgb(241, 241, 241)
    End Sub

    Public Shared Sub CorFundo_Cinza(NomeObjeto As TextBox)
        NomeObjeto.BackColor = Color.FromArgb(241, 241, 241)
    End Sub

    Public Shared Sub CorFundo_CinzaMenuLateral(NomeObjeto As Button)
        NomeObjeto.BackColor = Color.FromArgb(51, 55, 60)
    End Sub

    Public Shared Sub CorFundo_CinzaMenuLateral(NomeObjeto As PictureBox)
        NomeObjeto.BackColor = Color.FromArgb(51, 55, 60)
    End Sub

    ''' <summary>
    ''' This Button overload uses 103,103,103, matching CorTextos_CinzaEscuro, not the 51,55,60 of
    ''' the Panel overload.
    ''' </summary>
    Public Shared Sub CorFundo_CinzaEscuro(NomeObjeto As Button)
        NomeObjeto.BackColor = Color.FromArgb(103, 103, 103)
    End Sub

    ''' <summary>
    ''' Despite the Cinza prefix, this is 219,80,49, not the 241,241,241 grey.
    ''' </summary>
    Public Shared Sub CorFundo_CinzaEditar(NomeObjeto As Panel)
        NomeObjeto.BackColor = Color.FromArgb(219, 80, 49)
    End Sub

    Public Shared Sub CorFundo_CinzaEditar(NomeObjeto As Label)
        NomeObjeto.BackColor = Color.FromArgb(219, 80, 49)
    End Sub

    'branco

    Public Shared Sub CorFundo_Branco(NomeObjeto As Panel)
        NomeObjeto.BackColor = Color.FromArgb(255, 255, 255)
    End Sub

    ''' <summary>
    ''' ComboBox and Form only have white overloads. Any other colour needs a new overload or a
    ''' direct property set.
    ''' </summary>
    Public Shared Sub CorFundo_Branco(NomeObjeto As ComboBox)
        NomeObjeto.BackColor = Color.FromArgb(255, 255, 255)
    End Sub

    Public Shared Sub CorFundo_Branco(NomeObjeto As RectangleShape)
        NomeObjeto.BackColor = Color.FromArgb(255, 255, 255)
    End Sub

    Public Shared Sub CorFundo_Branco(NomeObjeto As PictureBox)
        NomeObjeto.BackColor = Color.FromArgb(255, 255, 255)
    End Sub

    Public Shared Sub CorFundo_Branco(NomeObjeto As Label)
        NomeObjeto.BackColor = Color.FromArgb(255, 255, 255)
    End Sub

    Public Shared Sub CorFundo_Branco(NomeObjeto As TextBox)
        NomeObjeto.BackColor = Color.FromArgb(255, 255, 255)
    End Sub

    Public Shared Sub CorFundo_Branco(NomeObjeto As Button)
        NomeObjeto.BackColor = Color.FromArgb(255, 255, 255)
    End Sub

    Public Shared Sub CorFundo_Branco(NomeObjeto As Form)
        NomeObjeto.BackColor = Color.FromArgb(255, 255, 255)
    End Sub

#End Region

#Region "Cores Border"

    'BorderColor

    'vermelho
    Public Shared Sub CorBorder_Vermelho(NomeObjeto As RectangleShape)
        NomeObjeto.BorderColor = Color.FromArgb(196, 34, 33)
    End Sub
    ''' <summary>
    ''' RectangleShape is also a Shape. A RectangleShape argument binds to the more specific
    ''' overload above, and both give the same colour; OvalShape and LineShape arguments land here.
    ''' </summary>
    Public Shared Sub CorBorder_Vermelho(NomeObjeto As Shape)
        NomeObjeto.BorderColor = Color.FromArgb(196, 34, 33)
    End Sub
    ''' <summary>
    ''' On a Button this sets ForeColor, the text colour, so the result is the same as
    ''' CorTextos_Vermelho(Button).
    ''' </summary>
    Public Shared Sub CorBorder_Vermelho(NomeObjeto As Button)
        NomeObjeto.ForeColor = Color.FromArgb(196, 34, 33)
    End Sub

    'preto
    Public Shared Sub CorBorder_Preto(NomeObjeto As RectangleShape)
        NomeObjeto.BorderColor = Color.FromArgb(56, 61, 67)
    End Sub
    Public Shared Sub CorBorder_Preto(NomeObjeto As Shape)
        NomeObjeto.BorderColor = Color.FromArgb(56, 61, 67)
    End Sub

    'cinza
    Public Shared Sub CorBorder_Cinza(NomeObjeto As RectangleShape)
        NomeObjeto.BorderColor = Color.FromArgb(241, 241, 241)
    End Sub
    Public Shared Sub CorBorder_Cinza(NomeObjeto As Shape)
        NomeObjeto.BorderColor = Color.FromArgb(241, 241, 241)
    End Sub

    ''' <summary>
    ''' 224,224,224, a shade darker than the 241,241,241 Cinza border.
    ''' </summary>
    Public Shared Sub CorBorder_CinzaClarinho(NomeObjeto As RectangleShape)
        NomeObjeto.BorderColor = Color.FromArgb(224, 224, 224)
    End Sub
    Public Shared Sub CorBorder_CinzaClarinho(NomeObjeto As Shape)
        NomeObjeto.BorderColor = Color.FromArgb(224, 224, 224)
    End Sub

    'branco
    Public Shared Sub CorBorder_Branco(NomeObjeto As RectangleShape)
        NomeObjeto.BorderColor = Color.FromArgb(255, 255, 255)
    End Sub
    Public Shared Sub CorBorder_Branco(NomeObjeto As Shape)
        NomeObjeto.BorderColor = Color.FromArgb(255, 255, 255)
    End Sub
    ''' <summary>
    ''' Like the red Button overload, this sets the Button's text colour, here to white.
    ''' </summary>
    Public Shared Sub CorBorder_Branco(NomeObjeto As Button)
        NomeObjeto.ForeColor = Color.FromArgb(255, 255, 255)
    End Sub

    'amarelo
    Public Shared Sub CorBorder_Amarelo(NomeObjeto As RectangleShape)
        ' Amarelo exists only for RectangleShape. With no Shape overload, an OvalShape argument
        ' does not compile.
        NomeObjeto.BorderColor = Color.FromArgb(223, 131, 33)
    End Sub


#End Region

End Class
