Public Class ReglagesTests
    Inherits Fenetres

    Private Function Valeurs() As String()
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
        Dim saisi() As String = Valeurs()
        Using repondeur As New Timer With {.Interval = 200, .Enabled = True}
            AddHandler repondeur.Tick, Sub()
                                           For Each question As Form In Application.OpenForms
                                               For Each bouton As Control In question.Controls
                                                   If bouton.Text = reponse.ToString Then DirectCast(bouton, Button).PerformClick() : Return
                                               Next
                                           Next
                                       End Sub
            Cliquer(Forms.Form2.BTSAVE)
        End Using
        Forms.Form2.Close()
        Forms.Form2.Show()
        Return saisi
    End Function

    <Fact>
    Public Sub LesReglagesRevienentSeulementApresOui()
        Forms.Form2.Show()
        Dim avant() As String = Valeurs()
        Forms.Form2.Close()
        Enregistrer(DialogResult.No)
        Assert.Equal(avant, Valeurs())
        Forms.Form2.Close()
        Dim saisi() As String = Enregistrer(DialogResult.Yes)
        Assert.Equal(Forms.Form2.UrlPosTPE.Items(0).ToString, saisi(2) & ":" & saisi(3))
        Assert.Equal(saisi, Valeurs())
    End Sub
End Class
