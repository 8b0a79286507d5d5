<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmSound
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
        Me.miSave = New System.Windows.Forms.MenuItem
        Me.btnGood = New System.Windows.Forms.Button
        Me.btnWarning = New System.Windows.Forms.Button
        Me.btnBad = New System.Windows.Forms.Button
        Me.Label1 = New System.Windows.Forms.Label
        Me.nudVolume = New System.Windows.Forms.NumericUpDown
        Me.Label2 = New System.Windows.Forms.Label
        Me.nudFrequency = New System.Windows.Forms.NumericUpDown
        Me.Label3 = New System.Windows.Forms.Label
        Me.nudDuration = New System.Windows.Forms.NumericUpDown
        Me.btnTest = New System.Windows.Forms.Button
        Me.SuspendLayout()
        '
        'mainMenu1
        '
        Me.mainMenu1.MenuItems.Add(Me.miExit)
        Me.mainMenu1.MenuItems.Add(Me.miSave)
        '
        'miExit
        '
        Me.miExit.Text = "Exit"
        '
        'miSave
        '
        Me.miSave.Text = "Save"
        '
        'btnGood
        '
        Me.btnGood.Font = New System.Drawing.Font("Tahoma", 10.0!, System.Drawing.FontStyle.Bold)
        Me.btnGood.Location = New System.Drawing.Point(4, 5)
        Me.btnGood.Name = "btnGood"
        Me.btnGood.Size = New System.Drawing.Size(75, 40)
        Me.btnGood.TabIndex = 0
        Me.btnGood.Text = "Good"
        '
        'btnWarning
        '
        Me.btnWarning.Font = New System.Drawing.Font("Tahoma", 10.0!, System.Drawing.FontStyle.Bold)
        Me.btnWarning.Location = New System.Drawing.Point(83, 5)
        Me.btnWarning.Name = "btnWarning"
        Me.btnWarning.Size = New System.Drawing.Size(75, 40)
        Me.btnWarning.TabIndex = 1
        Me.btnWarning.Text = "Warning"
        '
        'btnBad
        '
        Me.btnBad.Font = New System.Drawing.Font("Tahoma", 10.0!, System.Drawing.FontStyle.Bold)
        Me.btnBad.Location = New System.Drawing.Point(162, 5)
        Me.btnBad.Name = "btnBad"
        Me.btnBad.Size = New System.Drawing.Size(75, 40)
        Me.btnBad.TabIndex = 2
        Me.btnBad.Text = "Bad"
        '
        'Label1
        '
        Me.Label1.Font = New System.Drawing.Font("Tahoma", 10.0!, System.Drawing.FontStyle.Regular)
        Me.Label1.ForeColor = System.Drawing.Color.Black
        Me.Label1.Location = New System.Drawing.Point(4, 58)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(125, 20)
        Me.Label1.Text = "Volume"
        '
        'nudVolume
        '
        Me.nudVolume.Location = New System.Drawing.Point(135, 55)
        Me.nudVolume.Maximum = New Decimal(New Integer() {10, 0, 0, 0})
        Me.nudVolume.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.nudVolume.Name = "nudVolume"
        Me.nudVolume.Size = New System.Drawing.Size(102, 22)
        Me.nudVolume.TabIndex = 3
        Me.nudVolume.Value = New Decimal(New Integer() {2, 0, 0, 0})
        '
        'Label2
        '
        Me.Label2.Font = New System.Drawing.Font("Tahoma", 10.0!, System.Drawing.FontStyle.Regular)
        Me.Label2.ForeColor = System.Drawing.Color.Black
        Me.Label2.Location = New System.Drawing.Point(4, 90)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(125, 20)
        Me.Label2.Text = "Frequency (Hz)"
        '
        'nudFrequency
        '
        Me.nudFrequency.Increment = New Decimal(New Integer() {100, 0, 0, 0})
        Me.nudFrequency.Location = New System.Drawing.Point(135, 87)
        Me.nudFrequency.Maximum = New Decimal(New Integer() {32767, 0, 0, 0})
        Me.nudFrequency.Minimum = New Decimal(New Integer() {37, 0, 0, 0})
        Me.nudFrequency.Name = "nudFrequency"
        Me.nudFrequency.Size = New System.Drawing.Size(102, 22)
        Me.nudFrequency.TabIndex = 4
        Me.nudFrequency.Value = New Decimal(New Integer() {1500, 0, 0, 0})
        '
        'Label3
        '
        Me.Label3.Font = New System.Drawing.Font("Tahoma", 10.0!, System.Drawing.FontStyle.Regular)
        Me.Label3.ForeColor = System.Drawing.Color.Black
        Me.Label3.Location = New System.Drawing.Point(4, 122)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(125, 20)
        Me.Label3.Text = "Duration (ms)"
        '
        'nudDuration
        '
        Me.nudDuration.Increment = New Decimal(New Integer() {50, 0, 0, 0})
        Me.nudDuration.Location = New System.Drawing.Point(135, 119)
        Me.nudDuration.Maximum = New Decimal(New Integer() {65535, 0, 0, 0})
        Me.nudDuration.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.nudDuration.Name = "nudDuration"
        Me.nudDuration.Size = New System.Drawing.Size(102, 22)
        Me.nudDuration.TabIndex = 5
        Me.nudDuration.Value = New Decimal(New Integer() {500, 0, 0, 0})
        '
        'btnTest
        '
        Me.btnTest.Font = New System.Drawing.Font("Tahoma", 16.0!, System.Drawing.FontStyle.Bold)
        Me.btnTest.Location = New System.Drawing.Point(4, 155)
        Me.btnTest.Name = "btnTest"
        Me.btnTest.Size = New System.Drawing.Size(233, 45)
        Me.btnTest.TabIndex = 6
        Me.btnTest.Text = "Test"
        '
        'frmSound
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(96.0!, 96.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Dpi
        Me.AutoScroll = True
        Me.ClientSize = New System.Drawing.Size(240, 268)
        Me.ControlBox = False
        Me.Controls.Add(Me.btnTest)
        Me.Controls.Add(Me.nudDuration)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.nudFrequency)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.nudVolume)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.btnBad)
        Me.Controls.Add(Me.btnWarning)
        Me.Controls.Add(Me.btnGood)
        Me.KeyPreview = True
        Me.Menu = Me.mainMenu1
        Me.Name = "frmSound"
        Me.Text = "Sound Check"
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents miExit As System.Windows.Forms.MenuItem
    Friend WithEvents miSave As System.Windows.Forms.MenuItem
    Friend WithEvents btnGood As System.Windows.Forms.Button
    Friend WithEvents btnWarning As System.Windows.Forms.Button
    Friend WithEvents btnBad As System.Windows.Forms.Button
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents nudVolume As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents nudFrequency As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents nudDuration As System.Windows.Forms.NumericUpDown
    Friend WithEvents btnTest As System.Windows.Forms.Button
End Class
