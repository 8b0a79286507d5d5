<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmLogin
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer
    Private mainMenu1 As System.Windows.Forms.MainMenu

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmLogin))
        Me.mainMenu1 = New System.Windows.Forms.MainMenu
        Me.miLanguages = New System.Windows.Forms.MenuItem
        Me.miEnglishLanguage = New System.Windows.Forms.MenuItem
        Me.miSpanishLanguage = New System.Windows.Forms.MenuItem
        Me.miGermanLanguage = New System.Windows.Forms.MenuItem
        Me.miFrenchLanguage = New System.Windows.Forms.MenuItem
        Me.miPortugueseLanguage = New System.Windows.Forms.MenuItem
        Me.miHelp = New System.Windows.Forms.MenuItem
        Me.miSettings = New System.Windows.Forms.MenuItem
        Me.miInternetCheck = New System.Windows.Forms.MenuItem
        Me.miSound = New System.Windows.Forms.MenuItem
        Me.Label4 = New System.Windows.Forms.Label
        Me.txtAccessID = New System.Windows.Forms.TextBox
        Me.btnCancel = New System.Windows.Forms.Button
        Me.btnLogin = New System.Windows.Forms.Button
        Me.Label1 = New System.Windows.Forms.Label
        Me.Label2 = New System.Windows.Forms.Label
        Me.txtUsername = New System.Windows.Forms.TextBox
        Me.txtPassword = New System.Windows.Forms.TextBox
        Me.CheckBox2 = New System.Windows.Forms.CheckBox
        Me.Label3 = New System.Windows.Forms.Label
        Me.Label5 = New System.Windows.Forms.Label
        Me.LogoPictureBox = New System.Windows.Forms.PictureBox
        Me.SuspendLayout()
        '
        'mainMenu1
        '
        Me.mainMenu1.MenuItems.Add(Me.miLanguages)
        Me.mainMenu1.MenuItems.Add(Me.miHelp)
        '
        'miLanguages
        '
        Me.miLanguages.MenuItems.Add(Me.miEnglishLanguage)
        Me.miLanguages.MenuItems.Add(Me.miSpanishLanguage)
        Me.miLanguages.MenuItems.Add(Me.miGermanLanguage)
        Me.miLanguages.MenuItems.Add(Me.miFrenchLanguage)
        Me.miLanguages.MenuItems.Add(Me.miPortugueseLanguage)
        Me.miLanguages.Text = "Languages"
        '
        'miEnglishLanguage
        '
        Me.miEnglishLanguage.Checked = True
        Me.miEnglishLanguage.Text = "English"
        '
        'miSpanishLanguage
        '
        Me.miSpanishLanguage.Text = "Español"
        '
        'miGermanLanguage
        '
        Me.miGermanLanguage.Text = "Deutsche"
        '
        'miFrenchLanguage
        '
        Me.miFrenchLanguage.Text = "Français"
        '
        'miPortugueseLanguage
        '
        Me.miPortugueseLanguage.Text = "Português"
        '
        'miHelp
        '
        Me.miHelp.MenuItems.Add(Me.miSettings)
        Me.miHelp.MenuItems.Add(Me.miInternetCheck)
        Me.miHelp.MenuItems.Add(Me.miSound)
        Me.miHelp.Text = "Help"
        '
        'miSettings
        '
        Me.miSettings.Text = "Settings"
        '
        'miInternetCheck
        '
        Me.miInternetCheck.Text = "Internet Check"
        '
        'miSound
        '
        Me.miSound.Text = "Sound"
        '
        'Label4
        '
        Me.Label4.BackColor = System.Drawing.Color.LightGray
        Me.Label4.Font = New System.Drawing.Font("Tahoma", 10.0!, System.Drawing.FontStyle.Regular)
        Me.Label4.ForeColor = System.Drawing.Color.Black
        Me.Label4.Location = New System.Drawing.Point(3, 134)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(72, 20)
        Me.Label4.Text = "Access ID:"
        Me.Label4.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'txtAccessID
        '
        Me.txtAccessID.BackColor = System.Drawing.SystemColors.GrayText
        Me.txtAccessID.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold)
        Me.txtAccessID.ForeColor = System.Drawing.Color.White
        Me.txtAccessID.Location = New System.Drawing.Point(81, 133)
        Me.txtAccessID.Name = "txtAccessID"
        Me.txtAccessID.Size = New System.Drawing.Size(156, 21)
        Me.txtAccessID.TabIndex = 2
        Me.txtAccessID.WordWrap = False
        '
        'btnCancel
        '
        Me.btnCancel.Location = New System.Drawing.Point(158, 158)
        Me.btnCancel.Name = "btnCancel"
        Me.btnCancel.Size = New System.Drawing.Size(79, 20)
        Me.btnCancel.TabIndex = 4
        Me.btnCancel.Text = "Cancel"
        '
        'btnLogin
        '
        Me.btnLogin.Location = New System.Drawing.Point(81, 158)
        Me.btnLogin.Name = "btnLogin"
        Me.btnLogin.Size = New System.Drawing.Size(72, 20)
        Me.btnLogin.TabIndex = 3
        Me.btnLogin.Text = "Login"
        '
        'Label1
        '
        Me.Label1.BackColor = System.Drawing.Color.LightGray
        Me.Label1.Font = New System.Drawing.Font("Tahoma", 10.0!, System.Drawing.FontStyle.Regular)
        Me.Label1.ForeColor = System.Drawing.Color.Black
        Me.Label1.Location = New System.Drawing.Point(2, 107)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(73, 20)
        Me.Label1.Text = "Password:"
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Label2
        '
        Me.Label2.BackColor = System.Drawing.Color.LightGray
        Me.Label2.Font = New System.Drawing.Font("Tahoma", 10.0!, System.Drawing.FontStyle.Regular)
        Me.Label2.ForeColor = System.Drawing.Color.Black
        Me.Label2.Location = New System.Drawing.Point(2, 80)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(73, 20)
        Me.Label2.Text = "Username:"
        Me.Label2.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'txtUsername
        '
        Me.txtUsername.BackColor = System.Drawing.SystemColors.GrayText
        Me.txtUsername.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold)
        Me.txtUsername.ForeColor = System.Drawing.Color.White
        Me.txtUsername.Location = New System.Drawing.Point(81, 79)
        Me.txtUsername.Name = "txtUsername"
        Me.txtUsername.Size = New System.Drawing.Size(156, 21)
        Me.txtUsername.TabIndex = 0
        Me.txtUsername.WordWrap = False
        '
        'txtPassword
        '
        Me.txtPassword.BackColor = System.Drawing.SystemColors.GrayText
        Me.txtPassword.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold)
        Me.txtPassword.ForeColor = System.Drawing.Color.White
        Me.txtPassword.Location = New System.Drawing.Point(81, 106)
        Me.txtPassword.Name = "txtPassword"
        Me.txtPassword.PasswordChar = Global.Microsoft.VisualBasic.ChrW(42)
        Me.txtPassword.Size = New System.Drawing.Size(156, 21)
        Me.txtPassword.TabIndex = 1
        Me.txtPassword.WordWrap = False
        '
        'CheckBox2
        '
        Me.CheckBox2.BackColor = System.Drawing.Color.Black
        Me.CheckBox2.ForeColor = System.Drawing.Color.White
        Me.CheckBox2.Location = New System.Drawing.Point(3, 188)
        Me.CheckBox2.Name = "CheckBox2"
        Me.CheckBox2.Size = New System.Drawing.Size(186, 20)
        Me.CheckBox2.TabIndex = 32
        Me.CheckBox2.Text = "Build Database"
        Me.CheckBox2.Visible = False
        '
        'Label3
        '
        Me.Label3.BackColor = System.Drawing.Color.LightGray
        Me.Label3.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Regular)
        Me.Label3.ForeColor = System.Drawing.Color.Black
        Me.Label3.Location = New System.Drawing.Point(0, 186)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(240, 29)
        Me.Label3.Text = "Version W.X.Y.Z Copyright © 2016 Northbay Systems, all rights reserved"
        Me.Label3.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Label5
        '
        Me.Label5.BackColor = System.Drawing.Color.LightGray
        Me.Label5.ForeColor = System.Drawing.Color.Red
        Me.Label5.Location = New System.Drawing.Point(0, 215)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(240, 52)
        '
        'LogoPictureBox
        '
        Me.LogoPictureBox.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LogoPictureBox.Image = CType(resources.GetObject("LogoPictureBox.Image"), System.Drawing.Image)
        Me.LogoPictureBox.Location = New System.Drawing.Point(0, 0)
        Me.LogoPictureBox.Name = "LogoPictureBox"
        Me.LogoPictureBox.Size = New System.Drawing.Size(240, 268)
        Me.LogoPictureBox.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        '
        'frmLogin
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(96.0!, 96.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Dpi
        Me.AutoScroll = True
        Me.ClientSize = New System.Drawing.Size(240, 268)
        Me.ControlBox = False
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.Label5)
        Me.Controls.Add(Me.CheckBox2)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.txtAccessID)
        Me.Controls.Add(Me.btnCancel)
        Me.Controls.Add(Me.btnLogin)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.txtUsername)
        Me.Controls.Add(Me.txtPassword)
        Me.Controls.Add(Me.LogoPictureBox)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.KeyPreview = True
        Me.Menu = Me.mainMenu1
        Me.Name = "frmLogin"
        Me.Text = "WAVE reusables"
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents txtAccessID As System.Windows.Forms.TextBox
    Friend WithEvents btnCancel As System.Windows.Forms.Button
    Friend WithEvents btnLogin As System.Windows.Forms.Button
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents txtUsername As System.Windows.Forms.TextBox
    Friend WithEvents txtPassword As System.Windows.Forms.TextBox
    Friend WithEvents CheckBox2 As System.Windows.Forms.CheckBox
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents miLanguages As System.Windows.Forms.MenuItem
    Friend WithEvents miSpanishLanguage As System.Windows.Forms.MenuItem
    Friend WithEvents miEnglishLanguage As System.Windows.Forms.MenuItem
    Friend WithEvents miGermanLanguage As System.Windows.Forms.MenuItem
    Friend WithEvents LogoPictureBox As System.Windows.Forms.PictureBox
    Friend WithEvents miHelp As System.Windows.Forms.MenuItem
    Friend WithEvents miSettings As System.Windows.Forms.MenuItem
    Friend WithEvents miInternetCheck As System.Windows.Forms.MenuItem
    Friend WithEvents miSound As System.Windows.Forms.MenuItem
    Friend WithEvents miFrenchLanguage As System.Windows.Forms.MenuItem
    Friend WithEvents miPortugueseLanguage As System.Windows.Forms.MenuItem
End Class
