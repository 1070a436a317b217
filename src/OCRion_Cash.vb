' A resizable window whose see-through picture area is copied from the screen and read by OCR,
' keeping only digits, dots and commas. Its position, size and last reading are kept as strings
' under one registry key of the current user, and each getter writes and returns a default when
' its value is missing. Load restores position and size from those values, and FormClosing stores
' them back. A timer tick starts one scan; the scan thread captures on the form's thread, runs OCR
' off it, and writes the same digits to both header and AmountCash.
Imports System.Threading
Public Class OCRion_Cash

    ''' <summary>
    ''' Stored as text, so Load converts it with CInt; the first read with no value stores and
    ''' returns "300".
    ''' </summary>
    Friend Property OCRWidth_cash As String
        Get
            If My.Computer.Registry.GetValue("HKEY_CURRENT_USER\Software\TPE\Database", "OCRWidth_cash", Nothing) Is Nothing Then
                My.Computer.Registry.SetValue("HKEY_CURRENT_USER\Software\TPE\Database", "OCRWidth_cash", "300")
                Return "300"
            Else
                Return My.Computer.Registry.GetValue("HKEY_CURRENT_USER\Software\TPE\Database", "OCRWidth_cash", Nothing).ToString
            End If
        End Get
        Set(ByVal value As String)
            My.Computer.Registry.SetValue("HKEY_CURRENT_USER\Software\TPE\Database", "OCRWidth_cash", value)
        End Set
    End Property

    Friend Property OCRHeight_cash As String
        Get
            If My.Computer.Registry.GetValue("HKEY_CURRENT_USER\Software\TPE\Database", "OCRHeight_cash", Nothing) Is Nothing Then
                My.Computer.Registry.SetValue("HKEY_CURRENT_USER\Software\TPE\Database", "OCRHeight_cash", "250")
                Return "250"
            Else
                Return My.Computer.Registry.GetValue("HKEY_CURRENT_USER\Software\TPE\Database", "OCRHeight_cash", Nothing).ToString
            End If
        End Get
        Set(ByVal value As String)
            My.Computer.Registry.SetValue("HKEY_CURRENT_USER\Software\TPE\Database", "OCRHeight_cash", value)
        End Set
    End Property
    Public Sub scanOrion()
        ' Refresh repaints at once, so the transparent area shows the screen beneath before the
        ' capture copies it.
        Me.Invalidate()
        Me.Refresh()
        ' OCR runs on a separate thread so the form is not blocked while reading.
        Dim scanThread As Thread = New Thread(New ThreadStart(AddressOf scanOrion_thread))
        ' Apartment state must be set before Start, since it cannot be changed once the thread
        ' runs.
        scanThread.SetApartmentState(ApartmentState.STA)
        scanThread.Start()
    End Sub
    Public Sub scanOrion_thread()
        ' Any failure in capture, OCR or the registry writes is swallowed, and header and
        ' AmountCash are written last, so a failed scan leaves their earlier values in place.
        Try
        ' The picture box colour matches the form's TransparencyKey, so its area is see-through
        ' and the copy picks up whatever lies behind the window. The capture touches the form and
        ' its picture box, so it runs on the form's thread.
        Dim bmpTmp As Bitmap = Nothing
        Invoke(Sub()
        bmpTmp = New Bitmap(PictureBox1.Width, PictureBox1.Height)
        Dim g As Graphics = Graphics.FromImage(bmpTmp)
        ' The screen point is the form's location plus the box position plus fixed offsets of 4
        ' and 30; a form at (100, 200) with the box at (10, 10) copies from (114, 240).
        g.CopyFromScreen(New Point(Me.Location.X + PictureBox1.Location.X + 4, Me.Location.Y + PictureBox1.Location.Y + 30), New Point(0, 0), bmpTmp.Size)
        g.Dispose()
        PictureBox1.Image = bmpTmp
        PictureBox1.Image = Nothing
        End Sub)
        ' Invoke waits until the delegate has run, so bmpTmp already holds the capture when OCR
        ' reads it here.
        Dim OCR As New IronOcr.AutoOcr
        Dim Result As IronOcr.OcrResult = OCR.Read(bmpTmp)
        bmpTmp.Dispose()
        ' For OCR text "Total: 1,234.50" this gives "1,234.50"; text with no digits gives an empty
        ' string, which is still stored.
        Dim t = RemoveNonNumeric(Result.Text)
        header = t
        AmountCash = t
        Catch ex As Exception
        End Try
    End Sub

    ''' <summary>
    ''' Char.IsNumber also accepts other Unicode numeric characters, not only 0 to 9; an empty input
    ''' returns an empty string.
    ''' </summary>
    Private Function RemoveNonNumeric(ByVal s As String) As String
        Dim sb As New Text.StringBuilder
        For Each c As Char In s
            If Char.IsNumber(c) Or c = "." Or c = "," Then
                sb.Append(c)
            End If
        Next
        Return sb.ToString
    End Function

    ''' <summary>
    ''' Width and Height are integers turned into strings when assigned, matching what Load reads
    ''' back with CInt.
    ''' </summary>
    Private Sub OCRion_FormClosing(sender As Object, e As FormClosingEventArgs) Handles Me.FormClosing
        myX_Cash = Location.X
        myY_Cash = Location.Y
        OCRWidth_cash = Me.Width
        OCRHeight_cash = Me.Height
    End Sub
    ''' <summary>
    ''' On a first run the getters supply (0, 0) for the location and 300 by 250 for the size.
    ''' </summary>
    Private Sub OCRion_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Location = New Point(CInt(myX_Cash), CInt(myY_Cash))
        Me.Height = CInt(OCRHeight_cash)
        Me.Width = CInt(OCRWidth_cash)
    End Sub

    ''' <summary>
    ''' The X and Y getters default to "0", placing the form at the screen's top-left corner until a
    ''' position is saved.
    ''' </summary>
    Friend Property myX_Cash As String
        Get
            If My.Computer.Registry.GetValue("HKEY_CURRENT_USER\Software\TPE\Database", "myX_Cash", Nothing) Is Nothing Then
                My.Computer.Registry.SetValue("HKEY_CURRENT_USER\Software\TPE\Database", "myX_Cash", "0")
                Return "0"
            Else
                Return My.Computer.Registry.GetValue("HKEY_CURRENT_USER\Software\TPE\Database", "myX_Cash", Nothing).ToString
            End If
        End Get
        Set(ByVal value As String)
            My.Computer.Registry.SetValue("HKEY_CURRENT_USER\Software\TPE\Database", "myX_Cash", value)
        End Set
    End Property

    Friend Property myY_Cash As String
        Get
            If My.Computer.Registry.GetValue("HKEY_CURRENT_USER\Software\TPE\Database", "myY_Cash", Nothing) Is Nothing Then
                My.Computer.Registry.SetValue("HKEY_CURRENT_USER\Software\TPE\Database", "myY_Cash", "0")
                Return "0"
            Else
                Return My.Computer.Registry.GetValue("HKEY_CURRENT_USER\Software\TPE\Database", "myY_Cash", Nothing).ToString
            End If
        End Get
        Set(ByVal value As String)
            My.Computer.Registry.SetValue("HKEY_CURRENT_USER\Software\TPE\Database", "myY_Cash", value)
        End Set
    End Property

    ''' <summary>
    ''' Receives the same filtered OCR text as AmountCash on each successful scan; the default is
    ''' "0".
    ''' </summary>
    Friend Property header As String
        Get
            If My.Computer.Registry.GetValue("HKEY_CURRENT_USER\Software\TPE\Database", "header", Nothing) Is Nothing Then
                My.Computer.Registry.SetValue("HKEY_CURRENT_USER\Software\TPE\Database", "header", "0")
                Return "0"
            Else
                Return My.Computer.Registry.GetValue("HKEY_CURRENT_USER\Software\TPE\Database", "header", Nothing).ToString
            End If
        End Get
        Set(ByVal value As String)
            My.Computer.Registry.SetValue("HKEY_CURRENT_USER\Software\TPE\Database", "header", value)
        End Set
    End Property
    Friend Property AmountCash As String
        Get
            If My.Computer.Registry.GetValue("HKEY_CURRENT_USER\Software\TPE\Database", "AmountCash", Nothing) Is Nothing Then
                My.Computer.Registry.SetValue("HKEY_CURRENT_USER\Software\TPE\Database", "AmountCash", "0")
                Return "0"
            Else
                Return My.Computer.Registry.GetValue("HKEY_CURRENT_USER\Software\TPE\Database", "AmountCash", Nothing).ToString
            End If
        End Get
        Set(ByVal value As String)
            My.Computer.Registry.SetValue("HKEY_CURRENT_USER\Software\TPE\Database", "AmountCash", value)
        End Set
    End Property

    ''' <summary>
    ''' scanOrion only starts the thread and returns, so the timer is turned off while OCR may still
    ''' be running; each tick scans once.
    ''' </summary>
    Private Sub Timer1_Tick(sender As Object, e As EventArgs) Handles Timer1.Tick
        Try
            scanOrion()
            Timer1.Enabled = False
        Catch ex As Exception

        End Try
    End Sub
End Class
