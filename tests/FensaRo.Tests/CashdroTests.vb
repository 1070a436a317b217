Public Class CashdroTests
    Inherits Fenetres

    ''' <summary>
    ''' Plays the CashDro web service on 127.0.0.1: keeps each request's query and answers it from
    ''' the operation it asks, until it has answered askOperation or refused the start.
    ''' </summary>
    Private Function ServiceWeb(ByVal depart As String) As Task(Of List(Of Specialized.NameValueCollection))
        Dim libre As New Sockets.TcpListener(IPAddress.Loopback, 0)
        libre.Start()
        Dim port As Integer = CType(libre.LocalEndpoint, IPEndPoint).Port
        libre.Stop()
        Dim ecoute As New HttpListener
        ecoute.Prefixes.Add("http://127.0.0.1:" & port & "/Cashdro3WS/")
        ecoute.Start()
        Forms.Form2.logCashdroIP = "127.0.0.1:" & port
        Forms.Form2.logCashdroLogin = "admin"
        Forms.Form2.logCashdroCode = "1234"
        Return Task.Run(Function()
                            Dim recues As New List(Of Specialized.NameValueCollection)
                            Dim reponse As String = ""
                            Do
                                Dim contexte As HttpListenerContext = ecoute.GetContext()
                                recues.Add(contexte.Request.QueryString)
                                Select Case contexte.Request.QueryString("operation")
                                    Case "startOperation" : reponse = depart
                                    Case "acknowledgeOperationId" : reponse = "{""code"":1,""data"":""""}"
                                    Case "askOperation" : reponse = "{""code"":1,""data"":""{\""operation\"":{\""state\"":\""F\"",\""totalin\"":\""1500\"",\""totalout\"":\""265\""}}""}"
                                End Select
                                Dim octets() As Byte = Text.Encoding.UTF8.GetBytes(reponse)
                                contexte.Response.ContentLength64 = octets.Length
                                contexte.Response.OutputStream.Write(octets, 0, octets.Length)
                                contexte.Response.Close()
                            Loop Until recues.Last()("operation") = "askOperation" Or reponse.StartsWith("{""code"":0")
                            ecoute.Stop()
                            Return recues
                        End Function)
    End Function

    <Fact>
    Public Sub LeServiceWebPaieLeMontant()
        Dim recues = ServiceWeb("{""code"":1,""data"":""42""}")
        Envoyer("CASHDRO", "12,35")
        Assert.Equal({"startOperation", "acknowledgeOperationId", "askOperation"}, recues.Result.Select(Function(q) q("operation")))
        Assert.Equal("{""amount"":""1235""}", recues.Result(0)("parameters"))
        Assert.Equal("4", recues.Result(0)("type"))
        Assert.All(recues.Result, Sub(q) Assert.Equal({"admin", "1234"}, {q("name"), q("password")}))
        Assert.Equal("42", recues.Result(2)("operationId"))
        Assert.Equal("Inséré : 15,00   Rendu : 2,65", Forms.Form1.TextBox2.Text)
    End Sub

    <Fact>
    Public Sub UnLoginRefuseEstMontre()
        Dim recues = ServiceWeb("{""code"":0,""data"":""wrong login or code""}")
        Envoyer("CASHDRO", "12,35")
        Assert.Single(recues.Result)
        Assert.Equal("Erreur : wrong login or code", Forms.Form1.TextBox2.Text)
    End Sub

    <Fact>
    Public Sub LeDossierDEchangePaieLeMontant()
        Dim dossier As String = NouveauDossier()
        Forms.Form2.logCashDro2Path = dossier
        Dim demande = Machine(dossier, "montant.txt", Sub(nom) Deposer(IO.Path.Combine(dossier, "resultat.txt"), "1500;265"))
        Envoyer("CASHDRO-USB", "12,35")
        Assert.Equal("1235", demande.Result(1))
        Assert.Equal("Inséré : 15,00   Rendu : 2,65", Forms.Form1.TextBox2.Text)
        Assert.False(IO.File.Exists(IO.Path.Combine(dossier, "resultat.txt")))
    End Sub
End Class
