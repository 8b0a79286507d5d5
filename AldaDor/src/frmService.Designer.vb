<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmService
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
        Me.btnCounter = New System.Windows.Forms.Button
        Me.TabControl1 = New System.Windows.Forms.TabControl
        Me.TabPage1 = New System.Windows.Forms.TabPage
        Me.Label6 = New System.Windows.Forms.Label
        Me.Label3 = New System.Windows.Forms.Label
        Me.txtOccurences = New System.Windows.Forms.TextBox
        Me.txtCost = New System.Windows.Forms.TextBox
        Me.cbCategories = New System.Windows.Forms.ComboBox
        Me.Label5 = New System.Windows.Forms.Label
        Me.cbTimeSpent = New System.Windows.Forms.ComboBox
        Me.Label4 = New System.Windows.Forms.Label
        Me.cbServices = New System.Windows.Forms.ComboBox
        Me.Label2 = New System.Windows.Forms.Label
        Me.Label1 = New System.Windows.Forms.Label
        Me.txtBarcodeNbr = New System.Windows.Forms.TextBox
        Me.cbNSContainerTypes = New System.Windows.Forms.ComboBox
        Me.TabPage2 = New System.Windows.Forms.TabPage
        Me.Label7 = New System.Windows.Forms.Label
        Me.txtTicketNbr = New System.Windows.Forms.TextBox
        Me.Label8 = New System.Windows.Forms.Label
        Me.txtNotes = New System.Windows.Forms.TextBox
        Me.TabControl1.SuspendLayout()
        Me.TabPage1.SuspendLayout()
        Me.TabPage2.SuspendLayout()
        Me.SuspendLayout()
        '
        'mainMenu1
        '
        Me.mainMenu1.MenuItems.Add(Me.miExit)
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
        'btnCounter
        '
        Me.btnCounter.Font = New System.Drawing.Font("Tahoma", 22.0!, System.Drawing.FontStyle.Bold)
        Me.btnCounter.Location = New System.Drawing.Point(168, 215)
        Me.btnCounter.Name = "btnCounter"
        Me.btnCounter.Size = New System.Drawing.Size(69, 50)
        Me.btnCounter.TabIndex = 71
        '
        'TabControl1
        '
        Me.TabControl1.Controls.Add(Me.TabPage1)
        Me.TabControl1.Controls.Add(Me.TabPage2)
        Me.TabControl1.Location = New System.Drawing.Point(0, 0)
        Me.TabControl1.Name = "TabControl1"
        Me.TabControl1.SelectedIndex = 0
        Me.TabControl1.Size = New System.Drawing.Size(240, 209)
        Me.TabControl1.TabIndex = 77
        '
        'TabPage1
        '
        Me.TabPage1.Controls.Add(Me.Label6)
        Me.TabPage1.Controls.Add(Me.Label3)
        Me.TabPage1.Controls.Add(Me.txtOccurences)
        Me.TabPage1.Controls.Add(Me.txtCost)
        Me.TabPage1.Controls.Add(Me.cbCategories)
        Me.TabPage1.Controls.Add(Me.Label5)
        Me.TabPage1.Controls.Add(Me.cbTimeSpent)
        Me.TabPage1.Controls.Add(Me.Label4)
        Me.TabPage1.Controls.Add(Me.cbServices)
        Me.TabPage1.Controls.Add(Me.Label2)
        Me.TabPage1.Controls.Add(Me.Label1)
        Me.TabPage1.Controls.Add(Me.txtBarcodeNbr)
        Me.TabPage1.Controls.Add(Me.cbNSContainerTypes)
        Me.TabPage1.Location = New System.Drawing.Point(0, 0)
        Me.TabPage1.Name = "TabPage1"
        Me.TabPage1.Size = New System.Drawing.Size(240, 186)
        Me.TabPage1.Text = "Service"
        '
        'Label6
        '
        Me.Label6.Font = New System.Drawing.Font("Tahoma", 10.0!, System.Drawing.FontStyle.Regular)
        Me.Label6.ForeColor = System.Drawing.Color.Black
        Me.Label6.Location = New System.Drawing.Point(138, 142)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(99, 20)
        Me.Label6.Text = "Occurrences:"
        Me.Label6.Visible = False
        '
        'Label3
        '
        Me.Label3.Font = New System.Drawing.Font("Tahoma", 10.0!, System.Drawing.FontStyle.Regular)
        Me.Label3.ForeColor = System.Drawing.Color.Black
        Me.Label3.Location = New System.Drawing.Point(4, 142)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(99, 20)
        Me.Label3.Text = "Cost:"
        Me.Label3.Visible = False
        '
        'txtOccurences
        '
        Me.txtOccurences.Location = New System.Drawing.Point(138, 162)
        Me.txtOccurences.Name = "txtOccurences"
        Me.txtOccurences.Size = New System.Drawing.Size(99, 21)
        Me.txtOccurences.TabIndex = 83
        Me.txtOccurences.Visible = False
        Me.txtOccurences.WordWrap = False
        '
        'txtCost
        '
        Me.txtCost.Location = New System.Drawing.Point(4, 162)
        Me.txtCost.Name = "txtCost"
        Me.txtCost.Size = New System.Drawing.Size(99, 21)
        Me.txtCost.TabIndex = 82
        Me.txtCost.Visible = False
        Me.txtCost.WordWrap = False
        '
        'cbCategories
        '
        Me.cbCategories.Location = New System.Drawing.Point(4, 23)
        Me.cbCategories.Name = "cbCategories"
        Me.cbCategories.Size = New System.Drawing.Size(233, 22)
        Me.cbCategories.TabIndex = 77
        '
        'Label5
        '
        Me.Label5.Font = New System.Drawing.Font("Tahoma", 10.0!, System.Drawing.FontStyle.Regular)
        Me.Label5.ForeColor = System.Drawing.Color.Black
        Me.Label5.Location = New System.Drawing.Point(4, 0)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(233, 20)
        Me.Label5.Text = "Category:"
        '
        'cbTimeSpent
        '
        Me.cbTimeSpent.Location = New System.Drawing.Point(138, 118)
        Me.cbTimeSpent.Name = "cbTimeSpent"
        Me.cbTimeSpent.Size = New System.Drawing.Size(99, 22)
        Me.cbTimeSpent.TabIndex = 76
        Me.cbTimeSpent.Visible = False
        '
        'Label4
        '
        Me.Label4.Font = New System.Drawing.Font("Tahoma", 10.0!, System.Drawing.FontStyle.Regular)
        Me.Label4.ForeColor = System.Drawing.Color.Black
        Me.Label4.Location = New System.Drawing.Point(138, 96)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(99, 20)
        Me.Label4.Text = "Time Spent:"
        Me.Label4.Visible = False
        '
        'cbServices
        '
        Me.cbServices.Location = New System.Drawing.Point(4, 71)
        Me.cbServices.Name = "cbServices"
        Me.cbServices.Size = New System.Drawing.Size(233, 22)
        Me.cbServices.TabIndex = 75
        '
        'Label2
        '
        Me.Label2.Font = New System.Drawing.Font("Tahoma", 10.0!, System.Drawing.FontStyle.Regular)
        Me.Label2.ForeColor = System.Drawing.Color.Black
        Me.Label2.Location = New System.Drawing.Point(4, 48)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(233, 20)
        Me.Label2.Text = "Service:"
        '
        'Label1
        '
        Me.Label1.Font = New System.Drawing.Font("Tahoma", 10.0!, System.Drawing.FontStyle.Regular)
        Me.Label1.ForeColor = System.Drawing.Color.Black
        Me.Label1.Location = New System.Drawing.Point(4, 96)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(99, 20)
        Me.Label1.Text = "RTI #:"
        Me.Label1.Visible = False
        '
        'txtBarcodeNbr
        '
        Me.txtBarcodeNbr.Location = New System.Drawing.Point(4, 118)
        Me.txtBarcodeNbr.Name = "txtBarcodeNbr"
        Me.txtBarcodeNbr.Size = New System.Drawing.Size(99, 21)
        Me.txtBarcodeNbr.TabIndex = 74
        Me.txtBarcodeNbr.Visible = False
        Me.txtBarcodeNbr.WordWrap = False
        '
        'cbNSContainerTypes
        '
        Me.cbNSContainerTypes.Location = New System.Drawing.Point(4, 117)
        Me.cbNSContainerTypes.Name = "cbNSContainerTypes"
        Me.cbNSContainerTypes.Size = New System.Drawing.Size(99, 22)
        Me.cbNSContainerTypes.TabIndex = 88
        Me.cbNSContainerTypes.Visible = False
        '
        'TabPage2
        '
        Me.TabPage2.Controls.Add(Me.Label7)
        Me.TabPage2.Controls.Add(Me.txtTicketNbr)
        Me.TabPage2.Controls.Add(Me.Label8)
        Me.TabPage2.Controls.Add(Me.txtNotes)
        Me.TabPage2.Location = New System.Drawing.Point(0, 0)
        Me.TabPage2.Name = "TabPage2"
        Me.TabPage2.Size = New System.Drawing.Size(232, 183)
        Me.TabPage2.Text = "Notes"
        '
        'Label7
        '
        Me.Label7.Font = New System.Drawing.Font("Tahoma", 10.0!, System.Drawing.FontStyle.Regular)
        Me.Label7.ForeColor = System.Drawing.Color.Black
        Me.Label7.Location = New System.Drawing.Point(3, 7)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(78, 20)
        Me.Label7.Text = "Ticket #:"
        Me.Label7.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'txtTicketNbr
        '
        Me.txtTicketNbr.Location = New System.Drawing.Point(82, 7)
        Me.txtTicketNbr.Name = "txtTicketNbr"
        Me.txtTicketNbr.Size = New System.Drawing.Size(155, 21)
        Me.txtTicketNbr.TabIndex = 84
        Me.txtTicketNbr.Visible = False
        Me.txtTicketNbr.WordWrap = False
        '
        'Label8
        '
        Me.Label8.Font = New System.Drawing.Font("Tahoma", 10.0!, System.Drawing.FontStyle.Regular)
        Me.Label8.ForeColor = System.Drawing.Color.Black
        Me.Label8.Location = New System.Drawing.Point(3, 31)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(78, 20)
        Me.Label8.Text = "Notes:"
        Me.Label8.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'txtNotes
        '
        Me.txtNotes.Location = New System.Drawing.Point(82, 31)
        Me.txtNotes.Multiline = True
        Me.txtNotes.Name = "txtNotes"
        Me.txtNotes.Size = New System.Drawing.Size(155, 152)
        Me.txtNotes.TabIndex = 60
        '
        'frmService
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
        Me.Name = "frmService"
        Me.Text = "Service RTI"
        Me.TabControl1.ResumeLayout(False)
        Me.TabPage1.ResumeLayout(False)
        Me.TabPage2.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
    Private mainMenu1 As System.Windows.Forms.MainMenu
    Friend WithEvents miExit As System.Windows.Forms.MenuItem
    Friend WithEvents btnSubmit As System.Windows.Forms.Button
    Private WithEvents ReaderTimer As System.Windows.Forms.Timer
    Friend WithEvents btnCounter As System.Windows.Forms.Button
    Friend WithEvents TabControl1 As System.Windows.Forms.TabControl
    Friend WithEvents TabPage1 As System.Windows.Forms.TabPage
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents txtOccurences As System.Windows.Forms.TextBox
    Friend WithEvents txtCost As System.Windows.Forms.TextBox
    Friend WithEvents cbCategories As System.Windows.Forms.ComboBox
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents cbTimeSpent As System.Windows.Forms.ComboBox
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents cbServices As System.Windows.Forms.ComboBox
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents txtBarcodeNbr As System.Windows.Forms.TextBox
    Friend WithEvents TabPage2 As System.Windows.Forms.TabPage
    Friend WithEvents txtNotes As System.Windows.Forms.TextBox
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents cbNSContainerTypes As System.Windows.Forms.ComboBox
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents txtTicketNbr As System.Windows.Forms.TextBox
End Class
