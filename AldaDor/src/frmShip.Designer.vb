<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmShip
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
        Me.mainMenu1 = New System.Windows.Forms.MainMenu
        Me.miExit = New System.Windows.Forms.MenuItem
        Me.miComplete = New System.Windows.Forms.MenuItem
        Me.TabControl1 = New System.Windows.Forms.TabControl
        Me.TabPage3 = New System.Windows.Forms.TabPage
        Me.cbWeightUM = New System.Windows.Forms.ComboBox
        Me.Label2 = New System.Windows.Forms.Label
        Me.cbDockdoors = New System.Windows.Forms.ComboBox
        Me.Label1 = New System.Windows.Forms.Label
        Me.tbWeightNbr = New System.Windows.Forms.TextBox
        Me.Label11 = New System.Windows.Forms.Label
        Me.tbPackingList = New System.Windows.Forms.TextBox
        Me.Label10 = New System.Windows.Forms.Label
        Me.tbBillLadingNbr = New System.Windows.Forms.TextBox
        Me.Label4 = New System.Windows.Forms.Label
        Me.tbFreightNbr = New System.Windows.Forms.TextBox
        Me.Label3 = New System.Windows.Forms.Label
        Me.tbShipmentNbr = New System.Windows.Forms.TextBox
        Me.Label9 = New System.Windows.Forms.Label
        Me.tbTrackingNbr = New System.Windows.Forms.TextBox
        Me.Label8 = New System.Windows.Forms.Label
        Me.tbTrailerNbr = New System.Windows.Forms.TextBox
        Me.Label7 = New System.Windows.Forms.Label
        Me.cbCarriers = New System.Windows.Forms.ComboBox
        Me.TabPage1 = New System.Windows.Forms.TabPage
        Me.cbPartQtyUM = New System.Windows.Forms.ComboBox
        Me.Label5 = New System.Windows.Forms.Label
        Me.tbPartQty = New System.Windows.Forms.TextBox
        Me.Label12 = New System.Windows.Forms.Label
        Me.tbContainerBarcode = New System.Windows.Forms.TextBox
        Me.Label13 = New System.Windows.Forms.Label
        Me.tbPartNbr = New System.Windows.Forms.TextBox
        Me.Label14 = New System.Windows.Forms.Label
        Me.tbTrigNbr = New System.Windows.Forms.TextBox
        Me.Label15 = New System.Windows.Forms.Label
        Me.tbPONbr = New System.Windows.Forms.TextBox
        Me.cbLocations = New System.Windows.Forms.ComboBox
        Me.TabPage2 = New System.Windows.Forms.TabPage
        Me.ListView1 = New System.Windows.Forms.ListView
        Me.ColumnHeader1 = New System.Windows.Forms.ColumnHeader
        Me.ColumnHeader2 = New System.Windows.Forms.ColumnHeader
        Me.ColumnHeader3 = New System.Windows.Forms.ColumnHeader
        Me.ColumnHeader4 = New System.Windows.Forms.ColumnHeader
        Me.ColumnHeader5 = New System.Windows.Forms.ColumnHeader
        Me.btnCounter = New System.Windows.Forms.Button
        Me.btnSubmit = New System.Windows.Forms.Button
        Me.TabControl1.SuspendLayout()
        Me.TabPage3.SuspendLayout()
        Me.TabPage1.SuspendLayout()
        Me.TabPage2.SuspendLayout()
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
        'TabControl1
        '
        Me.TabControl1.Controls.Add(Me.TabPage3)
        Me.TabControl1.Controls.Add(Me.TabPage1)
        Me.TabControl1.Controls.Add(Me.TabPage2)
        Me.TabControl1.Location = New System.Drawing.Point(0, 0)
        Me.TabControl1.Name = "TabControl1"
        Me.TabControl1.SelectedIndex = 0
        Me.TabControl1.Size = New System.Drawing.Size(240, 210)
        Me.TabControl1.TabIndex = 38
        '
        'TabPage3
        '
        Me.TabPage3.Controls.Add(Me.cbWeightUM)
        Me.TabPage3.Controls.Add(Me.Label2)
        Me.TabPage3.Controls.Add(Me.cbDockdoors)
        Me.TabPage3.Controls.Add(Me.Label1)
        Me.TabPage3.Controls.Add(Me.tbWeightNbr)
        Me.TabPage3.Controls.Add(Me.Label11)
        Me.TabPage3.Controls.Add(Me.tbPackingList)
        Me.TabPage3.Controls.Add(Me.Label10)
        Me.TabPage3.Controls.Add(Me.tbBillLadingNbr)
        Me.TabPage3.Controls.Add(Me.Label4)
        Me.TabPage3.Controls.Add(Me.tbFreightNbr)
        Me.TabPage3.Controls.Add(Me.Label3)
        Me.TabPage3.Controls.Add(Me.tbShipmentNbr)
        Me.TabPage3.Controls.Add(Me.Label9)
        Me.TabPage3.Controls.Add(Me.tbTrackingNbr)
        Me.TabPage3.Controls.Add(Me.Label8)
        Me.TabPage3.Controls.Add(Me.tbTrailerNbr)
        Me.TabPage3.Controls.Add(Me.Label7)
        Me.TabPage3.Controls.Add(Me.cbCarriers)
        Me.TabPage3.Location = New System.Drawing.Point(0, 0)
        Me.TabPage3.Name = "TabPage3"
        Me.TabPage3.Size = New System.Drawing.Size(240, 187)
        Me.TabPage3.Text = "Summary"
        '
        'cbWeightUM
        '
        Me.cbWeightUM.Items.Add("LB")
        Me.cbWeightUM.Items.Add("KG")
        Me.cbWeightUM.Location = New System.Drawing.Point(175, 162)
        Me.cbWeightUM.Name = "cbWeightUM"
        Me.cbWeightUM.Size = New System.Drawing.Size(62, 22)
        Me.cbWeightUM.TabIndex = 84
        '
        'Label2
        '
        Me.Label2.Font = New System.Drawing.Font("Tahoma", 10.0!, System.Drawing.FontStyle.Regular)
        Me.Label2.ForeColor = System.Drawing.Color.Black
        Me.Label2.Location = New System.Drawing.Point(12, 23)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(66, 20)
        Me.Label2.Text = "Dock:"
        Me.Label2.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'cbDockdoors
        '
        Me.cbDockdoors.Location = New System.Drawing.Point(79, 21)
        Me.cbDockdoors.Name = "cbDockdoors"
        Me.cbDockdoors.Size = New System.Drawing.Size(158, 22)
        Me.cbDockdoors.TabIndex = 81
        '
        'Label1
        '
        Me.Label1.Font = New System.Drawing.Font("Tahoma", 10.0!, System.Drawing.FontStyle.Regular)
        Me.Label1.ForeColor = System.Drawing.Color.Black
        Me.Label1.Location = New System.Drawing.Point(-13, 163)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(91, 20)
        Me.Label1.Text = "G. Weight:"
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'tbWeightNbr
        '
        Me.tbWeightNbr.Location = New System.Drawing.Point(79, 162)
        Me.tbWeightNbr.Name = "tbWeightNbr"
        Me.tbWeightNbr.Size = New System.Drawing.Size(97, 21)
        Me.tbWeightNbr.TabIndex = 78
        Me.tbWeightNbr.WordWrap = False
        '
        'Label11
        '
        Me.Label11.Font = New System.Drawing.Font("Tahoma", 10.0!, System.Drawing.FontStyle.Regular)
        Me.Label11.ForeColor = System.Drawing.Color.Black
        Me.Label11.Location = New System.Drawing.Point(-13, 143)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(91, 20)
        Me.Label11.Text = "Packing List:"
        Me.Label11.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'tbPackingList
        '
        Me.tbPackingList.Location = New System.Drawing.Point(79, 142)
        Me.tbPackingList.Name = "tbPackingList"
        Me.tbPackingList.Size = New System.Drawing.Size(158, 21)
        Me.tbPackingList.TabIndex = 75
        Me.tbPackingList.WordWrap = False
        '
        'Label10
        '
        Me.Label10.Font = New System.Drawing.Font("Tahoma", 10.0!, System.Drawing.FontStyle.Regular)
        Me.Label10.ForeColor = System.Drawing.Color.Black
        Me.Label10.Location = New System.Drawing.Point(-13, 123)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(91, 20)
        Me.Label10.Text = "Bill Lading:"
        Me.Label10.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'tbBillLadingNbr
        '
        Me.tbBillLadingNbr.Location = New System.Drawing.Point(79, 122)
        Me.tbBillLadingNbr.Name = "tbBillLadingNbr"
        Me.tbBillLadingNbr.Size = New System.Drawing.Size(158, 21)
        Me.tbBillLadingNbr.TabIndex = 73
        Me.tbBillLadingNbr.WordWrap = False
        '
        'Label4
        '
        Me.Label4.Font = New System.Drawing.Font("Tahoma", 10.0!, System.Drawing.FontStyle.Regular)
        Me.Label4.ForeColor = System.Drawing.Color.Black
        Me.Label4.Location = New System.Drawing.Point(0, 103)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(78, 20)
        Me.Label4.Text = "Freight #:"
        Me.Label4.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'tbFreightNbr
        '
        Me.tbFreightNbr.Location = New System.Drawing.Point(79, 102)
        Me.tbFreightNbr.Name = "tbFreightNbr"
        Me.tbFreightNbr.Size = New System.Drawing.Size(158, 21)
        Me.tbFreightNbr.TabIndex = 70
        Me.tbFreightNbr.WordWrap = False
        '
        'Label3
        '
        Me.Label3.Font = New System.Drawing.Font("Tahoma", 10.0!, System.Drawing.FontStyle.Regular)
        Me.Label3.ForeColor = System.Drawing.Color.Black
        Me.Label3.Location = New System.Drawing.Point(-3, 43)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(81, 20)
        Me.Label3.Text = "Shipment #:"
        Me.Label3.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'tbShipmentNbr
        '
        Me.tbShipmentNbr.BackColor = System.Drawing.SystemColors.Info
        Me.tbShipmentNbr.Location = New System.Drawing.Point(79, 42)
        Me.tbShipmentNbr.Name = "tbShipmentNbr"
        Me.tbShipmentNbr.Size = New System.Drawing.Size(158, 21)
        Me.tbShipmentNbr.TabIndex = 67
        Me.tbShipmentNbr.WordWrap = False
        '
        'Label9
        '
        Me.Label9.Font = New System.Drawing.Font("Tahoma", 10.0!, System.Drawing.FontStyle.Regular)
        Me.Label9.ForeColor = System.Drawing.Color.Black
        Me.Label9.Location = New System.Drawing.Point(0, 83)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(78, 20)
        Me.Label9.Text = "Tracking #:"
        Me.Label9.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'tbTrackingNbr
        '
        Me.tbTrackingNbr.Location = New System.Drawing.Point(79, 82)
        Me.tbTrackingNbr.Name = "tbTrackingNbr"
        Me.tbTrackingNbr.Size = New System.Drawing.Size(158, 21)
        Me.tbTrackingNbr.TabIndex = 63
        Me.tbTrackingNbr.WordWrap = False
        '
        'Label8
        '
        Me.Label8.Font = New System.Drawing.Font("Tahoma", 10.0!, System.Drawing.FontStyle.Regular)
        Me.Label8.ForeColor = System.Drawing.Color.Black
        Me.Label8.Location = New System.Drawing.Point(9, 63)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(69, 20)
        Me.Label8.Text = "Trailer #:"
        Me.Label8.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'tbTrailerNbr
        '
        Me.tbTrailerNbr.Location = New System.Drawing.Point(79, 62)
        Me.tbTrailerNbr.Name = "tbTrailerNbr"
        Me.tbTrailerNbr.Size = New System.Drawing.Size(158, 21)
        Me.tbTrailerNbr.TabIndex = 60
        Me.tbTrailerNbr.WordWrap = False
        '
        'Label7
        '
        Me.Label7.Font = New System.Drawing.Font("Tahoma", 10.0!, System.Drawing.FontStyle.Regular)
        Me.Label7.ForeColor = System.Drawing.Color.Black
        Me.Label7.Location = New System.Drawing.Point(10, 3)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(66, 20)
        Me.Label7.Text = "Carrier:"
        Me.Label7.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'cbCarriers
        '
        Me.cbCarriers.BackColor = System.Drawing.SystemColors.Info
        Me.cbCarriers.Location = New System.Drawing.Point(79, 3)
        Me.cbCarriers.Name = "cbCarriers"
        Me.cbCarriers.Size = New System.Drawing.Size(158, 22)
        Me.cbCarriers.TabIndex = 57
        '
        'TabPage1
        '
        Me.TabPage1.Controls.Add(Me.cbPartQtyUM)
        Me.TabPage1.Controls.Add(Me.Label5)
        Me.TabPage1.Controls.Add(Me.tbPartQty)
        Me.TabPage1.Controls.Add(Me.Label12)
        Me.TabPage1.Controls.Add(Me.tbContainerBarcode)
        Me.TabPage1.Controls.Add(Me.Label13)
        Me.TabPage1.Controls.Add(Me.tbPartNbr)
        Me.TabPage1.Controls.Add(Me.Label14)
        Me.TabPage1.Controls.Add(Me.tbTrigNbr)
        Me.TabPage1.Controls.Add(Me.Label15)
        Me.TabPage1.Controls.Add(Me.tbPONbr)
        Me.TabPage1.Controls.Add(Me.cbLocations)
        Me.TabPage1.Location = New System.Drawing.Point(0, 0)
        Me.TabPage1.Name = "TabPage1"
        Me.TabPage1.Size = New System.Drawing.Size(240, 187)
        Me.TabPage1.Text = "Parts"
        '
        'cbPartQtyUM
        '
        Me.cbPartQtyUM.Items.Add("EA")
        Me.cbPartQtyUM.Items.Add("PC")
        Me.cbPartQtyUM.Items.Add("FT")
        Me.cbPartQtyUM.Items.Add("LB")
        Me.cbPartQtyUM.Items.Add("PK")
        Me.cbPartQtyUM.Items.Add("PV")
        Me.cbPartQtyUM.Location = New System.Drawing.Point(175, 112)
        Me.cbPartQtyUM.Name = "cbPartQtyUM"
        Me.cbPartQtyUM.Size = New System.Drawing.Size(62, 22)
        Me.cbPartQtyUM.TabIndex = 95
        '
        'Label5
        '
        Me.Label5.Font = New System.Drawing.Font("Tahoma", 10.0!, System.Drawing.FontStyle.Regular)
        Me.Label5.ForeColor = System.Drawing.Color.Black
        Me.Label5.Location = New System.Drawing.Point(-13, 113)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(91, 20)
        Me.Label5.Text = "Quantity:"
        Me.Label5.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'tbPartQty
        '
        Me.tbPartQty.BackColor = System.Drawing.SystemColors.Info
        Me.tbPartQty.Location = New System.Drawing.Point(79, 112)
        Me.tbPartQty.Name = "tbPartQty"
        Me.tbPartQty.Size = New System.Drawing.Size(97, 21)
        Me.tbPartQty.TabIndex = 94
        Me.tbPartQty.WordWrap = False
        '
        'Label12
        '
        Me.Label12.Font = New System.Drawing.Font("Tahoma", 10.0!, System.Drawing.FontStyle.Regular)
        Me.Label12.ForeColor = System.Drawing.Color.Black
        Me.Label12.Location = New System.Drawing.Point(0, 140)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(78, 20)
        Me.Label12.Text = "Container:"
        Me.Label12.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'tbContainerBarcode
        '
        Me.tbContainerBarcode.BackColor = System.Drawing.SystemColors.Info
        Me.tbContainerBarcode.Location = New System.Drawing.Point(79, 139)
        Me.tbContainerBarcode.Name = "tbContainerBarcode"
        Me.tbContainerBarcode.Size = New System.Drawing.Size(158, 21)
        Me.tbContainerBarcode.TabIndex = 93
        Me.tbContainerBarcode.WordWrap = False
        '
        'Label13
        '
        Me.Label13.Font = New System.Drawing.Font("Tahoma", 10.0!, System.Drawing.FontStyle.Regular)
        Me.Label13.ForeColor = System.Drawing.Color.Black
        Me.Label13.Location = New System.Drawing.Point(-3, 32)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(81, 20)
        Me.Label13.Text = "Part #:"
        Me.Label13.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'tbPartNbr
        '
        Me.tbPartNbr.BackColor = System.Drawing.SystemColors.Info
        Me.tbPartNbr.Location = New System.Drawing.Point(79, 31)
        Me.tbPartNbr.Name = "tbPartNbr"
        Me.tbPartNbr.Size = New System.Drawing.Size(158, 21)
        Me.tbPartNbr.TabIndex = 92
        Me.tbPartNbr.WordWrap = False
        '
        'Label14
        '
        Me.Label14.Font = New System.Drawing.Font("Tahoma", 10.0!, System.Drawing.FontStyle.Regular)
        Me.Label14.ForeColor = System.Drawing.Color.Black
        Me.Label14.Location = New System.Drawing.Point(0, 86)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(78, 20)
        Me.Label14.Text = "Trigger #:"
        Me.Label14.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'tbTrigNbr
        '
        Me.tbTrigNbr.Location = New System.Drawing.Point(79, 85)
        Me.tbTrigNbr.Name = "tbTrigNbr"
        Me.tbTrigNbr.Size = New System.Drawing.Size(158, 21)
        Me.tbTrigNbr.TabIndex = 91
        Me.tbTrigNbr.WordWrap = False
        '
        'Label15
        '
        Me.Label15.Font = New System.Drawing.Font("Tahoma", 10.0!, System.Drawing.FontStyle.Regular)
        Me.Label15.ForeColor = System.Drawing.Color.Black
        Me.Label15.Location = New System.Drawing.Point(9, 59)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(69, 20)
        Me.Label15.Text = "PO #:"
        Me.Label15.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'tbPONbr
        '
        Me.tbPONbr.Location = New System.Drawing.Point(79, 58)
        Me.tbPONbr.Name = "tbPONbr"
        Me.tbPONbr.Size = New System.Drawing.Size(158, 21)
        Me.tbPONbr.TabIndex = 90
        Me.tbPONbr.WordWrap = False
        '
        'cbLocations
        '
        Me.cbLocations.BackColor = System.Drawing.SystemColors.Info
        Me.cbLocations.Location = New System.Drawing.Point(3, 3)
        Me.cbLocations.Name = "cbLocations"
        Me.cbLocations.Size = New System.Drawing.Size(234, 22)
        Me.cbLocations.TabIndex = 53
        '
        'TabPage2
        '
        Me.TabPage2.Controls.Add(Me.ListView1)
        Me.TabPage2.Location = New System.Drawing.Point(0, 0)
        Me.TabPage2.Name = "TabPage2"
        Me.TabPage2.Size = New System.Drawing.Size(232, 184)
        Me.TabPage2.Text = "Details"
        '
        'ListView1
        '
        Me.ListView1.Columns.Add(Me.ColumnHeader1)
        Me.ListView1.Columns.Add(Me.ColumnHeader2)
        Me.ListView1.Columns.Add(Me.ColumnHeader3)
        Me.ListView1.Columns.Add(Me.ColumnHeader4)
        Me.ListView1.Columns.Add(Me.ColumnHeader5)
        Me.ListView1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.ListView1.Location = New System.Drawing.Point(0, 0)
        Me.ListView1.Name = "ListView1"
        Me.ListView1.Size = New System.Drawing.Size(232, 184)
        Me.ListView1.TabIndex = 2
        Me.ListView1.View = System.Windows.Forms.View.Details
        '
        'ColumnHeader1
        '
        Me.ColumnHeader1.Text = "ID"
        Me.ColumnHeader1.Width = 0
        '
        'ColumnHeader2
        '
        Me.ColumnHeader2.Text = "RTI"
        Me.ColumnHeader2.Width = 60
        '
        'ColumnHeader3
        '
        Me.ColumnHeader3.Text = "SKU"
        Me.ColumnHeader3.Width = 74
        '
        'ColumnHeader4
        '
        Me.ColumnHeader4.Text = "Qty"
        Me.ColumnHeader4.Width = 50
        '
        'ColumnHeader5
        '
        Me.ColumnHeader5.Text = "Part#"
        Me.ColumnHeader5.Width = 53
        '
        'btnCounter
        '
        Me.btnCounter.Font = New System.Drawing.Font("Tahoma", 22.0!, System.Drawing.FontStyle.Bold)
        Me.btnCounter.Location = New System.Drawing.Point(167, 215)
        Me.btnCounter.Name = "btnCounter"
        Me.btnCounter.Size = New System.Drawing.Size(69, 50)
        Me.btnCounter.TabIndex = 68
        '
        'btnSubmit
        '
        Me.btnSubmit.BackColor = System.Drawing.Color.Transparent
        Me.btnSubmit.Font = New System.Drawing.Font("Tahoma", 26.0!, System.Drawing.FontStyle.Bold)
        Me.btnSubmit.Location = New System.Drawing.Point(3, 215)
        Me.btnSubmit.Name = "btnSubmit"
        Me.btnSubmit.Size = New System.Drawing.Size(158, 50)
        Me.btnSubmit.TabIndex = 67
        Me.btnSubmit.Text = "SUBMIT"
        '
        'frmShip
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(96.0!, 96.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Dpi
        Me.AutoScroll = True
        Me.ClientSize = New System.Drawing.Size(240, 268)
        Me.ControlBox = False
        Me.Controls.Add(Me.btnCounter)
        Me.Controls.Add(Me.btnSubmit)
        Me.Controls.Add(Me.TabControl1)
        Me.Menu = Me.mainMenu1
        Me.Name = "frmShip"
        Me.Text = "New Shipment"
        Me.TabControl1.ResumeLayout(False)
        Me.TabPage3.ResumeLayout(False)
        Me.TabPage1.ResumeLayout(False)
        Me.TabPage2.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents miExit As System.Windows.Forms.MenuItem
    Friend WithEvents TabControl1 As System.Windows.Forms.TabControl
    Friend WithEvents TabPage1 As System.Windows.Forms.TabPage
    Friend WithEvents cbLocations As System.Windows.Forms.ComboBox
    Friend WithEvents TabPage3 As System.Windows.Forms.TabPage
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents tbTrackingNbr As System.Windows.Forms.TextBox
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents tbTrailerNbr As System.Windows.Forms.TextBox
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents cbCarriers As System.Windows.Forms.ComboBox
    Friend WithEvents TabPage2 As System.Windows.Forms.TabPage
    Friend WithEvents miComplete As System.Windows.Forms.MenuItem
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents tbShipmentNbr As System.Windows.Forms.TextBox
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents tbBillLadingNbr As System.Windows.Forms.TextBox
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents tbFreightNbr As System.Windows.Forms.TextBox
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents tbPackingList As System.Windows.Forms.TextBox
    Friend WithEvents cbWeightUM As System.Windows.Forms.ComboBox
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents cbDockdoors As System.Windows.Forms.ComboBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents tbWeightNbr As System.Windows.Forms.TextBox
    Friend WithEvents cbPartQtyUM As System.Windows.Forms.ComboBox
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents tbPartQty As System.Windows.Forms.TextBox
    Friend WithEvents Label12 As System.Windows.Forms.Label
    Friend WithEvents tbContainerBarcode As System.Windows.Forms.TextBox
    Friend WithEvents Label13 As System.Windows.Forms.Label
    Friend WithEvents tbPartNbr As System.Windows.Forms.TextBox
    Friend WithEvents Label14 As System.Windows.Forms.Label
    Friend WithEvents tbTrigNbr As System.Windows.Forms.TextBox
    Friend WithEvents Label15 As System.Windows.Forms.Label
    Friend WithEvents tbPONbr As System.Windows.Forms.TextBox
    Friend WithEvents ListView1 As System.Windows.Forms.ListView
    Friend WithEvents ColumnHeader1 As System.Windows.Forms.ColumnHeader
    Friend WithEvents ColumnHeader2 As System.Windows.Forms.ColumnHeader
    Friend WithEvents ColumnHeader3 As System.Windows.Forms.ColumnHeader
    Friend WithEvents ColumnHeader4 As System.Windows.Forms.ColumnHeader
    Friend WithEvents ColumnHeader5 As System.Windows.Forms.ColumnHeader
    Friend WithEvents btnCounter As System.Windows.Forms.Button
    Friend WithEvents btnSubmit As System.Windows.Forms.Button
End Class
