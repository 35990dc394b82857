Partial Class Form1
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    Protected Overloads Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing Then
            If Not (components Is Nothing) Then
                components.Dispose()
            End If
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents Button2 As System.Windows.Forms.Button
    Friend WithEvents TabControl1 As System.Windows.Forms.TabControl
    Friend WithEvents TabPage1 As System.Windows.Forms.TabPage
    Friend WithEvents TabPage2 As System.Windows.Forms.TabPage
    Friend WithEvents TabPage3 As System.Windows.Forms.TabPage
    Friend WithEvents TabPage4 As System.Windows.Forms.TabPage
    Friend WithEvents Label19 As System.Windows.Forms.Label
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents BoxSymbolSet As System.Windows.Forms.DomainUpDown
    Friend WithEvents Label18 As System.Windows.Forms.Label
    Friend WithEvents BoxSmallMediaLength As System.Windows.Forms.NumericUpDown
    Friend WithEvents BoxSmallMediaAdj As System.Windows.Forms.DomainUpDown
    Friend WithEvents BoxMediaSensor As System.Windows.Forms.DomainUpDown
    Friend WithEvents BoxFunctionSelect As System.Windows.Forms.DomainUpDown
    Friend WithEvents BoxHorizontalShift As System.Windows.Forms.NumericUpDown
    Friend WithEvents BoxVerticalPosition As System.Windows.Forms.NumericUpDown
    Friend WithEvents BoxContMediaLength As System.Windows.Forms.NumericUpDown
    Friend WithEvents BoxDarknessAdjust As System.Windows.Forms.NumericUpDown
    Friend WithEvents BoxPrintMethod As System.Windows.Forms.DomainUpDown
    Friend WithEvents BoxPrintDarkness As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label12 As System.Windows.Forms.Label
    Friend WithEvents Label13 As System.Windows.Forms.Label
    Friend WithEvents Label17 As System.Windows.Forms.Label
    Friend WithEvents Label14 As System.Windows.Forms.Label
    Friend WithEvents Label15 As System.Windows.Forms.Label
    Friend WithEvents Label16 As System.Windows.Forms.Label
    Friend WithEvents BoxEmulationSelect As System.Windows.Forms.DomainUpDown
    Friend WithEvents BoxSensorLevel As System.Windows.Forms.NumericUpDown
    Friend WithEvents BoxBuzzerSelect As System.Windows.Forms.DomainUpDown
    Friend WithEvents BoxMetricInch As System.Windows.Forms.DomainUpDown
    Friend WithEvents BoxMaxMediaLength As System.Windows.Forms.NumericUpDown
    Friend WithEvents BoxSettingsLock As System.Windows.Forms.DomainUpDown
    Friend WithEvents BoxKeyboardLock As System.Windows.Forms.DomainUpDown
    Friend WithEvents BoxControlCode As System.Windows.Forms.DomainUpDown
    Friend WithEvents Label20 As System.Windows.Forms.Label
    Friend WithEvents Label21 As System.Windows.Forms.Label
    Friend WithEvents Label22 As System.Windows.Forms.Label
    Friend WithEvents Label23 As System.Windows.Forms.Label
    Friend WithEvents Label24 As System.Windows.Forms.Label
    Friend WithEvents Label26 As System.Windows.Forms.Label
    Friend WithEvents Label27 As System.Windows.Forms.Label
    Friend WithEvents Label28 As System.Windows.Forms.Label
    Friend WithEvents BoxLength As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label29 As System.Windows.Forms.Label
    Friend WithEvents Label30 As System.Windows.Forms.Label
    Friend WithEvents Label31 As System.Windows.Forms.Label
    Friend WithEvents BoxBaudRate As System.Windows.Forms.DomainUpDown
    Friend WithEvents BoxParity As System.Windows.Forms.DomainUpDown
    Friend WithEvents BoxStopBit As System.Windows.Forms.NumericUpDown
    Friend WithEvents BoxXON As System.Windows.Forms.DomainUpDown
    Friend WithEvents BoxIEEE1284 As System.Windows.Forms.DomainUpDown
    Friend WithEvents BoxAutoConfigure As System.Windows.Forms.DomainUpDown
    Friend WithEvents BoxModeRepeatKey As System.Windows.Forms.DomainUpDown
    Friend WithEvents BoxCutterAction As System.Windows.Forms.DomainUpDown
    Friend WithEvents BoxPaperPosition As System.Windows.Forms.NumericUpDown
    Friend WithEvents Button3 As System.Windows.Forms.Button
    Friend WithEvents BoxPrintSpeed As System.Windows.Forms.DomainUpDown
    Friend WithEvents Label25 As System.Windows.Forms.Label
    Friend WithEvents BoxMediaPowerUp As System.Windows.Forms.DomainUpDown
    Friend WithEvents TabPage5 As System.Windows.Forms.TabPage
    Friend WithEvents Button4 As System.Windows.Forms.Button
    Friend WithEvents Button5 As System.Windows.Forms.Button
    Friend WithEvents Button6 As System.Windows.Forms.Button
    Friend WithEvents PictureBox1 As System.Windows.Forms.PictureBox
    Friend WithEvents Label32 As System.Windows.Forms.Label
    Friend WithEvents PictureBox2 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox3 As System.Windows.Forms.PictureBox
    Friend WithEvents Label33 As System.Windows.Forms.Label
    Friend WithEvents Label34 As System.Windows.Forms.Label
    Friend WithEvents Label35 As System.Windows.Forms.Label
    Friend WithEvents Button7 As System.Windows.Forms.Button
    Friend WithEvents TabPage6 As System.Windows.Forms.TabPage
    Friend WithEvents Label36 As System.Windows.Forms.Label
    Friend WithEvents Label37 As System.Windows.Forms.Label
    Friend WithEvents Label38 As System.Windows.Forms.Label
    Friend WithEvents Button9 As System.Windows.Forms.Button
    Friend WithEvents Button10 As System.Windows.Forms.Button
    Friend WithEvents BoxStatus As System.Windows.Forms.TextBox
    Friend WithEvents Button11 As System.Windows.Forms.Button
    Friend WithEvents RadioButton1 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton2 As System.Windows.Forms.RadioButton
    Friend WithEvents BoxModeRepeatKey2 As System.Windows.Forms.DomainUpDown
    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
        Dim resources As System.Resources.ResourceManager = New System.Resources.ResourceManager(GetType(Form1))
        Me.Button1 = New System.Windows.Forms.Button
        Me.Button2 = New System.Windows.Forms.Button
        Me.TabControl1 = New System.Windows.Forms.TabControl
        Me.TabPage5 = New System.Windows.Forms.TabPage
        Me.RadioButton2 = New System.Windows.Forms.RadioButton
        Me.RadioButton1 = New System.Windows.Forms.RadioButton
        Me.Label35 = New System.Windows.Forms.Label
        Me.Label34 = New System.Windows.Forms.Label
        Me.Label33 = New System.Windows.Forms.Label
        Me.PictureBox3 = New System.Windows.Forms.PictureBox
        Me.PictureBox2 = New System.Windows.Forms.PictureBox
        Me.Label32 = New System.Windows.Forms.Label
        Me.PictureBox1 = New System.Windows.Forms.PictureBox
        Me.Button6 = New System.Windows.Forms.Button
        Me.Button5 = New System.Windows.Forms.Button
        Me.Button4 = New System.Windows.Forms.Button
        Me.TabPage1 = New System.Windows.Forms.TabPage
        Me.BoxPrintSpeed = New System.Windows.Forms.DomainUpDown
        Me.BoxSymbolSet = New System.Windows.Forms.DomainUpDown
        Me.BoxSmallMediaLength = New System.Windows.Forms.NumericUpDown
        Me.BoxSmallMediaAdj = New System.Windows.Forms.DomainUpDown
        Me.Label9 = New System.Windows.Forms.Label
        Me.Label10 = New System.Windows.Forms.Label
        Me.Label11 = New System.Windows.Forms.Label
        Me.Label8 = New System.Windows.Forms.Label
        Me.BoxMediaSensor = New System.Windows.Forms.DomainUpDown
        Me.BoxHorizontalShift = New System.Windows.Forms.NumericUpDown
        Me.BoxVerticalPosition = New System.Windows.Forms.NumericUpDown
        Me.BoxContMediaLength = New System.Windows.Forms.NumericUpDown
        Me.Label5 = New System.Windows.Forms.Label
        Me.Label6 = New System.Windows.Forms.Label
        Me.Label7 = New System.Windows.Forms.Label
        Me.Label4 = New System.Windows.Forms.Label
        Me.BoxDarknessAdjust = New System.Windows.Forms.NumericUpDown
        Me.Label3 = New System.Windows.Forms.Label
        Me.Label2 = New System.Windows.Forms.Label
        Me.Label1 = New System.Windows.Forms.Label
        Me.BoxPrintMethod = New System.Windows.Forms.DomainUpDown
        Me.BoxPrintDarkness = New System.Windows.Forms.NumericUpDown
        Me.TabPage2 = New System.Windows.Forms.TabPage
        Me.Label25 = New System.Windows.Forms.Label
        Me.BoxMediaPowerUp = New System.Windows.Forms.DomainUpDown
        Me.BoxControlCode = New System.Windows.Forms.DomainUpDown
        Me.BoxKeyboardLock = New System.Windows.Forms.DomainUpDown
        Me.BoxSettingsLock = New System.Windows.Forms.DomainUpDown
        Me.BoxMaxMediaLength = New System.Windows.Forms.NumericUpDown
        Me.BoxMetricInch = New System.Windows.Forms.DomainUpDown
        Me.BoxBuzzerSelect = New System.Windows.Forms.DomainUpDown
        Me.Label12 = New System.Windows.Forms.Label
        Me.BoxEmulationSelect = New System.Windows.Forms.DomainUpDown
        Me.Label13 = New System.Windows.Forms.Label
        Me.Label14 = New System.Windows.Forms.Label
        Me.Label15 = New System.Windows.Forms.Label
        Me.Label16 = New System.Windows.Forms.Label
        Me.Label17 = New System.Windows.Forms.Label
        Me.Label18 = New System.Windows.Forms.Label
        Me.Label19 = New System.Windows.Forms.Label
        Me.BoxSensorLevel = New System.Windows.Forms.NumericUpDown
        Me.TabPage3 = New System.Windows.Forms.TabPage
        Me.BoxModeRepeatKey2 = New System.Windows.Forms.DomainUpDown
        Me.BoxAutoConfigure = New System.Windows.Forms.DomainUpDown
        Me.BoxModeRepeatKey = New System.Windows.Forms.DomainUpDown
        Me.BoxCutterAction = New System.Windows.Forms.DomainUpDown
        Me.BoxFunctionSelect = New System.Windows.Forms.DomainUpDown
        Me.Label20 = New System.Windows.Forms.Label
        Me.Label21 = New System.Windows.Forms.Label
        Me.Label22 = New System.Windows.Forms.Label
        Me.Label23 = New System.Windows.Forms.Label
        Me.Label24 = New System.Windows.Forms.Label
        Me.BoxPaperPosition = New System.Windows.Forms.NumericUpDown
        Me.TabPage4 = New System.Windows.Forms.TabPage
        Me.BoxIEEE1284 = New System.Windows.Forms.DomainUpDown
        Me.BoxXON = New System.Windows.Forms.DomainUpDown
        Me.BoxStopBit = New System.Windows.Forms.NumericUpDown
        Me.BoxParity = New System.Windows.Forms.DomainUpDown
        Me.BoxBaudRate = New System.Windows.Forms.DomainUpDown
        Me.Label26 = New System.Windows.Forms.Label
        Me.Label27 = New System.Windows.Forms.Label
        Me.Label28 = New System.Windows.Forms.Label
        Me.BoxLength = New System.Windows.Forms.NumericUpDown
        Me.Label29 = New System.Windows.Forms.Label
        Me.Label30 = New System.Windows.Forms.Label
        Me.Label31 = New System.Windows.Forms.Label
        Me.TabPage6 = New System.Windows.Forms.TabPage
        Me.Button11 = New System.Windows.Forms.Button
        Me.BoxStatus = New System.Windows.Forms.TextBox
        Me.Label36 = New System.Windows.Forms.Label
        Me.Label37 = New System.Windows.Forms.Label
        Me.Label38 = New System.Windows.Forms.Label
        Me.Button9 = New System.Windows.Forms.Button
        Me.Button10 = New System.Windows.Forms.Button
        Me.Button3 = New System.Windows.Forms.Button
        Me.Button7 = New System.Windows.Forms.Button
        Me.TabControl1.SuspendLayout()
        Me.TabPage5.SuspendLayout()
        Me.TabPage1.SuspendLayout()
        CType(Me.BoxSmallMediaLength, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BoxHorizontalShift, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BoxVerticalPosition, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BoxContMediaLength, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BoxDarknessAdjust, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BoxPrintDarkness, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabPage2.SuspendLayout()
        CType(Me.BoxMaxMediaLength, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BoxSensorLevel, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabPage3.SuspendLayout()
        CType(Me.BoxPaperPosition, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabPage4.SuspendLayout()
        CType(Me.BoxStopBit, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BoxLength, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabPage6.SuspendLayout()
        Me.SuspendLayout()
        '
        'Button1
        '
        Me.Button1.Location = New System.Drawing.Point(152, 528)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(120, 32)
        Me.Button1.TabIndex = 0
        Me.Button1.Text = "Send File..."
        '
        'Button2
        '
        Me.Button2.Location = New System.Drawing.Point(288, 528)
        Me.Button2.Name = "Button2"
        Me.Button2.Size = New System.Drawing.Size(120, 32)
        Me.Button2.TabIndex = 1
        Me.Button2.Text = "Print Config"
        '
        'TabControl1
        '
        Me.TabControl1.Controls.Add(Me.TabPage5)
        Me.TabControl1.Controls.Add(Me.TabPage1)
        Me.TabControl1.Controls.Add(Me.TabPage2)
        Me.TabControl1.Controls.Add(Me.TabPage3)
        Me.TabControl1.Controls.Add(Me.TabPage4)
        Me.TabControl1.Controls.Add(Me.TabPage6)
        Me.TabControl1.Location = New System.Drawing.Point(16, 8)
        Me.TabControl1.Name = "TabControl1"
        Me.TabControl1.SelectedIndex = 0
        Me.TabControl1.Size = New System.Drawing.Size(520, 496)
        Me.TabControl1.TabIndex = 2
        '
        'TabPage5
        '
        Me.TabPage5.Controls.Add(Me.RadioButton2)
        Me.TabPage5.Controls.Add(Me.RadioButton1)
        Me.TabPage5.Controls.Add(Me.Label35)
        Me.TabPage5.Controls.Add(Me.Label34)
        Me.TabPage5.Controls.Add(Me.Label33)
        Me.TabPage5.Controls.Add(Me.PictureBox3)
        Me.TabPage5.Controls.Add(Me.PictureBox2)
        Me.TabPage5.Controls.Add(Me.Label32)
        Me.TabPage5.Controls.Add(Me.PictureBox1)
        Me.TabPage5.Controls.Add(Me.Button6)
        Me.TabPage5.Controls.Add(Me.Button5)
        Me.TabPage5.Controls.Add(Me.Button4)
        Me.TabPage5.Location = New System.Drawing.Point(4, 25)
        Me.TabPage5.Name = "TabPage5"
        Me.TabPage5.Size = New System.Drawing.Size(512, 467)
        Me.TabPage5.TabIndex = 4
        Me.TabPage5.Text = "General"
        '
        'RadioButton2
        '
        Me.RadioButton2.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.2!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RadioButton2.Location = New System.Drawing.Point(160, 400)
        Me.RadioButton2.Name = "RadioButton2"
        Me.RadioButton2.Size = New System.Drawing.Size(232, 24)
        Me.RadioButton2.TabIndex = 15
        Me.RadioButton2.Text = "     CLP-521Z/621Z/631Z"
        '
        'RadioButton1
        '
        Me.RadioButton1.Checked = True
        Me.RadioButton1.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.2!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RadioButton1.Location = New System.Drawing.Point(160, 360)
        Me.RadioButton1.Name = "RadioButton1"
        Me.RadioButton1.Size = New System.Drawing.Size(208, 24)
        Me.RadioButton1.TabIndex = 14
        Me.RadioButton1.TabStop = True
        Me.RadioButton1.Text = "     CLP-521/621/631"
        '
        'Label35
        '
        Me.Label35.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.2!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label35.Location = New System.Drawing.Point(200, 312)
        Me.Label35.Name = "Label35"
        Me.Label35.Size = New System.Drawing.Size(264, 24)
        Me.Label35.TabIndex = 13
        Me.Label35.Text = "Reset to factory default"
        '
        'Label34
        '
        Me.Label34.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.2!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label34.Location = New System.Drawing.Point(200, 256)
        Me.Label34.Name = "Label34"
        Me.Label34.Size = New System.Drawing.Size(288, 24)
        Me.Label34.TabIndex = 12
        Me.Label34.Text = "NormeFen Lab Labels Configuration"
        '
        'Label33
        '
        Me.Label33.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.2!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label33.Location = New System.Drawing.Point(200, 200)
        Me.Label33.Name = "Label33"
        Me.Label33.Size = New System.Drawing.Size(288, 24)
        Me.Label33.TabIndex = 11
        Me.Label33.Text = "Wristband Configuration"
        '
        'PictureBox3
        '
        Me.PictureBox3.Image = CType(resources.GetObject("PictureBox3.Image"), System.Drawing.Image)
        Me.PictureBox3.Location = New System.Drawing.Point(392, 56)
        Me.PictureBox3.Name = "PictureBox3"
        Me.PictureBox3.Size = New System.Drawing.Size(104, 104)
        Me.PictureBox3.TabIndex = 10
        Me.PictureBox3.TabStop = False
        '
        'PictureBox2
        '
        Me.PictureBox2.Image = CType(resources.GetObject("PictureBox2.Image"), System.Drawing.Image)
        Me.PictureBox2.Location = New System.Drawing.Point(24, 56)
        Me.PictureBox2.Name = "PictureBox2"
        Me.PictureBox2.Size = New System.Drawing.Size(104, 104)
        Me.PictureBox2.TabIndex = 9
        Me.PictureBox2.TabStop = False
        '
        'Label32
        '
        Me.Label32.Font = New System.Drawing.Font("Microsoft Sans Serif", 13.8!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label32.ForeColor = System.Drawing.SystemColors.ActiveCaption
        Me.Label32.Location = New System.Drawing.Point(16, 16)
        Me.Label32.Name = "Label32"
        Me.Label32.Size = New System.Drawing.Size(480, 32)
        Me.Label32.TabIndex = 8
        Me.Label32.Text = "CLP 521/621/631 - VuePrint Menu System"
        '
        'PictureBox1
        '
        Me.PictureBox1.Image = CType(resources.GetObject("PictureBox1.Image"), System.Drawing.Image)
        Me.PictureBox1.Location = New System.Drawing.Point(160, 72)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(194, 63)
        Me.PictureBox1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.PictureBox1.TabIndex = 7
        Me.PictureBox1.TabStop = False
        '
        'Button6
        '
        Me.Button6.Location = New System.Drawing.Point(56, 304)
        Me.Button6.Name = "Button6"
        Me.Button6.Size = New System.Drawing.Size(120, 32)
        Me.Button6.TabIndex = 6
        Me.Button6.Text = "Default"
        '
        'Button5
        '
        Me.Button5.Location = New System.Drawing.Point(56, 248)
        Me.Button5.Name = "Button5"
        Me.Button5.Size = New System.Drawing.Size(120, 32)
        Me.Button5.TabIndex = 5
        Me.Button5.Text = "Preset 2"
        '
        'Button4
        '
        Me.Button4.Location = New System.Drawing.Point(56, 192)
        Me.Button4.Name = "Button4"
        Me.Button4.Size = New System.Drawing.Size(120, 32)
        Me.Button4.TabIndex = 4
        Me.Button4.Text = "Preset 1"
        '
        'TabPage1
        '
        Me.TabPage1.BackColor = System.Drawing.SystemColors.Control
        Me.TabPage1.Controls.Add(Me.BoxPrintSpeed)
        Me.TabPage1.Controls.Add(Me.BoxSymbolSet)
        Me.TabPage1.Controls.Add(Me.BoxSmallMediaLength)
        Me.TabPage1.Controls.Add(Me.BoxSmallMediaAdj)
        Me.TabPage1.Controls.Add(Me.Label9)
        Me.TabPage1.Controls.Add(Me.Label10)
        Me.TabPage1.Controls.Add(Me.Label11)
        Me.TabPage1.Controls.Add(Me.Label8)
        Me.TabPage1.Controls.Add(Me.BoxMediaSensor)
        Me.TabPage1.Controls.Add(Me.BoxHorizontalShift)
        Me.TabPage1.Controls.Add(Me.BoxVerticalPosition)
        Me.TabPage1.Controls.Add(Me.BoxContMediaLength)
        Me.TabPage1.Controls.Add(Me.Label5)
        Me.TabPage1.Controls.Add(Me.Label6)
        Me.TabPage1.Controls.Add(Me.Label7)
        Me.TabPage1.Controls.Add(Me.Label4)
        Me.TabPage1.Controls.Add(Me.BoxDarknessAdjust)
        Me.TabPage1.Controls.Add(Me.Label3)
        Me.TabPage1.Controls.Add(Me.Label2)
        Me.TabPage1.Controls.Add(Me.Label1)
        Me.TabPage1.Controls.Add(Me.BoxPrintMethod)
        Me.TabPage1.Controls.Add(Me.BoxPrintDarkness)
        Me.TabPage1.Location = New System.Drawing.Point(4, 25)
        Me.TabPage1.Name = "TabPage1"
        Me.TabPage1.Size = New System.Drawing.Size(512, 467)
        Me.TabPage1.TabIndex = 0
        Me.TabPage1.Text = "Page Setup"
        '
        'BoxPrintSpeed
        '
        Me.BoxPrintSpeed.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.2!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BoxPrintSpeed.Items.Add("4 IPS")
        Me.BoxPrintSpeed.Items.Add("3 IPS")
        Me.BoxPrintSpeed.Items.Add("2 IPS")
        Me.BoxPrintSpeed.Location = New System.Drawing.Point(320, 16)
        Me.BoxPrintSpeed.Name = "BoxPrintSpeed"
        Me.BoxPrintSpeed.Size = New System.Drawing.Size(104, 27)
        Me.BoxPrintSpeed.TabIndex = 25
        Me.BoxPrintSpeed.Text = "4 IPS"
        Me.BoxPrintSpeed.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'BoxSymbolSet
        '
        Me.BoxSymbolSet.Enabled = False
        Me.BoxSymbolSet.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.2!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BoxSymbolSet.Items.Add("PM")
        Me.BoxSymbolSet.Items.Add("CU")
        Me.BoxSymbolSet.Items.Add("PG")
        Me.BoxSymbolSet.Items.Add("WR")
        Me.BoxSymbolSet.Location = New System.Drawing.Point(320, 416)
        Me.BoxSymbolSet.Name = "BoxSymbolSet"
        Me.BoxSymbolSet.ReadOnly = True
        Me.BoxSymbolSet.Size = New System.Drawing.Size(160, 27)
        Me.BoxSymbolSet.TabIndex = 24
        Me.BoxSymbolSet.Text = "PM"
        Me.BoxSymbolSet.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'BoxSmallMediaLength
        '
        Me.BoxSmallMediaLength.DecimalPlaces = 2
        Me.BoxSmallMediaLength.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.2!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BoxSmallMediaLength.Increment = New Decimal(New Integer() {25, 0, 0, 131072})
        Me.BoxSmallMediaLength.Location = New System.Drawing.Point(320, 376)
        Me.BoxSmallMediaLength.Maximum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.BoxSmallMediaLength.Minimum = New Decimal(New Integer() {25, 0, 0, 131072})
        Me.BoxSmallMediaLength.Name = "BoxSmallMediaLength"
        Me.BoxSmallMediaLength.Size = New System.Drawing.Size(72, 27)
        Me.BoxSmallMediaLength.TabIndex = 23
        Me.BoxSmallMediaLength.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.BoxSmallMediaLength.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'BoxSmallMediaAdj
        '
        Me.BoxSmallMediaAdj.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.2!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BoxSmallMediaAdj.Items.Add("On")
        Me.BoxSmallMediaAdj.Items.Add("Off")
        Me.BoxSmallMediaAdj.Location = New System.Drawing.Point(320, 336)
        Me.BoxSmallMediaAdj.Name = "BoxSmallMediaAdj"
        Me.BoxSmallMediaAdj.Size = New System.Drawing.Size(160, 27)
        Me.BoxSmallMediaAdj.TabIndex = 22
        Me.BoxSmallMediaAdj.Text = "Off"
        Me.BoxSmallMediaAdj.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label9
        '
        Me.Label9.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.2!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label9.Location = New System.Drawing.Point(32, 416)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(264, 24)
        Me.Label9.TabIndex = 21
        Me.Label9.Text = "Symbol Set"
        '
        'Label10
        '
        Me.Label10.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.2!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label10.Location = New System.Drawing.Point(32, 376)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(264, 24)
        Me.Label10.TabIndex = 20
        Me.Label10.Text = "Small Media Length (inch)"
        '
        'Label11
        '
        Me.Label11.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.2!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label11.Location = New System.Drawing.Point(32, 336)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(264, 24)
        Me.Label11.TabIndex = 19
        Me.Label11.Text = "Small Media Adjustment"
        '
        'Label8
        '
        Me.Label8.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.2!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label8.Location = New System.Drawing.Point(32, 296)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(264, 24)
        Me.Label8.TabIndex = 18
        Me.Label8.Text = "Media Sensor"
        '
        'BoxMediaSensor
        '
        Me.BoxMediaSensor.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.2!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BoxMediaSensor.Items.Add("See Through")
        Me.BoxMediaSensor.Items.Add("Reflect")
        Me.BoxMediaSensor.Items.Add("None")
        Me.BoxMediaSensor.Location = New System.Drawing.Point(320, 296)
        Me.BoxMediaSensor.Name = "BoxMediaSensor"
        Me.BoxMediaSensor.Size = New System.Drawing.Size(160, 27)
        Me.BoxMediaSensor.TabIndex = 17
        Me.BoxMediaSensor.Text = "See Through"
        Me.BoxMediaSensor.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'BoxHorizontalShift
        '
        Me.BoxHorizontalShift.DecimalPlaces = 2
        Me.BoxHorizontalShift.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.2!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BoxHorizontalShift.Increment = New Decimal(New Integer() {25, 0, 0, 131072})
        Me.BoxHorizontalShift.Location = New System.Drawing.Point(320, 256)
        Me.BoxHorizontalShift.Maximum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.BoxHorizontalShift.Minimum = New Decimal(New Integer() {1, 0, 0, -2147483648})
        Me.BoxHorizontalShift.Name = "BoxHorizontalShift"
        Me.BoxHorizontalShift.Size = New System.Drawing.Size(72, 27)
        Me.BoxHorizontalShift.TabIndex = 16
        Me.BoxHorizontalShift.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'BoxVerticalPosition
        '
        Me.BoxVerticalPosition.DecimalPlaces = 2
        Me.BoxVerticalPosition.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.2!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BoxVerticalPosition.Increment = New Decimal(New Integer() {25, 0, 0, 131072})
        Me.BoxVerticalPosition.Location = New System.Drawing.Point(320, 216)
        Me.BoxVerticalPosition.Maximum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.BoxVerticalPosition.Minimum = New Decimal(New Integer() {1, 0, 0, -2147483648})
        Me.BoxVerticalPosition.Name = "BoxVerticalPosition"
        Me.BoxVerticalPosition.Size = New System.Drawing.Size(72, 27)
        Me.BoxVerticalPosition.TabIndex = 15
        Me.BoxVerticalPosition.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'BoxContMediaLength
        '
        Me.BoxContMediaLength.DecimalPlaces = 2
        Me.BoxContMediaLength.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.2!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BoxContMediaLength.Increment = New Decimal(New Integer() {25, 0, 0, 131072})
        Me.BoxContMediaLength.Location = New System.Drawing.Point(320, 176)
        Me.BoxContMediaLength.Maximum = New Decimal(New Integer() {32, 0, 0, 0})
        Me.BoxContMediaLength.Minimum = New Decimal(New Integer() {25, 0, 0, 131072})
        Me.BoxContMediaLength.Name = "BoxContMediaLength"
        Me.BoxContMediaLength.Size = New System.Drawing.Size(72, 27)
        Me.BoxContMediaLength.TabIndex = 14
        Me.BoxContMediaLength.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.BoxContMediaLength.Value = New Decimal(New Integer() {4, 0, 0, 0})
        '
        'Label5
        '
        Me.Label5.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.2!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label5.Location = New System.Drawing.Point(32, 256)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(264, 24)
        Me.Label5.TabIndex = 13
        Me.Label5.Text = "Horizontal Shift (inch)"
        '
        'Label6
        '
        Me.Label6.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.2!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label6.Location = New System.Drawing.Point(32, 216)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(264, 24)
        Me.Label6.TabIndex = 11
        Me.Label6.Text = "Vertical Position (inch)"
        '
        'Label7
        '
        Me.Label7.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.2!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label7.Location = New System.Drawing.Point(32, 176)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(264, 24)
        Me.Label7.TabIndex = 10
        Me.Label7.Text = "Continuous Media Length (inch)"
        '
        'Label4
        '
        Me.Label4.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.2!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.Location = New System.Drawing.Point(32, 96)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(264, 24)
        Me.Label4.TabIndex = 7
        Me.Label4.Text = "Darkness Adjust"
        '
        'BoxDarknessAdjust
        '
        Me.BoxDarknessAdjust.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.2!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BoxDarknessAdjust.Location = New System.Drawing.Point(320, 96)
        Me.BoxDarknessAdjust.Maximum = New Decimal(New Integer() {10, 0, 0, 0})
        Me.BoxDarknessAdjust.Minimum = New Decimal(New Integer() {10, 0, 0, -2147483648})
        Me.BoxDarknessAdjust.Name = "BoxDarknessAdjust"
        Me.BoxDarknessAdjust.Size = New System.Drawing.Size(72, 27)
        Me.BoxDarknessAdjust.TabIndex = 6
        Me.BoxDarknessAdjust.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label3
        '
        Me.Label3.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.2!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.Location = New System.Drawing.Point(32, 136)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(264, 24)
        Me.Label3.TabIndex = 5
        Me.Label3.Text = "Print Method"
        '
        'Label2
        '
        Me.Label2.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.2!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.Location = New System.Drawing.Point(32, 56)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(264, 24)
        Me.Label2.TabIndex = 4
        Me.Label2.Text = "Print Darkness"
        '
        'Label1
        '
        Me.Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.2!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.Location = New System.Drawing.Point(32, 16)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(264, 24)
        Me.Label1.TabIndex = 3
        Me.Label1.Text = "Print Speed"
        '
        'BoxPrintMethod
        '
        Me.BoxPrintMethod.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.2!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BoxPrintMethod.Items.Add("Direct Thermal")
        Me.BoxPrintMethod.Items.Add("Thermal Transfer")
        Me.BoxPrintMethod.Location = New System.Drawing.Point(320, 136)
        Me.BoxPrintMethod.Name = "BoxPrintMethod"
        Me.BoxPrintMethod.Size = New System.Drawing.Size(160, 27)
        Me.BoxPrintMethod.TabIndex = 2
        Me.BoxPrintMethod.Text = "Direct Thermal"
        Me.BoxPrintMethod.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'BoxPrintDarkness
        '
        Me.BoxPrintDarkness.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.2!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BoxPrintDarkness.Location = New System.Drawing.Point(320, 56)
        Me.BoxPrintDarkness.Maximum = New Decimal(New Integer() {30, 0, 0, 0})
        Me.BoxPrintDarkness.Name = "BoxPrintDarkness"
        Me.BoxPrintDarkness.Size = New System.Drawing.Size(72, 27)
        Me.BoxPrintDarkness.TabIndex = 1
        Me.BoxPrintDarkness.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.BoxPrintDarkness.Value = New Decimal(New Integer() {10, 0, 0, 0})
        '
        'TabPage2
        '
        Me.TabPage2.Controls.Add(Me.Label25)
        Me.TabPage2.Controls.Add(Me.BoxMediaPowerUp)
        Me.TabPage2.Controls.Add(Me.BoxControlCode)
        Me.TabPage2.Controls.Add(Me.BoxKeyboardLock)
        Me.TabPage2.Controls.Add(Me.BoxSettingsLock)
        Me.TabPage2.Controls.Add(Me.BoxMaxMediaLength)
        Me.TabPage2.Controls.Add(Me.BoxMetricInch)
        Me.TabPage2.Controls.Add(Me.BoxBuzzerSelect)
        Me.TabPage2.Controls.Add(Me.Label12)
        Me.TabPage2.Controls.Add(Me.BoxEmulationSelect)
        Me.TabPage2.Controls.Add(Me.Label13)
        Me.TabPage2.Controls.Add(Me.Label14)
        Me.TabPage2.Controls.Add(Me.Label15)
        Me.TabPage2.Controls.Add(Me.Label16)
        Me.TabPage2.Controls.Add(Me.Label17)
        Me.TabPage2.Controls.Add(Me.Label18)
        Me.TabPage2.Controls.Add(Me.Label19)
        Me.TabPage2.Controls.Add(Me.BoxSensorLevel)
        Me.TabPage2.Location = New System.Drawing.Point(4, 25)
        Me.TabPage2.Name = "TabPage2"
        Me.TabPage2.Size = New System.Drawing.Size(512, 467)
        Me.TabPage2.TabIndex = 1
        Me.TabPage2.Text = "System Setup"
        '
        'Label25
        '
        Me.Label25.Enabled = False
        Me.Label25.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.2!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label25.Location = New System.Drawing.Point(32, 336)
        Me.Label25.Name = "Label25"
        Me.Label25.Size = New System.Drawing.Size(264, 24)
        Me.Label25.TabIndex = 42
        Me.Label25.Text = "Media Power Up"
        '
        'BoxMediaPowerUp
        '
        Me.BoxMediaPowerUp.Enabled = False
        Me.BoxMediaPowerUp.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.2!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BoxMediaPowerUp.Items.Add("Off")
        Me.BoxMediaPowerUp.Items.Add("On")
        Me.BoxMediaPowerUp.Location = New System.Drawing.Point(320, 336)
        Me.BoxMediaPowerUp.Name = "BoxMediaPowerUp"
        Me.BoxMediaPowerUp.Size = New System.Drawing.Size(160, 27)
        Me.BoxMediaPowerUp.TabIndex = 41
        Me.BoxMediaPowerUp.Text = "Off"
        Me.BoxMediaPowerUp.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'BoxControlCode
        '
        Me.BoxControlCode.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.2!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BoxControlCode.Items.Add("STD")
        Me.BoxControlCode.Items.Add("ALT")
        Me.BoxControlCode.Location = New System.Drawing.Point(320, 256)
        Me.BoxControlCode.Name = "BoxControlCode"
        Me.BoxControlCode.Size = New System.Drawing.Size(160, 27)
        Me.BoxControlCode.TabIndex = 40
        Me.BoxControlCode.Text = "STD"
        Me.BoxControlCode.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'BoxKeyboardLock
        '
        Me.BoxKeyboardLock.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.2!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BoxKeyboardLock.Items.Add("On")
        Me.BoxKeyboardLock.Items.Add("Off")
        Me.BoxKeyboardLock.Location = New System.Drawing.Point(320, 216)
        Me.BoxKeyboardLock.Name = "BoxKeyboardLock"
        Me.BoxKeyboardLock.Size = New System.Drawing.Size(160, 27)
        Me.BoxKeyboardLock.TabIndex = 39
        Me.BoxKeyboardLock.Text = "Off"
        Me.BoxKeyboardLock.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'BoxSettingsLock
        '
        Me.BoxSettingsLock.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.2!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BoxSettingsLock.Items.Add("On")
        Me.BoxSettingsLock.Items.Add("Off")
        Me.BoxSettingsLock.Location = New System.Drawing.Point(320, 176)
        Me.BoxSettingsLock.Name = "BoxSettingsLock"
        Me.BoxSettingsLock.Size = New System.Drawing.Size(160, 27)
        Me.BoxSettingsLock.TabIndex = 38
        Me.BoxSettingsLock.Text = "Off"
        Me.BoxSettingsLock.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'BoxMaxMediaLength
        '
        Me.BoxMaxMediaLength.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.2!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BoxMaxMediaLength.Location = New System.Drawing.Point(320, 136)
        Me.BoxMaxMediaLength.Maximum = New Decimal(New Integer() {50, 0, 0, 0})
        Me.BoxMaxMediaLength.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.BoxMaxMediaLength.Name = "BoxMaxMediaLength"
        Me.BoxMaxMediaLength.Size = New System.Drawing.Size(72, 27)
        Me.BoxMaxMediaLength.TabIndex = 37
        Me.BoxMaxMediaLength.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.BoxMaxMediaLength.Value = New Decimal(New Integer() {10, 0, 0, 0})
        '
        'BoxMetricInch
        '
        Me.BoxMetricInch.Enabled = False
        Me.BoxMetricInch.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.2!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BoxMetricInch.Items.Add("Inch")
        Me.BoxMetricInch.Items.Add("Mm")
        Me.BoxMetricInch.Location = New System.Drawing.Point(320, 96)
        Me.BoxMetricInch.Name = "BoxMetricInch"
        Me.BoxMetricInch.Size = New System.Drawing.Size(160, 27)
        Me.BoxMetricInch.TabIndex = 36
        Me.BoxMetricInch.Text = "Inch"
        Me.BoxMetricInch.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'BoxBuzzerSelect
        '
        Me.BoxBuzzerSelect.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.2!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BoxBuzzerSelect.Items.Add("On")
        Me.BoxBuzzerSelect.Items.Add("Off")
        Me.BoxBuzzerSelect.Location = New System.Drawing.Point(320, 56)
        Me.BoxBuzzerSelect.Name = "BoxBuzzerSelect"
        Me.BoxBuzzerSelect.Size = New System.Drawing.Size(160, 27)
        Me.BoxBuzzerSelect.TabIndex = 35
        Me.BoxBuzzerSelect.Text = "On"
        Me.BoxBuzzerSelect.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label12
        '
        Me.Label12.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.2!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label12.Location = New System.Drawing.Point(32, 296)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(264, 24)
        Me.Label12.TabIndex = 34
        Me.Label12.Text = "Emulation Select"
        '
        'BoxEmulationSelect
        '
        Me.BoxEmulationSelect.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.2!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BoxEmulationSelect.Items.Add("DM4")
        Me.BoxEmulationSelect.Items.Add("DMI")
        Me.BoxEmulationSelect.Items.Add("DPP")
        Me.BoxEmulationSelect.Location = New System.Drawing.Point(320, 296)
        Me.BoxEmulationSelect.Name = "BoxEmulationSelect"
        Me.BoxEmulationSelect.Size = New System.Drawing.Size(160, 27)
        Me.BoxEmulationSelect.TabIndex = 33
        Me.BoxEmulationSelect.Text = "DM4"
        Me.BoxEmulationSelect.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label13
        '
        Me.Label13.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.2!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label13.Location = New System.Drawing.Point(32, 256)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(264, 24)
        Me.Label13.TabIndex = 29
        Me.Label13.Text = "Control Code"
        '
        'Label14
        '
        Me.Label14.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.2!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label14.Location = New System.Drawing.Point(32, 216)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(264, 24)
        Me.Label14.TabIndex = 28
        Me.Label14.Text = "Keyboard Lock"
        '
        'Label15
        '
        Me.Label15.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.2!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label15.Location = New System.Drawing.Point(32, 176)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(264, 24)
        Me.Label15.TabIndex = 27
        Me.Label15.Text = "Settings Lock"
        '
        'Label16
        '
        Me.Label16.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.2!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label16.Location = New System.Drawing.Point(32, 96)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(264, 24)
        Me.Label16.TabIndex = 26
        Me.Label16.Text = "Metric / Inch"
        '
        'Label17
        '
        Me.Label17.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.2!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label17.Location = New System.Drawing.Point(32, 136)
        Me.Label17.Name = "Label17"
        Me.Label17.Size = New System.Drawing.Size(264, 24)
        Me.Label17.TabIndex = 24
        Me.Label17.Text = "Max Media Length (inch)"
        '
        'Label18
        '
        Me.Label18.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.2!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label18.Location = New System.Drawing.Point(32, 56)
        Me.Label18.Name = "Label18"
        Me.Label18.Size = New System.Drawing.Size(264, 24)
        Me.Label18.TabIndex = 23
        Me.Label18.Text = "Buzzer Select"
        '
        'Label19
        '
        Me.Label19.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.2!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label19.Location = New System.Drawing.Point(32, 16)
        Me.Label19.Name = "Label19"
        Me.Label19.Size = New System.Drawing.Size(264, 24)
        Me.Label19.TabIndex = 22
        Me.Label19.Text = "Sensor Level (Volt)"
        '
        'BoxSensorLevel
        '
        Me.BoxSensorLevel.DecimalPlaces = 1
        Me.BoxSensorLevel.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.2!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BoxSensorLevel.Increment = New Decimal(New Integer() {1, 0, 0, 65536})
        Me.BoxSensorLevel.Location = New System.Drawing.Point(320, 16)
        Me.BoxSensorLevel.Maximum = New Decimal(New Integer() {33, 0, 0, 65536})
        Me.BoxSensorLevel.Name = "BoxSensorLevel"
        Me.BoxSensorLevel.Size = New System.Drawing.Size(72, 27)
        Me.BoxSensorLevel.TabIndex = 19
        Me.BoxSensorLevel.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.BoxSensorLevel.Value = New Decimal(New Integer() {15, 0, 0, 65536})
        '
        'TabPage3
        '
        Me.TabPage3.Controls.Add(Me.BoxModeRepeatKey2)
        Me.TabPage3.Controls.Add(Me.BoxAutoConfigure)
        Me.TabPage3.Controls.Add(Me.BoxModeRepeatKey)
        Me.TabPage3.Controls.Add(Me.BoxCutterAction)
        Me.TabPage3.Controls.Add(Me.BoxFunctionSelect)
        Me.TabPage3.Controls.Add(Me.Label20)
        Me.TabPage3.Controls.Add(Me.Label21)
        Me.TabPage3.Controls.Add(Me.Label22)
        Me.TabPage3.Controls.Add(Me.Label23)
        Me.TabPage3.Controls.Add(Me.Label24)
        Me.TabPage3.Controls.Add(Me.BoxPaperPosition)
        Me.TabPage3.Location = New System.Drawing.Point(4, 25)
        Me.TabPage3.Name = "TabPage3"
        Me.TabPage3.Size = New System.Drawing.Size(512, 467)
        Me.TabPage3.TabIndex = 2
        Me.TabPage3.Text = "After Print Setup"
        '
        'BoxModeRepeatKey2
        '
        Me.BoxModeRepeatKey2.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.2!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BoxModeRepeatKey2.Items.Add("Disabled")
        Me.BoxModeRepeatKey2.Items.Add("Last One")
        Me.BoxModeRepeatKey2.Location = New System.Drawing.Point(320, 176)
        Me.BoxModeRepeatKey2.Name = "BoxModeRepeatKey2"
        Me.BoxModeRepeatKey2.Size = New System.Drawing.Size(160, 27)
        Me.BoxModeRepeatKey2.TabIndex = 50
        Me.BoxModeRepeatKey2.Text = "Disabled"
        Me.BoxModeRepeatKey2.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'BoxAutoConfigure
        '
        Me.BoxAutoConfigure.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.2!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BoxAutoConfigure.Items.Add("On")
        Me.BoxAutoConfigure.Items.Add("Off")
        Me.BoxAutoConfigure.Location = New System.Drawing.Point(320, 16)
        Me.BoxAutoConfigure.Name = "BoxAutoConfigure"
        Me.BoxAutoConfigure.Size = New System.Drawing.Size(160, 27)
        Me.BoxAutoConfigure.TabIndex = 49
        Me.BoxAutoConfigure.Text = "On"
        Me.BoxAutoConfigure.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'BoxModeRepeatKey
        '
        Me.BoxModeRepeatKey.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.2!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BoxModeRepeatKey.Items.Add("Disabled")
        Me.BoxModeRepeatKey.Items.Add("Last One")
        Me.BoxModeRepeatKey.Items.Add("Label Set")
        Me.BoxModeRepeatKey.Location = New System.Drawing.Point(320, 176)
        Me.BoxModeRepeatKey.Name = "BoxModeRepeatKey"
        Me.BoxModeRepeatKey.Size = New System.Drawing.Size(160, 27)
        Me.BoxModeRepeatKey.TabIndex = 48
        Me.BoxModeRepeatKey.Text = "Disabled"
        Me.BoxModeRepeatKey.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'BoxCutterAction
        '
        Me.BoxCutterAction.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.2!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BoxCutterAction.Items.Add("Backfeed")
        Me.BoxCutterAction.Items.Add("Through")
        Me.BoxCutterAction.Location = New System.Drawing.Point(320, 96)
        Me.BoxCutterAction.Name = "BoxCutterAction"
        Me.BoxCutterAction.Size = New System.Drawing.Size(160, 27)
        Me.BoxCutterAction.TabIndex = 46
        Me.BoxCutterAction.Text = "Backfeed"
        Me.BoxCutterAction.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'BoxFunctionSelect
        '
        Me.BoxFunctionSelect.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.2!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BoxFunctionSelect.Items.Add("Tear")
        Me.BoxFunctionSelect.Items.Add("Off")
        Me.BoxFunctionSelect.Items.Add("Cut On")
        Me.BoxFunctionSelect.Items.Add("Peel On")
        Me.BoxFunctionSelect.Location = New System.Drawing.Point(320, 56)
        Me.BoxFunctionSelect.Name = "BoxFunctionSelect"
        Me.BoxFunctionSelect.Size = New System.Drawing.Size(160, 27)
        Me.BoxFunctionSelect.TabIndex = 45
        Me.BoxFunctionSelect.Text = "Tear"
        Me.BoxFunctionSelect.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label20
        '
        Me.Label20.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.2!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label20.Location = New System.Drawing.Point(32, 176)
        Me.Label20.Name = "Label20"
        Me.Label20.Size = New System.Drawing.Size(264, 24)
        Me.Label20.TabIndex = 44
        Me.Label20.Text = "Mode/Repeat Key"
        '
        'Label21
        '
        Me.Label21.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.2!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label21.Location = New System.Drawing.Point(32, 96)
        Me.Label21.Name = "Label21"
        Me.Label21.Size = New System.Drawing.Size(264, 24)
        Me.Label21.TabIndex = 43
        Me.Label21.Text = "Cutter Action"
        '
        'Label22
        '
        Me.Label22.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.2!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label22.Location = New System.Drawing.Point(32, 136)
        Me.Label22.Name = "Label22"
        Me.Label22.Size = New System.Drawing.Size(264, 24)
        Me.Label22.TabIndex = 42
        Me.Label22.Text = "Paper Position (inch)"
        '
        'Label23
        '
        Me.Label23.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.2!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label23.Location = New System.Drawing.Point(32, 56)
        Me.Label23.Name = "Label23"
        Me.Label23.Size = New System.Drawing.Size(264, 24)
        Me.Label23.TabIndex = 41
        Me.Label23.Text = "Function Select"
        '
        'Label24
        '
        Me.Label24.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.2!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label24.Location = New System.Drawing.Point(32, 16)
        Me.Label24.Name = "Label24"
        Me.Label24.Size = New System.Drawing.Size(264, 24)
        Me.Label24.TabIndex = 40
        Me.Label24.Text = "Auto Configure"
        '
        'BoxPaperPosition
        '
        Me.BoxPaperPosition.DecimalPlaces = 2
        Me.BoxPaperPosition.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.2!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BoxPaperPosition.Increment = New Decimal(New Integer() {25, 0, 0, 131072})
        Me.BoxPaperPosition.Location = New System.Drawing.Point(320, 136)
        Me.BoxPaperPosition.Maximum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.BoxPaperPosition.Minimum = New Decimal(New Integer() {1, 0, 0, -2147483648})
        Me.BoxPaperPosition.Name = "BoxPaperPosition"
        Me.BoxPaperPosition.Size = New System.Drawing.Size(72, 27)
        Me.BoxPaperPosition.TabIndex = 39
        Me.BoxPaperPosition.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TabPage4
        '
        Me.TabPage4.Controls.Add(Me.BoxIEEE1284)
        Me.TabPage4.Controls.Add(Me.BoxXON)
        Me.TabPage4.Controls.Add(Me.BoxStopBit)
        Me.TabPage4.Controls.Add(Me.BoxParity)
        Me.TabPage4.Controls.Add(Me.BoxBaudRate)
        Me.TabPage4.Controls.Add(Me.Label26)
        Me.TabPage4.Controls.Add(Me.Label27)
        Me.TabPage4.Controls.Add(Me.Label28)
        Me.TabPage4.Controls.Add(Me.BoxLength)
        Me.TabPage4.Controls.Add(Me.Label29)
        Me.TabPage4.Controls.Add(Me.Label30)
        Me.TabPage4.Controls.Add(Me.Label31)
        Me.TabPage4.Location = New System.Drawing.Point(4, 25)
        Me.TabPage4.Name = "TabPage4"
        Me.TabPage4.Size = New System.Drawing.Size(512, 467)
        Me.TabPage4.TabIndex = 3
        Me.TabPage4.Text = "Interface Setup"
        '
        'BoxIEEE1284
        '
        Me.BoxIEEE1284.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.2!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BoxIEEE1284.Items.Add("On")
        Me.BoxIEEE1284.Items.Add("Off")
        Me.BoxIEEE1284.Location = New System.Drawing.Point(320, 216)
        Me.BoxIEEE1284.Name = "BoxIEEE1284"
        Me.BoxIEEE1284.Size = New System.Drawing.Size(160, 27)
        Me.BoxIEEE1284.TabIndex = 54
        Me.BoxIEEE1284.Text = "On"
        Me.BoxIEEE1284.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'BoxXON
        '
        Me.BoxXON.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.2!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BoxXON.Items.Add("Yes")
        Me.BoxXON.Items.Add("No")
        Me.BoxXON.Location = New System.Drawing.Point(320, 176)
        Me.BoxXON.Name = "BoxXON"
        Me.BoxXON.Size = New System.Drawing.Size(160, 27)
        Me.BoxXON.TabIndex = 53
        Me.BoxXON.Text = "Yes"
        Me.BoxXON.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'BoxStopBit
        '
        Me.BoxStopBit.Enabled = False
        Me.BoxStopBit.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.2!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BoxStopBit.Location = New System.Drawing.Point(320, 136)
        Me.BoxStopBit.Maximum = New Decimal(New Integer() {2, 0, 0, 0})
        Me.BoxStopBit.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.BoxStopBit.Name = "BoxStopBit"
        Me.BoxStopBit.Size = New System.Drawing.Size(72, 27)
        Me.BoxStopBit.TabIndex = 52
        Me.BoxStopBit.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.BoxStopBit.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'BoxParity
        '
        Me.BoxParity.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.2!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BoxParity.Items.Add("None")
        Me.BoxParity.Items.Add("Odd")
        Me.BoxParity.Items.Add("Even")
        Me.BoxParity.Location = New System.Drawing.Point(320, 56)
        Me.BoxParity.Name = "BoxParity"
        Me.BoxParity.Size = New System.Drawing.Size(160, 27)
        Me.BoxParity.TabIndex = 51
        Me.BoxParity.Text = "None"
        Me.BoxParity.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'BoxBaudRate
        '
        Me.BoxBaudRate.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.2!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BoxBaudRate.Items.Add("2400")
        Me.BoxBaudRate.Items.Add("4800")
        Me.BoxBaudRate.Items.Add("9600")
        Me.BoxBaudRate.Items.Add("19200")
        Me.BoxBaudRate.Items.Add("38400")
        Me.BoxBaudRate.Items.Add("57600")
        Me.BoxBaudRate.Items.Add("115200")
        Me.BoxBaudRate.Location = New System.Drawing.Point(320, 16)
        Me.BoxBaudRate.Name = "BoxBaudRate"
        Me.BoxBaudRate.Size = New System.Drawing.Size(88, 27)
        Me.BoxBaudRate.TabIndex = 50
        Me.BoxBaudRate.Text = "9600"
        Me.BoxBaudRate.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label26
        '
        Me.Label26.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.2!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label26.Location = New System.Drawing.Point(32, 216)
        Me.Label26.Name = "Label26"
        Me.Label26.Size = New System.Drawing.Size(264, 24)
        Me.Label26.TabIndex = 26
        Me.Label26.Text = "IEEE 1284"
        '
        'Label27
        '
        Me.Label27.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.2!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label27.Location = New System.Drawing.Point(32, 176)
        Me.Label27.Name = "Label27"
        Me.Label27.Size = New System.Drawing.Size(264, 24)
        Me.Label27.TabIndex = 25
        Me.Label27.Text = "RS-232C X-ON"
        '
        'Label28
        '
        Me.Label28.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.2!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label28.Location = New System.Drawing.Point(32, 96)
        Me.Label28.Name = "Label28"
        Me.Label28.Size = New System.Drawing.Size(264, 24)
        Me.Label28.TabIndex = 24
        Me.Label28.Text = "RS-232C Length (bit)"
        '
        'BoxLength
        '
        Me.BoxLength.Enabled = False
        Me.BoxLength.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.2!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BoxLength.Location = New System.Drawing.Point(320, 96)
        Me.BoxLength.Maximum = New Decimal(New Integer() {8, 0, 0, 0})
        Me.BoxLength.Minimum = New Decimal(New Integer() {7, 0, 0, 0})
        Me.BoxLength.Name = "BoxLength"
        Me.BoxLength.Size = New System.Drawing.Size(72, 27)
        Me.BoxLength.TabIndex = 23
        Me.BoxLength.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.BoxLength.Value = New Decimal(New Integer() {8, 0, 0, 0})
        '
        'Label29
        '
        Me.Label29.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.2!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label29.Location = New System.Drawing.Point(32, 136)
        Me.Label29.Name = "Label29"
        Me.Label29.Size = New System.Drawing.Size(264, 24)
        Me.Label29.TabIndex = 22
        Me.Label29.Text = "RS-232C Stop Bit (bit)"
        '
        'Label30
        '
        Me.Label30.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.2!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label30.Location = New System.Drawing.Point(32, 56)
        Me.Label30.Name = "Label30"
        Me.Label30.Size = New System.Drawing.Size(264, 24)
        Me.Label30.TabIndex = 21
        Me.Label30.Text = "RS-232C Parity"
        '
        'Label31
        '
        Me.Label31.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.2!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label31.Location = New System.Drawing.Point(32, 16)
        Me.Label31.Name = "Label31"
        Me.Label31.Size = New System.Drawing.Size(264, 24)
        Me.Label31.TabIndex = 20
        Me.Label31.Text = "RS-232C Baud Rate (bps)"
        '
        'TabPage6
        '
        Me.TabPage6.Controls.Add(Me.Button11)
        Me.TabPage6.Controls.Add(Me.BoxStatus)
        Me.TabPage6.Controls.Add(Me.Label36)
        Me.TabPage6.Controls.Add(Me.Label37)
        Me.TabPage6.Controls.Add(Me.Label38)
        Me.TabPage6.Controls.Add(Me.Button9)
        Me.TabPage6.Controls.Add(Me.Button10)
        Me.TabPage6.Location = New System.Drawing.Point(4, 25)
        Me.TabPage6.Name = "TabPage6"
        Me.TabPage6.Size = New System.Drawing.Size(512, 467)
        Me.TabPage6.TabIndex = 5
        '
        'Button11
        '
        Me.Button11.Location = New System.Drawing.Point(56, 232)
        Me.Button11.Name = "Button11"
        Me.Button11.Size = New System.Drawing.Size(120, 32)
        Me.Button11.TabIndex = 21
        Me.Button11.Text = "PNE Status"
        Me.Button11.Visible = False
        '
        'BoxStatus
        '
        Me.BoxStatus.Location = New System.Drawing.Point(64, 320)
        Me.BoxStatus.Name = "BoxStatus"
        Me.BoxStatus.ReadOnly = True
        Me.BoxStatus.Size = New System.Drawing.Size(384, 22)
        Me.BoxStatus.TabIndex = 20
        Me.BoxStatus.Text = "you can see the status here..."
        Me.BoxStatus.Visible = False
        '
        'Label36
        '
        Me.Label36.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.2!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label36.Location = New System.Drawing.Point(200, 232)
        Me.Label36.Name = "Label36"
        Me.Label36.Size = New System.Drawing.Size(264, 24)
        Me.Label36.TabIndex = 19
        Me.Label36.Text = "Send command to receive status"
        Me.Label36.Visible = False
        '
        'Label37
        '
        Me.Label37.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.2!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label37.Location = New System.Drawing.Point(200, 176)
        Me.Label37.Name = "Label37"
        Me.Label37.Size = New System.Drawing.Size(288, 24)
        Me.Label37.TabIndex = 18
        Me.Label37.Text = "Send command to disable PNE"
        Me.Label37.Visible = False
        '
        'Label38
        '
        Me.Label38.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.2!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label38.Location = New System.Drawing.Point(200, 120)
        Me.Label38.Name = "Label38"
        Me.Label38.Size = New System.Drawing.Size(288, 24)
        Me.Label38.TabIndex = 17
        Me.Label38.Text = "Send command to enable PNE"
        Me.Label38.Visible = False
        '
        'Button9
        '
        Me.Button9.Location = New System.Drawing.Point(56, 168)
        Me.Button9.Name = "Button9"
        Me.Button9.Size = New System.Drawing.Size(120, 32)
        Me.Button9.TabIndex = 15
        Me.Button9.Text = "PNE Off"
        Me.Button9.Visible = False
        '
        'Button10
        '
        Me.Button10.Location = New System.Drawing.Point(56, 112)
        Me.Button10.Name = "Button10"
        Me.Button10.Size = New System.Drawing.Size(120, 32)
        Me.Button10.TabIndex = 14
        Me.Button10.Text = "PNE On"
        Me.Button10.Visible = False
        '
        'Button3
        '
        Me.Button3.Location = New System.Drawing.Point(16, 528)
        Me.Button3.Name = "Button3"
        Me.Button3.Size = New System.Drawing.Size(120, 32)
        Me.Button3.TabIndex = 3
        Me.Button3.Text = "Send"
        '
        'Button7
        '
        Me.Button7.Location = New System.Drawing.Point(424, 528)
        Me.Button7.Name = "Button7"
        Me.Button7.Size = New System.Drawing.Size(120, 32)
        Me.Button7.TabIndex = 4
        Me.Button7.Text = "Exit"
        '
        'Form1
        '
        Me.AutoScaleBaseSize = New System.Drawing.Size(6, 15)
        Me.ClientSize = New System.Drawing.Size(552, 577)
        Me.Controls.Add(Me.Button7)
        Me.Controls.Add(Me.Button3)
        Me.Controls.Add(Me.TabControl1)
        Me.Controls.Add(Me.Button2)
        Me.Controls.Add(Me.Button1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.Fixed3D
        Me.MaximizeBox = False
        Me.Name = "Form1"
        Me.Text = "Citizen VuePrint VB"
        Me.TabControl1.ResumeLayout(False)
        Me.TabPage5.ResumeLayout(False)
        Me.TabPage1.ResumeLayout(False)
        CType(Me.BoxSmallMediaLength, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BoxHorizontalShift, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BoxVerticalPosition, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BoxContMediaLength, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BoxDarknessAdjust, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BoxPrintDarkness, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabPage2.ResumeLayout(False)
        CType(Me.BoxMaxMediaLength, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BoxSensorLevel, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabPage3.ResumeLayout(False)
        CType(Me.BoxPaperPosition, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabPage4.ResumeLayout(False)
        CType(Me.BoxStopBit, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BoxLength, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabPage6.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub

End Class
