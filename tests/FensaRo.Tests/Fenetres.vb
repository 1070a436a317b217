''' <summary>
''' Each test starts from an empty registry (HOME is a fresh folder, see .ci/run) and fresh default
''' form instances, as the program has them at its start.
''' </summary>
Public MustInherit Class Fenetres
    Implements IDisposable

    Friend ReadOnly Property Forms As FensaRo.My.MyProject.MyForms
        Get
            Return FensaRo.My.MyProject.Forms
        End Get
    End Property

    Protected Sub New()
        For Each cle As String In {"Software\TPE", "Software\MITAREL", "Software\Cashlogy"}
            Microsoft.Win32.Registry.CurrentUser.DeleteSubKeyTree(cle, False)
        Next
        Dispose()
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        Forms.Form1 = Nothing
        Forms.Form2 = Nothing
        Forms.CALCULETTE = Nothing
        Forms.OCRion_Cash = Nothing
    End Sub

    ''' <summary>Lets the forms' timers and events run for the given time.</summary>
    Protected Shared Sub Attendre(ByVal millisecondes As Integer)
        Dim fin As Date = Now.AddMilliseconds(millisecondes)
        While Now < fin
            Application.DoEvents()
            Threading.Thread.Sleep(10)
        End While
    End Sub
End Class
