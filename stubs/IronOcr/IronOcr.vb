' Stand-in for the IronOcr library: only the members the capture window calls. The image is
' handed to Debian's tesseract-ocr ("tesseract IMAGE.png stdout") and the text it reads returned.
Namespace IronOcr

    Public Class AutoOcr

        Public Function Read(ByVal image As Bitmap) As OcrResult
            Dim fichier As String = IO.Path.GetTempFileName() & ".png"
            image.Save(fichier, Imaging.ImageFormat.Png)
            Try
                Dim demarrage As New ProcessStartInfo("tesseract", """" & fichier & """ stdout")
                demarrage.UseShellExecute = False
                demarrage.RedirectStandardOutput = True
                Using tesseract As Process = Process.Start(demarrage)
                    Dim texte As String = tesseract.StandardOutput.ReadToEnd()
                    tesseract.WaitForExit()
                    Return New OcrResult With {.Text = texte}
                End Using
            Finally
                IO.File.Delete(fichier)
            End Try
        End Function
    End Class

    Public Class OcrResult
        Public Property Text As String
    End Class
End Namespace
