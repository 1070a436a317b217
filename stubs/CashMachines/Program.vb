' Stand-in for the cash machines (Cashlogy, CashDro, CashDro USB, Glory) and their customer: the
' devices are not rebuilt. Each one listens only on 127.0.0.1 or watches the folders it is given,
' prints each request it gets and the answer it gives, and has the customer pay with the fewest
' whole 5-euro notes that cover the amount.
'   mono CashMachines.exe cashlogy [port]
'   mono CashMachines.exe cashdro <port> <login> <code>
'   mono CashMachines.exe cashdro-usb <folder>
'   mono CashMachines.exe glory <request folder> <response folder>
Module Program

    Function Main(ByVal args() As String) As Integer
        Select Case If(args.Length > 0, args(0), "")
            Case "cashlogy"
                Cashlogy.Servir(If(args.Length > 1, CInt(args(1)), 1000))
            Case "cashdro"
                Cashdro.Servir(CInt(args(1)), args(2), args(3))
            Case "cashdro-usb"
                CashdroUsb.Surveiller(args(1))
            Case "glory"
                Glory.Surveiller(args(1), args(2))
            Case Else
                Console.Error.WriteLine("usage: CashMachines cashlogy [port] | cashdro <port> <login> <code> | cashdro-usb <folder> | glory <request folder> <response folder>")
                Return 2
        End Select
        Return 0
    End Function

    ''' <summary>
    ''' The customer pays the amount (cents) with the fewest whole 5-euro notes that cover it;
    ''' False when the amount is zero or less, which the machine refuses.
    ''' </summary>
    Function Payer(ByVal centimes As Long, ByRef insere As Long, ByRef rendu As Long) As Boolean
        If centimes <= 0 Then Return False
        insere = CLng(Math.Ceiling(centimes / 500)) * 500
        rendu = insere - centimes
        Return True
    End Function

    ''' <summary>
    ''' Waits for a file matching the pattern in the folder and returns its path once it is written.
    ''' </summary>
    Function Attendre(ByVal dossier As String, ByVal motif As String) As String
        Do
            Dim fichiers() As String = Directory.GetFiles(dossier, motif)
            If fichiers.Length > 0 Then
                Threading.Thread.Sleep(200)
                Return fichiers(0)
            End If
            Threading.Thread.Sleep(200)
        Loop
    End Function

    ''' <summary>Writes an answer file whole, so the driver never reads half of it.</summary>
    Sub Deposer(ByVal chemin As String, ByVal texte As String)
        File.WriteAllText(chemin & ".tmp", texte)
        File.Move(chemin & ".tmp", chemin)
    End Sub
End Module
