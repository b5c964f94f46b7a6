Module mdlJustificarTexto

    ''' <summary>
    ''' Espacamento is the target length in characters. The result replaces Objeto.Text, and the
    ''' return value is always Nothing.
    ''' </summary>
    Public Function JustificarTextoTextBox(Objeto As TextBox, Espacamento As Integer)
        Dim Frase As String = Objeto.Text
        Dim ExtensaoMaxima As Integer = Espacamento
        Dim Palavras As String() = Frase.Split(New Char() {" "c})
        ' This is the total number of spaces needed between words, counting the separators removed
        ' by Split. For "ab cd ef" with a target of 12: 12 - 8 + 2 = 6, which gives "ab   cd
        ' ef". A target below the text length drops separators: a target of 7 gives "ab cdef".
        Dim EspacosPrecisos As Integer = ExtensaoMaxima - Frase.Length + Palavras.Length - 1
        Dim Resultado As String = String.Empty

        ' Spaces go out one per gap from the left, so any remainder lands in the leftmost gaps. A
        ' single word, or empty text, is left unchanged.
        While EspacosPrecisos > 0 And Palavras.Length > 1
            For Contador = 0 To Palavras.Length - 2
                If EspacosPrecisos > 0 Then
                    Palavras(Contador) = Palavras(Contador) + " "
                    EspacosPrecisos -= 1
                Else
                    Exit For
                End If
            Next
        End While

        For Each Palavra As String In Palavras
            Resultado += Palavra
        Next

        Objeto.Text = Resultado
        Return Nothing
    End Function

    ''' <summary>
    ''' This is the same algorithm as JustificarTextoTextBox, applied to a Label.
    ''' </summary>
    Public Function JustificarTextoLabel(Objeto As Label, Espacamento As Integer)
        Dim Frase As String = Objeto.Text
        Dim ExtensaoMaxima As Integer = Espacamento
        Dim Palavras As String() = Frase.Split(New Char() {" "c})
        Dim EspacosPrecisos As Integer = ExtensaoMaxima - Frase.Length + Palavras.Length - 1
        Dim Resultado As String = String.Empty

        While EspacosPrecisos > 0 And Palavras.Length > 1
            For Contador = 0 To Palavras.Length - 2
                If EspacosPrecisos > 0 Then
                    Palavras(Contador) = Palavras(Contador) & " "
                    EspacosPrecisos -= 1
                Else
                    Exit For
                End If
            Next
        End While

        For Each Palavra As String In Palavras
            Resultado += Palavra
        Next

        Objeto.Text = Resultado
        Return Nothing
    End Function

End Module
