<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmShip3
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
        Me.miComplete = New System.Windows.Forms.MenuItem()
        Me.btnSubmit = New System.Windows.Forms.Button()
        Me.ReaderTimer = New System.Windows.Forms.Timer()
        Me.btnCounter = New System.Windows.Forms.Button()
        Me.TabControl1 = New System.Windows.Forms.TabControl()
        Me.TabPage1 = New System.Windows.Forms.TabPage()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.txtBarcodeNbr = New System.Windows.Forms.TextBox()
        Me.cbLocations = New System.Windows.Forms.ComboBox()
        Me.ListView2 = New System.Windows.Forms.ListView()
        Me.ColumnHeader2 = New System.Windows.Forms.ColumnHeader()
        Me.ColumnHeader3 = New System.Windows.Forms.ColumnHeader()
        Me.ColumnHeader4 = New System.Windows.Forms.ColumnHeader()
        Me.ColumnHeader5 = New System.Windows.Forms.ColumnHeader()
        Me.cbShipments = New System.Windows.Forms.ComboBox()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.TabPage2 = New System.Windows.Forms.TabPage()
        Me.txtStopNbr = New System.Windows.Forms.TextBox()
        Me.cbPickUpLocation = New System.Windows.Forms.ComboBox()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.txtReference = New System.Windows.Forms.TextBox()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.cbType = New System.Windows.Forms.ComboBox()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.cbDockdoors = New System.Windows.Forms.ComboBox()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.txTrailer = New System.Windows.Forms.TextBox()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.cbFreightTerms = New System.Windows.Forms.ComboBox()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.cbShipmentMethod = New System.Windows.Forms.ComboBox()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.cbTrailerSizes = New System.Windows.Forms.ComboBox()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.cbCarriers = New System.Windows.Forms.ComboBox()
        Me.TabPage3 = New System.Windows.Forms.TabPage()
        Me.ListView3 = New System.Windows.Forms.ListView()
        Me.ColumnHeader9 = New System.Windows.Forms.ColumnHeader()
        Me.ColumnHeader10 = New System.Windows.Forms.ColumnHeader()
        Me.ColumnHeader11 = New System.Windows.Forms.ColumnHeader()
        Me.ColumnHeader6 = New System.Windows.Forms.ColumnHeader()
        Me.ColumnHeader8 = New System.Windows.Forms.ColumnHeader()
        Me.ColumnHeader7 = New System.Windows.Forms.ColumnHeader()
        Me.ColumnHeader1 = New System.Windows.Forms.ColumnHeader()
        Me.TabControl1.SuspendLayout()
        Me.TabPage1.SuspendLayout()
        Me.TabPage2.SuspendLayout()
        Me.TabPage3.SuspendLayout()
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
        'miComplete
        '
        Me.miComplete.Text = "Complete"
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
        'btnCounter
        '
        Me.btnCounter.Font = New System.Drawing.Font("Tahoma", 22.0!, System.Drawing.FontStyle.Bold)
        Me.btnCounter.Location = New System.Drawing.Point(168, 215)
        Me.btnCounter.Name = "btnCounter"
        Me.btnCounter.Size = New System.Drawing.Size(69, 50)
        Me.btnCounter.TabIndex = 67
        '
        'TabControl1
        '
        Me.TabControl1.Controls.Add(Me.TabPage1)
        Me.TabControl1.Controls.Add(Me.TabPage2)
        Me.TabControl1.Controls.Add(Me.TabPage3)
        Me.TabControl1.Location = New System.Drawing.Point(0, 0)
        Me.TabControl1.Name = "TabControl1"
        Me.TabControl1.SelectedIndex = 0
        Me.TabControl1.Size = New System.Drawing.Size(240, 214)
        Me.TabControl1.TabIndex = 101
        '
        'TabPage1
        '
        Me.TabPage1.Controls.Add(Me.Label1)
        Me.TabPage1.Controls.Add(Me.txtBarcodeNbr)
        Me.TabPage1.Controls.Add(Me.cbLocations)
        Me.TabPage1.Controls.Add(Me.ListView2)
        Me.TabPage1.Controls.Add(Me.cbShipments)
        Me.TabPage1.Controls.Add(Me.Label3)
        Me.TabPage1.Location = New System.Drawing.Point(0, 0)
        Me.TabPage1.Name = "TabPage1"
        Me.TabPage1.Size = New System.Drawing.Size(240, 191)
        Me.TabPage1.Text = "Summary"
        '
        'Label1
        '
        Me.Label1.Font = New System.Drawing.Font("Tahoma", 10.0!, System.Drawing.FontStyle.Regular)
        Me.Label1.ForeColor = System.Drawing.Color.Black
        Me.Label1.Location = New System.Drawing.Point(127, 31)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(110, 20)
        Me.Label1.Text = "RTI #:"
        '
        'txtBarcodeNbr
        '
        Me.txtBarcodeNbr.Location = New System.Drawing.Point(127, 54)
        Me.txtBarcodeNbr.Name = "txtBarcodeNbr"
        Me.txtBarcodeNbr.Size = New System.Drawing.Size(110, 21)
        Me.txtBarcodeNbr.TabIndex = 141
        Me.txtBarcodeNbr.WordWrap = False
        '
        'cbLocations
        '
        Me.cbLocations.Location = New System.Drawing.Point(4, 3)
        Me.cbLocations.Name = "cbLocations"
        Me.cbLocations.Size = New System.Drawing.Size(233, 22)
        Me.cbLocations.TabIndex = 137
        '
        'ListView2
        '
        Me.ListView2.Columns.Add(Me.ColumnHeader2)
        Me.ListView2.Columns.Add(Me.ColumnHeader3)
        Me.ListView2.Columns.Add(Me.ColumnHeader4)
        Me.ListView2.Columns.Add(Me.ColumnHeader5)
        Me.ListView2.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.ListView2.Location = New System.Drawing.Point(0, 82)
        Me.ListView2.Name = "ListView2"
        Me.ListView2.Size = New System.Drawing.Size(240, 109)
        Me.ListView2.TabIndex = 136
        Me.ListView2.View = System.Windows.Forms.View.Details
        '
        'ColumnHeader2
        '
        Me.ColumnHeader2.Text = "ID"
        Me.ColumnHeader2.Width = 0
        '
        'ColumnHeader3
        '
        Me.ColumnHeader3.Text = "SKU"
        Me.ColumnHeader3.Width = 113
        '
        'ColumnHeader4
        '
        Me.ColumnHeader4.Text = "Requested"
        Me.ColumnHeader4.Width = 62
        '
        'ColumnHeader5
        '
        Me.ColumnHeader5.Text = "Scanned"
        Me.ColumnHeader5.Width = 62
        '
        'cbShipments
        '
        Me.cbShipments.Location = New System.Drawing.Point(4, 54)
        Me.cbShipments.Name = "cbShipments"
        Me.cbShipments.Size = New System.Drawing.Size(110, 22)
        Me.cbShipments.TabIndex = 128
        '
        'Label3
        '
        Me.Label3.Font = New System.Drawing.Font("Tahoma", 10.0!, System.Drawing.FontStyle.Regular)
        Me.Label3.ForeColor = System.Drawing.Color.Black
        Me.Label3.Location = New System.Drawing.Point(4, 31)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(120, 20)
        Me.Label3.Text = "Shipment Number:"
        '
        'TabPage2
        '
        Me.TabPage2.Controls.Add(Me.txtStopNbr)
        Me.TabPage2.Controls.Add(Me.cbPickUpLocation)
        Me.TabPage2.Controls.Add(Me.Label11)
        Me.TabPage2.Controls.Add(Me.txtReference)
        Me.TabPage2.Controls.Add(Me.Label10)
        Me.TabPage2.Controls.Add(Me.cbType)
        Me.TabPage2.Controls.Add(Me.Label9)
        Me.TabPage2.Controls.Add(Me.cbDockdoors)
        Me.TabPage2.Controls.Add(Me.Label4)
        Me.TabPage2.Controls.Add(Me.txTrailer)
        Me.TabPage2.Controls.Add(Me.Label8)
        Me.TabPage2.Controls.Add(Me.cbFreightTerms)
        Me.TabPage2.Controls.Add(Me.Label7)
        Me.TabPage2.Controls.Add(Me.cbShipmentMethod)
        Me.TabPage2.Controls.Add(Me.Label6)
        Me.TabPage2.Controls.Add(Me.cbTrailerSizes)
        Me.TabPage2.Controls.Add(Me.Label5)
        Me.TabPage2.Controls.Add(Me.Label2)
        Me.TabPage2.Controls.Add(Me.cbCarriers)
        Me.TabPage2.Location = New System.Drawing.Point(0, 0)
        Me.TabPage2.Name = "TabPage2"
        Me.TabPage2.Size = New System.Drawing.Size(240, 191)
        Me.TabPage2.Text = "Details"
        '
        'txtStopNbr
        '
        Me.txtStopNbr.Location = New System.Drawing.Point(126, 23)
        Me.txtStopNbr.Name = "txtStopNbr"
        Me.txtStopNbr.Size = New System.Drawing.Size(110, 21)
        Me.txtStopNbr.TabIndex = 163
        Me.txtStopNbr.Visible = False
        Me.txtStopNbr.WordWrap = False
        '
        'cbPickUpLocation
        '
        Me.cbPickUpLocation.Location = New System.Drawing.Point(4, 166)
        Me.cbPickUpLocation.Name = "cbPickUpLocation"
        Me.cbPickUpLocation.Size = New System.Drawing.Size(232, 22)
        Me.cbPickUpLocation.TabIndex = 153
        Me.cbPickUpLocation.Visible = False
        '
        'Label11
        '
        Me.Label11.Font = New System.Drawing.Font("Tahoma", 10.0!, System.Drawing.FontStyle.Regular)
        Me.Label11.ForeColor = System.Drawing.Color.Black
        Me.Label11.Location = New System.Drawing.Point(3, 143)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(110, 20)
        Me.Label11.Text = "Pick-Up Location:"
        Me.Label11.Visible = False
        '
        'txtReference
        '
        Me.txtReference.Location = New System.Drawing.Point(126, 23)
        Me.txtReference.Name = "txtReference"
        Me.txtReference.Size = New System.Drawing.Size(110, 21)
        Me.txtReference.TabIndex = 150
        Me.txtReference.Visible = False
        Me.txtReference.WordWrap = False
        '
        'Label10
        '
        Me.Label10.Font = New System.Drawing.Font("Tahoma", 10.0!, System.Drawing.FontStyle.Regular)
        Me.Label10.ForeColor = System.Drawing.Color.Black
        Me.Label10.Location = New System.Drawing.Point(127, 4)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(110, 20)
        Me.Label10.Text = "Reference #:"
        Me.Label10.Visible = False
        '
        'cbType
        '
        Me.cbType.Location = New System.Drawing.Point(3, 23)
        Me.cbType.Name = "cbType"
        Me.cbType.Size = New System.Drawing.Size(110, 22)
        Me.cbType.TabIndex = 147
        '
        'Label9
        '
        Me.Label9.Font = New System.Drawing.Font("Tahoma", 10.0!, System.Drawing.FontStyle.Regular)
        Me.Label9.ForeColor = System.Drawing.Color.Black
        Me.Label9.Location = New System.Drawing.Point(4, 4)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(110, 20)
        Me.Label9.Text = "Type:"
        '
        'cbDockdoors
        '
        Me.cbDockdoors.Location = New System.Drawing.Point(126, 118)
        Me.cbDockdoors.Name = "cbDockdoors"
        Me.cbDockdoors.Size = New System.Drawing.Size(110, 22)
        Me.cbDockdoors.TabIndex = 138
        '
        'Label4
        '
        Me.Label4.Font = New System.Drawing.Font("Tahoma", 10.0!, System.Drawing.FontStyle.Regular)
        Me.Label4.ForeColor = System.Drawing.Color.Black
        Me.Label4.Location = New System.Drawing.Point(126, 95)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(110, 20)
        Me.Label4.Text = "Dock Door:"
        '
        'txTrailer
        '
        Me.txTrailer.Location = New System.Drawing.Point(126, 71)
        Me.txTrailer.Name = "txTrailer"
        Me.txTrailer.Size = New System.Drawing.Size(110, 21)
        Me.txTrailer.TabIndex = 131
        Me.txTrailer.WordWrap = False
        '
        'Label8
        '
        Me.Label8.Font = New System.Drawing.Font("Tahoma", 10.0!, System.Drawing.FontStyle.Regular)
        Me.Label8.ForeColor = System.Drawing.Color.Black
        Me.Label8.Location = New System.Drawing.Point(126, 47)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(110, 20)
        Me.Label8.Text = "Trailer:"
        '
        'cbFreightTerms
        '
        Me.cbFreightTerms.Location = New System.Drawing.Point(-500, 123)
        Me.cbFreightTerms.Name = "cbFreightTerms"
        Me.cbFreightTerms.Size = New System.Drawing.Size(110, 22)
        Me.cbFreightTerms.TabIndex = 130
        Me.cbFreightTerms.Visible = False
        '
        'Label7
        '
        Me.Label7.Font = New System.Drawing.Font("Tahoma", 10.0!, System.Drawing.FontStyle.Regular)
        Me.Label7.ForeColor = System.Drawing.Color.Black
        Me.Label7.Location = New System.Drawing.Point(-500, 100)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(110, 20)
        Me.Label7.Text = "Freight Term:"
        Me.Label7.Visible = False
        '
        'cbShipmentMethod
        '
        Me.cbShipmentMethod.Location = New System.Drawing.Point(3, 118)
        Me.cbShipmentMethod.Name = "cbShipmentMethod"
        Me.cbShipmentMethod.Size = New System.Drawing.Size(110, 22)
        Me.cbShipmentMethod.TabIndex = 129
        '
        'Label6
        '
        Me.Label6.Font = New System.Drawing.Font("Tahoma", 10.0!, System.Drawing.FontStyle.Regular)
        Me.Label6.ForeColor = System.Drawing.Color.Black
        Me.Label6.Location = New System.Drawing.Point(3, 95)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(117, 20)
        Me.Label6.Text = "Shipment Method:"
        '
        'cbTrailerSizes
        '
        Me.cbTrailerSizes.Location = New System.Drawing.Point(-500, 123)
        Me.cbTrailerSizes.Name = "cbTrailerSizes"
        Me.cbTrailerSizes.Size = New System.Drawing.Size(110, 22)
        Me.cbTrailerSizes.TabIndex = 128
        Me.cbTrailerSizes.Visible = False
        '
        'Label5
        '
        Me.Label5.Font = New System.Drawing.Font("Tahoma", 10.0!, System.Drawing.FontStyle.Regular)
        Me.Label5.ForeColor = System.Drawing.Color.Black
        Me.Label5.Location = New System.Drawing.Point(-500, 100)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(110, 20)
        Me.Label5.Text = "Trailer Size:"
        Me.Label5.Visible = False
        '
        'Label2
        '
        Me.Label2.Font = New System.Drawing.Font("Tahoma", 10.0!, System.Drawing.FontStyle.Regular)
        Me.Label2.ForeColor = System.Drawing.Color.Black
        Me.Label2.Location = New System.Drawing.Point(3, 47)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(110, 20)
        Me.Label2.Text = "Carrier:"
        '
        'cbCarriers
        '
        Me.cbCarriers.Location = New System.Drawing.Point(3, 70)
        Me.cbCarriers.Name = "cbCarriers"
        Me.cbCarriers.Size = New System.Drawing.Size(110, 22)
        Me.cbCarriers.TabIndex = 127
        '
        'TabPage3
        '
        Me.TabPage3.Controls.Add(Me.ListView3)
        Me.TabPage3.Location = New System.Drawing.Point(0, 0)
        Me.TabPage3.Name = "TabPage3"
        Me.TabPage3.Size = New System.Drawing.Size(240, 191)
        Me.TabPage3.Text = "Exceptions"
        '
        'ListView3
        '
        Me.ListView3.Columns.Add(Me.ColumnHeader9)
        Me.ListView3.Columns.Add(Me.ColumnHeader10)
        Me.ListView3.Columns.Add(Me.ColumnHeader11)
        Me.ListView3.Dock = System.Windows.Forms.DockStyle.Fill
        Me.ListView3.Location = New System.Drawing.Point(0, 0)
        Me.ListView3.Name = "ListView3"
        Me.ListView3.Size = New System.Drawing.Size(240, 191)
        Me.ListView3.TabIndex = 5
        Me.ListView3.View = System.Windows.Forms.View.Details
        '
        'ColumnHeader9
        '
        Me.ColumnHeader9.Text = "ID"
        Me.ColumnHeader9.Width = 0
        '
        'ColumnHeader10
        '
        Me.ColumnHeader10.Text = "Error"
        Me.ColumnHeader10.Width = 155
        '
        'ColumnHeader11
        '
        Me.ColumnHeader11.Text = "RTI"
        Me.ColumnHeader11.Width = 82
        '
        'ColumnHeader6
        '
        Me.ColumnHeader6.Text = "ID"
        Me.ColumnHeader6.Width = 0
        '
        'ColumnHeader8
        '
        Me.ColumnHeader8.Text = "SKU"
        Me.ColumnHeader8.Width = 113
        '
        'ColumnHeader7
        '
        Me.ColumnHeader7.Text = "Requested"
        Me.ColumnHeader7.Width = 62
        '
        'ColumnHeader1
        '
        Me.ColumnHeader1.Text = "Scanned"
        Me.ColumnHeader1.Width = 62
        '
        'frmShip3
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
        Me.Name = "frmShip3"
        Me.Text = "Ship Against Shipment"
        Me.TabControl1.ResumeLayout(False)
        Me.TabPage1.ResumeLayout(False)
        Me.TabPage2.ResumeLayout(False)
        Me.TabPage3.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub

    Friend WithEvents miExit As System.Windows.Forms.MenuItem
    Friend WithEvents btnSubmit As System.Windows.Forms.Button
    Private WithEvents ReaderTimer As System.Windows.Forms.Timer
    Friend WithEvents btnCounter As System.Windows.Forms.Button
    Friend WithEvents TabControl1 As System.Windows.Forms.TabControl
    Friend WithEvents TabPage1 As System.Windows.Forms.TabPage
    Friend WithEvents TabPage2 As System.Windows.Forms.TabPage
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents TabPage3 As System.Windows.Forms.TabPage
    Friend WithEvents ListView3 As System.Windows.Forms.ListView
    Friend WithEvents ColumnHeader9 As System.Windows.Forms.ColumnHeader
    Friend WithEvents ColumnHeader10 As System.Windows.Forms.ColumnHeader
    Friend WithEvents ColumnHeader11 As System.Windows.Forms.ColumnHeader
    Friend WithEvents ColumnHeader6 As System.Windows.Forms.ColumnHeader
    Friend WithEvents ColumnHeader8 As System.Windows.Forms.ColumnHeader
    Friend WithEvents ColumnHeader7 As System.Windows.Forms.ColumnHeader
    Friend WithEvents ColumnHeader1 As System.Windows.Forms.ColumnHeader
    Friend WithEvents cbShipments As System.Windows.Forms.ComboBox
    Friend WithEvents cbLocations As System.Windows.Forms.ComboBox
    Friend WithEvents ListView2 As System.Windows.Forms.ListView
    Friend WithEvents ColumnHeader2 As System.Windows.Forms.ColumnHeader
    Friend WithEvents ColumnHeader3 As System.Windows.Forms.ColumnHeader
    Friend WithEvents ColumnHeader4 As System.Windows.Forms.ColumnHeader
    Friend WithEvents ColumnHeader5 As System.Windows.Forms.ColumnHeader
    Friend WithEvents txTrailer As System.Windows.Forms.TextBox
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents cbFreightTerms As System.Windows.Forms.ComboBox
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents cbShipmentMethod As System.Windows.Forms.ComboBox
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents cbTrailerSizes As System.Windows.Forms.ComboBox
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents cbCarriers As System.Windows.Forms.ComboBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents txtBarcodeNbr As System.Windows.Forms.TextBox
    Friend WithEvents cbDockdoors As System.Windows.Forms.ComboBox
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents txtReference As System.Windows.Forms.TextBox
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents cbType As System.Windows.Forms.ComboBox
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents cbPickUpLocation As System.Windows.Forms.ComboBox
    Friend WithEvents miComplete As System.Windows.Forms.MenuItem
    Friend WithEvents txtStopNbr As System.Windows.Forms.TextBox
End Class
