''' <summary>
''' Startup checks. The main window opens listing the six machines in order, and the pad rounds
''' comma-decimal amounts to five cents. A click on an empty pad leaves it empty, and the private
''' reading cleanup keeps only digits, dots and commas.
''' </summary>
Public Class DemarrageTests
    Inherits Fenetres

    <Fact>
    Public Sub LaFenetrePrincipaleSOuvreAvecSesSixMachines()
        Forms.Form1.Show()
        Attendre(200)
        Assert.True(Forms.Form1.Visible)
        Assert.Equal({"CASHDRO", "CASHDRO-USB", "CASHLOGY-EXPRESS", "CASHLOGY-CLIENT", "GLORY.WS-CI10", "GLORY.WS-CI05"},
                     Forms.Form1.THEexec.Items.Cast(Of String)())
    End Sub

    <Theory>
    <InlineData("12,32", 12.3)>
    <InlineData("12,36", 12.35)>
    <InlineData("12,38", 12.4)>
    <InlineData("9,98", 10)>
    <InlineData("12,35", 12.35)>
    <InlineData("7", 7)>
    Public Sub LePaveArronditAuxCinqCentimes(ByVal montant As String, ByVal attendu As Double)
        ' Compared to 6 decimals. For example, 12,32 becomes 12.3, 12,38 becomes 12.4, 9,98
        ' becomes 10, and 12,35 stays.
        Assert.Equal(attendu, CDbl(Forms.CALCULETTE.ajout_arrondi(montant)), 6)
    End Sub

    <Fact>
    Public Sub UnPaveVideIgnoreLesClics()
        Cliquer(Forms.CALCULETTE.Montant_txt)
        Cliquer(Forms.CALCULETTE.PictureBox1)
        Assert.Equal("", Forms.CALCULETTE.Montant_txt.Text)
    End Sub

    <Fact>
    Public Sub LaLectureNeGardeQueChiffresPointsEtVirgules()
        ' RemoveNonNumeric is a non-public instance method, so it is reached by reflection.
        ' "Total: 1.234,50 EUR" keeps "1.234,50", and "TOTAL" yields "".
        Dim nettoyer = GetType(FensaRo.OCRion_Cash).GetMethod("RemoveNonNumeric", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance)
        Assert.Equal("1.234,50", nettoyer.Invoke(Forms.OCRion_Cash, {"Total: 1.234,50 EUR"}))
        Assert.Equal("", nettoyer.Invoke(Forms.OCRion_Cash, {"TOTAL"}))
    End Sub
End Class
