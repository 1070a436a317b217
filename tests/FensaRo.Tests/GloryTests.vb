''' <summary>
''' Tests the exchange with the Glory software through two folders. Logiciel points Form2's request
''' and response settings at two fresh temp folders. It then starts a watcher that waits for the
''' first .xml request and writes the given answer under the same name in the response folder. Each
''' test sends an amount and checks the request's name and XML, the text shown in TextBox2, and the
''' response folder.
''' </summary>
Public Class GloryTests
    Inherits Fenetres

    ''' <summary>
    ''' Fresh folders per test instance, so one test's files never match another's pattern.
    ''' </summary>
    ReadOnly demandes As String = NouveauDossier()
    ReadOnly reponses As String = NouveauDossier()

    ''' <summary>Plays the Glory software: takes the request and answers under the same name.</summary>
    Private Function Logiciel(ByVal reponse As String) As Task(Of String())
        Forms.Form2.logGloryRequest = demandes
        Forms.Form2.logGloryResponse = reponses
        Return Machine(demandes, "*.xml", Sub(nom) Deposer(IO.Path.Combine(reponses, nom), reponse))
    End Function

    <Theory>
    <InlineData("GLORY.WS-CI10")>
    <InlineData("GLORY.WS-CI05")>
    Public Sub LaDemandePorteLeMontantEtLaReference(ByVal modele As String)
        Dim demande = Logiciel("<Response><Result>OK</Result><Deposit>1500</Deposit><Change>265</Change></Response>")
        Envoyer(modele, "12,35", "R12")
        ' Result blocks until the watcher thread has found the request. With reference R12, the
        ' file is named R12.xml.
        Assert.Equal("R12.xml", demande.Result(0))
        Dim xml As XElement = XElement.Parse(demande.Result(1))
        ' 12,35 is sent as 1235 in the Amount element.
        Assert.Equal({"1235", "R12"}, {xml.<Amount>.Value, xml.<Reference>.Value})
        ' The answer's 1500 and 265 are shown as 15,00 inserted and 2,65 returned.
        Assert.Equal("Inséré : 15,00   Rendu : 2,65", Forms.Form1.TextBox2.Text)
        ' After reading the answer, the program leaves no file in the response folder.
        Assert.Empty(IO.Directory.GetFiles(reponses))
    End Sub

    <Fact>
    Public Sub SansReferenceLeNomEstLaDateEtLeRefusEstMontre()
        Dim demande = Logiciel("<Response><Result>NG</Result><Error>note jam</Error></Response>")
        ' Fixed-width yyyyMMddHHmmss stamps sort as strings in time order, so InRange can bound
        ' the name between before and after the send.
        Dim avant As String = Now.ToString("yyyyMMddHHmmss")
        Envoyer("GLORY.WS-CI10", "12,35")
        Assert.InRange(IO.Path.GetFileNameWithoutExtension(demande.Result(0)), avant, Now.ToString("yyyyMMddHHmmss"))
        Assert.Equal("Erreur : note jam", Forms.Form1.TextBox2.Text)
    End Sub
End Class
