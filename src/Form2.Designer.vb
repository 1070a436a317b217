<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Form2
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Form2))
        Me.Label5 = New System.Windows.Forms.Label()
        Me.PortPosTPE = New System.Windows.Forms.TextBox()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.tpe_SERIALNUMBER = New System.Windows.Forms.TextBox()
        Me.Tpe_Ticket = New System.Windows.Forms.CheckBox()
        Me.Printer1 = New System.Windows.Forms.TextBox()
        Me.PictureBox1 = New System.Windows.Forms.PictureBox()
        Me.Button17 = New System.Windows.Forms.Button()
        Me.BTSAVE = New System.Windows.Forms.Button()
        Me.BTcloseForm = New System.Windows.Forms.Button()
        Me.UrlPosTPE = New System.Windows.Forms.ComboBox()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.GroupBox2 = New System.Windows.Forms.GroupBox()
        Me.LockKeyboard = New System.Windows.Forms.CheckBox()
        Me.CheckBox1 = New System.Windows.Forms.CheckBox()
        Me.Label12 = New System.Windows.Forms.Label()
        Me.ScreenClient = New System.Windows.Forms.TextBox()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.port_txt = New System.Windows.Forms.TextBox()
        Me.ip_txt = New System.Windows.Forms.TextBox()
        Me.GroupBox3 = New System.Windows.Forms.GroupBox()
        Me.Button1 = New System.Windows.Forms.Button()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.CashDro2Path = New System.Windows.Forms.TextBox()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.CashdroCode = New System.Windows.Forms.TextBox()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.CashdroLogin = New System.Windows.Forms.TextBox()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.CashdroIP = New System.Windows.Forms.TextBox()
        Me.GroupBox4 = New System.Windows.Forms.GroupBox()
        Me.Button3 = New System.Windows.Forms.Button()
        Me.Button2 = New System.Windows.Forms.Button()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.GloryResponse = New System.Windows.Forms.TextBox()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.GloryRequest = New System.Windows.Forms.TextBox()
        Me.FolderBrowserDialog1 = New System.Windows.Forms.FolderBrowserDialog()
        Me.ActiverReference = New System.Windows.Forms.CheckBox()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox1.SuspendLayout()
        Me.GroupBox2.SuspendLayout()
        Me.GroupBox3.SuspendLayout()
        Me.GroupBox4.SuspendLayout()
        Me.SuspendLayout()
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.BackColor = System.Drawing.Color.Transparent
        Me.Label5.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label5.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label5.ForeColor = System.Drawing.Color.White
        Me.Label5.Location = New System.Drawing.Point(232, 238)
        Me.Label5.Name = "Label5"
        Me.Label5.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label5.Size = New System.Drawing.Size(47, 17)
        Me.Label5.TabIndex = 499
        Me.Label5.Text = "PORT"
        Me.Label5.TextAlign = System.Drawing.ContentAlignment.BottomLeft
        '
        'PortPosTPE
        '
        Me.PortPosTPE.BackColor = System.Drawing.Color.White
        Me.PortPosTPE.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PortPosTPE.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PortPosTPE.ForeColor = System.Drawing.Color.Black
        Me.PortPosTPE.Location = New System.Drawing.Point(235, 261)
        Me.PortPosTPE.Name = "PortPosTPE"
        Me.PortPosTPE.Size = New System.Drawing.Size(63, 23)
        Me.PortPosTPE.TabIndex = 498
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.BackColor = System.Drawing.Color.Transparent
        Me.Label3.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label3.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.ForeColor = System.Drawing.Color.White
        Me.Label3.Location = New System.Drawing.Point(18, 238)
        Me.Label3.Name = "Label3"
        Me.Label3.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label3.Size = New System.Drawing.Size(36, 17)
        Me.Label3.TabIndex = 497
        Me.Label3.Text = "URL"
        Me.Label3.TextAlign = System.Drawing.ContentAlignment.BottomLeft
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.BackColor = System.Drawing.Color.Transparent
        Me.Label1.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.ForeColor = System.Drawing.Color.White
        Me.Label1.Location = New System.Drawing.Point(13, 165)
        Me.Label1.Name = "Label1"
        Me.Label1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label1.Size = New System.Drawing.Size(150, 17)
        Me.Label1.TabIndex = 495
        Me.Label1.Text = "SERIAL NUMBER TPE"
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.BottomLeft
        '
        'tpe_SERIALNUMBER
        '
        Me.tpe_SERIALNUMBER.BackColor = System.Drawing.Color.White
        Me.tpe_SERIALNUMBER.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.tpe_SERIALNUMBER.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tpe_SERIALNUMBER.ForeColor = System.Drawing.Color.Black
        Me.tpe_SERIALNUMBER.Location = New System.Drawing.Point(17, 188)
        Me.tpe_SERIALNUMBER.Name = "tpe_SERIALNUMBER"
        Me.tpe_SERIALNUMBER.Size = New System.Drawing.Size(281, 23)
        Me.tpe_SERIALNUMBER.TabIndex = 494
        Me.tpe_SERIALNUMBER.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Tpe_Ticket
        '
        Me.Tpe_Ticket.AutoSize = True
        Me.Tpe_Ticket.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Tpe_Ticket.ForeColor = System.Drawing.Color.White
        Me.Tpe_Ticket.Location = New System.Drawing.Point(178, 89)
        Me.Tpe_Ticket.Name = "Tpe_Ticket"
        Me.Tpe_Ticket.Size = New System.Drawing.Size(120, 21)
        Me.Tpe_Ticket.TabIndex = 493
        Me.Tpe_Ticket.Text = "PRINT TICKET"
        Me.Tpe_Ticket.UseVisualStyleBackColor = True
        '
        'Printer1
        '
        Me.Printer1.BackColor = System.Drawing.Color.White
        Me.Printer1.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Printer1.Location = New System.Drawing.Point(17, 118)
        Me.Printer1.Name = "Printer1"
        Me.Printer1.Size = New System.Drawing.Size(281, 26)
        Me.Printer1.TabIndex = 501
        '
        'PictureBox1
        '
        Me.PictureBox1.BackColor = System.Drawing.Color.White
        Me.PictureBox1.BackgroundImage = My.Resources.Resources.imprimer_ticket
        Me.PictureBox1.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.PictureBox1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PictureBox1.Cursor = System.Windows.Forms.Cursors.Hand
        Me.PictureBox1.Location = New System.Drawing.Point(17, 34)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(89, 76)
        Me.PictureBox1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox1.TabIndex = 500
        Me.PictureBox1.TabStop = False
        '
        'Button17
        '
        Me.Button17.BackColor = System.Drawing.Color.White
        Me.Button17.BackgroundImage = My.Resources.Resources.clavier
        Me.Button17.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.Button17.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold)
        Me.Button17.ForeColor = System.Drawing.Color.Black
        Me.Button17.ImageKey = "clavier.jpg"
        Me.Button17.Location = New System.Drawing.Point(14, 18)
        Me.Button17.Name = "Button17"
        Me.Button17.Size = New System.Drawing.Size(91, 77)
        Me.Button17.TabIndex = 492
        Me.Button17.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.Button17.UseVisualStyleBackColor = False
        '
        'BTSAVE
        '
        Me.BTSAVE.BackColor = System.Drawing.Color.White
        Me.BTSAVE.BackgroundImage = My.Resources.Resources.valider
        Me.BTSAVE.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.BTSAVE.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold)
        Me.BTSAVE.ForeColor = System.Drawing.Color.Black
        Me.BTSAVE.ImageAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.BTSAVE.ImageKey = "(none)"
        Me.BTSAVE.Location = New System.Drawing.Point(12, 191)
        Me.BTSAVE.Name = "BTSAVE"
        Me.BTSAVE.Size = New System.Drawing.Size(89, 77)
        Me.BTSAVE.TabIndex = 489
        Me.BTSAVE.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.BTSAVE.UseVisualStyleBackColor = False
        '
        'BTcloseForm
        '
        Me.BTcloseForm.BackColor = System.Drawing.Color.White
        Me.BTcloseForm.BackgroundImage = My.Resources.Resources.sortir
        Me.BTcloseForm.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.BTcloseForm.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold)
        Me.BTcloseForm.ForeColor = System.Drawing.Color.Black
        Me.BTcloseForm.ImageAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.BTcloseForm.ImageKey = "quitter.jpg"
        Me.BTcloseForm.Location = New System.Drawing.Point(14, 371)
        Me.BTcloseForm.Name = "BTcloseForm"
        Me.BTcloseForm.Size = New System.Drawing.Size(89, 77)
        Me.BTcloseForm.TabIndex = 488
        Me.BTcloseForm.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.BTcloseForm.UseVisualStyleBackColor = False
        '
        'UrlPosTPE
        '
        Me.UrlPosTPE.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.UrlPosTPE.FormattingEnabled = True
        Me.UrlPosTPE.Items.AddRange(New Object() {"psol.crp.loyaltek.com:25410", "bpay.crp.loyaltek.com:25400", "sync.crp.loyaltek.com:25414"})
        Me.UrlPosTPE.Location = New System.Drawing.Point(17, 260)
        Me.UrlPosTPE.Name = "UrlPosTPE"
        Me.UrlPosTPE.Size = New System.Drawing.Size(212, 24)
        Me.UrlPosTPE.TabIndex = 502
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.ActiverReference)
        Me.GroupBox1.Controls.Add(Me.PictureBox1)
        Me.GroupBox1.Controls.Add(Me.Label3)
        Me.GroupBox1.Controls.Add(Me.UrlPosTPE)
        Me.GroupBox1.Controls.Add(Me.Printer1)
        Me.GroupBox1.Controls.Add(Me.Label5)
        Me.GroupBox1.Controls.Add(Me.Tpe_Ticket)
        Me.GroupBox1.Controls.Add(Me.PortPosTPE)
        Me.GroupBox1.Controls.Add(Me.tpe_SERIALNUMBER)
        Me.GroupBox1.Controls.Add(Me.Label1)
        Me.GroupBox1.ForeColor = System.Drawing.Color.White
        Me.GroupBox1.Location = New System.Drawing.Point(124, 12)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(309, 306)
        Me.GroupBox1.TabIndex = 503
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "TPE"
        '
        'GroupBox2
        '
        Me.GroupBox2.BackColor = System.Drawing.Color.Transparent
        Me.GroupBox2.Controls.Add(Me.LockKeyboard)
        Me.GroupBox2.Controls.Add(Me.CheckBox1)
        Me.GroupBox2.Controls.Add(Me.Label12)
        Me.GroupBox2.Controls.Add(Me.ScreenClient)
        Me.GroupBox2.Controls.Add(Me.Label2)
        Me.GroupBox2.Controls.Add(Me.Label4)
        Me.GroupBox2.Controls.Add(Me.port_txt)
        Me.GroupBox2.Controls.Add(Me.ip_txt)
        Me.GroupBox2.ForeColor = System.Drawing.Color.White
        Me.GroupBox2.Location = New System.Drawing.Point(124, 324)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(309, 175)
        Me.GroupBox2.TabIndex = 504
        Me.GroupBox2.TabStop = False
        Me.GroupBox2.Text = "CASHLOGY CLIENT"
        '
        'LockKeyboard
        '
        Me.LockKeyboard.AutoSize = True
        Me.LockKeyboard.Checked = True
        Me.LockKeyboard.CheckState = System.Windows.Forms.CheckState.Checked
        Me.LockKeyboard.Enabled = False
        Me.LockKeyboard.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LockKeyboard.Location = New System.Drawing.Point(161, 139)
        Me.LockKeyboard.Name = "LockKeyboard"
        Me.LockKeyboard.Size = New System.Drawing.Size(144, 21)
        Me.LockKeyboard.TabIndex = 108
        Me.LockKeyboard.Text = "LOCK KEYBOARD"
        Me.LockKeyboard.UseVisualStyleBackColor = True
        '
        'CheckBox1
        '
        Me.CheckBox1.AutoSize = True
        Me.CheckBox1.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CheckBox1.Location = New System.Drawing.Point(17, 139)
        Me.CheckBox1.Name = "CheckBox1"
        Me.CheckBox1.Size = New System.Drawing.Size(131, 21)
        Me.CheckBox1.TabIndex = 107
        Me.CheckBox1.Text = "SHOW DISPLAY"
        Me.CheckBox1.UseVisualStyleBackColor = True
        '
        'Label12
        '
        Me.Label12.Font = New System.Drawing.Font("Arial", 10.0!, System.Drawing.FontStyle.Bold)
        Me.Label12.ForeColor = System.Drawing.Color.White
        Me.Label12.Location = New System.Drawing.Point(112, 88)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(170, 36)
        Me.Label12.TabIndex = 106
        Me.Label12.Text = "Position X ecran client (mode express)"
        '
        'ScreenClient
        '
        Me.ScreenClient.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ScreenClient.Location = New System.Drawing.Point(17, 92)
        Me.ScreenClient.Name = "ScreenClient"
        Me.ScreenClient.Size = New System.Drawing.Size(87, 26)
        Me.ScreenClient.TabIndex = 105
        Me.ScreenClient.Text = "0"
        Me.ScreenClient.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Font = New System.Drawing.Font("Arial", 10.0!, System.Drawing.FontStyle.Bold)
        Me.Label2.ForeColor = System.Drawing.Color.White
        Me.Label2.Location = New System.Drawing.Point(235, 23)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(46, 16)
        Me.Label2.TabIndex = 102
        Me.Label2.Text = "PORT"
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Font = New System.Drawing.Font("Arial", 10.0!, System.Drawing.FontStyle.Bold)
        Me.Label4.ForeColor = System.Drawing.Color.White
        Me.Label4.Location = New System.Drawing.Point(16, 23)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(163, 16)
        Me.Label4.TabIndex = 101
        Me.Label4.Text = "IP CASHLOGY SERVER"
        '
        'port_txt
        '
        Me.port_txt.Enabled = False
        Me.port_txt.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.port_txt.Location = New System.Drawing.Point(211, 44)
        Me.port_txt.Name = "port_txt"
        Me.port_txt.ReadOnly = True
        Me.port_txt.Size = New System.Drawing.Size(71, 26)
        Me.port_txt.TabIndex = 103
        Me.port_txt.Text = "1000"
        Me.port_txt.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'ip_txt
        '
        Me.ip_txt.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ip_txt.Location = New System.Drawing.Point(19, 44)
        Me.ip_txt.Name = "ip_txt"
        Me.ip_txt.Size = New System.Drawing.Size(160, 26)
        Me.ip_txt.TabIndex = 104
        Me.ip_txt.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'GroupBox3
        '
        Me.GroupBox3.BackColor = System.Drawing.Color.Transparent
        Me.GroupBox3.Controls.Add(Me.Button1)
        Me.GroupBox3.Controls.Add(Me.Label9)
        Me.GroupBox3.Controls.Add(Me.CashDro2Path)
        Me.GroupBox3.Controls.Add(Me.Label8)
        Me.GroupBox3.Controls.Add(Me.CashdroCode)
        Me.GroupBox3.Controls.Add(Me.Label7)
        Me.GroupBox3.Controls.Add(Me.CashdroLogin)
        Me.GroupBox3.Controls.Add(Me.Label6)
        Me.GroupBox3.Controls.Add(Me.CashdroIP)
        Me.GroupBox3.ForeColor = System.Drawing.Color.White
        Me.GroupBox3.Location = New System.Drawing.Point(439, 12)
        Me.GroupBox3.Name = "GroupBox3"
        Me.GroupBox3.Size = New System.Drawing.Size(249, 306)
        Me.GroupBox3.TabIndex = 505
        Me.GroupBox3.TabStop = False
        Me.GroupBox3.Text = "CASHDRO"
        '
        'Button1
        '
        Me.Button1.BackColor = System.Drawing.Color.Plum
        Me.Button1.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button1.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button1.Location = New System.Drawing.Point(19, 261)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(35, 25)
        Me.Button1.TabIndex = 113
        Me.Button1.Text = "...."
        Me.Button1.UseVisualStyleBackColor = False
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.Font = New System.Drawing.Font("Arial", 10.0!, System.Drawing.FontStyle.Bold)
        Me.Label9.ForeColor = System.Drawing.Color.White
        Me.Label9.Location = New System.Drawing.Point(16, 240)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(149, 16)
        Me.Label9.TabIndex = 111
        Me.Label9.Text = "PATH CASHDRO FILE"
        '
        'CashDro2Path
        '
        Me.CashDro2Path.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CashDro2Path.Location = New System.Drawing.Point(60, 261)
        Me.CashDro2Path.Name = "CashDro2Path"
        Me.CashDro2Path.Size = New System.Drawing.Size(169, 26)
        Me.CashDro2Path.TabIndex = 112
        Me.CashDro2Path.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.Enabled = False
        Me.Label8.Font = New System.Drawing.Font("Arial", 10.0!, System.Drawing.FontStyle.Bold)
        Me.Label8.ForeColor = System.Drawing.Color.White
        Me.Label8.Location = New System.Drawing.Point(19, 164)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(48, 16)
        Me.Label8.TabIndex = 109
        Me.Label8.Text = "CODE"
        '
        'CashdroCode
        '
        Me.CashdroCode.Enabled = False
        Me.CashdroCode.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CashdroCode.Location = New System.Drawing.Point(22, 185)
        Me.CashdroCode.Name = "CashdroCode"
        Me.CashdroCode.Size = New System.Drawing.Size(207, 26)
        Me.CashdroCode.TabIndex = 110
        Me.CashdroCode.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Enabled = False
        Me.Label7.Font = New System.Drawing.Font("Arial", 10.0!, System.Drawing.FontStyle.Bold)
        Me.Label7.ForeColor = System.Drawing.Color.White
        Me.Label7.Location = New System.Drawing.Point(19, 97)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(52, 16)
        Me.Label7.TabIndex = 107
        Me.Label7.Text = "LOGIN"
        '
        'CashdroLogin
        '
        Me.CashdroLogin.Enabled = False
        Me.CashdroLogin.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CashdroLogin.Location = New System.Drawing.Point(22, 118)
        Me.CashdroLogin.Name = "CashdroLogin"
        Me.CashdroLogin.Size = New System.Drawing.Size(207, 26)
        Me.CashdroLogin.TabIndex = 108
        Me.CashdroLogin.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Enabled = False
        Me.Label6.Font = New System.Drawing.Font("Arial", 10.0!, System.Drawing.FontStyle.Bold)
        Me.Label6.ForeColor = System.Drawing.Color.White
        Me.Label6.Location = New System.Drawing.Point(16, 32)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(94, 16)
        Me.Label6.TabIndex = 105
        Me.Label6.Text = "IP CASHDRO"
        '
        'CashdroIP
        '
        Me.CashdroIP.Enabled = False
        Me.CashdroIP.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CashdroIP.Location = New System.Drawing.Point(19, 53)
        Me.CashdroIP.Name = "CashdroIP"
        Me.CashdroIP.Size = New System.Drawing.Size(210, 26)
        Me.CashdroIP.TabIndex = 106
        Me.CashdroIP.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'GroupBox4
        '
        Me.GroupBox4.BackColor = System.Drawing.Color.Transparent
        Me.GroupBox4.Controls.Add(Me.Button3)
        Me.GroupBox4.Controls.Add(Me.Button2)
        Me.GroupBox4.Controls.Add(Me.Label10)
        Me.GroupBox4.Controls.Add(Me.GloryResponse)
        Me.GroupBox4.Controls.Add(Me.Label11)
        Me.GroupBox4.Controls.Add(Me.GloryRequest)
        Me.GroupBox4.ForeColor = System.Drawing.Color.White
        Me.GroupBox4.Location = New System.Drawing.Point(439, 324)
        Me.GroupBox4.Name = "GroupBox4"
        Me.GroupBox4.Size = New System.Drawing.Size(249, 175)
        Me.GroupBox4.TabIndex = 505
        Me.GroupBox4.TabStop = False
        Me.GroupBox4.Text = "GLORY"
        '
        'Button3
        '
        Me.Button3.BackColor = System.Drawing.Color.Plum
        Me.Button3.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button3.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button3.Location = New System.Drawing.Point(19, 122)
        Me.Button3.Name = "Button3"
        Me.Button3.Size = New System.Drawing.Size(32, 23)
        Me.Button3.TabIndex = 108
        Me.Button3.Text = "...."
        Me.Button3.UseVisualStyleBackColor = False
        '
        'Button2
        '
        Me.Button2.BackColor = System.Drawing.Color.Plum
        Me.Button2.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button2.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button2.Location = New System.Drawing.Point(19, 52)
        Me.Button2.Name = "Button2"
        Me.Button2.Size = New System.Drawing.Size(32, 23)
        Me.Button2.TabIndex = 107
        Me.Button2.Text = "...."
        Me.Button2.UseVisualStyleBackColor = False
        '
        'Label10
        '
        Me.Label10.AutoSize = True
        Me.Label10.Font = New System.Drawing.Font("Arial", 10.0!, System.Drawing.FontStyle.Bold)
        Me.Label10.ForeColor = System.Drawing.Color.White
        Me.Label10.Location = New System.Drawing.Point(16, 98)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(156, 16)
        Me.Label10.TabIndex = 105
        Me.Label10.Text = "PATH XML RESPONSE"
        '
        'GloryResponse
        '
        Me.GloryResponse.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GloryResponse.Location = New System.Drawing.Point(57, 119)
        Me.GloryResponse.Name = "GloryResponse"
        Me.GloryResponse.ReadOnly = True
        Me.GloryResponse.Size = New System.Drawing.Size(180, 26)
        Me.GloryResponse.TabIndex = 106
        Me.GloryResponse.Text = "glory\Response\"
        '
        'Label11
        '
        Me.Label11.AutoSize = True
        Me.Label11.Font = New System.Drawing.Font("Arial", 10.0!, System.Drawing.FontStyle.Bold)
        Me.Label11.ForeColor = System.Drawing.Color.White
        Me.Label11.Location = New System.Drawing.Point(16, 31)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(146, 16)
        Me.Label11.TabIndex = 101
        Me.Label11.Text = "PATH XML REQUEST"
        '
        'GloryRequest
        '
        Me.GloryRequest.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GloryRequest.Location = New System.Drawing.Point(57, 52)
        Me.GloryRequest.Name = "GloryRequest"
        Me.GloryRequest.ReadOnly = True
        Me.GloryRequest.Size = New System.Drawing.Size(180, 26)
        Me.GloryRequest.TabIndex = 104
        Me.GloryRequest.Text = "glory\Request\"
        '
        'ActiverReference
        '
        Me.ActiverReference.AutoSize = True
        Me.ActiverReference.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ActiverReference.ForeColor = System.Drawing.Color.White
        Me.ActiverReference.Location = New System.Drawing.Point(126, 34)
        Me.ActiverReference.Name = "ActiverReference"
        Me.ActiverReference.Size = New System.Drawing.Size(172, 21)
        Me.ActiverReference.TabIndex = 503
        Me.ActiverReference.Text = "ACTIVER REFERENCE"
        Me.ActiverReference.UseVisualStyleBackColor = True
        '
        'Form2
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.Black
        Me.ClientSize = New System.Drawing.Size(694, 505)
        Me.Controls.Add(Me.GroupBox4)
        Me.Controls.Add(Me.GroupBox3)
        Me.Controls.Add(Me.GroupBox2)
        Me.Controls.Add(Me.GroupBox1)
        Me.Controls.Add(Me.BTcloseForm)
        Me.Controls.Add(Me.Button17)
        Me.Controls.Add(Me.BTSAVE)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "Form2"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "FENSARO"
        Me.TopMost = True
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        Me.GroupBox2.ResumeLayout(False)
        Me.GroupBox2.PerformLayout()
        Me.GroupBox3.ResumeLayout(False)
        Me.GroupBox3.PerformLayout()
        Me.GroupBox4.ResumeLayout(False)
        Me.GroupBox4.PerformLayout()
        Me.ResumeLayout(False)

    End Sub
    Public WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents PortPosTPE As System.Windows.Forms.TextBox
    Public WithEvents Label3 As System.Windows.Forms.Label
    Public WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents tpe_SERIALNUMBER As System.Windows.Forms.TextBox
    Friend WithEvents Tpe_Ticket As System.Windows.Forms.CheckBox
    Friend WithEvents Button17 As System.Windows.Forms.Button
    Friend WithEvents BTSAVE As System.Windows.Forms.Button
    Friend WithEvents BTcloseForm As System.Windows.Forms.Button
    Friend WithEvents PictureBox1 As System.Windows.Forms.PictureBox
    Friend WithEvents Printer1 As System.Windows.Forms.TextBox
    Friend WithEvents UrlPosTPE As System.Windows.Forms.ComboBox
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents GroupBox2 As System.Windows.Forms.GroupBox
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents port_txt As System.Windows.Forms.TextBox
    Friend WithEvents ip_txt As System.Windows.Forms.TextBox
    Friend WithEvents GroupBox3 As System.Windows.Forms.GroupBox
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents CashDro2Path As System.Windows.Forms.TextBox
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents CashdroCode As System.Windows.Forms.TextBox
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents CashdroLogin As System.Windows.Forms.TextBox
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents CashdroIP As System.Windows.Forms.TextBox
    Friend WithEvents GroupBox4 As System.Windows.Forms.GroupBox
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents GloryResponse As System.Windows.Forms.TextBox
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents GloryRequest As System.Windows.Forms.TextBox
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents Button3 As System.Windows.Forms.Button
    Friend WithEvents Button2 As System.Windows.Forms.Button
    Friend WithEvents FolderBrowserDialog1 As System.Windows.Forms.FolderBrowserDialog
    Friend WithEvents Label12 As System.Windows.Forms.Label
    Friend WithEvents ScreenClient As System.Windows.Forms.TextBox
    Friend WithEvents CheckBox1 As System.Windows.Forms.CheckBox
    Friend WithEvents LockKeyboard As System.Windows.Forms.CheckBox
    Friend WithEvents ActiverReference As System.Windows.Forms.CheckBox
End Class
