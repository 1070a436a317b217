<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Class Form1
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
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

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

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
    Friend WithEvents MenuToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents ContactToolStripMenuItem1 As ToolStripMenuItem
    Friend WithEvents LicenceToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents Button7 As Button
    Friend WithEvents ManuelToolStripMenuItem As ToolStripMenuItem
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
