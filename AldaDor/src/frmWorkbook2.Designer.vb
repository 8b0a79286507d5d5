<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmWorkbook2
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmWorkbook2))
        Me.miChangeSKUByLocation = New System.Windows.Forms.MenuItem()
        Me.mainMenu = New System.Windows.Forms.MainMenu()
        Me.miExit = New System.Windows.Forms.MenuItem()
        Me.miOptions = New System.Windows.Forms.MenuItem()
        Me.miOfflineMode = New System.Windows.Forms.MenuItem()
        Me.miChangeLogin = New System.Windows.Forms.MenuItem()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.pbMore = New System.Windows.Forms.PictureBox()
        Me.pbChangeSKUDisabled = New System.Windows.Forms.PictureBox()
        Me.pbChangeRTIDisabled = New System.Windows.Forms.PictureBox()
        Me.pbChangeSKUEnabled = New System.Windows.Forms.PictureBox()
        Me.ChangeContextMenu = New System.Windows.Forms.ContextMenu()
        Me.miChangeSKUSingle = New System.Windows.Forms.MenuItem()
        Me.pbChangeRTIEnabled = New System.Windows.Forms.PictureBox()
        Me.pbFlagDisabled = New System.Windows.Forms.PictureBox()
        Me.pbBack = New System.Windows.Forms.PictureBox()
        Me.pbClearFlagDisabled = New System.Windows.Forms.PictureBox()
        Me.pbClearFlagEnabled = New System.Windows.Forms.PictureBox()
        Me.pbFlagEnabled = New System.Windows.Forms.PictureBox()
        Me.UploadPanel = New System.Windows.Forms.Panel()
        Me.lblCounter = New System.Windows.Forms.Label()
        Me.UploadProgressBar = New System.Windows.Forms.ProgressBar()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.UploadPanel.SuspendLayout()
        Me.SuspendLayout()
        '
        'miChangeSKUByLocation
        '
        Me.miChangeSKUByLocation.Text = "By Location"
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
        'Label3
        '
        Me.Label3.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Regular)
        Me.Label3.ForeColor = System.Drawing.Color.Black
        Me.Label3.Location = New System.Drawing.Point(31, 123)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(184, 29)
        Me.Label3.Text = "Version W.X.Y.Z Copyright © 2011  Northwind Labs, all rights reserved  "
        Me.Label3.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'pbMore
        '
        Me.pbMore.Image = CType(resources.GetObject("pbMore.Image"), System.Drawing.Image)
        Me.pbMore.Location = New System.Drawing.Point(120, 178)
        Me.pbMore.Name = "pbMore"
        Me.pbMore.Size = New System.Drawing.Size(120, 90)
        Me.pbMore.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        '
        'pbChangeSKUDisabled
        '
        Me.pbChangeSKUDisabled.Image = CType(resources.GetObject("pbChangeSKUDisabled.Image"), System.Drawing.Image)
        Me.pbChangeSKUDisabled.Location = New System.Drawing.Point(120, 90)
        Me.pbChangeSKUDisabled.Name = "pbChangeSKUDisabled"
        Me.pbChangeSKUDisabled.Size = New System.Drawing.Size(120, 90)
        Me.pbChangeSKUDisabled.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        '
        'pbChangeRTIDisabled
        '
        Me.pbChangeRTIDisabled.Image = CType(resources.GetObject("pbChangeRTIDisabled.Image"), System.Drawing.Image)
        Me.pbChangeRTIDisabled.Location = New System.Drawing.Point(0, 90)
        Me.pbChangeRTIDisabled.Name = "pbChangeRTIDisabled"
        Me.pbChangeRTIDisabled.Size = New System.Drawing.Size(120, 90)
        Me.pbChangeRTIDisabled.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        '
        'pbChangeSKUEnabled
        '
        Me.pbChangeSKUEnabled.ContextMenu = Me.ChangeContextMenu
        Me.pbChangeSKUEnabled.Image = CType(resources.GetObject("pbChangeSKUEnabled.Image"), System.Drawing.Image)
        Me.pbChangeSKUEnabled.Location = New System.Drawing.Point(120, 90)
        Me.pbChangeSKUEnabled.Name = "pbChangeSKUEnabled"
        Me.pbChangeSKUEnabled.Size = New System.Drawing.Size(120, 90)
        Me.pbChangeSKUEnabled.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        '
        'ChangeContextMenu
        '
        Me.ChangeContextMenu.MenuItems.Add(Me.miChangeSKUSingle)
        Me.ChangeContextMenu.MenuItems.Add(Me.miChangeSKUByLocation)
        '
        'miChangeSKUSingle
        '
        Me.miChangeSKUSingle.Text = "By SKU"
        '
        'pbChangeRTIEnabled
        '
        Me.pbChangeRTIEnabled.Image = CType(resources.GetObject("pbChangeRTIEnabled.Image"), System.Drawing.Image)
        Me.pbChangeRTIEnabled.Location = New System.Drawing.Point(0, 90)
        Me.pbChangeRTIEnabled.Name = "pbChangeRTIEnabled"
        Me.pbChangeRTIEnabled.Size = New System.Drawing.Size(120, 90)
        Me.pbChangeRTIEnabled.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        '
        'pbFlagDisabled
        '
        Me.pbFlagDisabled.Image = CType(resources.GetObject("pbFlagDisabled.Image"), System.Drawing.Image)
        Me.pbFlagDisabled.Location = New System.Drawing.Point(0, 0)
        Me.pbFlagDisabled.Name = "pbFlagDisabled"
        Me.pbFlagDisabled.Size = New System.Drawing.Size(120, 90)
        Me.pbFlagDisabled.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        '
        'pbBack
        '
        Me.pbBack.Image = CType(resources.GetObject("pbBack.Image"), System.Drawing.Image)
        Me.pbBack.Location = New System.Drawing.Point(0, 178)
        Me.pbBack.Name = "pbBack"
        Me.pbBack.Size = New System.Drawing.Size(120, 90)
        Me.pbBack.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        '
        'pbClearFlagDisabled
        '
        Me.pbClearFlagDisabled.Image = CType(resources.GetObject("pbClearFlagDisabled.Image"), System.Drawing.Image)
        Me.pbClearFlagDisabled.Location = New System.Drawing.Point(120, 0)
        Me.pbClearFlagDisabled.Name = "pbClearFlagDisabled"
        Me.pbClearFlagDisabled.Size = New System.Drawing.Size(120, 90)
        Me.pbClearFlagDisabled.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        '
        'pbClearFlagEnabled
        '
        Me.pbClearFlagEnabled.Image = CType(resources.GetObject("pbClearFlagEnabled.Image"), System.Drawing.Image)
        Me.pbClearFlagEnabled.Location = New System.Drawing.Point(120, 0)
        Me.pbClearFlagEnabled.Name = "pbClearFlagEnabled"
        Me.pbClearFlagEnabled.Size = New System.Drawing.Size(120, 90)
        Me.pbClearFlagEnabled.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        '
        'pbFlagEnabled
        '
        Me.pbFlagEnabled.Image = CType(resources.GetObject("pbFlagEnabled.Image"), System.Drawing.Image)
        Me.pbFlagEnabled.Location = New System.Drawing.Point(0, 0)
        Me.pbFlagEnabled.Name = "pbFlagEnabled"
        Me.pbFlagEnabled.Size = New System.Drawing.Size(120, 90)
        Me.pbFlagEnabled.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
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
        'frmWorkbook2
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(96.0!, 96.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Dpi
        Me.AutoScroll = True
        Me.ClientSize = New System.Drawing.Size(240, 268)
        Me.ControlBox = False
        Me.Controls.Add(Me.UploadPanel)
        Me.Controls.Add(Me.pbMore)
        Me.Controls.Add(Me.pbChangeSKUDisabled)
        Me.Controls.Add(Me.pbChangeRTIDisabled)
        Me.Controls.Add(Me.pbChangeSKUEnabled)
        Me.Controls.Add(Me.pbChangeRTIEnabled)
        Me.Controls.Add(Me.pbFlagDisabled)
        Me.Controls.Add(Me.pbBack)
        Me.Controls.Add(Me.pbClearFlagDisabled)
        Me.Controls.Add(Me.pbClearFlagEnabled)
        Me.Controls.Add(Me.pbFlagEnabled)
        Me.Controls.Add(Me.Label3)
        Me.KeyPreview = True
        Me.Menu = Me.mainMenu
        Me.MinimizeBox = False
        Me.Name = "frmWorkbook2"
        Me.Text = "WAVE reusables"
        Me.UploadPanel.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents miExit As System.Windows.Forms.MenuItem
    Friend WithEvents miOptions As System.Windows.Forms.MenuItem
    Friend WithEvents pbBack As System.Windows.Forms.PictureBox
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents pbClearFlagDisabled As System.Windows.Forms.PictureBox
    Friend WithEvents pbClearFlagEnabled As System.Windows.Forms.PictureBox
    Friend WithEvents pbFlagDisabled As System.Windows.Forms.PictureBox
    Friend WithEvents pbFlagEnabled As System.Windows.Forms.PictureBox
    Friend WithEvents pbChangeRTIEnabled As System.Windows.Forms.PictureBox
    Friend WithEvents pbChangeSKUEnabled As System.Windows.Forms.PictureBox
    Friend WithEvents pbChangeRTIDisabled As System.Windows.Forms.PictureBox
    Friend WithEvents pbChangeSKUDisabled As System.Windows.Forms.PictureBox
    Friend WithEvents pbMore As System.Windows.Forms.PictureBox
    Friend WithEvents miOfflineMode As System.Windows.Forms.MenuItem
    Friend WithEvents miChangeLogin As System.Windows.Forms.MenuItem
    Friend WithEvents UploadPanel As System.Windows.Forms.Panel
    Friend WithEvents lblCounter As System.Windows.Forms.Label
    Friend WithEvents UploadProgressBar As System.Windows.Forms.ProgressBar
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents ChangeContextMenu As System.Windows.Forms.ContextMenu
    Friend WithEvents miChangeSKUSingle As System.Windows.Forms.MenuItem
    Friend WithEvents miChangeSKUByLocation As System.Windows.Forms.MenuItem
End Class
