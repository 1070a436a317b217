''' <summary>
''' Edits payment-terminal, printer and cash-device settings, all kept as strings in the current
''' user's registry under three keys: TPE\Database, MITAREL\Cashlogy and Cashlogy. Each Friend
''' property reads one value, and most getters write a default back when the value is absent, so
''' simply opening the form creates missing entries. Form2_Load copies every property into its
''' control, and BTSAVE_Click copies the text fields and the ticket flag back only after a Yes
''' answer. Three check boxes and the printer and folder pickers write at once on click, so
''' answering No at save or closing the form does not undo them.
''' </summary>
Public Class Form2

    ''' <summary>
    ''' Starts the on-screen keyboard from the system folder. Process.Start throws when that file
    ''' cannot be started, and the Catch then runs the batch file in the application's startup
    ''' folder instead.
    ''' </summary>
    Private Sub Button17_Click(sender As Object, e As EventArgs) Handles Button17.Click
        Try
            Dim windir As String = Environment.GetFolderPath(Environment.SpecialFolder.System)
            windir += "\\osk.exe"

            Dim p As New ProcessStartInfo(windir)
            Process.Start(p)
        Catch ex As Exception
            ' Any exception from the lines above lands here, not only a missing file.
            Dim p As New ProcessStartInfo(Application.StartupPath + "\\clavier.bat")
            Process.Start(p)
        End Try

    End Sub

    ''' <summary>
    ''' Reads the TPEserialnr value under TPE\Database. A missing value is created as an empty
    ''' string on the first read, so later reads take the Else branch. ToString turns whatever
    ''' registry type is stored into text.
    ''' </summary>
    Friend Property TPEserialnr() As String
        Get
            If My.Computer.Registry.GetValue("HKEY_CURRENT_USER\Software\TPE\Database", "TPEserialnr", Nothing) Is Nothing Then
                My.Computer.Registry.SetValue("HKEY_CURRENT_USER\Software\TPE\Database", "TPEserialnr", "")
                Return ""
            Else
                Return My.Computer.Registry.GetValue("HKEY_CURRENT_USER\Software\TPE\Database", "TPEserialnr", Nothing).ToString
            End If
        End Get
        Set(ByVal Value As String)
            My.Computer.Registry.SetValue("HKEY_CURRENT_USER\Software\TPE\Database", "TPEserialnr", Value)
        End Set
    End Property

    ''' <summary>
    ''' Holds the host part of the address. BTSAVE_Click fills it from the text of UrlPosTPE before
    ''' the first colon, and Form2_Load puts it back into that box.
    ''' </summary>
    Friend Property LOGUrlPosTPE() As String
        Get
            If My.Computer.Registry.GetValue("HKEY_CURRENT_USER\Software\TPE\Database", "UrlPosTPE", Nothing) Is Nothing Then
                My.Computer.Registry.SetValue("HKEY_CURRENT_USER\Software\TPE\Database", "UrlPosTPE", "")
                Return ""
            Else
                Return My.Computer.Registry.GetValue("HKEY_CURRENT_USER\Software\TPE\Database", "UrlPosTPE", Nothing).ToString
            End If
        End Get
        Set(ByVal Value As String)
            My.Computer.Registry.SetValue("HKEY_CURRENT_USER\Software\TPE\Database", "UrlPosTPE", Value)
        End Set
    End Property

    ''' <summary>
    ''' Holds the port as text. It comes from after the colon in UrlPosTPE, or from the PortPosTPE
    ''' box when the address has no colon.
    ''' </summary>
    Friend Property LOGPortPosTPE() As String
        Get
            If My.Computer.Registry.GetValue("HKEY_CURRENT_USER\Software\TPE\Database", "PortPosTPE", Nothing) Is Nothing Then
                My.Computer.Registry.SetValue("HKEY_CURRENT_USER\Software\TPE\Database", "PortPosTPE", "")
                Return ""
            Else
                Return My.Computer.Registry.GetValue("HKEY_CURRENT_USER\Software\TPE\Database", "PortPosTPE", Nothing).ToString
            End If
        End Get
        Set(ByVal Value As String)
            My.Computer.Registry.SetValue("HKEY_CURRENT_USER\Software\TPE\Database", "PortPosTPE", Value)
        End Set
    End Property

    ''' <summary>
    ''' Stores the ticket option as "1" or "0", defaulting to "0" rather than empty. Form2_Load
    ''' ticks Tpe_Ticket only for exactly "1", so any other stored text reads as off.
    ''' </summary>
    Friend Property Ticket_TPE() As String
        Get
            If My.Computer.Registry.GetValue("HKEY_CURRENT_USER\Software\TPE\Database", "Ticket_TPE", Nothing) Is Nothing Then
                My.Computer.Registry.SetValue("HKEY_CURRENT_USER\Software\TPE\Database", "Ticket_TPE", "0")
                Return "0"
            Else
                Return My.Computer.Registry.GetValue("HKEY_CURRENT_USER\Software\TPE\Database", "Ticket_TPE", Nothing).ToString
            End If
        End Get
        Set(ByVal Value As String)
            My.Computer.Registry.SetValue("HKEY_CURRENT_USER\Software\TPE\Database", "Ticket_TPE", Value)
        End Set
    End Property

    ''' <summary>
    ''' Writes the text fields and the ticket flag after a Yes answer; No leaves every stored value
    ''' as it was. The three click-saved check boxes are not written here because their own handlers
    ''' already did that.
    ''' </summary>
    Private Sub BTSAVE_Click(sender As Object, e As EventArgs) Handles BTSAVE.Click
        Dim d As DialogResult = MessageBox.Show("CONFIRMATION ?", "FENSARO", MessageBoxButtons.YesNo, MessageBoxIcon.Question)
        If d = DialogResult.No Then Exit Sub

        ''''TPE SECTION
        TPEserialnr = tpe_SERIALNUMBER.Text
        Dim URLPosTPE_END() As String
        Try
            ' Split on ":" turns "pos1:8888" into {"pos1", "8888"}, giving host "pos1" and port
            ' "8888". With more colons, only the first two parts are used.
            URLPosTPE_END = Split(UrlPosTPE.Text, ":")
            LOGUrlPosTPE = URLPosTPE_END(0)
            ' Without a colon (empty text included), Split returns a single element, so index 1
            ' throws and control moves to the Catch.
            LOGPortPosTPE = URLPosTPE_END(1)
        Catch
            ' Here the port comes from its own box, and the whole address text becomes the host.
            ' This replaces the host value already written just before the throw.
            LOGPortPosTPE = PortPosTPE.Text
            LOGUrlPosTPE = UrlPosTPE.Text
        End Try

        logPrinter1 = Printer1.Text
        ' Stored as "1"/"0" to match the test in Form2_Load.
        If Tpe_Ticket.Checked = True Then
            Ticket_TPE = "1"
        Else
            Ticket_TPE = "0"
        End If

        '''CASHLOGY CLIENT

        LogCashlogyIP = ip_txt.Text
        LogCashlogyPORT = port_txt.Text
        ' ScreenClient text is stored exactly as typed; its getter's default is "0".
        logScreenClient = ScreenClient.Text

        '''CASHDRO CLIENT
        logCashdroIP = CashdroIP.Text
        logCashdroCode = CashdroCode.Text
        logCashdroLogin = CashdroLogin.Text
        ' Button1_Click may already have saved a folder. Here the box text wins, so when that
        ' handler stored its default without updating the box, the old box text replaces it at
        ' save.
        logCashDro2Path = CashDro2Path.Text

        '''GLORY CLIENT

        logGloryRequest = GloryRequest.Text
        ' The Glory boxes likewise overwrite any RootFolder value that Button2_Click or
        ' Button3_Click stored while leaving the box unchanged.
        logGloryResponse = GloryResponse.Text

    End Sub

    Friend Property LogCashlogyIP() As String
        Get
            If My.Computer.Registry.GetValue("HKEY_CURRENT_USER\Software\MITAREL\Cashlogy", "LogCashlogyIP", Nothing) Is Nothing Then
                My.Computer.Registry.SetValue("HKEY_CURRENT_USER\Software\MITAREL\Cashlogy", "LogCashlogyIP", "127.0.0.1")

                Return "127.0.0.1"
            Else
                Return My.Computer.Registry.GetValue("HKEY_CURRENT_USER\Software\MITAREL\Cashlogy", "LogCashlogyIP", Nothing).ToString
            End If
        End Get
        Set(ByVal Value As String)
            My.Computer.Registry.SetValue("HKEY_CURRENT_USER\Software\MITAREL\Cashlogy", "LogCashlogyIP", Value)
        End Set
    End Property

    ''' <summary>
    ''' Keeps the port as text with the default "1000"; nothing in this form parses it as a number.
    ''' </summary>
    Friend Property LogCashlogyPORT() As String
        Get
            If My.Computer.Registry.GetValue("HKEY_CURRENT_USER\Software\MITAREL\Cashlogy", "LogCashlogyPORT", Nothing) Is Nothing Then
                My.Computer.Registry.SetValue("HKEY_CURRENT_USER\Software\MITAREL\Cashlogy", "LogCashlogyPORT", "1000")

                Return "1000"
            Else
                Return My.Computer.Registry.GetValue("HKEY_CURRENT_USER\Software\MITAREL\Cashlogy", "LogCashlogyPORT", Nothing).ToString
            End If
        End Get
        Set(ByVal Value As String)
            My.Computer.Registry.SetValue("HKEY_CURRENT_USER\Software\MITAREL\Cashlogy", "LogCashlogyPORT", Value)
        End Set
    End Property


    ''' <summary>
    ''' The default is "0"; otherwise the value is whatever text ScreenClient held at save.
    ''' </summary>
    Friend Property logScreenClient() As String
        Get
            If My.Computer.Registry.GetValue("HKEY_CURRENT_USER\Software\MITAREL\Cashlogy", "logScreenClient", Nothing) Is Nothing Then
                My.Computer.Registry.SetValue("HKEY_CURRENT_USER\Software\MITAREL\Cashlogy", "logScreenClient", "0")

                Return "0"
            Else
                Return My.Computer.Registry.GetValue("HKEY_CURRENT_USER\Software\MITAREL\Cashlogy", "logScreenClient", Nothing).ToString
            End If
        End Get
        Set(ByVal Value As String)
            My.Computer.Registry.SetValue("HKEY_CURRENT_USER\Software\MITAREL\Cashlogy", "logScreenClient", Value)
        End Set
    End Property


    ''' <summary>
    ''' Fills every control from the registry. Each getter that creates defaults runs here, so the
    ''' first opening of the form writes the missing entries. Setting Checked from code does not
    ''' raise the Click events that the check boxes use, so loading does not write the flags back.
    ''' </summary>
    Private Sub Form2_Load(sender As Object, e As EventArgs) Handles Me.Load

        Printer1.Text = logPrinter1
        tpe_SERIALNUMBER.Text = TPEserialnr
        PortPosTPE.Text = LOGPortPosTPE
        UrlPosTPE.Text = LOGUrlPosTPE


        ' Any value other than "1", including the default "0", leaves the box unticked.
        If logActiverReference = "1" Then
            ActiverReference.Checked = True
        Else
            ActiverReference.Checked = False
        End If


        If Ticket_TPE = "1" Then
            Tpe_Ticket.Checked = True
        Else
            Tpe_Ticket.Checked = False
        End If

        '''CASHLOGY CLIENT

        ip_txt.Text = LogCashlogyIP
        ScreenClient.Text = logScreenClient
        port_txt.Text = LogCashlogyPORT

        ' This follows the same "1"/"0" convention as the other flags.
        If Logdualscreen = "1" Then
            CheckBox1.Checked = True
        Else
            CheckBox1.Checked = False
        End If

        If logLockKeyboard = "1" Then
            LockKeyboard.Checked = True
        Else
            LockKeyboard.Checked = False
        End If

        '''CASHDRO CLIENT
        CashdroIP.Text = logCashdroIP
        CashdroCode.Text = logCashdroCode
        CashdroLogin.Text = logCashdroLogin
        CashDro2Path.Text = logCashDro2Path

        '''GLORY CLIENT

        GloryRequest.Text = logGloryRequest
        GloryResponse.Text = logGloryResponse

    End Sub

    ''' <summary>
    ''' Closes without saving the text fields; only the values written by the click handlers keep
    ''' their changes.
    ''' </summary>
    Private Sub BTcloseForm_Click(sender As Object, e As EventArgs) Handles BTcloseForm.Click
        Me.Close()
    End Sub

    Private Sub PictureBox1_Click(sender As Object, e As EventArgs) Handles PictureBox1.Click
        ' Cancel keeps the printer already saved; OK copies the chosen name to the box and saves
        ' it to the registry at once.
        Dim Dprint As New PrintDialog()
        Dprint.PrinterSettings.PrinterName = ""
        If Dprint.ShowDialog() <> DialogResult.OK Then Exit Sub
        Printer1.Text = Dprint.PrinterSettings.PrinterName
        logPrinter1 = Printer1.Text
    End Sub

    ''' <summary>
    ''' Unlike most getters, this one does not create a missing printer1 value. The value reads as
    ''' empty until a save or the printer picker writes it.
    ''' </summary>
    Friend Property logPrinter1() As String
        Get
            If My.Computer.Registry.GetValue("HKEY_CURRENT_USER\Software\TPE\Database", "printer1", Nothing) Is Nothing Then
                Return ""
            Else
                Return My.Computer.Registry.GetValue("HKEY_CURRENT_USER\Software\TPE\Database", "printer1", Nothing).ToString
            End If
        End Get
        Set(ByVal Value As String)
            My.Computer.Registry.SetValue("HKEY_CURRENT_USER\Software\TPE\Database", "printer1", Value)
        End Set
    End Property

    ''' <summary>
    ''' Runs when an entry is picked from the list. Each entry is expected in host:port form:
    ''' "pos1:8888" leaves "pos1" in this box and "8888" in PortPosTPE. An entry without a colon has
    ''' no element 1, so the indexing throws.
    ''' </summary>
    Private Sub UrlPosTPE_SelectedIndexChanged(sender As Object, e As EventArgs) Handles UrlPosTPE.SelectedIndexChanged
        Dim END_URL() As String = Split(UrlPosTPE.Text, ":")
        UrlPosTPE.Text = END_URL(0)
        PortPosTPE.Text = END_URL(1)
    End Sub

    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click
        ' SelectedPath is preset so the dialog opens at the drive root. Cancel keeps the folder
        ' already saved.
        FolderBrowserDialog1.SelectedPath = "c:\\"
        If FolderBrowserDialog1.ShowDialog() <> DialogResult.OK Then Exit Sub
        ' If OK came back with an empty path, the default folder is stored but the box keeps its
        ' old text. BTSAVE_Click would later overwrite the registry with that text.
        If FolderBrowserDialog1.SelectedPath = "" Then
            FolderBrowserDialog1.SelectedPath = "c:\\"
            logCashDro2Path = "C:\\Cashdro2\"
        Else
            CashDro2Path.Text = FolderBrowserDialog1.SelectedPath
            logCashDro2Path = FolderBrowserDialog1.SelectedPath
        End If
    End Sub

    ''' <summary>
    ''' This getter tests = "" instead of Is Nothing. In VB a Nothing value compares equal to the
    ''' empty string, so both a missing value and an empty one are replaced by the default folder.
    ''' An empty string written by the setter is therefore replaced on the next read.
    ''' </summary>
    Friend Property logCashDro2Path() As String
        Get
            If My.Computer.Registry.GetValue("HKEY_CURRENT_USER\Software\Cashlogy", "logCashDro2Path", Nothing) = "" Then
                My.Computer.Registry.SetValue("HKEY_CURRENT_USER\Software\Cashlogy", "logCashDro2Path", "C:\\Cashdro2\")
                Return "C:\\Cashdro2\"
            Else
                Return My.Computer.Registry.GetValue("HKEY_CURRENT_USER\Software\Cashlogy", "logCashDro2Path", Nothing).ToString
            End If
        End Get
        Set(ByVal Value As String)
            My.Computer.Registry.SetValue("HKEY_CURRENT_USER\Software\Cashlogy", "logCashDro2Path", Value)
        End Set
    End Property

    ''' <summary>
    ''' Picks the Glory request folder and stores it at once. On an empty path, the dialog's
    ''' RootFolder setting is stored instead of a path and the box is left unchanged.
    ''' </summary>
    Private Sub Button2_Click(sender As Object, e As EventArgs) Handles Button2.Click
        FolderBrowserDialog1.SelectedPath = "c:\\"
        If FolderBrowserDialog1.ShowDialog() <> DialogResult.OK Then Exit Sub
        If FolderBrowserDialog1.SelectedPath = "" Then
            FolderBrowserDialog1.SelectedPath = "c:\\"
            logGloryRequest = FolderBrowserDialog1.RootFolder
        Else
            GloryRequest.Text = FolderBrowserDialog1.SelectedPath
            logGloryRequest = FolderBrowserDialog1.SelectedPath
        End If
    End Sub

    ''' <summary>
    ''' Follows the same flow as Button2_Click, for the response folder.
    ''' </summary>
    Private Sub Button3_Click(sender As Object, e As EventArgs) Handles Button3.Click
        FolderBrowserDialog1.SelectedPath = "c:\\"
        If FolderBrowserDialog1.ShowDialog() <> DialogResult.OK Then Exit Sub
        If FolderBrowserDialog1.SelectedPath = "" Then
            FolderBrowserDialog1.SelectedPath = "c:\\"
            logGloryResponse = FolderBrowserDialog1.RootFolder
        Else
            GloryResponse.Text = FolderBrowserDialog1.SelectedPath
            logGloryResponse = FolderBrowserDialog1.SelectedPath
        End If
    End Sub

    ''' <summary>
    ''' Uses the same = "" test as logCashDro2Path, but the default is also empty. A missing value
    ''' is therefore created empty, and an empty one is rewritten unchanged.
    ''' </summary>
    Friend Property logGloryRequest() As String
        Get
            If My.Computer.Registry.GetValue("HKEY_CURRENT_USER\Software\Cashlogy", "logGloryRequest", Nothing) = "" Then
                My.Computer.Registry.SetValue("HKEY_CURRENT_USER\Software\Cashlogy", "logGloryRequest", "")
                Return ""
            Else
                Return My.Computer.Registry.GetValue("HKEY_CURRENT_USER\Software\Cashlogy", "logGloryRequest", Nothing).ToString
            End If
        End Get
        Set(ByVal Value As String)
            My.Computer.Registry.SetValue("HKEY_CURRENT_USER\Software\Cashlogy", "logGloryRequest", Value)
        End Set
    End Property

    ''' <summary>
    ''' Mirrors logGloryRequest under the Cashlogy key, with its own value name.
    ''' </summary>
    Friend Property logGloryResponse() As String
        Get
            If My.Computer.Registry.GetValue("HKEY_CURRENT_USER\Software\Cashlogy", "logGloryResponse", Nothing) = "" Then
                My.Computer.Registry.SetValue("HKEY_CURRENT_USER\Software\Cashlogy", "logGloryResponse", "")
                Return ""
            Else
                Return My.Computer.Registry.GetValue("HKEY_CURRENT_USER\Software\Cashlogy", "logGloryResponse", Nothing).ToString
            End If
        End Get
        Set(ByVal Value As String)
            My.Computer.Registry.SetValue("HKEY_CURRENT_USER\Software\Cashlogy", "logGloryResponse", Value)
        End Set
    End Property

    ''' <summary>
    ''' The Cashdro settings live under MITAREL\Cashlogy, unlike logCashDro2Path, which uses the
    ''' Cashlogy key. This one and the next two default to empty when missing.
    ''' </summary>
    Friend Property logCashdroIP() As String
        Get
            If My.Computer.Registry.GetValue("HKEY_CURRENT_USER\Software\MITAREL\Cashlogy", "logCashdroIP", Nothing) Is Nothing Then
                My.Computer.Registry.SetValue("HKEY_CURRENT_USER\Software\MITAREL\Cashlogy", "logCashdroIP", "")
                Return ""
            Else
                Return My.Computer.Registry.GetValue("HKEY_CURRENT_USER\Software\MITAREL\Cashlogy", "logCashdroIP", Nothing).ToString
            End If
        End Get
        Set(ByVal Value As String)
            My.Computer.Registry.SetValue("HKEY_CURRENT_USER\Software\MITAREL\Cashlogy", "logCashdroIP", Value)
        End Set
    End Property

    ''' <summary>
    ''' Created empty on the first read; BTSAVE_Click stores CashdroLogin text as typed.
    ''' </summary>
    Friend Property logCashdroLogin() As String
        Get
            If My.Computer.Registry.GetValue("HKEY_CURRENT_USER\Software\MITAREL\Cashlogy", "logCashdroLogin", Nothing) Is Nothing Then
                My.Computer.Registry.SetValue("HKEY_CURRENT_USER\Software\MITAREL\Cashlogy", "logCashdroLogin", "")
                Return ""
            Else
                Return My.Computer.Registry.GetValue("HKEY_CURRENT_USER\Software\MITAREL\Cashlogy", "logCashdroLogin", Nothing).ToString
            End If
        End Get
        Set(ByVal Value As String)
            My.Computer.Registry.SetValue("HKEY_CURRENT_USER\Software\MITAREL\Cashlogy", "logCashdroLogin", Value)
        End Set
    End Property

    ''' <summary>
    ''' Created empty on the first read; BTSAVE_Click stores CashdroCode text as typed.
    ''' </summary>
    Friend Property logCashdroCode() As String
        Get
            If My.Computer.Registry.GetValue("HKEY_CURRENT_USER\Software\MITAREL\Cashlogy", "logCashdroCode", Nothing) Is Nothing Then
                My.Computer.Registry.SetValue("HKEY_CURRENT_USER\Software\MITAREL\Cashlogy", "logCashdroCode", "")
                Return ""
            Else
                Return My.Computer.Registry.GetValue("HKEY_CURRENT_USER\Software\MITAREL\Cashlogy", "logCashdroCode", Nothing).ToString
            End If
        End Get
        Set(ByVal Value As String)
            My.Computer.Registry.SetValue("HKEY_CURRENT_USER\Software\MITAREL\Cashlogy", "logCashdroCode", Value)
        End Set
    End Property

    ''' <summary>
    ''' Writes the flag on every click, independently of BTSAVE_Click and its confirmation.
    ''' </summary>
    Private Sub CheckBox1_Click(sender As Object, e As EventArgs) Handles CheckBox1.Click
        If CheckBox1.Checked Then
            Logdualscreen = "1"
        Else
            Logdualscreen = "0"
        End If

    End Sub
    ''' <summary>
    ''' The value name is "dualscreen", not the property name, and the default is "0".
    ''' </summary>
    Friend Property Logdualscreen() As String
        Get
            If My.Computer.Registry.GetValue("HKEY_CURRENT_USER\Software\MITAREL\Cashlogy", "dualscreen", Nothing) Is Nothing Then
                My.Computer.Registry.SetValue("HKEY_CURRENT_USER\Software\MITAREL\Cashlogy", "dualscreen", "0")
                Return "0"
            Else
                Return My.Computer.Registry.GetValue("HKEY_CURRENT_USER\Software\MITAREL\Cashlogy", "dualscreen", Nothing).ToString
            End If
        End Get
        Set(ByVal Value As String)
            My.Computer.Registry.SetValue("HKEY_CURRENT_USER\Software\MITAREL\Cashlogy", "dualscreen", Value)
        End Set
    End Property


    ''' <summary>
    ''' Writes the flag immediately on each click, like CheckBox1_Click.
    ''' </summary>
    Private Sub LockKeyboard_Click(sender As Object, e As EventArgs) Handles LockKeyboard.Click
        If LockKeyboard.Checked Then
            logLockKeyboard = "1"
        Else
            logLockKeyboard = "0"
        End If

    End Sub

    ''' <summary>
    ''' The default is "0"; Form2_Load ticks LockKeyboard only when the value is exactly "1".
    ''' </summary>
    Friend Property logLockKeyboard() As String
        Get
            If My.Computer.Registry.GetValue("HKEY_CURRENT_USER\Software\MITAREL\Cashlogy", "logLockKeyboard", Nothing) Is Nothing Then
                My.Computer.Registry.SetValue("HKEY_CURRENT_USER\Software\MITAREL\Cashlogy", "logLockKeyboard", "0")
                Return "0"
            Else
                Return My.Computer.Registry.GetValue("HKEY_CURRENT_USER\Software\MITAREL\Cashlogy", "logLockKeyboard", Nothing).ToString
            End If
        End Get
        Set(ByVal Value As String)
            My.Computer.Registry.SetValue("HKEY_CURRENT_USER\Software\MITAREL\Cashlogy", "logLockKeyboard", Value)
        End Set
    End Property

    ''' <summary>
    ''' Saves the flag on click like the other two check boxes, so BTSAVE_Click never writes it.
    ''' </summary>
    Private Sub ActiverReference_Click(sender As Object, e As EventArgs) Handles ActiverReference.Click
        If ActiverReference.Checked Then
            logActiverReference = "1"
        Else
            logActiverReference = "0"
        End If
    End Sub

    ''' <summary>
    ''' Form2_Load reads this value to set ActiverReference; a missing value is created as "0".
    ''' </summary>
    Friend Property logActiverReference() As String
        Get
            If My.Computer.Registry.GetValue("HKEY_CURRENT_USER\Software\MITAREL\Cashlogy", "logActiverReference", Nothing) Is Nothing Then
                My.Computer.Registry.SetValue("HKEY_CURRENT_USER\Software\MITAREL\Cashlogy", "logActiverReference", "0")
                Return "0"
            Else
                Return My.Computer.Registry.GetValue("HKEY_CURRENT_USER\Software\MITAREL\Cashlogy", "logActiverReference", Nothing).ToString
            End If
        End Get
        Set(ByVal Value As String)
            My.Computer.Registry.SetValue("HKEY_CURRENT_USER\Software\MITAREL\Cashlogy", "logActiverReference", Value)
        End Set
    End Property

End Class
