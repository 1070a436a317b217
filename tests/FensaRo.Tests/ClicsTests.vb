''' <summary>
''' Tests that the program clicks the screen at a set point. Caisse puts a borderless window at the
''' screen origin holding a button that counts its clicks, shows the main window, and returns the
''' button's screen centre. The tests type that centre into THEx1/THEy1, start a click path (a
''' direct click, a group with no point, or a complete cash payment) and check the click counter.
''' The ecran and clics fields belong to one test instance, and Dispose disposes ecran before the
''' base class resets the forms.
''' </summary>
Public Class ClicsTests
    Inherits Fenetres

    ReadOnly ecran As New Form
    Dim clics As Integer

    ''' <summary>
    ''' Shows a till's window with one button at the top left of the screen, which counts its clicks,
    ''' and the main window; returns the button's centre on the screen.
    ''' </summary>
    Private Function Caisse() As Point
        ' A 100×40 button at (10,10) has its centre at (50,20). On a borderless window at (0,0)
        ' that is about (60,30) on the screen.
        Dim bouton As New Button With {.Location = New Point(10, 10), .Size = New Size(100, 40)}
        AddHandler bouton.Click, Sub() clics += 1
        ecran.StartPosition = FormStartPosition.Manual
        ecran.Location = New Point(0, 0)
        ecran.FormBorderStyle = FormBorderStyle.None
        ecran.Controls.Add(bouton)
        ecran.Show()
        Forms.Form1.Show()
        ' Lets both windows appear and settle before PointToScreen is read. A position read
        ' earlier could be stale.
        Attendre(300)
        Return bouton.PointToScreen(New Point(50, 20))
    End Function

    Public Overrides Sub Dispose()
        ecran.Dispose()
        MyBase.Dispose()
    End Sub

    <Fact>
    Public Sub SimulerClickNr1CliqueAuPointX1Y1()
        Dim centre As Point = Caisse()
        Forms.Form1.THEx1.Text = centre.X
        Forms.Form1.THEy1.Text = centre.Y
        Forms.Form1.clickMonnayeur.PerformClick()
        Attendre(500)
        Assert.Equal(centre, Cursor.Position)
        Assert.Equal(1, clics)
    End Sub

    <Fact>
    Public Sub UnGroupeSansPointNeCliqueNullePart()
        ' The cursor is placed on the button beforehand, so any click made where the mouse already
        ' is would be counted. The Bancontact group has no point set, so the counter must stay at
        ' 0.
        Cursor.Position = Caisse()
        Forms.Form1.clickBancontact.PerformClick()
        Attendre(500)
        Assert.Equal(0, clics)
    End Sub

    <Fact>
    Public Sub UnPaiementCompletCliqueNr1QuandCliqueAutoNr1EstChoisi()
        Dim centre As Point = Caisse()
        ' THE turns on the automatic click for point 1, which a completed payment should fire.
        Forms.Form1.THE.Checked = True
        Forms.Form1.THEx1.Text = centre.X
        Forms.Form1.THEy1.Text = centre.Y
        Dim dossier As String = NouveauDossier()
        Forms.Form2.logCashDro2Path = dossier
        ' The fake machine waits for montant.txt in the CashDro folder. It then writes
        ' resultat.txt in one move, so the program never reads a half-written answer.
        Machine(dossier, "montant.txt", Sub(nom) Deposer(IO.Path.Combine(dossier, "resultat.txt"), "1500;265"))
        Envoyer("CASHDRO-USB", "12,35")
        Attendre(500)
        Assert.Equal(1, clics)
    End Sub
End Class
