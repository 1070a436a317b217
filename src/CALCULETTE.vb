''' <summary>
''' A keypad form for entering a cash amount. Each digit button appends its caption to Montant_txt
''' and turns yellow until focus leaves it. Clicking the amount or PictureBox1 rounds it with
''' ajout_arrondi and shows two decimals. PictureBox1 then passes that text to the Form1 routine
''' selected by Form1.logTHEexec and clears OCRion_Cash.AmountCash.
''' </summary>
Public Class CALCULETTE
    Dim objColor2 As Color = Color.LemonChiffon

    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button2.Click, Button10.Click, Button9.Click, Button8.Click, Button7.Click, Button6.Click, Button5.Click, Button4.Click, Button3.Click, Button12.Click, Button1.Click
        ' sender is late-bound, so each button's own Text is appended.
        Montant_txt.Text &= sender.text
        sender.backcolor = Color.Yellow
    End Sub
    Private Sub Button12_Leave(sender As Object, e As EventArgs) Handles Button12.Leave, Button9.Leave, Button8.Leave, Button7.Leave, Button6.Leave, Button5.Leave, Button4.Leave, Button3.Leave, Button10.Leave, Button2.Leave, Button1.Leave
        ' The button gets objColor2 back, which is LemonChiffon unless set elsewhere, replacing
        ' the yellow from the click.
        If objColor2 = Color.Yellow Then objColor2 = Color.LemonChiffon
        sender.backcolor = objColor2
    End Sub
    Private Sub PictureBox3_Click(sender As Object, e As EventArgs) Handles PictureBox3.Click
        Me.Close()
    End Sub
    Private Sub Button11_Click(sender As Object, e As EventArgs) Handles Button11.Click
        Montant_txt.Text = ""

    End Sub
    Private Sub PictureBox1_Click(sender As Object, e As EventArgs) Handles PictureBox1.Click
        ' Non-numeric text, including empty, starts no payment and leaves AmountCash unchanged.
        If Not IsNumeric(Montant_txt.Text) Then Exit Sub
        Montant_txt.Text = ajout_arrondi(Montant_txt.Text)
        Montant_txt.Text = FormatNumber(Montant_txt.Text, 2)
        ' Each value of logTHEexec calls at most one routine, and both GLORY values call the same
        ' one with ReferenceTXT. If no value matches, nothing is sent.
        If Form1.logTHEexec = "CASHDRO" Then
            Form1.Cashdro(Montant_txt.Text)
        End If
        If Form1.logTHEexec = "CASHDRO-USB" Then
            Form1.CashdroUSB(Montant_txt.Text)
        End If
        If Form1.logTHEexec = "CASHLOGY-EXPRESS" Then
            Form1.cashlogyexpress(Montant_txt.Text)
        End If
        If Form1.logTHEexec = "CASHLOGY-CLIENT" Then
            Form1.cashlogyClient(Montant_txt.Text)
        End If
        If Form1.logTHEexec = "GLORY.WS-CI10" Then
            Form1.winnersysglory(Montant_txt.Text, ReferenceTXT.Text)
        End If
        If Form1.logTHEexec = "GLORY.WS-CI05" Then
            Form1.winnersysglory(Montant_txt.Text, ReferenceTXT.Text)
        End If
        ' This is cleared whichever routine ran, even if none did.
        OCRion_Cash.AmountCash = ""
    End Sub
    Private Sub Montant_txt_Click(sender As Object, e As EventArgs) Handles Montant_txt.Click
        If Not IsNumeric(Montant_txt.Text) Then Exit Sub
        Montant_txt.Text = ajout_arrondi(Montant_txt.Text)
        Montant_txt.Text = FormatNumber(Montant_txt.Text, 2)
    End Sub
    Function ajout_arrondi(ByVal AMOUNT As String)
        Dim Montant As String
        ' AMOUNT must be numeric; the pad's clicks ignore an empty or mistyped amount.
        Dim CalculMont As Double = AMOUNT
        Montant = FormatNumber(AMOUNT, -1)
        Dim N As String = ""
        N = Replace(Montant, ".", ",")
        N = FormatNumber(N, 2)
        ' Rounding runs only when the two-decimal text contains a comma. The last digit goes to 0
        ' if below 3 (12,31 becomes 12,30), to 5 if 3 to 7 (12,34 becomes 12,35), and rounds up if
        ' above 7 (12,38 plus 0,02 becomes 12,40).
        If IsNumeric(N) And N.IndexOf(",") >= 0 Then
            Dim NN As String = Strings.Right(N, 1)
            If Val(NN) < 3 Then
                NN = "0"
                N = N.Substring(0, N.Length - 1)
                N = N & "0"
            End If
            If Val(NN) > 7 Then
                Dim DIF As Double = 0
                DIF = (10 - NN) / 100
                CalculMont = N + DIF
                N = FormatNumber(CalculMont, 2)
            End If
            If Val(NN) >= 3 And Val(NN) <= 7 Then
                NN = "5"
                N = N.Substring(0, N.Length - 1)
                N = N & "5"
            End If
            CalculMont = N
        End If
        ' Without a comma, the input value is returned unrounded.
        Return CalculMont
    End Function

End Class
