<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmWorkbook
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmWorkbook))
        Me.mainMenu = New System.Windows.Forms.MainMenu()
        Me.miExit = New System.Windows.Forms.MenuItem()
        Me.miOptions = New System.Windows.Forms.MenuItem()
        Me.miOfflineMode = New System.Windows.Forms.MenuItem()
        Me.miChangeLogin = New System.Windows.Forms.MenuItem()
        Me.ReceiveContextMenu = New System.Windows.Forms.ContextMenu()
        Me.miReceiveFromLocation = New System.Windows.Forms.MenuItem()
        Me.miReceiveFromTrailer = New System.Windows.Forms.MenuItem()
        Me.miReceiveExistingShipment = New System.Windows.Forms.MenuItem()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.CommissionContextMenu = New System.Windows.Forms.ContextMenu()
        Me.miCommissionSingle = New System.Windows.Forms.MenuItem()
        Me.miCommissionByLocation = New System.Windows.Forms.MenuItem()
        Me.UploadPanel = New System.Windows.Forms.Panel()
        Me.lblCounter = New System.Windows.Forms.Label()
        Me.UploadProgressBar = New System.Windows.Forms.ProgressBar()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.pbAuditDisabled = New System.Windows.Forms.PictureBox()
        Me.pbAuditEnabled = New System.Windows.Forms.PictureBox()
        Me.pbCheckStatusDisabled = New System.Windows.Forms.PictureBox()
        Me.pbCheckStatusEnabled = New System.Windows.Forms.PictureBox()
        Me.pbMore = New System.Windows.Forms.PictureBox()
        Me.pbReceiveDisabled = New System.Windows.Forms.PictureBox()
        Me.pbReceiveEnabled = New System.Windows.Forms.PictureBox()
        Me.pbCommissionDisabled = New System.Windows.Forms.PictureBox()
        Me.pbCommissionEnabled = New System.Windows.Forms.PictureBox()
        Me.pbShipDisabled = New System.Windows.Forms.PictureBox()
        Me.pbShipEnabled = New System.Windows.Forms.PictureBox()
        Me.ShipASNScannerContextMenu = New System.Windows.Forms.ContextMenu()
        Me.miShipASNScannerNew = New System.Windows.Forms.MenuItem()
        Me.miShipASNScannerOpen = New System.Windows.Forms.MenuItem()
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
        'ReceiveContextMenu
        '
        Me.ReceiveContextMenu.MenuItems.Add(Me.miReceiveFromLocation)
        Me.ReceiveContextMenu.MenuItems.Add(Me.miReceiveFromTrailer)
        Me.ReceiveContextMenu.MenuItems.Add(Me.miReceiveExistingShipment)
        '
        'miReceiveFromLocation
        '
        Me.miReceiveFromLocation.Text = "From Location"
        '
        'miReceiveFromTrailer
        '
        Me.miReceiveFromTrailer.Text = "From Trailer"
        '
        'miReceiveExistingShipment
        '
        Me.miReceiveExistingShipment.Text = "Against Shipment"
        '
        'Label3
        '
        Me.Label3.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Regular)
        Me.Label3.ForeColor = System.Drawing.Color.Black
        Me.Label3.Location = New System.Drawing.Point(30, 132)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(184, 29)
        Me.Label3.Text = "Version W.X.Y.Z Copyright © 2011  Contoso Systems, all rights reserved  "
        Me.Label3.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'CommissionContextMenu
        '
        Me.CommissionContextMenu.MenuItems.Add(Me.miCommissionSingle)
        Me.CommissionContextMenu.MenuItems.Add(Me.miCommissionByLocation)
        '
        'miCommissionSingle
        '
        Me.miCommissionSingle.Text = "By SKU"
        '
        'miCommissionByLocation
        '
        Me.miCommissionByLocation.Text = "By Location"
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
        'pbAuditDisabled
        '
        Me.pbAuditDisabled.Image = CType(resources.GetObject("pbAuditDisabled.Image"), System.Drawing.Image)
        Me.pbAuditDisabled.Location = New System.Drawing.Point(0, 178)
        Me.pbAuditDisabled.Name = "pbAuditDisabled"
        Me.pbAuditDisabled.Size = New System.Drawing.Size(120, 90)
        Me.pbAuditDisabled.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        '
        'pbAuditEnabled
        '
        Me.pbAuditEnabled.Image = CType(resources.GetObject("pbAuditEnabled.Image"), System.Drawing.Image)
        Me.pbAuditEnabled.Location = New System.Drawing.Point(0, 178)
        Me.pbAuditEnabled.Name = "pbAuditEnabled"
        Me.pbAuditEnabled.Size = New System.Drawing.Size(120, 90)
        Me.pbAuditEnabled.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        '
        'pbCheckStatusDisabled
        '
        Me.pbCheckStatusDisabled.Image = CType(resources.GetObject("pbCheckStatusDisabled.Image"), System.Drawing.Image)
        Me.pbCheckStatusDisabled.Location = New System.Drawing.Point(120, 90)
        Me.pbCheckStatusDisabled.Name = "pbCheckStatusDisabled"
        Me.pbCheckStatusDisabled.Size = New System.Drawing.Size(120, 90)
        Me.pbCheckStatusDisabled.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        '
        'pbCheckStatusEnabled
        '
        Me.pbCheckStatusEnabled.Image = CType(resources.GetObject("pbCheckStatusEnabled.Image"), System.Drawing.Image)
        Me.pbCheckStatusEnabled.Location = New System.Drawing.Point(120, 90)
        Me.pbCheckStatusEnabled.Name = "pbCheckStatusEnabled"
        Me.pbCheckStatusEnabled.Size = New System.Drawing.Size(120, 90)
        Me.pbCheckStatusEnabled.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        '
        'pbMore
        '
        Me.pbMore.Image = CType(resources.GetObject("pbMore.Image"), System.Drawing.Image)
        Me.pbMore.Location = New System.Drawing.Point(120, 178)
        Me.pbMore.Name = "pbMore"
        Me.pbMore.Size = New System.Drawing.Size(120, 90)
        Me.pbMore.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        '
        'pbReceiveDisabled
        '
        Me.pbReceiveDisabled.Image = CType(resources.GetObject("pbReceiveDisabled.Image"), System.Drawing.Image)
        Me.pbReceiveDisabled.Location = New System.Drawing.Point(120, 0)
        Me.pbReceiveDisabled.Name = "pbReceiveDisabled"
        Me.pbReceiveDisabled.Size = New System.Drawing.Size(120, 90)
        Me.pbReceiveDisabled.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        '
        'pbReceiveEnabled
        '
        Me.pbReceiveEnabled.ContextMenu = Me.ReceiveContextMenu
        Me.pbReceiveEnabled.Image = CType(resources.GetObject("pbReceiveEnabled.Image"), System.Drawing.Image)
        Me.pbReceiveEnabled.Location = New System.Drawing.Point(120, 0)
        Me.pbReceiveEnabled.Name = "pbReceiveEnabled"
        Me.pbReceiveEnabled.Size = New System.Drawing.Size(120, 90)
        Me.pbReceiveEnabled.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        '
        'pbCommissionDisabled
        '
        Me.pbCommissionDisabled.Image = CType(resources.GetObject("pbCommissionDisabled.Image"), System.Drawing.Image)
        Me.pbCommissionDisabled.Location = New System.Drawing.Point(0, 0)
        Me.pbCommissionDisabled.Name = "pbCommissionDisabled"
        Me.pbCommissionDisabled.Size = New System.Drawing.Size(120, 90)
        Me.pbCommissionDisabled.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        '
        'pbCommissionEnabled
        '
        Me.pbCommissionEnabled.ContextMenu = Me.CommissionContextMenu
        Me.pbCommissionEnabled.Image = CType(resources.GetObject("pbCommissionEnabled.Image"), System.Drawing.Image)
        Me.pbCommissionEnabled.Location = New System.Drawing.Point(0, 0)
        Me.pbCommissionEnabled.Name = "pbCommissionEnabled"
        Me.pbCommissionEnabled.Size = New System.Drawing.Size(120, 90)
        Me.pbCommissionEnabled.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        '
        'pbShipDisabled
        '
        Me.pbShipDisabled.Image = CType(resources.GetObject("pbShipDisabled.Image"), System.Drawing.Image)
        Me.pbShipDisabled.Location = New System.Drawing.Point(0, 90)
        Me.pbShipDisabled.Name = "pbShipDisabled"
        Me.pbShipDisabled.Size = New System.Drawing.Size(120, 90)
        Me.pbShipDisabled.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        '
        'pbShipEnabled
        '
        Me.pbShipEnabled.ContextMenu = Me.ShipASNScannerContextMenu
        Me.pbShipEnabled.Image = CType(resources.GetObject("pbShipEnabled.Image"), System.Drawing.Image)
        Me.pbShipEnabled.Location = New System.Drawing.Point(0, 90)
        Me.pbShipEnabled.Name = "pbShipEnabled"
        Me.pbShipEnabled.Size = New System.Drawing.Size(120, 90)
        Me.pbShipEnabled.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        '
        'ShipASNScannerContextMenu
        '
        Me.ShipASNScannerContextMenu.MenuItems.Add(Me.miShipASNScannerNew)
        Me.ShipASNScannerContextMenu.MenuItems.Add(Me.miShipASNScannerOpen)
        '
        'miShipASNScannerNew
        '
        Me.miShipASNScannerNew.Text = "New Shipment"
        '
        'miShipASNScannerOpen
        '
        Me.miShipASNScannerOpen.Text = "Edit Open Shipment"
        '
        'frmWorkbook
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(96.0!, 96.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Dpi
        Me.AutoScroll = True
        Me.ClientSize = New System.Drawing.Size(240, 268)
        Me.ControlBox = False
        Me.Controls.Add(Me.UploadPanel)
        Me.Controls.Add(Me.pbAuditDisabled)
        Me.Controls.Add(Me.pbAuditEnabled)
        Me.Controls.Add(Me.pbCheckStatusDisabled)
        Me.Controls.Add(Me.pbCheckStatusEnabled)
        Me.Controls.Add(Me.pbMore)
        Me.Controls.Add(Me.pbReceiveDisabled)
        Me.Controls.Add(Me.pbReceiveEnabled)
        Me.Controls.Add(Me.pbCommissionDisabled)
        Me.Controls.Add(Me.pbCommissionEnabled)
        Me.Controls.Add(Me.pbShipDisabled)
        Me.Controls.Add(Me.pbShipEnabled)
        Me.Controls.Add(Me.Label3)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.KeyPreview = True
        Me.Menu = Me.mainMenu
        Me.MinimizeBox = False
        Me.Name = "frmWorkbook"
        Me.Text = "WAVE reusables"
        Me.UploadPanel.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents miExit As System.Windows.Forms.MenuItem
    Friend WithEvents pbCheckStatusEnabled As System.Windows.Forms.PictureBox
    Friend WithEvents pbShipEnabled As System.Windows.Forms.PictureBox
    Friend WithEvents pbReceiveEnabled As System.Windows.Forms.PictureBox
    Friend WithEvents miOptions As System.Windows.Forms.MenuItem
    Friend WithEvents pbReceiveDisabled As System.Windows.Forms.PictureBox
    Friend WithEvents pbShipDisabled As System.Windows.Forms.PictureBox
    Friend WithEvents pbCheckStatusDisabled As System.Windows.Forms.PictureBox
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents pbCommissionEnabled As System.Windows.Forms.PictureBox
    Friend WithEvents pbCommissionDisabled As System.Windows.Forms.PictureBox
    Friend WithEvents pbMore As System.Windows.Forms.PictureBox
    Friend WithEvents CommissionContextMenu As System.Windows.Forms.ContextMenu
    Friend WithEvents miCommissionSingle As System.Windows.Forms.MenuItem
    Friend WithEvents miCommissionByLocation As System.Windows.Forms.MenuItem
    Friend WithEvents ReceiveContextMenu As System.Windows.Forms.ContextMenu
    Friend WithEvents miReceiveFromLocation As System.Windows.Forms.MenuItem
    Friend WithEvents miReceiveFromTrailer As System.Windows.Forms.MenuItem
    Friend WithEvents miReceiveExistingShipment As System.Windows.Forms.MenuItem
    Friend WithEvents miOfflineMode As System.Windows.Forms.MenuItem
    Friend WithEvents miChangeLogin As System.Windows.Forms.MenuItem
    Friend WithEvents UploadPanel As System.windows.Forms.Panel
    Friend WithEvents lblCounter As System.windows.Forms.Label
    Friend WithEvents UploadProgressBar As System.windows.Forms.ProgressBar
    Friend WithEvents Label1 As System.windows.Forms.Label
    Friend WithEvents pbAuditEnabled As System.Windows.Forms.PictureBox
    Friend WithEvents pbAuditDisabled As System.Windows.Forms.PictureBox
    Friend WithEvents ShipASNScannerContextMenu As System.Windows.Forms.ContextMenu
    Friend WithEvents miShipASNScannerNew As System.Windows.Forms.MenuItem
    Friend WithEvents miShipASNScannerOpen As System.Windows.Forms.MenuItem

End Class
