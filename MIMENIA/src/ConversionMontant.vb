Public Module ConversionMontant

    Private ReadOnly unites() As String = {"", "un", "deux", "trois", "quatre", "cinq", "six", "sept", "huit", "neuf", "dix", "onze", "douze", "treize", "quatorze", "quinze", "seize", "dix-sept", "dix-huit", "dix-neuf"}
    Private ReadOnly dizaines() As String = {"", "", "vingt", "trente", "quarante", "cinquante", "soixante", "soixante", "quatre-vingt", "quatre-vingt"}

    ''' <summary>
    ''' Convertit un montant décimal en lettres (dinars et centimes)
    ''' </summary>
    ''' <param name="montant">Montant à convertir</param>
    ''' <returns>Montant exprimé en lettres</returns>
    Public Function ConvertirMontantEnLettres(montant As Decimal) As String
        Try
            ' Séparer les parties entière et décimale
            montant = Math.Round(montant, 2)
            Dim partieEntiere As Long = CLng(Math.Floor(montant))
            Dim partieCentimes As Long = CLng((montant - Math.Floor(montant)) * 100)

            Dim resultat As String = ""

            ' Convertir la partie entière (dinars)
            If partieEntiere = 0 Then
                resultat = "zéro"
            Else
                resultat = ConvertirNombreEnLettres(partieEntiere)
            End If

            resultat &= If(partieEntiere > 1, " dinars", " dinar")

            ' Convertir la partie décimale (centimes)
            If partieCentimes > 0 Then
                resultat &= " et " & ConvertirNombreEnLettres(partieCentimes)
                resultat &= If(partieCentimes > 1, " centimes", " centime")
            End If

            ' Retirer les espaces en trop
            Return resultat.Trim()

        Catch ex As Exception
            Return "Erreur de conversion"
        End Try
    End Function

    ''' <summary>
    ''' Convertit un nombre entier en lettres
    ''' </summary>
    ''' <param name="nombre">Nombre à convertir</param>
    ''' <returns>Nombre exprimé en lettres</returns>
    Private Function ConvertirNombreEnLettres(nombre As Long) As String
        ' Cas spéciaux
        If nombre < 0 Then
            Return "moins " & ConvertirNombreEnLettres(-nombre)
        ElseIf nombre = 0 Then
            Return "" ' Ne pas retourner "zéro" ici, traité en amont
        ElseIf nombre < 20 Then
            Return unites(CInt(nombre))
        ElseIf nombre < 100 Then
            Dim dizaine As Integer = CInt(nombre \ 10)
            Dim unite As Integer = CInt(nombre Mod 10)

            ' Règles spéciales pour 70-79 et 90-99
            If (dizaine = 7 Or dizaine = 9) Then
                Return dizaines(dizaine) & "-" & unites(10 + unite)
            Else
                Dim resultat As String = dizaines(dizaine)
                If unite > 0 Then
                    If dizaine = 8 And unite = 1 Then
                        ' 81 = quatre-vingt-un (avec trait d'union, pas "et")
                        resultat &= "-un"
                    Else
                        resultat &= If(unite = 1 And dizaine <> 8, " et ", "-") & unites(unite)
                    End If
                End If
                Return resultat
            End If
        ElseIf nombre < 1000 Then
            Dim centaine As Integer = CInt(nombre \ 100)
            Dim reste As Long = nombre Mod 100

            Dim resultat As String = ""

            ' Gestion des centaines
            If centaine = 1 Then
                resultat = "cent"
            Else
                resultat = unites(centaine) & " cent"
            End If

            ' Ajouter le reste
            If reste > 0 Then
                resultat &= " " & ConvertirNombreEnLettres(reste)
            End If

            Return resultat
        ElseIf nombre < 1000000 Then
            Dim mille As Integer = CInt(nombre \ 1000)
            Dim reste As Long = nombre Mod 1000

            Dim resultat As String = ""

            ' Gestion de la partie mille
            If mille = 1 Then
                resultat = "mille"
            Else
                resultat = ConvertirNombreEnLettres(mille) & " mille"
            End If

            ' Ajouter le reste
            If reste > 0 Then
                resultat &= " " & ConvertirNombreEnLettres(reste)
            End If

            Return resultat
        ElseIf nombre < 1000000000 Then
            Dim million As Integer = CInt(nombre \ 1000000)
            Dim reste As Long = nombre Mod 1000000

            Dim resultat As String = ConvertirNombreEnLettres(million) & " million" & If(million > 1, "s", "")

            ' Ajouter le reste
            If reste > 0 Then
                resultat &= " " & ConvertirNombreEnLettres(reste)
            End If

            Return resultat
        Else
            Return "Nombre trop grand"
        End If
    End Function
End Module
