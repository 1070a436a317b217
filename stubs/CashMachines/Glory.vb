''' <summary>
''' The Glory software: takes each name.xml request (Amount in cents, Reference) from the request
''' folder and answers with name.xml in the response folder, Result OK with Deposit and Change, or
''' NG with Error.
''' </summary>
Module Glory

    Sub Surveiller(ByVal dossierDemande As String, ByVal dossierReponse As String)
        Console.WriteLine("glory: watching " & dossierDemande & ", answering in " & dossierReponse)
        Do
            Dim fichier As String = Attendre(dossierDemande, "*.xml")
            Dim demande As XElement = XElement.Load(fichier)
            File.Delete(fichier)
            Console.WriteLine("request " & Path.GetFileName(fichier) & ": " & demande.ToString(SaveOptions.DisableFormatting))
            Dim centimes, insere, rendu As Long
            Dim reponse As XElement = <Response><Result>NG</Result><Error>amount refused</Error></Response>
            If Long.TryParse(demande.<Amount>.Value, centimes) AndAlso Payer(centimes, insere, rendu) Then
                reponse = <Response><Result>OK</Result><Deposit><%= insere %></Deposit><Change><%= rendu %></Change></Response>
            End If
            Deposer(Path.Combine(dossierReponse, Path.GetFileName(fichier)), reponse.ToString())
            Console.WriteLine("answer: " & reponse.ToString(SaveOptions.DisableFormatting))
        Loop
    End Sub
End Module
