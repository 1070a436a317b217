Imports System.Drawing

Public Class ClicsTests
    Inherits Fenetres

    ''' <summary>
    ''' Shows a till's window with one button at the top left of the screen and the main window; returns
    ''' the button's centre on the screen and counts its clicks.
    ''' </summary>
    Private Function Caisse(ByVal caisseFenetre As Form, ByVal compter As Action) As Point
        Dim bouton As New Button With {.Location = New Point(10, 10), .Size = New Size(100, 40)}
        AddHandler bouton.Click, Sub() compter()
        caisseFenetre.StartPosition = FormStartPosition.Manual
        caisseFenetre.Location = New Point(0, 0)
        caisseFenetre.FormBorderStyle = FormBorderStyle.None
        caisseFenetre.Controls.Add(bouton)
        caisseFenetre.Show()
        Forms.Form1.Show()
        Attendre(300)
        Return bouton.PointToScreen(New Point(50, 20))
    End Function

    <Fact>
    Public Sub SimulerClickNr1CliqueAuPointX1Y1()
        Dim clics As Integer = 0
        Using ecran As New Form
            Dim centre As Point = Caisse(ecran, Sub() clics += 1)
            Forms.Form1.THEx1.Text = centre.X
            Forms.Form1.THEy1.Text = centre.Y
            Forms.Form1.clickMonnayeur.PerformClick()
            Attendre(500)
            Assert.Equal(centre, Cursor.Position)
            Assert.Equal(1, clics)
        End Using
    End Sub

    <Fact>
    Public Sub UnGroupeSansPointNeCliqueNullePart()
        Dim clics As Integer = 0
        Using ecran As New Form
            Dim centre As Point = Caisse(ecran, Sub() clics += 1)
            Cursor.Position = centre
            Forms.Form1.clickBancontact.PerformClick()
            Attendre(500)
            Assert.Equal(0, clics)
        End Using
    End Sub

    <Fact>
    Public Sub UnPaiementCompletCliqueNr1QuandCliqueAutoNr1EstChoisi()
        Dim clics As Integer = 0
        Using ecran As New Form
            Dim centre As Point = Caisse(ecran, Sub() clics += 1)
            Forms.Form1.THE.Checked = True
            Forms.Form1.THEx1.Text = centre.X
            Forms.Form1.THEy1.Text = centre.Y
            Dim dossier As String = NouveauDossier()
            Forms.Form2.logCashDro2Path = dossier
            Machine(dossier, "montant.txt", Sub(nom) Deposer(IO.Path.Combine(dossier, "resultat.txt"), "1500;265"))
            Envoyer("CASHDRO-USB", "12,35")
            Attendre(500)
            Assert.Equal(1, clics)
        End Using
    End Sub
End Class
