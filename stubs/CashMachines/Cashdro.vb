''' <summary>
''' The CashDro web service at http://127.0.0.1:port/Cashdro3WS/index.php: startOperation,
''' acknowledgeOperationId and askOperation, each checked against the login and code.
''' </summary>
Module Cashdro

    Sub Servir(ByVal port As Integer, ByVal login As String, ByVal code As String)
        Dim ecoute As New HttpListener
        ecoute.Prefixes.Add("http://127.0.0.1:" & port & "/Cashdro3WS/")
        ecoute.Start()
        Console.WriteLine("cashdro: serving http://127.0.0.1:" & port & "/Cashdro3WS/index.php")
        ' Amount in cents of each operation, and the operations acknowledged.
        Dim operations As New Dictionary(Of String, Long)
        Dim acquittees As New HashSet(Of String)
        Do
            Dim contexte As HttpListenerContext = ecoute.GetContext()
            Dim demande As Specialized.NameValueCollection = contexte.Request.QueryString
            Console.WriteLine("request: " & contexte.Request.Url.ToString)
            Dim id As String = demande("operationId")
            Dim reponse As String
            If demande("name") <> login Or demande("password") <> code Then
                reponse = "{""code"":0,""data"":""wrong login or code""}"
            ElseIf demande("operation") = "startOperation" Then
                Dim insere, rendu As Long
                Dim montant As RegularExpressions.Match = RegularExpressions.Regex.Match(If(demande("parameters"), ""), """amount""\s*:\s*""?(-?\d+)")
                If montant.Success AndAlso Payer(CLng(montant.Groups(1).Value), insere, rendu) Then
                    id = (operations.Count + 1).ToString
                    operations(id) = CLng(montant.Groups(1).Value)
                    reponse = "{""code"":1,""data"":""" & id & """}"
                Else
                    reponse = "{""code"":0,""data"":""amount refused""}"
                End If
            ElseIf id Is Nothing OrElse Not operations.ContainsKey(id) Then
                reponse = "{""code"":0,""data"":""unknown operation""}"
            ElseIf demande("operation") = "acknowledgeOperationId" Then
                acquittees.Add(id)
                reponse = "{""code"":1,""data"":""""}"
            ElseIf demande("operation") = "askOperation" And acquittees.Contains(id) Then
                Dim insere, rendu As Long
                Payer(operations(id), insere, rendu)
                reponse = "{""code"":1,""data"":{""state"":""F"",""totalin"":""" & insere & """,""totalout"":""" & rendu & """}}"
            Else
                reponse = "{""code"":1,""data"":{""state"":""Q""}}"
            End If
            Dim octets() As Byte = Encoding.UTF8.GetBytes(reponse)
            contexte.Response.ContentType = "application/json"
            contexte.Response.ContentLength64 = octets.Length
            contexte.Response.OutputStream.Write(octets, 0, octets.Length)
            contexte.Response.Close()
            Console.WriteLine("answer: " & reponse)
        Loop
    End Sub
End Module
