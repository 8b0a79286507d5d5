<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmReceive4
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

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.mainMenu1 = New System.Windows.Forms.MainMenu
        Me.miExit = New System.Windows.Forms.MenuItem
        Me.btnSubmit = New System.Windows.Forms.Button
        Me.ReaderTimer = New System.Windows.Forms.Timer
        Me.cbLocations = New System.Windows.Forms.ComboBox
        Me.Label2 = New System.Windows.Forms.Label
        Me.Label1 = New System.Windows.Forms.Label
        Me.txtBarcodeNbr = New System.Windows.Forms.TextBox
        Me.btnCounter = New System.Windows.Forms.Button
        Me.txtDisplay = New System.Windows.Forms.TextBox
        Me.txTrailer = New System.Windows.Forms.TextBox
        Me.Label8 = New System.Windows.Forms.Label
        Me.cbDockdoors = New System.Windows.Forms.ComboBox
        Me.Label4 = New System.Windows.Forms.Label
        Me.Label3 = New System.Windows.Forms.Label
        Me.cbCarriers = New System.Windows.Forms.ComboBox
        Me.miComplete = New System.Windows.Forms.MenuItem
        Me.SuspendLayout()
        '
        'mainMenu1
        '
        Me.mainMenu1.MenuItems.Add(Me.miExit)
        Me.mainMenu1.MenuItems.Add(Me.miComplete)
        '
        'miExit
        '
        Me.miExit.Text = "Exit"
        '
        'btnSubmit
        '
        Me.btnSubmit.BackColor = System.Drawing.Color.Transparent
        Me.btnSubmit.Font = New System.Drawing.Font("Tahoma", 26.0!, System.Drawing.FontStyle.Bold)
        Me.btnSubmit.Location = New System.Drawing.Point(4, 215)
        Me.btnSubmit.Name = "btnSubmit"
        Me.btnSubmit.Size = New System.Drawing.Size(158, 50)
        Me.btnSubmit.TabIndex = 38
        Me.btnSubmit.Text = "SUBMIT"
        '
        'cbLocations
        '
        Me.cbLocations.Location = New System.Drawing.Point(4, 28)
        Me.cbLocations.Name = "cbLocations"
        Me.cbLocations.Size = New System.Drawing.Size(233, 22)
        Me.cbLocations.TabIndex = 60
        '
        'Label2
        '
        Me.Label2.Font = New System.Drawing.Font("Tahoma", 10.0!, System.Drawing.FontStyle.Regular)
        Me.Label2.ForeColor = System.Drawing.Color.Black
        Me.Label2.Location = New System.Drawing.Point(4, 5)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(233, 20)
        Me.Label2.Text = "From Location:"
        '
        'Label1
        '
        Me.Label1.Font = New System.Drawing.Font("Tahoma", 10.0!, System.Drawing.FontStyle.Regular)
        Me.Label1.ForeColor = System.Drawing.Color.Black
        Me.Label1.Location = New System.Drawing.Point(127, 103)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(110, 20)
        Me.Label1.Text = "RTI #:"
        '
        'txtBarcodeNbr
        '
        Me.txtBarcodeNbr.Location = New System.Drawing.Point(127, 126)
        Me.txtBarcodeNbr.Name = "txtBarcodeNbr"
        Me.txtBarcodeNbr.Size = New System.Drawing.Size(110, 21)
        Me.txtBarcodeNbr.TabIndex = 59
        Me.txtBarcodeNbr.WordWrap = False
        '
        'btnCounter
        '
        Me.btnCounter.Font = New System.Drawing.Font("Tahoma", 22.0!, System.Drawing.FontStyle.Bold)
        Me.btnCounter.Location = New System.Drawing.Point(168, 215)
        Me.btnCounter.Name = "btnCounter"
        Me.btnCounter.Size = New System.Drawing.Size(69, 50)
        Me.btnCounter.TabIndex = 63
        '
        'txtDisplay
        '
        Me.txtDisplay.BackColor = System.Drawing.SystemColors.Control
        Me.txtDisplay.Location = New System.Drawing.Point(4, 153)
        Me.txtDisplay.Multiline = True
        Me.txtDisplay.Name = "txtDisplay"
        Me.txtDisplay.ReadOnly = True
        Me.txtDisplay.Size = New System.Drawing.Size(233, 58)
        Me.txtDisplay.TabIndex = 66
        Me.txtDisplay.WordWrap = False
        '
        'txTrailer
        '
        Me.txTrailer.Location = New System.Drawing.Point(127, 78)
        Me.txTrailer.Name = "txTrailer"
        Me.txTrailer.Size = New System.Drawing.Size(110, 21)
        Me.txTrailer.TabIndex = 127
        Me.txTrailer.WordWrap = False
        '
        'Label8
        '
        Me.Label8.Font = New System.Drawing.Font("Tahoma", 10.0!, System.Drawing.FontStyle.Regular)
        Me.Label8.ForeColor = System.Drawing.Color.Black
        Me.Label8.Location = New System.Drawing.Point(127, 54)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(110, 20)
        Me.Label8.Text = "Trailer:"
        '
        'cbDockdoors
        '
        Me.cbDockdoors.Location = New System.Drawing.Point(4, 77)
        Me.cbDockdoors.Name = "cbDockdoors"
        Me.cbDockdoors.Size = New System.Drawing.Size(110, 22)
        Me.cbDockdoors.TabIndex = 126
        '
        'Label4
        '
        Me.Label4.Font = New System.Drawing.Font("Tahoma", 10.0!, System.Drawing.FontStyle.Regular)
        Me.Label4.ForeColor = System.Drawing.Color.Black
        Me.Label4.Location = New System.Drawing.Point(4, 54)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(110, 20)
        Me.Label4.Text = "Dock Door:"
        '
        'Label3
        '
        Me.Label3.Font = New System.Drawing.Font("Tahoma", 10.0!, System.Drawing.FontStyle.Regular)
        Me.Label3.ForeColor = System.Drawing.Color.Black
        Me.Label3.Location = New System.Drawing.Point(4, 102)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(110, 20)
        Me.Label3.Text = "Carrier:"
        '
        'cbCarriers
        '
        Me.cbCarriers.Location = New System.Drawing.Point(4, 125)
        Me.cbCarriers.Name = "cbCarriers"
        Me.cbCarriers.Size = New System.Drawing.Size(110, 22)
        Me.cbCarriers.TabIndex = 125
        '
        'miComplete
        '
        Me.miComplete.Text = "Complete"
        '
        'frmReceive4
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(96.0!, 96.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Dpi
        Me.AutoScroll = True
        Me.ClientSize = New System.Drawing.Size(240, 268)
        Me.ControlBox = False
        Me.Controls.Add(Me.txTrailer)
        Me.Controls.Add(Me.Label8)
        Me.Controls.Add(Me.cbDockdoors)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.cbCarriers)
        Me.Controls.Add(Me.txtDisplay)
        Me.Controls.Add(Me.btnCounter)
        Me.Controls.Add(Me.cbLocations)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.txtBarcodeNbr)
        Me.Controls.Add(Me.btnSubmit)
        Me.KeyPreview = True
        Me.Menu = Me.mainMenu1
        Me.Name = "frmReceive4"
        Me.Text = "Receive From Location"
        Me.ResumeLayout(False)

    End Sub
    Private mainMenu1 As System.Windows.Forms.MainMenu
    Friend WithEvents miExit As System.Windows.Forms.MenuItem
    Friend WithEvents btnSubmit As System.Windows.Forms.Button
    Private WithEvents ReaderTimer As System.Windows.Forms.Timer
    Friend WithEvents cbLocations As System.Windows.Forms.ComboBox
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents txtBarcodeNbr As System.Windows.Forms.TextBox
    Friend WithEvents btnCounter As System.Windows.Forms.Button
    Friend WithEvents txtDisplay As System.Windows.Forms.TextBox
    Friend WithEvents txTrailer As System.Windows.Forms.TextBox
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents cbDockdoors As System.Windows.Forms.ComboBox
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents cbCarriers As System.Windows.Forms.ComboBox
    Friend WithEvents miComplete As System.Windows.Forms.MenuItem
End Class
