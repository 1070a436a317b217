<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Class Form1
    Inherits System.Windows.Forms.Form

    'Form remplace la méthode Dispose pour nettoyer la liste des composants.
    <System.Diagnostics.DebuggerNonUserCode()>
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Requise par le Concepteur Windows Form
    Private components As System.ComponentModel.IContainer

    'REMARQUE : la procédure suivante est requise par le Concepteur Windows Form
    'Elle peut être modifiée à l'aide du Concepteur Windows Form.  
    'Ne la modifiez pas à l'aide de l'éditeur de code.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Form1))
        Me.THEx1 = New System.Windows.Forms.TextBox()
        Me.THE = New System.Windows.Forms.RadioButton()
        Me.THEy1 = New System.Windows.Forms.TextBox()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.THPy1 = New System.Windows.Forms.TextBox()
        Me.THP = New System.Windows.Forms.RadioButton()
        Me.THPx1 = New System.Windows.Forms.TextBox()
        Me.Label12 = New System.Windows.Forms.Label()
        Me.ZTCASHid = New System.Windows.Forms.TextBox()
        Me.ZTCASHy1 = New System.Windows.Forms.TextBox()
        Me.ZTCASH = New System.Windows.Forms.RadioButton()
        Me.ZTCASHx1 = New System.Windows.Forms.TextBox()
        Me.ActiverTrigger = New System.Windows.Forms.CheckBox()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Label18 = New System.Windows.Forms.Label()
        Me.THEy2 = New System.Windows.Forms.TextBox()
        Me.THEx2 = New System.Windows.Forms.TextBox()
        Me.Label19 = New System.Windows.Forms.Label()
        Me.Label20 = New System.Windows.Forms.Label()
        Me.THPy2 = New System.Windows.Forms.TextBox()
        Me.THPx2 = New System.Windows.Forms.TextBox()
        Me.ZTCASHy2 = New System.Windows.Forms.TextBox()
        Me.ZTCASHx2 = New System.Windows.Forms.TextBox()
        Me.Label14 = New System.Windows.Forms.Label()
        Me.Label15 = New System.Windows.Forms.Label()
        Me.Label23 = New System.Windows.Forms.Label()
        Me.Label24 = New System.Windows.Forms.Label()
        Me.Button3 = New System.Windows.Forms.Button()
        Me.TotalCASH = New System.Windows.Forms.TextBox()
        Me.Label25 = New System.Windows.Forms.Label()
        Me.clickMonnayeur = New System.Windows.Forms.Button()
        Me.clickBancontact = New System.Windows.Forms.Button()
        Me.MenuStrip1 = New System.Windows.Forms.MenuStrip()
        Me.ExitToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ConfigurationToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.LicenceToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ContactToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.UpdateToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.Button7 = New System.Windows.Forms.Button()
        Me.TrackBar1 = New System.Windows.Forms.TrackBar()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.ActiverMonnayeur = New System.Windows.Forms.CheckBox()
        Me.Button5 = New System.Windows.Forms.Button()
        Me.THEexec = New System.Windows.Forms.ComboBox()
        Me.Timer1 = New System.Windows.Forms.Timer(Me.components)
        Me.Timer2 = New System.Windows.Forms.Timer(Me.components)
        Me.txtLocation = New System.Windows.Forms.Label()
        Me.CheckBox2 = New System.Windows.Forms.CheckBox()
        Me.OCR_CARTE = New System.Windows.Forms.CheckBox()
        Me.OCR_CASH = New System.Windows.Forms.CheckBox()
        Me.Button4 = New System.Windows.Forms.Button()
        Me.Button8 = New System.Windows.Forms.Button()
        Me.Total_yellow = New System.Windows.Forms.CheckBox()
        Me.TextBox2 = New System.Windows.Forms.TextBox()
        Me.NoTransparence = New System.Windows.Forms.CheckBox()
        Me.DecimalUS = New System.Windows.Forms.CheckBox()
        Me.Button1 = New System.Windows.Forms.Button()
        Me.PictureBox1 = New System.Windows.Forms.PictureBox()
        Me.MenuStrip1.SuspendLayout()
        CType(Me.TrackBar1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'THEx1
        '
        Me.THEx1.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.THEx1.Location = New System.Drawing.Point(226, 330)
        Me.THEx1.Name = "THEx1"
        Me.THEx1.Size = New System.Drawing.Size(56, 21)
        Me.THEx1.TabIndex = 5
        '
        'THE
        '
        Me.THE.AutoSize = True
        Me.THE.Cursor = System.Windows.Forms.Cursors.Hand
        Me.THE.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.THE.Location = New System.Drawing.Point(226, 300)
        Me.THE.Name = "THE"
        Me.THE.Size = New System.Drawing.Size(116, 19)
        Me.THE.TabIndex = 8
        Me.THE.TabStop = True
        Me.THE.Text = "Clique AUTO nr1"
        Me.THE.UseVisualStyleBackColor = True
        '
        'THEy1
        '
        Me.THEy1.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.THEy1.Location = New System.Drawing.Point(226, 360)
        Me.THEy1.Name = "THEy1"
        Me.THEy1.Size = New System.Drawing.Size(56, 21)
        Me.THEy1.TabIndex = 11
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.Location = New System.Drawing.Point(201, 333)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(21, 15)
        Me.Label4.TabIndex = 12
        Me.Label4.Text = "X1"
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label5.Location = New System.Drawing.Point(201, 360)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(21, 15)
        Me.Label5.TabIndex = 13
        Me.Label5.Text = "Y1"
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label9.Location = New System.Drawing.Point(386, 125)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(21, 15)
        Me.Label9.TabIndex = 31
        Me.Label9.Text = "Y1"
        '
        'Label11
        '
        Me.Label11.AutoSize = True
        Me.Label11.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label11.Location = New System.Drawing.Point(388, 97)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(21, 15)
        Me.Label11.TabIndex = 30
        Me.Label11.Text = "X1"
        '
        'THPy1
        '
        Me.THPy1.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.THPy1.Location = New System.Drawing.Point(413, 122)
        Me.THPy1.Name = "THPy1"
        Me.THPy1.Size = New System.Drawing.Size(56, 21)
        Me.THPy1.TabIndex = 29
        '
        'THP
        '
        Me.THP.AutoSize = True
        Me.THP.Cursor = System.Windows.Forms.Cursors.Hand
        Me.THP.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.THP.Location = New System.Drawing.Point(413, 66)
        Me.THP.Name = "THP"
        Me.THP.Size = New System.Drawing.Size(116, 19)
        Me.THP.TabIndex = 28
        Me.THP.TabStop = True
        Me.THP.Text = "Clique AUTO nr2"
        Me.THP.UseVisualStyleBackColor = True
        '
        'THPx1
        '
        Me.THPx1.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.THPx1.Location = New System.Drawing.Point(413, 91)
        Me.THPx1.Name = "THPx1"
        Me.THPx1.Size = New System.Drawing.Size(56, 21)
        Me.THPx1.TabIndex = 27
        '
        'Label12
        '
        Me.Label12.AutoSize = True
        Me.Label12.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label12.Location = New System.Drawing.Point(15, 319)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(17, 15)
        Me.Label12.TabIndex = 46
        Me.Label12.Text = "Id"
        '
        'ZTCASHid
        '
        Me.ZTCASHid.Font = New System.Drawing.Font("Arial", 7.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ZTCASHid.Location = New System.Drawing.Point(35, 320)
        Me.ZTCASHid.Name = "ZTCASHid"
        Me.ZTCASHid.Size = New System.Drawing.Size(153, 18)
        Me.ZTCASHid.TabIndex = 45
        '
        'ZTCASHy1
        '
        Me.ZTCASHy1.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ZTCASHy1.Location = New System.Drawing.Point(35, 377)
        Me.ZTCASHy1.Name = "ZTCASHy1"
        Me.ZTCASHy1.Size = New System.Drawing.Size(56, 21)
        Me.ZTCASHy1.TabIndex = 39
        '
        'ZTCASH
        '
        Me.ZTCASH.AutoSize = True
        Me.ZTCASH.Cursor = System.Windows.Forms.Cursors.Hand
        Me.ZTCASH.Font = New System.Drawing.Font("Arial", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ZTCASH.Location = New System.Drawing.Point(35, 297)
        Me.ZTCASH.Name = "ZTCASH"
        Me.ZTCASH.Size = New System.Drawing.Size(149, 20)
        Me.ZTCASH.TabIndex = 38
        Me.ZTCASH.TabStop = True
        Me.ZTCASH.Text = "Zone du Total Cash"
        Me.ZTCASH.UseVisualStyleBackColor = True
        '
        'ZTCASHx1
        '
        Me.ZTCASHx1.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ZTCASHx1.Location = New System.Drawing.Point(35, 347)
        Me.ZTCASHx1.Name = "ZTCASHx1"
        Me.ZTCASHx1.Size = New System.Drawing.Size(56, 21)
        Me.ZTCASHx1.TabIndex = 37
        '
        'ActiverTrigger
        '
        Me.ActiverTrigger.BackColor = System.Drawing.Color.Transparent
        Me.ActiverTrigger.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ActiverTrigger.ForeColor = System.Drawing.Color.Yellow
        Me.ActiverTrigger.Location = New System.Drawing.Point(17, 110)
        Me.ActiverTrigger.Name = "ActiverTrigger"
        Me.ActiverTrigger.Size = New System.Drawing.Size(230, 24)
        Me.ActiverTrigger.TabIndex = 54
        Me.ActiverTrigger.Text = "ACTIVER FENSARO"
        Me.ActiverTrigger.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ActiverTrigger.UseVisualStyleBackColor = False
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.Location = New System.Drawing.Point(286, 360)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(21, 15)
        Me.Label3.TabIndex = 59
        Me.Label3.Text = "Y2"
        '
        'Label18
        '
        Me.Label18.AutoSize = True
        Me.Label18.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label18.Location = New System.Drawing.Point(286, 332)
        Me.Label18.Name = "Label18"
        Me.Label18.Size = New System.Drawing.Size(21, 15)
        Me.Label18.TabIndex = 58
        Me.Label18.Text = "X2"
        '
        'THEy2
        '
        Me.THEy2.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.THEy2.Location = New System.Drawing.Point(310, 360)
        Me.THEy2.Name = "THEy2"
        Me.THEy2.Size = New System.Drawing.Size(56, 21)
        Me.THEy2.TabIndex = 57
        '
        'THEx2
        '
        Me.THEx2.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.THEx2.Location = New System.Drawing.Point(310, 330)
        Me.THEx2.Name = "THEx2"
        Me.THEx2.Size = New System.Drawing.Size(56, 21)
        Me.THEx2.TabIndex = 56
        '
        'Label19
        '
        Me.Label19.AutoSize = True
        Me.Label19.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label19.Location = New System.Drawing.Point(472, 122)
        Me.Label19.Name = "Label19"
        Me.Label19.Size = New System.Drawing.Size(21, 15)
        Me.Label19.TabIndex = 63
        Me.Label19.Text = "Y2"
        '
        'Label20
        '
        Me.Label20.AutoSize = True
        Me.Label20.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label20.Location = New System.Drawing.Point(472, 95)
        Me.Label20.Name = "Label20"
        Me.Label20.Size = New System.Drawing.Size(21, 15)
        Me.Label20.TabIndex = 62
        Me.Label20.Text = "X2"
        '
        'THPy2
        '
        Me.THPy2.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.THPy2.Location = New System.Drawing.Point(501, 122)
        Me.THPy2.Name = "THPy2"
        Me.THPy2.Size = New System.Drawing.Size(52, 21)
        Me.THPy2.TabIndex = 61
        '
        'THPx2
        '
        Me.THPx2.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.THPx2.Location = New System.Drawing.Point(501, 91)
        Me.THPx2.Name = "THPx2"
        Me.THPx2.Size = New System.Drawing.Size(52, 21)
        Me.THPx2.TabIndex = 60
        '
        'ZTCASHy2
        '
        Me.ZTCASHy2.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ZTCASHy2.Location = New System.Drawing.Point(132, 377)
        Me.ZTCASHy2.Name = "ZTCASHy2"
        Me.ZTCASHy2.Size = New System.Drawing.Size(56, 21)
        Me.ZTCASHy2.TabIndex = 65
        '
        'ZTCASHx2
        '
        Me.ZTCASHx2.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ZTCASHx2.Location = New System.Drawing.Point(132, 347)
        Me.ZTCASHx2.Name = "ZTCASHx2"
        Me.ZTCASHx2.Size = New System.Drawing.Size(56, 21)
        Me.ZTCASHx2.TabIndex = 64
        '
        'Label14
        '
        Me.Label14.AutoSize = True
        Me.Label14.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label14.Location = New System.Drawing.Point(11, 380)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(21, 15)
        Me.Label14.TabIndex = 71
        Me.Label14.Text = "Y1"
        '
        'Label15
        '
        Me.Label15.AutoSize = True
        Me.Label15.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label15.Location = New System.Drawing.Point(11, 346)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(21, 15)
        Me.Label15.TabIndex = 70
        Me.Label15.Text = "X1"
        '
        'Label23
        '
        Me.Label23.AutoSize = True
        Me.Label23.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label23.Location = New System.Drawing.Point(108, 380)
        Me.Label23.Name = "Label23"
        Me.Label23.Size = New System.Drawing.Size(21, 15)
        Me.Label23.TabIndex = 77
        Me.Label23.Text = "Y2"
        '
        'Label24
        '
        Me.Label24.AutoSize = True
        Me.Label24.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label24.Location = New System.Drawing.Point(108, 350)
        Me.Label24.Name = "Label24"
        Me.Label24.Size = New System.Drawing.Size(21, 15)
        Me.Label24.TabIndex = 76
        Me.Label24.Text = "X2"
        '
        'Button3
        '
        Me.Button3.BackColor = System.Drawing.Color.SeaGreen
        Me.Button3.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button3.Font = New System.Drawing.Font("Arial", 13.0!, System.Drawing.FontStyle.Bold)
        Me.Button3.ForeColor = System.Drawing.Color.White
        Me.Button3.Location = New System.Drawing.Point(17, 242)
        Me.Button3.Name = "Button3"
        Me.Button3.Size = New System.Drawing.Size(230, 33)
        Me.Button3.TabIndex = 78
        Me.Button3.Text = "ENREGISTRER"
        Me.Button3.UseVisualStyleBackColor = False
        '
        'TotalCASH
        '
        Me.TotalCASH.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TotalCASH.Location = New System.Drawing.Point(35, 404)
        Me.TotalCASH.Name = "TotalCASH"
        Me.TotalCASH.Size = New System.Drawing.Size(153, 21)
        Me.TotalCASH.TabIndex = 82
        '
        'Label25
        '
        Me.Label25.AutoSize = True
        Me.Label25.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label25.Location = New System.Drawing.Point(6, 407)
        Me.Label25.Name = "Label25"
        Me.Label25.Size = New System.Drawing.Size(23, 15)
        Me.Label25.TabIndex = 84
        Me.Label25.Text = "Tot"
        '
        'clickMonnayeur
        '
        Me.clickMonnayeur.BackColor = System.Drawing.Color.White
        Me.clickMonnayeur.Cursor = System.Windows.Forms.Cursors.Hand
        Me.clickMonnayeur.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.clickMonnayeur.ForeColor = System.Drawing.Color.Black
        Me.clickMonnayeur.Location = New System.Drawing.Point(226, 395)
        Me.clickMonnayeur.Name = "clickMonnayeur"
        Me.clickMonnayeur.Size = New System.Drawing.Size(140, 35)
        Me.clickMonnayeur.TabIndex = 94
        Me.clickMonnayeur.Text = "Simuler CLICK Nr1"
        Me.clickMonnayeur.UseVisualStyleBackColor = False
        '
        'clickBancontact
        '
        Me.clickBancontact.BackColor = System.Drawing.Color.White
        Me.clickBancontact.Cursor = System.Windows.Forms.Cursors.Hand
        Me.clickBancontact.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.clickBancontact.ForeColor = System.Drawing.Color.Black
        Me.clickBancontact.Location = New System.Drawing.Point(413, 149)
        Me.clickBancontact.Name = "clickBancontact"
        Me.clickBancontact.Size = New System.Drawing.Size(140, 36)
        Me.clickBancontact.TabIndex = 95
        Me.clickBancontact.Text = "Simuler CLICK nr2"
        Me.clickBancontact.UseVisualStyleBackColor = False
        '
        'MenuStrip1
        '
        Me.MenuStrip1.Font = New System.Drawing.Font("Arial Narrow", 8.25!)
        Me.MenuStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ExitToolStripMenuItem, Me.ConfigurationToolStripMenuItem, Me.LicenceToolStripMenuItem, Me.ContactToolStripMenuItem, Me.UpdateToolStripMenuItem})
        Me.MenuStrip1.Location = New System.Drawing.Point(0, 0)
        Me.MenuStrip1.Name = "MenuStrip1"
        Me.MenuStrip1.Size = New System.Drawing.Size(425, 26)
        Me.MenuStrip1.TabIndex = 96
        Me.MenuStrip1.Text = "MenuStrip1"
        '
        'ExitToolStripMenuItem
        '
        Me.ExitToolStripMenuItem.Font = New System.Drawing.Font("Bahnschrift SemiBold", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ExitToolStripMenuItem.Name = "ExitToolStripMenuItem"
        Me.ExitToolStripMenuItem.Size = New System.Drawing.Size(46, 22)
        Me.ExitToolStripMenuItem.Text = "Exit"
        '
        'ConfigurationToolStripMenuItem
        '
        Me.ConfigurationToolStripMenuItem.Font = New System.Drawing.Font("Bahnschrift SemiBold", 11.0!)
        Me.ConfigurationToolStripMenuItem.Name = "ConfigurationToolStripMenuItem"
        Me.ConfigurationToolStripMenuItem.Size = New System.Drawing.Size(109, 22)
        Me.ConfigurationToolStripMenuItem.Text = "Configuration"
        '
        'LicenceToolStripMenuItem
        '
        Me.LicenceToolStripMenuItem.Font = New System.Drawing.Font("Bahnschrift SemiBold", 11.0!)
        Me.LicenceToolStripMenuItem.Name = "LicenceToolStripMenuItem"
        Me.LicenceToolStripMenuItem.Size = New System.Drawing.Size(72, 22)
        Me.LicenceToolStripMenuItem.Text = "License"
        '
        'ContactToolStripMenuItem
        '
        Me.ContactToolStripMenuItem.Font = New System.Drawing.Font("Bahnschrift SemiBold", 11.0!)
        Me.ContactToolStripMenuItem.Name = "ContactToolStripMenuItem"
        Me.ContactToolStripMenuItem.Size = New System.Drawing.Size(70, 22)
        Me.ContactToolStripMenuItem.Text = "Contact"
        '
        'UpdateToolStripMenuItem
        '
        Me.UpdateToolStripMenuItem.Font = New System.Drawing.Font("Bahnschrift SemiBold", 11.0!)
        Me.UpdateToolStripMenuItem.Name = "UpdateToolStripMenuItem"
        Me.UpdateToolStripMenuItem.Size = New System.Drawing.Size(67, 22)
        Me.UpdateToolStripMenuItem.Text = "Update"
        '
        'Button7
        '
        Me.Button7.BackColor = System.Drawing.Color.RoyalBlue
        Me.Button7.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button7.Font = New System.Drawing.Font("Arial", 10.0!, System.Drawing.FontStyle.Bold)
        Me.Button7.ForeColor = System.Drawing.Color.White
        Me.Button7.Location = New System.Drawing.Point(413, 304)
        Me.Button7.Name = "Button7"
        Me.Button7.Size = New System.Drawing.Size(105, 32)
        Me.Button7.TabIndex = 97
        Me.Button7.Text = "REBOOT"
        Me.Button7.UseVisualStyleBackColor = False
        '
        'TrackBar1
        '
        Me.TrackBar1.Dock = System.Windows.Forms.DockStyle.Right
        Me.TrackBar1.Location = New System.Drawing.Point(380, 26)
        Me.TrackBar1.Maximum = 90
        Me.TrackBar1.Name = "TrackBar1"
        Me.TrackBar1.Orientation = System.Windows.Forms.Orientation.Vertical
        Me.TrackBar1.Size = New System.Drawing.Size(45, 526)
        Me.TrackBar1.TabIndex = 98
        Me.TrackBar1.TickStyle = System.Windows.Forms.TickStyle.Both
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Bold)
        Me.Label2.ForeColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.Label2.Location = New System.Drawing.Point(7, 436)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(45, 13)
        Me.Label2.TabIndex = 115
        Me.Label2.Text = "Label2"
        Me.Label2.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.ForeColor = System.Drawing.Color.White
        Me.Label1.Location = New System.Drawing.Point(7, 455)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(45, 13)
        Me.Label1.TabIndex = 114
        Me.Label1.Text = "Label1"
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'ActiverMonnayeur
        '
        Me.ActiverMonnayeur.AutoSize = True
        Me.ActiverMonnayeur.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ActiverMonnayeur.Location = New System.Drawing.Point(17, 183)
        Me.ActiverMonnayeur.Name = "ActiverMonnayeur"
        Me.ActiverMonnayeur.Size = New System.Drawing.Size(159, 24)
        Me.ActiverMonnayeur.TabIndex = 118
        Me.ActiverMonnayeur.Text = "Activer Monnayeur"
        Me.ActiverMonnayeur.UseVisualStyleBackColor = True
        '
        'Button5
        '
        Me.Button5.BackColor = System.Drawing.Color.RoyalBlue
        Me.Button5.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button5.Font = New System.Drawing.Font("Arial", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button5.ForeColor = System.Drawing.Color.White
        Me.Button5.Location = New System.Drawing.Point(18, 62)
        Me.Button5.Name = "Button5"
        Me.Button5.Size = New System.Drawing.Size(238, 42)
        Me.Button5.TabIndex = 120
        Me.Button5.Text = "AFFICHER LA TOUCHE TACTILE"
        Me.Button5.UseVisualStyleBackColor = False
        '
        'THEexec
        '
        Me.THEexec.Cursor = System.Windows.Forms.Cursors.Hand
        Me.THEexec.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.THEexec.FormattingEnabled = True
        Me.THEexec.Items.AddRange(New Object() {"CASHDRO", "CASHDRO-USB", "CASHLOGY-EXPRESS", "CASHLOGY-CLIENT", "GLORY.WS-CI10", "GLORY.WS-CI05"})
        Me.THEexec.Location = New System.Drawing.Point(17, 210)
        Me.THEexec.Name = "THEexec"
        Me.THEexec.Size = New System.Drawing.Size(230, 23)
        Me.THEexec.TabIndex = 121
        '
        'Timer1
        '
        Me.Timer1.Enabled = True
        Me.Timer1.Interval = 500
        '
        'Timer2
        '
        Me.Timer2.Enabled = True
        Me.Timer2.Interval = 500
        '
        'txtLocation
        '
        Me.txtLocation.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtLocation.ForeColor = System.Drawing.Color.Yellow
        Me.txtLocation.Location = New System.Drawing.Point(21, 32)
        Me.txtLocation.Name = "txtLocation"
        Me.txtLocation.Size = New System.Drawing.Size(331, 23)
        Me.txtLocation.TabIndex = 122
        Me.txtLocation.Text = "Licence :"
        Me.txtLocation.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'CheckBox2
        '
        Me.CheckBox2.AutoSize = True
        Me.CheckBox2.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!)
        Me.CheckBox2.Location = New System.Drawing.Point(413, 380)
        Me.CheckBox2.Name = "CheckBox2"
        Me.CheckBox2.Size = New System.Drawing.Size(91, 21)
        Me.CheckBox2.TabIndex = 123
        Me.CheckBox2.Text = "Horizontal"
        Me.CheckBox2.UseVisualStyleBackColor = True
        Me.CheckBox2.Visible = False
        '
        'OCR_CARTE
        '
        Me.OCR_CARTE.AutoSize = True
        Me.OCR_CARTE.Location = New System.Drawing.Point(413, 360)
        Me.OCR_CARTE.Name = "OCR_CARTE"
        Me.OCR_CARTE.Size = New System.Drawing.Size(73, 17)
        Me.OCR_CARTE.TabIndex = 124
        Me.OCR_CARTE.Text = "OCR TPE"
        Me.OCR_CARTE.UseVisualStyleBackColor = True
        Me.OCR_CARTE.Visible = False
        '
        'OCR_CASH
        '
        Me.OCR_CASH.AutoSize = True
        Me.OCR_CASH.Location = New System.Drawing.Point(17, 149)
        Me.OCR_CASH.Name = "OCR_CASH"
        Me.OCR_CASH.Size = New System.Drawing.Size(81, 17)
        Me.OCR_CASH.TabIndex = 125
        Me.OCR_CASH.Text = "OCR CASH"
        Me.OCR_CASH.UseVisualStyleBackColor = True
        '
        'Button4
        '
        Me.Button4.BackColor = System.Drawing.Color.White
        Me.Button4.ForeColor = System.Drawing.Color.Black
        Me.Button4.Location = New System.Drawing.Point(266, 178)
        Me.Button4.Name = "Button4"
        Me.Button4.Size = New System.Drawing.Size(100, 34)
        Me.Button4.TabIndex = 126
        Me.Button4.Text = "TEST OCR"
        Me.Button4.UseVisualStyleBackColor = False
        '
        'Button8
        '
        Me.Button8.BackColor = System.Drawing.Color.Maroon
        Me.Button8.ForeColor = System.Drawing.Color.White
        Me.Button8.Location = New System.Drawing.Point(280, 62)
        Me.Button8.Name = "Button8"
        Me.Button8.Size = New System.Drawing.Size(86, 42)
        Me.Button8.TabIndex = 127
        Me.Button8.Text = "RESET"
        Me.Button8.UseVisualStyleBackColor = False
        '
        'Total_yellow
        '
        Me.Total_yellow.AutoSize = True
        Me.Total_yellow.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!)
        Me.Total_yellow.Location = New System.Drawing.Point(263, 497)
        Me.Total_yellow.Name = "Total_yellow"
        Me.Total_yellow.Size = New System.Drawing.Size(103, 21)
        Me.Total_yellow.TabIndex = 128
        Me.Total_yellow.Text = "Total Yellow"
        Me.Total_yellow.UseVisualStyleBackColor = True
        '
        'TextBox2
        '
        Me.TextBox2.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox2.Location = New System.Drawing.Point(10, 524)
        Me.TextBox2.Name = "TextBox2"
        Me.TextBox2.Size = New System.Drawing.Size(356, 21)
        Me.TextBox2.TabIndex = 129
        '
        'NoTransparence
        '
        Me.NoTransparence.AutoSize = True
        Me.NoTransparence.Location = New System.Drawing.Point(118, 149)
        Me.NoTransparence.Name = "NoTransparence"
        Me.NoTransparence.Size = New System.Drawing.Size(133, 17)
        Me.NoTransparence.TabIndex = 130
        Me.NoTransparence.Text = "NO TRANSPARENCY"
        Me.NoTransparence.UseVisualStyleBackColor = True
        '
        'DecimalUS
        '
        Me.DecimalUS.AutoSize = True
        Me.DecimalUS.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!)
        Me.DecimalUS.Location = New System.Drawing.Point(266, 145)
        Me.DecimalUS.Name = "DecimalUS"
        Me.DecimalUS.Size = New System.Drawing.Size(100, 21)
        Me.DecimalUS.TabIndex = 132
        Me.DecimalUS.Text = "Decimal US"
        Me.DecimalUS.UseVisualStyleBackColor = True
        '
        'Button1
        '
        Me.Button1.BackColor = System.Drawing.Color.Blue
        Me.Button1.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button1.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button1.ForeColor = System.Drawing.Color.White
        Me.Button1.Location = New System.Drawing.Point(226, 436)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(140, 44)
        Me.Button1.TabIndex = 133
        Me.Button1.Text = "ENVOYER UN MONTANT"
        Me.Button1.UseVisualStyleBackColor = False
        '
        'PictureBox1
        '
        Me.PictureBox1.BackColor = System.Drawing.Color.Transparent
        Me.PictureBox1.BackgroundImage = My.Resources.Resources.mouse_and_input_w
        Me.PictureBox1.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.PictureBox1.Location = New System.Drawing.Point(415, 223)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(103, 75)
        Me.PictureBox1.TabIndex = 88
        Me.PictureBox1.TabStop = False
        '
        'Form1
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.Black
        Me.ClientSize = New System.Drawing.Size(425, 552)
        Me.Controls.Add(Me.Button1)
        Me.Controls.Add(Me.DecimalUS)
        Me.Controls.Add(Me.NoTransparence)
        Me.Controls.Add(Me.TextBox2)
        Me.Controls.Add(Me.Total_yellow)
        Me.Controls.Add(Me.Button8)
        Me.Controls.Add(Me.Button4)
        Me.Controls.Add(Me.OCR_CASH)
        Me.Controls.Add(Me.OCR_CARTE)
        Me.Controls.Add(Me.CheckBox2)
        Me.Controls.Add(Me.txtLocation)
        Me.Controls.Add(Me.THEexec)
        Me.Controls.Add(Me.Button5)
        Me.Controls.Add(Me.ActiverMonnayeur)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.TrackBar1)
        Me.Controls.Add(Me.Button7)
        Me.Controls.Add(Me.MenuStrip1)
        Me.Controls.Add(Me.clickBancontact)
        Me.Controls.Add(Me.clickMonnayeur)
        Me.Controls.Add(Me.PictureBox1)
        Me.Controls.Add(Me.Label25)
        Me.Controls.Add(Me.TotalCASH)
        Me.Controls.Add(Me.Button3)
        Me.Controls.Add(Me.Label23)
        Me.Controls.Add(Me.Label24)
        Me.Controls.Add(Me.Label14)
        Me.Controls.Add(Me.Label15)
        Me.Controls.Add(Me.ZTCASHy2)
        Me.Controls.Add(Me.ZTCASHx2)
        Me.Controls.Add(Me.Label19)
        Me.Controls.Add(Me.Label20)
        Me.Controls.Add(Me.THPy2)
        Me.Controls.Add(Me.THPx2)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.Label18)
        Me.Controls.Add(Me.THEy2)
        Me.Controls.Add(Me.THEx2)
        Me.Controls.Add(Me.ActiverTrigger)
        Me.Controls.Add(Me.Label12)
        Me.Controls.Add(Me.ZTCASHid)
        Me.Controls.Add(Me.ZTCASHy1)
        Me.Controls.Add(Me.ZTCASH)
        Me.Controls.Add(Me.ZTCASHx1)
        Me.Controls.Add(Me.Label9)
        Me.Controls.Add(Me.Label11)
        Me.Controls.Add(Me.THPy1)
        Me.Controls.Add(Me.THP)
        Me.Controls.Add(Me.THPx1)
        Me.Controls.Add(Me.Label5)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.THEy1)
        Me.Controls.Add(Me.THE)
        Me.Controls.Add(Me.THEx1)
        Me.ForeColor = System.Drawing.Color.White
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.Name = "Form1"
        Me.SizeGripStyle = System.Windows.Forms.SizeGripStyle.Hide
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "FENSARO"
        Me.TopMost = True
        Me.MenuStrip1.ResumeLayout(False)
        Me.MenuStrip1.PerformLayout()
        CType(Me.TrackBar1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

    Friend WithEvents THEx1 As TextBox
    Friend WithEvents THE As RadioButton
    Friend WithEvents THEy1 As TextBox
    Friend WithEvents Label4 As Label
    Friend WithEvents Label5 As Label
    Friend WithEvents Label9 As Label
    Friend WithEvents Label11 As Label
    Friend WithEvents THPy1 As TextBox
    Friend WithEvents THP As RadioButton
    Friend WithEvents THPx1 As TextBox
    Friend WithEvents Label12 As Label
    Friend WithEvents ZTCASHid As TextBox
    Friend WithEvents ZTCASHy1 As TextBox
    Friend WithEvents ZTCASH As RadioButton
    Friend WithEvents ZTCASHx1 As TextBox
    Friend WithEvents ActiverTrigger As CheckBox
    Friend WithEvents Label3 As Label
    Friend WithEvents Label18 As Label
    Friend WithEvents THEy2 As TextBox
    Friend WithEvents THEx2 As TextBox
    Friend WithEvents Label19 As Label
    Friend WithEvents Label20 As Label
    Friend WithEvents THPy2 As TextBox
    Friend WithEvents THPx2 As TextBox
    Friend WithEvents ZTCASHy2 As TextBox
    Friend WithEvents ZTCASHx2 As TextBox
    Friend WithEvents Label14 As Label
    Friend WithEvents Label15 As Label
    Friend WithEvents Label23 As Label
    Friend WithEvents Label24 As Label
    Friend WithEvents Button3 As Button
    Friend WithEvents TotalCASH As TextBox
    Friend WithEvents Label25 As Label
    Friend WithEvents PictureBox1 As PictureBox
    Friend WithEvents clickMonnayeur As Button
    Friend WithEvents clickBancontact As Button
    Friend WithEvents MenuStrip1 As MenuStrip
    Friend WithEvents ExitToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents ContactToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents LicenceToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents Button7 As Button
    Friend WithEvents ConfigurationToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents TrackBar1 As TrackBar
    Friend WithEvents Label2 As Label
    Friend WithEvents Label1 As Label
    Friend WithEvents ActiverMonnayeur As CheckBox
    Friend WithEvents Button5 As Button
    Friend WithEvents THEexec As ComboBox
    Friend WithEvents Timer1 As Timer
    Friend WithEvents Timer2 As Timer
    Friend WithEvents txtLocation As Label
    Friend WithEvents CheckBox2 As CheckBox
    Friend WithEvents UpdateToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents OCR_CARTE As CheckBox
    Friend WithEvents OCR_CASH As CheckBox
    Friend WithEvents Button4 As Button
    Friend WithEvents Button8 As Button
    Friend WithEvents Total_yellow As CheckBox
    Friend WithEvents TextBox2 As TextBox
    Friend WithEvents NoTransparence As CheckBox
    Friend WithEvents DecimalUS As CheckBox
    Friend WithEvents Button1 As Button
End Class
