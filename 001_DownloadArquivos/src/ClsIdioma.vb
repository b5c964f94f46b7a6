Imports System.Globalization

Public Class ClsIdioma
    ''' <summary>
    ''' Maps a fixed Portuguese UI text to the current UI language. Callers pass the Portuguese
    ''' wording exactly, and any text not listed comes back unchanged.
    ''' </summary>
    Public Shared Function Traducoes(Texto As String) As String
        ' The culture name must match exactly, so regional variants such as pt-BR, es-MX or en-US
        ' fall to Case Else and get Portuguese.
        Select Case CultureInfo.CurrentUICulture.Name
            ' Each key maps to itself, so for Portugal the input is always returned as given.
            Case "pt-PT" 'Portugal
                If Texto = "Atualização em Curso" Then : Texto = "Atualização em Curso" : End If
                If Texto = "Tempo Decorrido" Then : Texto = "Tempo Decorrido" : End If
                If Texto = "Tempo Restante" Then : Texto = "Tempo Restante" : End If
                If Texto = "Progresso" Then : Texto = "Progresso" : End If
                If Texto = "Atualização de Software" Then : Texto = "Atualização de Software" : End If
                If Texto = "Foi encontrada uma nova versão de software" Then : Texto = "Foi encontrada uma nova versão de software" : End If
                If Texto = "Pretende atualizar" Then : Texto = "Pretende atualizar" : End If
                If Texto = "Updates" Then : Texto = "Updates" : End If
                If Texto = "Ignorar" Then : Texto = "Ignorar" : End If
                If Texto = "Atualizar" Then : Texto = "Atualizar" : End If
                If Texto = "Aguarde enquanto se processa a atualização do" Then : Texto = "Aguarde enquanto se processa a atualização do" : End If
                If Texto = "software" Then : Texto = "software" : End If
                If Texto = "para a nova versão" Then : Texto = "para a nova versão" : End If
                If Texto = "O software CYRELIN foi atualizado com sucesso" Then : Texto = "O software CYRELIN foi atualizado com sucesso" : End If

            ' The If lines run in sequence on the same variable, so a result equal to a later key
            ' would be translated again. Keep each result distinct from the keys below it.
            Case "es-ES" 'España
                If Texto = "Atualização em Curso" Then : Texto = "Actualización en curso" : End If
                If Texto = "Tempo Decorrido" Then : Texto = " Tiempo transcurrido" : End If
                If Texto = "Tempo Restante" Then : Texto = "Tiempo restante" : End If
                If Texto = "Progresso" Then : Texto = "Progreso" : End If
                If Texto = "Atualização de Software" Then : Texto = "Actualización de software" : End If
                If Texto = "Foi encontrada uma nova versão de software" Then : Texto = "Nueva versión de software encontrada" : End If
                If Texto = "Pretende atualizar" Then : Texto = "Quiere actualizar" : End If
                If Texto = "Updates" Then : Texto = "Actualizaciones" : End If
                ' Spanish keeps the same word, so this line leaves the text as it was.
                If Texto = "Ignorar" Then : Texto = "Ignorar" : End If
                If Texto = "Atualizar" Then : Texto = "Actualización" : End If
                If Texto = "Aguarde enquanto se processa a atualização do" Then : Texto = "Por favor espere mientras actualiza el" : End If
                ' The word is kept in Spanish, so the key passes through as itself.
                If Texto = "software" Then : Texto = "software" : End If
                If Texto = "para a nova versão" Then : Texto = "a la nueva versión" : End If
                If Texto = "O software CYRELIN foi atualizado com sucesso" Then : Texto = "Software CYRELIN actualizado con éxito" : End If

            ' A new key must be added to every Case block. A language that lacks it returns the
            ' Portuguese text for that key.
            Case "fr-FR" 'France
                If Texto = "Atualização em Curso" Then : Texto = "Mise à jour en cours" : End If
                If Texto = "Tempo Decorrido" Then : Texto = "Temps écoulé" : End If
                If Texto = "Tempo Restante" Then : Texto = "Temps restant" : End If
                If Texto = "Progresso" Then : Texto = "Progrès" : End If
                If Texto = "Atualização de Software" Then : Texto = "Mise à jour du logiciel" : End If
                If Texto = "Foi encontrada uma nova versão de software" Then : Texto = "Nouvelle version du logiciel trouvée" : End If
                If Texto = "Pretende atualizar" Then : Texto = "Voulez-vous mettre à jour" : End If
                If Texto = "Updates" Then : Texto = "Mises à jour" : End If
                If Texto = "Ignorar" Then : Texto = "Ignorer" : End If
                If Texto = "Atualizar" Then : Texto = "Mise à jour" : End If
                If Texto = "Aguarde enquanto se processa a atualização do" Then : Texto = "Veuillez patienter pendant le traitement de la mise à jour" : End If
                If Texto = "software" Then : Texto = "logiciel" : End If
                If Texto = "para a nova versão" Then : Texto = "à la nouvelle version" : End If
                If Texto = "O software CYRELIN foi atualizado com sucesso" Then : Texto = "Logiciel CYRELIN mis à jour avec succès" : End If

            ' Only en-GB reaches this block, so other English cultures get Portuguese.
            Case "en-GB" 'English
                If Texto = "Atualização em Curso" Then : Texto = "Update in progress" : End If
                If Texto = "Tempo Decorrido" Then : Texto = "Elapsed time" : End If
                If Texto = "Tempo Restante" Then : Texto = "Time left" : End If
                If Texto = "Progresso" Then : Texto = "Progress" : End If
                If Texto = "Atualização de Software" Then : Texto = "Software Update" : End If
                If Texto = "Foi encontrada uma nova versão de software" Then : Texto = "Found new software version" : End If
                If Texto = "Pretende atualizar" Then : Texto = "Want to update" : End If
                ' The word is the same in English, so the value passes through unchanged.
                If Texto = "Updates" Then : Texto = "Updates" : End If
                If Texto = "Ignorar" Then : Texto = "Ignore" : End If
                If Texto = "Atualizar" Then : Texto = "Update" : End If
                If Texto = "Aguarde enquanto se processa a atualização do" Then : Texto = "Wait while the update is processed of" : End If
                If Texto = "software" Then : Texto = "software" : End If
                If Texto = "para a nova versão" Then : Texto = "for the new version" : End If
                If Texto = "O software CYRELIN foi atualizado com sucesso" Then : Texto = "CYRELIN software updated successfully" : End If

            ' No German result matches a later key other than itself, so nothing is translated
            ' twice.
            Case "de-DE" 'Deutsch
                If Texto = "Atualização em Curso" Then : Texto = "Update läuft" : End If
                If Texto = "Tempo Decorrido" Then : Texto = "Verstrichene Zeit" : End If
                If Texto = "Tempo Restante" Then : Texto = "Verbleibende Zeit" : End If
                If Texto = "Progresso" Then : Texto = "Fortschritt" : End If
                If Texto = "Atualização de Software" Then : Texto = "Software-Update" : End If
                If Texto = "Foi encontrada uma nova versão de software" Then : Texto = "Neue Softwareversion gefunden" : End If
                If Texto = "Pretende atualizar" Then : Texto = "Willst du aktualisieren" : End If
                If Texto = "Updates" Then : Texto = "Aktualisierungen" : End If
                If Texto = "Ignorar" Then : Texto = "Ignorieren" : End If
                If Texto = "Atualizar" Then : Texto = "Update" : End If
                If Texto = "Aguarde enquanto se processa a atualização do" Then : Texto = "Bitte warten Sie, während Sie das aktualisieren" : End If
                If Texto = "software" Then : Texto = "software" : End If
                If Texto = "para a nova versão" Then : Texto = "zur neuen Version" : End If
                If Texto = "O software CYRELIN foi atualizado com sucesso" Then : Texto = "CYRELIN-Software erfolgreich aktualisiert" : End If

            ' Fallback for every culture not listed above. Each key maps to itself, so the
            ' Portuguese input is returned as given.
            Case Else
                If Texto = "Atualização em Curso" Then : Texto = "Atualização em Curso" : End If
                If Texto = "Tempo Decorrido" Then : Texto = "Tempo Decorrido" : End If
                If Texto = "Tempo Restante" Then : Texto = "Tempo Restante" : End If
                If Texto = "Progresso" Then : Texto = "Progresso" : End If
                If Texto = "Atualização de Software" Then : Texto = "Atualização de Software" : End If
                If Texto = "Foi encontrada uma nova versão de software" Then : Texto = "Foi encontrada uma nova versão de software" : End If
                If Texto = "Pretende atualizar" Then : Texto = "Pretende atualizar" : End If
                If Texto = "Updates" Then : Texto = "Updates" : End If
                If Texto = "Ignorar" Then : Texto = "Ignorar" : End If
                If Texto = "Atualizar" Then : Texto = "Atualizar" : End If
                If Texto = "Aguarde enquanto se processa a atualização do" Then : Texto = "Aguarde enquanto se processa a atualização do" : End If
                If Texto = "software" Then : Texto = "software" : End If
                If Texto = "para a nova versão" Then : Texto = "para a nova versão" : End If
                If Texto = "O software CYRELIN foi atualizado com sucesso" Then : Texto = "O software CYRELIN foi atualizado com sucesso" : End If

        End Select

        ' Returns the translated text or the original argument. Nothing passed in matches no key
        ' and is returned as Nothing.
        Return Texto

    End Function
End Class
