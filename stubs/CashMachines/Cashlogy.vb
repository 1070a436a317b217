''' <summary>
''' The Cashlogy server: one payment per TCP connection, "#C#cents#display#lock#" or
''' "#E#cents#display#lock#screen X#", answered "#0#inserted#change#" or "#ER:reason#".
''' </summary>
Module Cashlogy

    Sub Servir(ByVal port As Integer)
        Dim ecoute As New TcpListener(IPAddress.Loopback, port)
        ecoute.Start()
        Console.WriteLine("cashlogy: listening on 127.0.0.1:" & port)
        Do
            Using client As TcpClient = ecoute.AcceptTcpClient()
                Dim flux As NetworkStream = client.GetStream()
                Dim tampon(1023) As Byte
                Dim demande As String = ""
                Do
                    Dim lu As Integer = flux.Read(tampon, 0, tampon.Length)
                    If lu = 0 Then Exit Do
                    demande &= Encoding.ASCII.GetString(tampon, 0, lu)
                Loop Until demande.Split("#"c).Length >= If(demande.StartsWith("#E"), 7, 6)
                Dim champs() As String = demande.Split("#"c)
                Console.WriteLine("request: " & demande)
                If champs.Length < 6 Then Continue Do
                Console.WriteLine("  mode " & If(champs(1) = "E", "express (customer screen at X " & champs(5) & ")", "client") &
                                  ", amount " & champs(2) & " cents, show display " & champs(3) & ", lock keyboard " & champs(4))
                Dim centimes, insere, rendu As Long
                Dim reponse As String = "#ER:amount refused#"
                If Long.TryParse(champs(2), centimes) AndAlso Payer(centimes, insere, rendu) Then reponse = "#0#" & insere & "#" & rendu & "#"
                tampon = Encoding.ASCII.GetBytes(reponse)
                flux.Write(tampon, 0, tampon.Length)
                Console.WriteLine("answer: " & reponse)
            End Using
        Loop
    End Sub
End Module
