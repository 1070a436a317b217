''' <summary>
''' Settings window tests. Enregistrer types known values, clicks the save picture while Repondre's
''' timer answers the confirmation, then closes and reopens Form2 so the fields reload. Valeurs
''' reads six fields in a fixed order so that readings taken before and after can be compared.
''' Cancelling each of the four choosers must leave both the boxes and the stored values unchanged.
''' </summary>
Public Class ReglagesTests
    Inherits Fenetres

    Private Function Valeurs() As String()
        ' The order is relied on: index 2 is the POS URL and index 3 its port.
        With Forms.Form2
            Return {.tpe_SERIALNUMBER.Text, .Tpe_Ticket.Checked.ToString, .UrlPosTPE.Text, .PortPosTPE.Text, .ScreenClient.Text, .CashDro2Path.Text}
        End With
    End Function

    ''' <summary>Types the settings and clicks the save picture; a timer answers "CONFIRMATION ?".</summary>
    Private Function Enregistrer(ByVal reponse As DialogResult) As String()
        Forms.Form2.Show()
        Forms.Form2.tpe_SERIALNUMBER.Text = "TPE-42"
        Forms.Form2.Tpe_Ticket.Checked = True
        Forms.Form2.UrlPosTPE.SelectedIndex = 0
        Forms.Form2.ScreenClient.Text = "1280"
        Forms.Form2.CashDro2Path.Text = "/tmp/cashdro"
        ' The typed values are captured before saving, because the reload after Yes must give them
        ' back unchanged.
        Dim saisi() As String = Valeurs()
        Repondre(Forms.Form2.BTSAVE, reponse.ToString)
        Forms.Form2.Close()
        Forms.Form2.Show()
        Return saisi
    End Function

    ''' <summary>Clicks the control; a timer presses the button with the given text in the window it opens.</summary>
    Private Shared Sub Repondre(ByVal controle As Control, ByVal reponse As String)
        ' The modal window opened by the click runs its own message loop, where the timer's ticks
        ' are handled. The click therefore returns once the button has closed that window.
        Using repondeur As New Timer With {.Interval = 200, .Enabled = True}
            AddHandler repondeur.Tick, Sub()
                                           For Each question As Form In Application.OpenForms
                                               For Each bouton As Button In question.Controls.OfType(Of Button)
                                                   ' Return leaves the whole tick handler, so at most
                                                   ' one button is pressed per tick.
                                                   If bouton.Text = reponse Then bouton.PerformClick() : Return
                                               Next
                                           Next
                                       End Sub
            Cliquer(controle)
        End Using
    End Sub

    <Fact>
    Public Sub LesReglagesRevienentSeulementApresOui()
        Forms.Form2.Show()
        Dim avant() As String = Valeurs()
        Forms.Form2.Close()
        Enregistrer(DialogResult.No)
        Assert.Equal(avant, Valeurs())
        Forms.Form2.Close()
        Dim saisi() As String = Enregistrer(DialogResult.Yes)
        ' Choosing item 0 fills the URL and port boxes. Joined with ":", they give the item's text
        ' back.
        Assert.Equal(Forms.Form2.UrlPosTPE.Items(0).ToString, saisi(2) & ":" & saisi(3))
        Assert.Equal(saisi, Valeurs())
    End Sub

    <Fact>
    Public Sub AnnulerUnChoixGardeLImprimanteEtLesDossiers()
        With Forms.Form2
            .logPrinter1 = "Caisse"
            .logCashDro2Path = "/tmp/cashdro"
            .logGloryRequest = "/tmp/demandes"
            .logGloryResponse = "/tmp/reponses"
            .Show()
            ' The picture and the three buttons each open a chooser, and each one is answered with
            ' Cancel.
            For Each bouton As Control In {.PictureBox1, .Button1, .Button2, .Button3}
                Repondre(bouton, "Cancel")
            Next
            Dim gardes() As String = {"Caisse", "/tmp/cashdro", "/tmp/demandes", "/tmp/reponses"}
            Assert.Equal(gardes, {.Printer1.Text, .CashDro2Path.Text, .GloryRequest.Text, .GloryResponse.Text})
            ' Cancel must keep the stored log values as well as the shown text.
            Assert.Equal(gardes, {.logPrinter1, .logCashDro2Path, .logGloryRequest, .logGloryResponse})
        End With
    End Sub
End Class
