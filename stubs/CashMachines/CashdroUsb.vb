''' <summary>
''' The CashDro USB software: takes montant.txt (cents) from the exchange folder and answers in
''' resultat.txt, "inserted;change" or "ERR;reason".
''' </summary>
Module CashdroUsb

    Sub Surveiller(ByVal dossier As String)
        Console.WriteLine("cashdro-usb: watching " & dossier)
        Do
            Dim fichier As String = Attendre(dossier, "montant.txt")
            Dim demande As String = File.ReadAllText(fichier).Trim
            File.Delete(fichier)
            Console.WriteLine("request: " & demande)
            Dim centimes, insere, rendu As Long
            Dim reponse As String = "ERR;amount refused"
            If Long.TryParse(demande, centimes) AndAlso Payer(centimes, insere, rendu) Then reponse = insere & ";" & rendu
            Deposer(Path.Combine(dossier, "resultat.txt"), reponse)
            Console.WriteLine("answer: " & reponse)
        Loop
    End Sub
End Module
