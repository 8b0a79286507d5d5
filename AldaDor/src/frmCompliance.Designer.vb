<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmCompliance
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
        Me.mainMenu1 = New System.Windows.Forms.MainMenu()
        Me.miExit = New System.Windows.Forms.MenuItem()
        Me.miViewFile = New System.Windows.Forms.MenuItem()
        Me.btnSubmit = New System.Windows.Forms.Button()
        Me.ReaderTimer = New System.Windows.Forms.Timer()
        Me.txtBarcodeNbr = New System.Windows.Forms.TextBox()
        Me.btnCounter = New System.Windows.Forms.Button()
        Me.lblDimensions = New System.Windows.Forms.Label()
        Me.txtHeight = New System.Windows.Forms.TextBox()
        Me.txtWidth = New System.Windows.Forms.TextBox()
        Me.txtLength = New System.Windows.Forms.TextBox()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.txtPONbr = New System.Windows.Forms.TextBox()
        Me.txtComments = New System.Windows.Forms.TextBox()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.cbNonBarcode = New System.Windows.Forms.ComboBox()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.cbPercentFull = New System.Windows.Forms.ComboBox()
        Me.txtQuantity = New System.Windows.Forms.TextBox()
        Me.txtPartNbr = New System.Windows.Forms.TextBox()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.TabControl1 = New System.Windows.Forms.TabControl()
        Me.TabPage1 = New System.Windows.Forms.TabPage()
        Me.TabPage2 = New System.Windows.Forms.TabPage()
        Me.cbIssues = New System.Windows.Forms.ComboBox()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.TabControl1.SuspendLayout()
        Me.TabPage1.SuspendLayout()
        Me.TabPage2.SuspendLayout()
        Me.SuspendLayout()
        '
        'mainMenu1
        '
        Me.mainMenu1.MenuItems.Add(Me.miExit)
        Me.mainMenu1.MenuItems.Add(Me.miViewFile)
        '
        'miExit
        '
        Me.miExit.Text = "Exit"
        '
        'miViewFile
        '
        Me.miViewFile.Text = "View File"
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
        'txtBarcodeNbr
        '
        Me.txtBarcodeNbr.Location = New System.Drawing.Point(82, 77)
        Me.txtBarcodeNbr.Name = "txtBarcodeNbr"
        Me.txtBarcodeNbr.Size = New System.Drawing.Size(158, 21)
        Me.txtBarcodeNbr.TabIndex = 47
        Me.txtBarcodeNbr.WordWrap = False
        '
        'btnCounter
        '
        Me.btnCounter.Font = New System.Drawing.Font("Tahoma", 22.0!, System.Drawing.FontStyle.Bold)
        Me.btnCounter.Location = New System.Drawing.Point(168, 215)
        Me.btnCounter.Name = "btnCounter"
        Me.btnCounter.Size = New System.Drawing.Size(69, 50)
        Me.btnCounter.TabIndex = 65
        '
        'lblDimensions
        '
        Me.lblDimensions.ForeColor = System.Drawing.Color.Black
        Me.lblDimensions.Location = New System.Drawing.Point(3, 157)
        Me.lblDimensions.Name = "lblDimensions"
        Me.lblDimensions.Size = New System.Drawing.Size(78, 20)
        Me.lblDimensions.Text = "L - W - H"
        Me.lblDimensions.TextAlign = System.Drawing.ContentAlignment.TopRight
        Me.lblDimensions.Visible = False
        '
        'txtHeight
        '
        Me.txtHeight.Location = New System.Drawing.Point(190, 157)
        Me.txtHeight.Name = "txtHeight"
        Me.txtHeight.Size = New System.Drawing.Size(50, 21)
        Me.txtHeight.TabIndex = 117
        Me.txtHeight.Visible = False
        Me.txtHeight.WordWrap = False
        '
        'txtWidth
        '
        Me.txtWidth.Location = New System.Drawing.Point(136, 157)
        Me.txtWidth.Name = "txtWidth"
        Me.txtWidth.Size = New System.Drawing.Size(50, 21)
        Me.txtWidth.TabIndex = 116
        Me.txtWidth.Visible = False
        Me.txtWidth.WordWrap = False
        '
        'txtLength
        '
        Me.txtLength.Location = New System.Drawing.Point(82, 157)
        Me.txtLength.Name = "txtLength"
        Me.txtLength.Size = New System.Drawing.Size(50, 21)
        Me.txtLength.TabIndex = 115
        Me.txtLength.Visible = False
        Me.txtLength.WordWrap = False
        '
        'Label8
        '
        Me.Label8.Font = New System.Drawing.Font("Tahoma", 10.0!, System.Drawing.FontStyle.Regular)
        Me.Label8.ForeColor = System.Drawing.Color.Black
        Me.Label8.Location = New System.Drawing.Point(3, 31)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(78, 20)
        Me.Label8.Text = "Notes"
        Me.Label8.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Label7
        '
        Me.Label7.ForeColor = System.Drawing.Color.Black
        Me.Label7.Location = New System.Drawing.Point(-8, 103)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(89, 20)
        Me.Label7.Text = "PO Nbr"
        Me.Label7.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'txtPONbr
        '
        Me.txtPONbr.Location = New System.Drawing.Point(82, 102)
        Me.txtPONbr.Name = "txtPONbr"
        Me.txtPONbr.Size = New System.Drawing.Size(158, 21)
        Me.txtPONbr.TabIndex = 114
        Me.txtPONbr.WordWrap = False
        '
        'txtComments
        '
        Me.txtComments.Location = New System.Drawing.Point(82, 31)
        Me.txtComments.Multiline = True
        Me.txtComments.Name = "txtComments"
        Me.txtComments.Size = New System.Drawing.Size(158, 152)
        Me.txtComments.TabIndex = 113
        Me.txtComments.WordWrap = False
        '
        'Label6
        '
        Me.Label6.ForeColor = System.Drawing.Color.Black
        Me.Label6.Location = New System.Drawing.Point(-10, 131)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(91, 20)
        Me.Label6.Text = "Non-Serialized"
        Me.Label6.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'cbNonBarcode
        '
        Me.cbNonBarcode.Location = New System.Drawing.Point(82, 129)
        Me.cbNonBarcode.Name = "cbNonBarcode"
        Me.cbNonBarcode.Size = New System.Drawing.Size(158, 22)
        Me.cbNonBarcode.TabIndex = 112
        '
        'Label3
        '
        Me.Label3.ForeColor = System.Drawing.Color.Black
        Me.Label3.Location = New System.Drawing.Point(1, 53)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(80, 20)
        Me.Label3.Text = "% Full"
        Me.Label3.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'cbPercentFull
        '
        Me.cbPercentFull.Items.Add("0%")
        Me.cbPercentFull.Items.Add("25%")
        Me.cbPercentFull.Items.Add("50%")
        Me.cbPercentFull.Items.Add("75%")
        Me.cbPercentFull.Items.Add("100%")
        Me.cbPercentFull.Items.Add("Over 100%")
        Me.cbPercentFull.Location = New System.Drawing.Point(82, 52)
        Me.cbPercentFull.Name = "cbPercentFull"
        Me.cbPercentFull.Size = New System.Drawing.Size(158, 22)
        Me.cbPercentFull.TabIndex = 110
        '
        'txtQuantity
        '
        Me.txtQuantity.Location = New System.Drawing.Point(82, 28)
        Me.txtQuantity.Name = "txtQuantity"
        Me.txtQuantity.Size = New System.Drawing.Size(158, 21)
        Me.txtQuantity.TabIndex = 109
        Me.txtQuantity.WordWrap = False
        '
        'txtPartNbr
        '
        Me.txtPartNbr.Location = New System.Drawing.Point(82, 3)
        Me.txtPartNbr.Name = "txtPartNbr"
        Me.txtPartNbr.Size = New System.Drawing.Size(158, 21)
        Me.txtPartNbr.TabIndex = 108
        Me.txtPartNbr.WordWrap = False
        '
        'Label4
        '
        Me.Label4.ForeColor = System.Drawing.Color.Black
        Me.Label4.Location = New System.Drawing.Point(12, 77)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(69, 20)
        Me.Label4.Text = "RTI #"
        Me.Label4.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Label1
        '
        Me.Label1.ForeColor = System.Drawing.Color.Black
        Me.Label1.Location = New System.Drawing.Point(1, 28)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(80, 20)
        Me.Label1.Text = "Quantity"
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Label2
        '
        Me.Label2.ForeColor = System.Drawing.Color.Black
        Me.Label2.Location = New System.Drawing.Point(-8, 3)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(89, 20)
        Me.Label2.Text = "Part Nbr"
        Me.Label2.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'TabControl1
        '
        Me.TabControl1.Controls.Add(Me.TabPage1)
        Me.TabControl1.Controls.Add(Me.TabPage2)
        Me.TabControl1.Location = New System.Drawing.Point(0, 0)
        Me.TabControl1.Name = "TabControl1"
        Me.TabControl1.SelectedIndex = 0
        Me.TabControl1.Size = New System.Drawing.Size(240, 209)
        Me.TabControl1.TabIndex = 125
        '
        'TabPage1
        '
        Me.TabPage1.Controls.Add(Me.txtQuantity)
        Me.TabPage1.Controls.Add(Me.txtPartNbr)
        Me.TabPage1.Controls.Add(Me.Label2)
        Me.TabPage1.Controls.Add(Me.lblDimensions)
        Me.TabPage1.Controls.Add(Me.txtBarcodeNbr)
        Me.TabPage1.Controls.Add(Me.txtHeight)
        Me.TabPage1.Controls.Add(Me.Label1)
        Me.TabPage1.Controls.Add(Me.txtWidth)
        Me.TabPage1.Controls.Add(Me.Label4)
        Me.TabPage1.Controls.Add(Me.txtLength)
        Me.TabPage1.Controls.Add(Me.cbPercentFull)
        Me.TabPage1.Controls.Add(Me.Label7)
        Me.TabPage1.Controls.Add(Me.Label3)
        Me.TabPage1.Controls.Add(Me.txtPONbr)
        Me.TabPage1.Controls.Add(Me.cbNonBarcode)
        Me.TabPage1.Controls.Add(Me.Label6)
        Me.TabPage1.Location = New System.Drawing.Point(0, 0)
        Me.TabPage1.Name = "TabPage1"
        Me.TabPage1.Size = New System.Drawing.Size(240, 186)
        Me.TabPage1.Text = "Details"
        '
        'TabPage2
        '
        Me.TabPage2.Controls.Add(Me.cbIssues)
        Me.TabPage2.Controls.Add(Me.Label5)
        Me.TabPage2.Controls.Add(Me.txtComments)
        Me.TabPage2.Controls.Add(Me.Label8)
        Me.TabPage2.Location = New System.Drawing.Point(0, 0)
        Me.TabPage2.Name = "TabPage2"
        Me.TabPage2.Size = New System.Drawing.Size(232, 183)
        Me.TabPage2.Text = "Notes"
        '
        'cbIssues
        '
        Me.cbIssues.Location = New System.Drawing.Point(82, 3)
        Me.cbIssues.Name = "cbIssues"
        Me.cbIssues.Size = New System.Drawing.Size(158, 22)
        Me.cbIssues.TabIndex = 120
        '
        'Label5
        '
        Me.Label5.Font = New System.Drawing.Font("Tahoma", 10.0!, System.Drawing.FontStyle.Regular)
        Me.Label5.ForeColor = System.Drawing.Color.Black
        Me.Label5.Location = New System.Drawing.Point(-10, 3)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(91, 20)
        Me.Label5.Text = "Issues"
        Me.Label5.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'frmCompliance
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(96.0!, 96.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Dpi
        Me.AutoScroll = True
        Me.ClientSize = New System.Drawing.Size(240, 268)
        Me.ControlBox = False
        Me.Controls.Add(Me.TabControl1)
        Me.Controls.Add(Me.btnCounter)
        Me.Controls.Add(Me.btnSubmit)
        Me.KeyPreview = True
        Me.Menu = Me.mainMenu1
        Me.Name = "frmCompliance"
        Me.Text = "Compliance RTI"
        Me.TabControl1.ResumeLayout(False)
        Me.TabPage1.ResumeLayout(False)
        Me.TabPage2.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents miExit As System.Windows.Forms.MenuItem
    Friend WithEvents btnSubmit As System.Windows.Forms.Button
    Private WithEvents ReaderTimer As System.Windows.Forms.Timer
    Friend WithEvents txtBarcodeNbr As System.Windows.Forms.TextBox
    Friend WithEvents btnCounter As System.Windows.Forms.Button
    Friend WithEvents miViewFile As System.Windows.Forms.MenuItem
    Friend WithEvents lblDimensions As System.Windows.Forms.Label
    Friend WithEvents txtHeight As System.Windows.Forms.TextBox
    Friend WithEvents txtWidth As System.Windows.Forms.TextBox
    Friend WithEvents txtLength As System.Windows.Forms.TextBox
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents txtPONbr As System.Windows.Forms.TextBox
    Friend WithEvents txtComments As System.Windows.Forms.TextBox
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents cbNonBarcode As System.Windows.Forms.ComboBox
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents cbPercentFull As System.Windows.Forms.ComboBox
    Friend WithEvents txtQuantity As System.Windows.Forms.TextBox
    Friend WithEvents txtPartNbr As System.Windows.Forms.TextBox
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents TabControl1 As System.Windows.Forms.TabControl
    Friend WithEvents TabPage1 As System.Windows.Forms.TabPage
    Friend WithEvents TabPage2 As System.Windows.Forms.TabPage
    Friend WithEvents cbIssues As System.Windows.Forms.ComboBox
    Friend WithEvents Label5 As System.Windows.Forms.Label
End Class
