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
        MyClass.Dispose()
    End Sub

    Public Overridable Sub Dispose() Implements IDisposable.Dispose
        Forms.Form1 = Nothing
        Forms.Form2 = Nothing
        Forms.CALCULETTE = Nothing
        Forms.OCRion_Cash = Nothing
        Control.CheckForIllegalCrossThreadCalls = False
    End Sub

    ''' <summary>Lets the forms' timers and events run for the given time.</summary>
    Protected Shared Sub Attendre(ByVal millisecondes As Integer)
        Dim fin As Date = Now.AddMilliseconds(millisecondes)
        While Now < fin
            Application.DoEvents()
            Threading.Thread.Sleep(10)
        End While
    End Sub

    ''' <summary>A control's click, as the mouse gives it.</summary>
    Protected Shared Sub Cliquer(ByVal controle As Control)
        GetType(Control).GetMethod("OnClick", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).Invoke(controle, {EventArgs.Empty})
    End Sub

    ''' <summary>The cashier chooses the machine in the main window and validates the amount on the pad.</summary>
    Protected Sub Envoyer(ByVal machine As String, ByVal montant As String, Optional ByVal reference As String = "")
        Forms.Form1.Show()
        Forms.Form1.THEexec.SelectedItem = machine
        Forms.CALCULETTE.Montant_txt.Text = montant
        Forms.CALCULETTE.ReferenceTXT.Text = reference
        Cliquer(Forms.CALCULETTE.PictureBox1)
    End Sub

    ''' <summary>
    ''' Plays a machine that watches a folder: on another thread, waits (10 s at most) for the first
    ''' file that matches the pattern, keeps its name and text, and calls repondre with its name.
    ''' </summary>
    Protected Shared Function Machine(ByVal dossier As String, ByVal motif As String, ByVal repondre As Action(Of String)) As Task(Of String())
        Return Task.Run(Function()
                            Dim fichiers() As String = {}
                            For essai As Integer = 1 To 100
                                Threading.Thread.Sleep(100)
                                fichiers = IO.Directory.GetFiles(dossier, motif)
                                If fichiers.Length > 0 Then Exit For
                            Next
                            Dim recu() As String = {IO.Path.GetFileName(fichiers(0)), IO.File.ReadAllText(fichiers(0))}
                            repondre(recu(0))
                            Return recu
                        End Function)
    End Function

    ''' <summary>Writes an answer file whole, as a machine's software does.</summary>
    Protected Shared Sub Deposer(ByVal chemin As String, ByVal texte As String)
        IO.File.WriteAllText(chemin & ".tmp", texte)
        IO.File.Move(chemin & ".tmp", chemin)
    End Sub

    Protected Shared Function NouveauDossier() As String
        Return IO.Directory.CreateDirectory(IO.Path.Combine(IO.Path.GetTempPath(), IO.Path.GetRandomFileName())).FullName
    End Function
End Class
