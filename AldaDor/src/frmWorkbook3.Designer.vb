<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmWorkbook3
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
    Private mainMenu As System.Windows.Forms.MainMenu

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmWorkbook3))
        Me.mainMenu = New System.Windows.Forms.MainMenu
        Me.miExit = New System.Windows.Forms.MenuItem
        Me.miOptions = New System.Windows.Forms.MenuItem
        Me.miOfflineMode = New System.Windows.Forms.MenuItem
        Me.miChangeLogin = New System.Windows.Forms.MenuItem
        Me.UploadPanel = New System.Windows.Forms.Panel
        Me.lblCounter = New System.Windows.Forms.Label
        Me.UploadProgressBar = New System.Windows.Forms.ProgressBar
        Me.Label1 = New System.Windows.Forms.Label
        Me.pbAssociateDisabled = New System.Windows.Forms.PictureBox
        Me.pbAssociateEnabled = New System.Windows.Forms.PictureBox
        Me.pbComplianceDisabled = New System.Windows.Forms.PictureBox
        Me.pbComplianceEnabled = New System.Windows.Forms.PictureBox
        Me.pbServiceDisabled = New System.Windows.Forms.PictureBox
        Me.pbBack = New System.Windows.Forms.PictureBox
        Me.pbServiceTicketDisabled = New System.Windows.Forms.PictureBox
        Me.pbServiceEnabled = New System.Windows.Forms.PictureBox
        Me.pbServiceTicketEnabled = New System.Windows.Forms.PictureBox
        Me.UploadPanel.SuspendLayout()
        Me.SuspendLayout()
        '
        'mainMenu
        '
        Me.mainMenu.MenuItems.Add(Me.miExit)
        Me.mainMenu.MenuItems.Add(Me.miOptions)
        '
        'miExit
        '
        Me.miExit.Text = "Exit"
        '
        'miOptions
        '
        Me.miOptions.MenuItems.Add(Me.miOfflineMode)
        Me.miOptions.MenuItems.Add(Me.miChangeLogin)
        Me.miOptions.Text = "Options"
        '
        'miOfflineMode
        '
        Me.miOfflineMode.Text = "Offline Mode"
        '
        'miChangeLogin
        '
        Me.miChangeLogin.Text = "Change Login"
        '
        'UploadPanel
        '
        Me.UploadPanel.BackColor = System.Drawing.Color.FromArgb(CType(CType(42, Byte), Integer), CType(CType(56, Byte), Integer), CType(CType(144, Byte), Integer))
        Me.UploadPanel.Controls.Add(Me.lblCounter)
        Me.UploadPanel.Controls.Add(Me.UploadProgressBar)
        Me.UploadPanel.Controls.Add(Me.Label1)
        Me.UploadPanel.Location = New System.Drawing.Point(25, 84)
        Me.UploadPanel.Name = "UploadPanel"
        Me.UploadPanel.Size = New System.Drawing.Size(190, 100)
        Me.UploadPanel.Visible = False
        '
        'lblCounter
        '
        Me.lblCounter.BackColor = System.Drawing.Color.FromArgb(CType(CType(42, Byte), Integer), CType(CType(56, Byte), Integer), CType(CType(144, Byte), Integer))
        Me.lblCounter.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold)
        Me.lblCounter.ForeColor = System.Drawing.Color.White
        Me.lblCounter.Location = New System.Drawing.Point(3, 68)
        Me.lblCounter.Name = "lblCounter"
        Me.lblCounter.Size = New System.Drawing.Size(184, 20)
        Me.lblCounter.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'UploadProgressBar
        '
        Me.UploadProgressBar.Location = New System.Drawing.Point(3, 45)
        Me.UploadProgressBar.Minimum = 1
        Me.UploadProgressBar.Name = "UploadProgressBar"
        Me.UploadProgressBar.Size = New System.Drawing.Size(184, 20)
        Me.UploadProgressBar.Value = 1
        '
        'Label1
        '
        Me.Label1.BackColor = System.Drawing.Color.FromArgb(CType(CType(42, Byte), Integer), CType(CType(56, Byte), Integer), CType(CType(144, Byte), Integer))
        Me.Label1.Font = New System.Drawing.Font("Tahoma", 14.25!, System.Drawing.FontStyle.Bold)
        Me.Label1.ForeColor = System.Drawing.Color.White
        Me.Label1.Location = New System.Drawing.Point(3, 13)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(184, 29)
        Me.Label1.Text = "Please wait..."
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'pbAssociateDisabled
        '
        Me.pbAssociateDisabled.Image = CType(resources.GetObject("pbAssociateDisabled.Image"), System.Drawing.Image)
        Me.pbAssociateDisabled.Location = New System.Drawing.Point(120, 0)
        Me.pbAssociateDisabled.Name = "pbAssociateDisabled"
        Me.pbAssociateDisabled.Size = New System.Drawing.Size(120, 90)
        Me.pbAssociateDisabled.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        '
        'pbAssociateEnabled
        '
        Me.pbAssociateEnabled.Image = CType(resources.GetObject("pbAssociateEnabled.Image"), System.Drawing.Image)
        Me.pbAssociateEnabled.Location = New System.Drawing.Point(120, 0)
        Me.pbAssociateEnabled.Name = "pbAssociateEnabled"
        Me.pbAssociateEnabled.Size = New System.Drawing.Size(120, 90)
        Me.pbAssociateEnabled.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        '
        'pbComplianceDisabled
        '
        Me.pbComplianceDisabled.Image = CType(resources.GetObject("pbComplianceDisabled.Image"), System.Drawing.Image)
        Me.pbComplianceDisabled.Location = New System.Drawing.Point(0, 90)
        Me.pbComplianceDisabled.Name = "pbComplianceDisabled"
        Me.pbComplianceDisabled.Size = New System.Drawing.Size(120, 90)
        Me.pbComplianceDisabled.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        '
        'pbComplianceEnabled
        '
        Me.pbComplianceEnabled.Image = CType(resources.GetObject("pbComplianceEnabled.Image"), System.Drawing.Image)
        Me.pbComplianceEnabled.Location = New System.Drawing.Point(0, 90)
        Me.pbComplianceEnabled.Name = "pbComplianceEnabled"
        Me.pbComplianceEnabled.Size = New System.Drawing.Size(120, 90)
        Me.pbComplianceEnabled.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        '
        'pbServiceDisabled
        '
        Me.pbServiceDisabled.Image = CType(resources.GetObject("pbServiceDisabled.Image"), System.Drawing.Image)
        Me.pbServiceDisabled.Location = New System.Drawing.Point(0, 0)
        Me.pbServiceDisabled.Name = "pbServiceDisabled"
        Me.pbServiceDisabled.Size = New System.Drawing.Size(120, 90)
        Me.pbServiceDisabled.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        '
        'pbBack
        '
        Me.pbBack.Image = CType(resources.GetObject("pbBack.Image"), System.Drawing.Image)
        Me.pbBack.Location = New System.Drawing.Point(120, 178)
        Me.pbBack.Name = "pbBack"
        Me.pbBack.Size = New System.Drawing.Size(120, 90)
        Me.pbBack.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        '
        'pbServiceTicketDisabled
        '
        Me.pbServiceTicketDisabled.Image = CType(resources.GetObject("pbServiceTicketDisabled.Image"), System.Drawing.Image)
        Me.pbServiceTicketDisabled.Location = New System.Drawing.Point(120, 90)
        Me.pbServiceTicketDisabled.Name = "pbServiceTicketDisabled"
        Me.pbServiceTicketDisabled.Size = New System.Drawing.Size(120, 90)
        Me.pbServiceTicketDisabled.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        '
        'pbServiceEnabled
        '
        Me.pbServiceEnabled.Image = CType(resources.GetObject("pbServiceEnabled.Image"), System.Drawing.Image)
        Me.pbServiceEnabled.Location = New System.Drawing.Point(0, 0)
        Me.pbServiceEnabled.Name = "pbServiceEnabled"
        Me.pbServiceEnabled.Size = New System.Drawing.Size(120, 90)
        Me.pbServiceEnabled.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        '
        'pbServiceTicketEnabled
        '
        Me.pbServiceTicketEnabled.Image = CType(resources.GetObject("pbServiceTicketEnabled.Image"), System.Drawing.Image)
        Me.pbServiceTicketEnabled.Location = New System.Drawing.Point(120, 90)
        Me.pbServiceTicketEnabled.Name = "pbServiceTicketEnabled"
        Me.pbServiceTicketEnabled.Size = New System.Drawing.Size(120, 90)
        Me.pbServiceTicketEnabled.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        '
        'frmWorkbook3
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(96.0!, 96.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Dpi
        Me.AutoScroll = True
        Me.ClientSize = New System.Drawing.Size(240, 268)
        Me.ControlBox = False
        Me.Controls.Add(Me.UploadPanel)
        Me.Controls.Add(Me.pbServiceTicketDisabled)
        Me.Controls.Add(Me.pbAssociateDisabled)
        Me.Controls.Add(Me.pbServiceTicketEnabled)
        Me.Controls.Add(Me.pbAssociateEnabled)
        Me.Controls.Add(Me.pbComplianceDisabled)
        Me.Controls.Add(Me.pbComplianceEnabled)
        Me.Controls.Add(Me.pbServiceDisabled)
        Me.Controls.Add(Me.pbBack)
        Me.Controls.Add(Me.pbServiceEnabled)
        Me.KeyPreview = True
        Me.Menu = Me.mainMenu
        Me.MinimizeBox = False
        Me.Name = "frmWorkbook3"
        Me.Text = "WAVE reusables"
        Me.UploadPanel.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents miExit As System.Windows.Forms.MenuItem
    Friend WithEvents miOptions As System.Windows.Forms.MenuItem
    Friend WithEvents pbBack As System.Windows.Forms.PictureBox
    Friend WithEvents pbServiceDisabled As System.Windows.Forms.PictureBox
    Friend WithEvents pbComplianceEnabled As System.Windows.Forms.PictureBox
    Friend WithEvents pbComplianceDisabled As System.Windows.Forms.PictureBox
    Friend WithEvents miOfflineMode As System.Windows.Forms.MenuItem
    Friend WithEvents miChangeLogin As System.Windows.Forms.MenuItem
    Friend WithEvents UploadPanel As System.Windows.Forms.Panel
    Friend WithEvents lblCounter As System.Windows.Forms.Label
    Friend WithEvents UploadProgressBar As System.Windows.Forms.ProgressBar
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents pbAssociateDisabled As System.Windows.Forms.PictureBox
    Friend WithEvents pbAssociateEnabled As System.Windows.Forms.PictureBox
    Friend WithEvents pbServiceTicketDisabled As System.Windows.Forms.PictureBox
    Friend WithEvents pbServiceEnabled As System.Windows.Forms.PictureBox
    Friend WithEvents pbServiceTicketEnabled As System.Windows.Forms.PictureBox
End Class
