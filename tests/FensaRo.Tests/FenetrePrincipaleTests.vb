''' <summary>
''' Main window tests. Setting a form to Nothing makes My.Forms build a fresh default instance on
''' the next access, so a reopened Form1 shows only what was saved in the registry. The tests cover
''' saved settings and options, sending the total to the pad, the reset, the OCR reading of an
''' on-screen amount, and the colour-triggered cycle that opens the pad only on yellow.
''' </summary>
Public Class FenetrePrincipaleTests
    Inherits Fenetres

    <Fact>
    Public Sub LesReglagesRevienentAuDemarrage()
        Forms.Form1.Show()
        Forms.Form1.THEexec.SelectedItem = "CASHLOGY-CLIENT"
        Forms.Form1.ZTCASHx1.Text = "10"
        Forms.Form1.THPy2.Text = "20"
        ' Button3 saves the machine and the coordinates. Without that click, the fresh instance
        ' below would show defaults.
        Forms.Form1.Button3.PerformClick()
        Forms.Form1 = Nothing
        Forms.Form1.Show()
        Assert.Equal("CASHLOGY-CLIENT", Forms.Form1.THEexec.Text)
        Assert.Equal("10", Forms.Form1.ZTCASHx1.Text)
        Assert.Equal("20", Forms.Form1.THPy2.Text)
    End Sub

    <Fact>
    Public Sub UneOptionEstSauveeParSonClic()
        Forms.Form1.Show()
        Cliquer(Forms.Form1.OCR_CASH)
        Cliquer(Forms.Form1.NoTransparence)
        ' With OCR_CASH on, NoTransparence clears the capture window's transparency key to
        ' Color.Empty.
        Assert.Equal(Drawing.Color.Empty, Forms.OCRion_Cash.TransparencyKey)
        Forms.Form1 = Nothing
        Forms.Form1.Show()
        Assert.True(Forms.Form1.OCR_CASH.Checked)
        ' A second click on the reopened, checked box turns it off. The saved setting becomes "0"
        ' and the key goes back to DarkOrange.
        Cliquer(Forms.Form1.NoTransparence)
        Assert.Equal("0", Forms.Form1.Reglage("NoTransparence"))
        Assert.Equal(Drawing.Color.DarkOrange, Forms.OCRion_Cash.TransparencyKey)
    End Sub

    <Fact>
    Public Sub EnvoyerUnMontantOuvreLePaveAvecLeTotal()
        Forms.Form1.Show()
        Forms.Form1.TotalCASH.Text = "12,35"
        ' Button1 shows the pad with TotalCASH copied into its amount. The reference box stays
        ' hidden while logActiverReference is not "1".
        Forms.Form1.Button1.PerformClick()
        Assert.True(Forms.CALCULETTE.Visible)
        Assert.Equal("12,35", Forms.CALCULETTE.Montant_txt.Text)
        Assert.False(Forms.CALCULETTE.ReferenceTXT.Visible)
        ' The pad is closed so that the next click shows it again and re-reads
        ' logActiverReference.
        Forms.CALCULETTE.Close()
        Forms.Form2.logActiverReference = "1"
        Forms.Form1.Button1.PerformClick()
        Assert.True(Forms.CALCULETTE.ReferenceTXT.Visible)
        Assert.True(Forms.CALCULETTE.Label1.Visible)
    End Sub

    <Fact>
    Public Sub ResetEffaceLeMontantEnAttente()
        ' The amount is set before the window is shown. The 700 ms wait lets the main window's
        ' timer copy it into TotalCASH.
        Forms.OCRion_Cash.AmountCash = "12,35"
        Forms.Form1.Show()
        Attendre(700)
        Assert.Equal("12,35", Forms.Form1.TotalCASH.Text)
        ' Button8 must clear both the pending amount and the shown total.
        Forms.Form1.Button8.PerformClick()
        Assert.Equal("", Forms.OCRion_Cash.AmountCash)
        Assert.Equal("", Forms.Form1.TotalCASH.Text)
    End Sub

    <Fact>
    Public Sub TestOcrLitLeMontantSousLaFenetreDeCapture()
        ' Windows are not see-through on X11: a low capture window puts the captured area (the code's
        ' +30 px) just below it, where the amount is shown. Cross-thread use of a control throws, as
        ' under a debugger.
        Forms.OCRion_Cash.OCRHeight_cash = "55"
        ' With this check on, touching a control from the capture thread throws instead of passing
        ' silently.
        Control.CheckForIllegalCrossThreadCalls = True
        ' The white window at y = 30 and 60 px high holds the amount text under the capture
        ' window. The captured area has a height of 55.
        Using ecran As New Form With {.StartPosition = FormStartPosition.Manual, .Location = New Drawing.Point(0, 30), .Size = New Drawing.Size(340, 60),
                                      .FormBorderStyle = FormBorderStyle.None, .BackColor = Drawing.Color.White}
            ecran.Controls.Add(New Label With {.Text = "Total 12,35", .AutoSize = True, .Font = New Drawing.Font(Drawing.FontFamily.GenericSansSerif, 14)})
            ecran.Show()
            Forms.Form1.Show()
            Forms.Form1.Button4.PerformClick()
            ' Polls up to 100 times at 100 ms, which is 10 s at most, for the asynchronous reading
            ' to reach TotalCASH.
            For essai As Integer = 1 To 100
                If Forms.Form1.TotalCASH.Text = "12,35" Then Exit For
                Attendre(100)
            Next
            Assert.Equal("12,35", Forms.OCRion_Cash.AmountCash)
            Assert.Equal("12,35", Forms.Form1.TotalCASH.Text)
        End Using
    End Sub

    <Theory>
    <InlineData("Yellow", True)>
    <InlineData("Blue", False)>
    Public Sub LeCycleOuvreLePaveSeulementSurLeJaune(ByVal couleur As String, ByVal ouvert As Boolean)
        ' The coloured window covers the screen origin, so the point (20,20) set below falls on
        ' it.
        Using ecran As New Form With {.StartPosition = FormStartPosition.Manual, .Location = New Drawing.Point(0, 0),
                                      .FormBorderStyle = FormBorderStyle.None, .BackColor = Drawing.Color.FromName(couleur)}
            ecran.Show()
            Attendre(200)
            Forms.OCRion_Cash.AmountCash = "12,35"
            Forms.Form1.Show()
            ' The trigger, the cash machine and the yellow total must all be on for the cycle to
            ' watch the point.
            For Each boite As CheckBox In {Forms.Form1.ActiverTrigger, Forms.Form1.ActiverMonnayeur, Forms.Form1.Total_yellow}
                boite.Checked = True
            Next
            Forms.Form1.ZTCASHx1.Text = "20"
            Forms.Form1.ZTCASHy1.Text = "20"
            ' Gives the cycle's timer time to sample the point's colour. Yellow opens the pad with
            ' the pending 12,35, and blue leaves it closed.
            Attendre(700)
            Assert.Equal(ouvert, Forms.CALCULETTE.Visible)
            If ouvert Then Assert.Equal("12,35", Forms.CALCULETTE.Montant_txt.Text)
        End Using
    End Sub
End Class
