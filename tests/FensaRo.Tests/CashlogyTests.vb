Public Class CashlogyTests
    Inherits Fenetres

    ''' <summary>Plays the Cashlogy server on 127.0.0.1: keeps the request and gives the answer.</summary>
    Private Function Serveur(ByVal reponse As String) As Task(Of String)
        Dim ecoute As New TcpListener(IPAddress.Loopback, 0)
        ecoute.Start()
        Forms.Form2.LogCashlogyIP = "127.0.0.1"
        Forms.Form2.LogCashlogyPORT = CType(ecoute.LocalEndpoint, IPEndPoint).Port
        Return Task.Run(Function()
                            Using client As TcpClient = ecoute.AcceptTcpClient()
                                Dim tampon(255) As Byte
                                Dim recu As String = Text.Encoding.ASCII.GetString(tampon, 0, client.GetStream().Read(tampon, 0, 256))
                                tampon = Text.Encoding.ASCII.GetBytes(reponse)
                                client.GetStream().Write(tampon, 0, tampon.Length)
                                ecoute.Stop()
                                Return recu
                            End Using
                        End Function)
    End Function

    <Fact>
    Public Sub LeModeClientEnvoieLeMontantEnCentimes()
        Dim recu As Task(Of String) = Serveur("#0#1500#265#")
        Envoyer("CASHLOGY-CLIENT", "12,35")
        Assert.Equal("#C#1235#0#0#", recu.Result)
        Assert.Equal("Inséré : 15,00   Rendu : 2,65", Forms.Form1.TextBox2.Text)
    End Sub

    <Fact>
    Public Sub LeModeExpressEnvoieAussiLEcranClientEtMontreLErreur()
        Dim recu As Task(Of String) = Serveur("#ER:montant refuse#")
        Forms.Form2.Logdualscreen = "1"
        Forms.Form2.logScreenClient = "1920"
        Envoyer("CASHLOGY-EXPRESS", "12,35")
        Assert.Equal("#E#1235#1#0#1920#", recu.Result)
        Assert.Equal("Erreur : montant refuse", Forms.Form1.TextBox2.Text)
    End Sub

    <Fact>
    Public Sub UnServeurAbsentEstMontreSansException()
        Dim ecoute As New TcpListener(IPAddress.Loopback, 0)
        ecoute.Start()
        Forms.Form2.LogCashlogyPORT = CType(ecoute.LocalEndpoint, IPEndPoint).Port
        ecoute.Stop()
        Envoyer("CASHLOGY-CLIENT", "12,35")
        Assert.StartsWith("Erreur : ", Forms.Form1.TextBox2.Text)
        Assert.Equal("", Forms.OCRion_Cash.AmountCash)
    End Sub
End Class
