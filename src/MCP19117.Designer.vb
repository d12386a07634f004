Imports System.ComponentModel

<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class MCP19117
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer
    Friend WithEvents Label34 As System.Windows.Forms.Label
    Friend WithEvents Controller As System.Windows.Forms.TabControl

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(MCP19117))
        Me.Label34 = New System.Windows.Forms.Label()
        Me.Controller = New System.Windows.Forms.TabControl()
        Me.TabPage1 = New System.Windows.Forms.TabPage()
        Me.PictureBox1 = New System.Windows.Forms.PictureBox()
        Me.GroupBox6 = New System.Windows.Forms.GroupBox()
        Me.Switch_1 = New System.Windows.Forms.CheckBox()
        Me.Switch_2 = New System.Windows.Forms.CheckBox()
        Me.Button1 = New System.Windows.Forms.Button()
        Me.Button3 = New System.Windows.Forms.Button()
        Me.Button2 = New System.Windows.Forms.Button()
        Me.RichTextBox_Display = New System.Windows.Forms.RichTextBox()
        Me.GroupBox15 = New System.Windows.Forms.GroupBox()
        Me.SLPCRCON_UpDown1 = New System.Windows.Forms.NumericUpDown()
        Me.SLOPE_label = New System.Windows.Forms.Label()
        Me.SDRV_label = New System.Windows.Forms.Label()
        Me.PDRV_Label = New System.Windows.Forms.Label()
        Me.ICOACON = New System.Windows.Forms.Label()
        Me.LEB_Label = New System.Windows.Forms.Label()
        Me.SDRV_DEADTIME_SETPOINTS = New System.Windows.Forms.ComboBox()
        Me.PDRV_DEADTIME_SETPOINTS = New System.Windows.Forms.ComboBox()
        Me.ICOACON_SETPOINTS = New System.Windows.Forms.ComboBox()
        Me.LEB_SETPOINTS = New System.Windows.Forms.ComboBox()
        Me.CheckBox4 = New System.Windows.Forms.CheckBox()
        Me.GroupBox11 = New System.Windows.Forms.GroupBox()
        Me.REG4_ADD_NumericUpDown = New System.Windows.Forms.NumericUpDown()
        Me.REG4_DATA_NumericUpDown = New System.Windows.Forms.NumericUpDown()
        Me.RadioButton7 = New System.Windows.Forms.RadioButton()
        Me.Label20 = New System.Windows.Forms.Label()
        Me.RadioButton8 = New System.Windows.Forms.RadioButton()
        Me.Label21 = New System.Windows.Forms.Label()
        Me.GroupBox10 = New System.Windows.Forms.GroupBox()
        Me.REG3_ADD_NumericUpDown = New System.Windows.Forms.NumericUpDown()
        Me.REG3_DATA_NumericUpDown = New System.Windows.Forms.NumericUpDown()
        Me.RadioButton5 = New System.Windows.Forms.RadioButton()
        Me.Label18 = New System.Windows.Forms.Label()
        Me.RadioButton6 = New System.Windows.Forms.RadioButton()
        Me.Label19 = New System.Windows.Forms.Label()
        Me.Label31 = New System.Windows.Forms.Label()
        Me.GroupBox9 = New System.Windows.Forms.GroupBox()
        Me.REG2_ADD_NumericUpDown = New System.Windows.Forms.NumericUpDown()
        Me.REG2_DATA_NumericUpDown = New System.Windows.Forms.NumericUpDown()
        Me.RadioButton3 = New System.Windows.Forms.RadioButton()
        Me.Label16 = New System.Windows.Forms.Label()
        Me.RadioButton4 = New System.Windows.Forms.RadioButton()
        Me.Label17 = New System.Windows.Forms.Label()
        Me.Label30 = New System.Windows.Forms.Label()
        Me.Label45 = New System.Windows.Forms.Label()
        Me.GroupBox8 = New System.Windows.Forms.GroupBox()
        Me.REG1_ADD_NumericUpDown = New System.Windows.Forms.NumericUpDown()
        Me.REG1_DATA_NumericUpDown = New System.Windows.Forms.NumericUpDown()
        Me.RadioButton1 = New System.Windows.Forms.RadioButton()
        Me.Label14 = New System.Windows.Forms.Label()
        Me.RadioButton2 = New System.Windows.Forms.RadioButton()
        Me.Label15 = New System.Windows.Forms.Label()
        Me.GroupBox13 = New System.Windows.Forms.GroupBox()
        Me.NumericUpDown_ADD = New System.Windows.Forms.NumericUpDown()
        Me.NumericUpDown_DATA = New System.Windows.Forms.NumericUpDown()
        Me.Label39 = New System.Windows.Forms.Label()
        Me.Label38 = New System.Windows.Forms.Label()
        Me.RadioButton_BANK2_Controller = New System.Windows.Forms.RadioButton()
        Me.RadioButton_BANK0_Controller = New System.Windows.Forms.RadioButton()
        Me.Button_READ = New System.Windows.Forms.Button()
        Me.Button_Write = New System.Windows.Forms.Button()
        Me.Label37 = New System.Windows.Forms.Label()
        Me.Label36 = New System.Windows.Forms.Label()
        Me.UpdateController = New System.Windows.Forms.Button()
        Me.GroupBox5 = New System.Windows.Forms.GroupBox()
        Me.RadioButton_OFF = New System.Windows.Forms.RadioButton()
        Me.RadioButton_ON = New System.Windows.Forms.RadioButton()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.Checkbox_SYNC = New System.Windows.Forms.CheckBox()
        Me.RadioButton_QR = New System.Windows.Forms.RadioButton()
        Me.RadioButton_FF = New System.Windows.Forms.RadioButton()
        Me.GroupBox4 = New System.Windows.Forms.GroupBox()
        Me.ComboBox_TESTPIN = New System.Windows.Forms.ComboBox()
        Me.GroupBox3 = New System.Windows.Forms.GroupBox()
        Me.CheckBox_Output_OVLO = New System.Windows.Forms.CheckBox()
        Me.CheckBox_Input_UVLO = New System.Windows.Forms.CheckBox()
        Me.CheckBox_Input_OVLO = New System.Windows.Forms.CheckBox()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.NumericUpDown_OV = New System.Windows.Forms.NumericUpDown()
        Me.NumericUpDown_INUV = New System.Windows.Forms.NumericUpDown()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.NumericUpDown_INOV = New System.Windows.Forms.NumericUpDown()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.GroupBox2 = New System.Windows.Forms.GroupBox()
        Me.Label44 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.NumericUpDown_Resistor = New System.Windows.Forms.NumericUpDown()
        Me.NumericUpDown_FREQ = New System.Windows.Forms.NumericUpDown()
        Me.Label35 = New System.Windows.Forms.Label()
        Me.NumericUpDown_DUTY = New System.Windows.Forms.NumericUpDown()
        Me.NumericUpDown_Current = New System.Windows.Forms.NumericUpDown()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.Current = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Controller.SuspendLayout()
        Me.TabPage1.SuspendLayout()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox6.SuspendLayout()
        Me.GroupBox15.SuspendLayout()
        CType(Me.SLPCRCON_UpDown1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox11.SuspendLayout()
        CType(Me.REG4_ADD_NumericUpDown, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.REG4_DATA_NumericUpDown, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox10.SuspendLayout()
        CType(Me.REG3_ADD_NumericUpDown, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.REG3_DATA_NumericUpDown, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox9.SuspendLayout()
        CType(Me.REG2_ADD_NumericUpDown, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.REG2_DATA_NumericUpDown, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox8.SuspendLayout()
        CType(Me.REG1_ADD_NumericUpDown, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.REG1_DATA_NumericUpDown, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox13.SuspendLayout()
        CType(Me.NumericUpDown_ADD, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown_DATA, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox5.SuspendLayout()
        Me.GroupBox1.SuspendLayout()
        Me.GroupBox4.SuspendLayout()
        Me.GroupBox3.SuspendLayout()
        CType(Me.NumericUpDown_OV, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown_INUV, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown_INOV, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox2.SuspendLayout()
        CType(Me.NumericUpDown_Resistor, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown_FREQ, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown_DUTY, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown_Current, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'Label34
        '
        Me.Label34.AutoSize = True
        Me.Label34.Font = New System.Drawing.Font("Arial Narrow", 22.2!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label34.Location = New System.Drawing.Point(29, -57)
        Me.Label34.Name = "Label34"
        Me.Label34.Size = New System.Drawing.Size(348, 35)
        Me.Label34.TabIndex = 55
        Me.Label34.Text = "MCP19117  DEMO TEST GUI"
        '
        'Controller
        '
        Me.Controller.Controls.Add(Me.TabPage1)
        Me.Controller.Location = New System.Drawing.Point(10, 11)
        Me.Controller.Name = "Controller"
        Me.Controller.SelectedIndex = 0
        Me.Controller.Size = New System.Drawing.Size(565, 660)
        Me.Controller.TabIndex = 54
        Me.Controller.Tag = "MCP19117 Flyback Standalone GUI"
        '
        'TabPage1
        '
        Me.TabPage1.Controls.Add(Me.PictureBox1)
        Me.TabPage1.Controls.Add(Me.GroupBox6)
        Me.TabPage1.Controls.Add(Me.Button1)
        Me.TabPage1.Controls.Add(Me.Button3)
        Me.TabPage1.Controls.Add(Me.Button2)
        Me.TabPage1.Controls.Add(Me.RichTextBox_Display)
        Me.TabPage1.Controls.Add(Me.GroupBox15)
        Me.TabPage1.Controls.Add(Me.GroupBox13)
        Me.TabPage1.Controls.Add(Me.UpdateController)
        Me.TabPage1.Controls.Add(Me.GroupBox5)
        Me.TabPage1.Controls.Add(Me.GroupBox1)
        Me.TabPage1.Controls.Add(Me.GroupBox4)
        Me.TabPage1.Controls.Add(Me.GroupBox3)
        Me.TabPage1.Controls.Add(Me.GroupBox2)
        Me.TabPage1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TabPage1.Location = New System.Drawing.Point(4, 22)
        Me.TabPage1.Name = "TabPage1"
        Me.TabPage1.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage1.Size = New System.Drawing.Size(557, 634)
        Me.TabPage1.TabIndex = 0
        Me.TabPage1.Text = "MCP19117 Flyback Standalone GUI"
        Me.TabPage1.UseVisualStyleBackColor = True
        '
        'PictureBox1
        '
        Me.PictureBox1.ErrorImage = CType(resources.GetObject("PictureBox1.ErrorImage"), System.Drawing.Image)
        Me.PictureBox1.Image = CType(resources.GetObject("PictureBox1.Image"), System.Drawing.Image)
        Me.PictureBox1.Location = New System.Drawing.Point(424, 542)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(117, 79)
        Me.PictureBox1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox1.TabIndex = 64
        Me.PictureBox1.TabStop = False
        '
        'GroupBox6
        '
        Me.GroupBox6.Controls.Add(Me.Switch_1)
        Me.GroupBox6.Controls.Add(Me.Switch_2)
        Me.GroupBox6.Location = New System.Drawing.Point(10, 380)
        Me.GroupBox6.Name = "GroupBox6"
        Me.GroupBox6.Size = New System.Drawing.Size(250, 49)
        Me.GroupBox6.TabIndex = 63
        Me.GroupBox6.TabStop = False
        Me.GroupBox6.Text = "Switches Enable/Disable"
        '
        'Switch_1
        '
        Me.Switch_1.AutoSize = True
        Me.Switch_1.Location = New System.Drawing.Point(34, 24)
        Me.Switch_1.Name = "Switch_1"
        Me.Switch_1.Size = New System.Drawing.Size(67, 17)
        Me.Switch_1.TabIndex = 77
        Me.Switch_1.Text = "Switch 1"
        Me.Switch_1.UseVisualStyleBackColor = True
        '
        'Switch_2
        '
        Me.Switch_2.AutoSize = True
        Me.Switch_2.Location = New System.Drawing.Point(141, 24)
        Me.Switch_2.Name = "Switch_2"
        Me.Switch_2.Size = New System.Drawing.Size(67, 17)
        Me.Switch_2.TabIndex = 76
        Me.Switch_2.Text = "Switch 2"
        Me.Switch_2.UseVisualStyleBackColor = True
        '
        'Button1
        '
        Me.Button1.BackColor = System.Drawing.Color.Red
        Me.Button1.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button1.Location = New System.Drawing.Point(392, 486)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(155, 41)
        Me.Button1.TabIndex = 62
        Me.Button1.Text = "Turn Off Drivers"
        Me.Button1.UseVisualStyleBackColor = False
        '
        'Button3
        '
        Me.Button3.Location = New System.Drawing.Point(145, 487)
        Me.Button3.Name = "Button3"
        Me.Button3.Size = New System.Drawing.Size(111, 41)
        Me.Button3.TabIndex = 61
        Me.Button3.Text = "Check for Evaluation Board"
        Me.Button3.UseVisualStyleBackColor = True
        '
        'Button2
        '
        Me.Button2.Location = New System.Drawing.Point(14, 487)
        Me.Button2.Name = "Button2"
        Me.Button2.Size = New System.Drawing.Size(125, 41)
        Me.Button2.TabIndex = 60
        Me.Button2.Text = "Initialize PICKit Serial"
        Me.Button2.UseVisualStyleBackColor = True
        '
        'RichTextBox_Display
        '
        Me.RichTextBox_Display.Location = New System.Drawing.Point(16, 543)
        Me.RichTextBox_Display.Name = "RichTextBox_Display"
        Me.RichTextBox_Display.Size = New System.Drawing.Size(402, 80)
        Me.RichTextBox_Display.TabIndex = 59
        Me.RichTextBox_Display.Text = ""
        '
        'GroupBox15
        '
        Me.GroupBox15.Controls.Add(Me.SLPCRCON_UpDown1)
        Me.GroupBox15.Controls.Add(Me.SLOPE_label)
        Me.GroupBox15.Controls.Add(Me.SDRV_label)
        Me.GroupBox15.Controls.Add(Me.PDRV_Label)
        Me.GroupBox15.Controls.Add(Me.ICOACON)
        Me.GroupBox15.Controls.Add(Me.LEB_Label)
        Me.GroupBox15.Controls.Add(Me.SDRV_DEADTIME_SETPOINTS)
        Me.GroupBox15.Controls.Add(Me.PDRV_DEADTIME_SETPOINTS)
        Me.GroupBox15.Controls.Add(Me.ICOACON_SETPOINTS)
        Me.GroupBox15.Controls.Add(Me.LEB_SETPOINTS)
        Me.GroupBox15.Controls.Add(Me.CheckBox4)
        Me.GroupBox15.Controls.Add(Me.GroupBox11)
        Me.GroupBox15.Controls.Add(Me.GroupBox10)
        Me.GroupBox15.Controls.Add(Me.Label31)
        Me.GroupBox15.Controls.Add(Me.GroupBox9)
        Me.GroupBox15.Controls.Add(Me.Label30)
        Me.GroupBox15.Controls.Add(Me.Label45)
        Me.GroupBox15.Controls.Add(Me.GroupBox8)
        Me.GroupBox15.Location = New System.Drawing.Point(269, 17)
        Me.GroupBox15.Name = "GroupBox15"
        Me.GroupBox15.Size = New System.Drawing.Size(278, 311)
        Me.GroupBox15.TabIndex = 58
        Me.GroupBox15.TabStop = False
        Me.GroupBox15.Text = "Advanced Register Update"
        '
        'SLPCRCON_UpDown1
        '
        Me.SLPCRCON_UpDown1.Hexadecimal = True
        Me.SLPCRCON_UpDown1.Location = New System.Drawing.Point(152, 93)
        Me.SLPCRCON_UpDown1.Maximum = New Decimal(New Integer() {127, 0, 0, 0})
        Me.SLPCRCON_UpDown1.Name = "SLPCRCON_UpDown1"
        Me.SLPCRCON_UpDown1.Size = New System.Drawing.Size(109, 20)
        Me.SLPCRCON_UpDown1.TabIndex = 75
        '
        'SLOPE_label
        '
        Me.SLOPE_label.AutoSize = True
        Me.SLOPE_label.Location = New System.Drawing.Point(158, 76)
        Me.SLOPE_label.Name = "SLOPE_label"
        Me.SLOPE_label.Size = New System.Drawing.Size(104, 13)
        Me.SLOPE_label.TabIndex = 74
        Me.SLOPE_label.Text = "Slope Compensation"
        '
        'SDRV_label
        '
        Me.SDRV_label.AutoSize = True
        Me.SDRV_label.Location = New System.Drawing.Point(176, 36)
        Me.SDRV_label.Name = "SDRV_label"
        Me.SDRV_label.Size = New System.Drawing.Size(85, 13)
        Me.SDRV_label.TabIndex = 73
        Me.SDRV_label.Text = "SDRV Deadtime"
        '
        'PDRV_Label
        '
        Me.PDRV_Label.AutoSize = True
        Me.PDRV_Label.Location = New System.Drawing.Point(70, 36)
        Me.PDRV_Label.Name = "PDRV_Label"
        Me.PDRV_Label.Size = New System.Drawing.Size(85, 13)
        Me.PDRV_Label.TabIndex = 73
        Me.PDRV_Label.Text = "PDRV Deadtime"
        '
        'ICOACON
        '
        Me.ICOACON.AutoSize = True
        Me.ICOACON.Location = New System.Drawing.Point(12, 76)
        Me.ICOACON.Name = "ICOACON"
        Me.ICOACON.Size = New System.Drawing.Size(99, 13)
        Me.ICOACON.TabIndex = 73
        Me.ICOACON.Text = "Input Current Offset"
        '
        'LEB_Label
        '
        Me.LEB_Label.AutoSize = True
        Me.LEB_Label.Location = New System.Drawing.Point(12, 36)
        Me.LEB_Label.Name = "LEB_Label"
        Me.LEB_Label.Size = New System.Drawing.Size(27, 13)
        Me.LEB_Label.TabIndex = 73
        Me.LEB_Label.Text = "LEB"
        '
        'SDRV_DEADTIME_SETPOINTS
        '
        Me.SDRV_DEADTIME_SETPOINTS.FormattingEnabled = True
        Me.SDRV_DEADTIME_SETPOINTS.Items.AddRange(New Object() {" 16 ns delay", " 32 ns delay", " 48 ns delay", " 64 ns delay", " 80 ns delay", " 96 ns delay", " 112 ns delay", " 128 ns delay", " 144 ns delay", " 160 ns delay", " 176 ns delay", " 192 ns delay", " 208 ns delay", " 224 ns delay", " 240 ns delay", " 256 ns delay"})
        Me.SDRV_DEADTIME_SETPOINTS.Location = New System.Drawing.Point(171, 52)
        Me.SDRV_DEADTIME_SETPOINTS.Name = "SDRV_DEADTIME_SETPOINTS"
        Me.SDRV_DEADTIME_SETPOINTS.Size = New System.Drawing.Size(95, 21)
        Me.SDRV_DEADTIME_SETPOINTS.TabIndex = 72
        '
        'PDRV_DEADTIME_SETPOINTS
        '
        Me.PDRV_DEADTIME_SETPOINTS.FormattingEnabled = True
        Me.PDRV_DEADTIME_SETPOINTS.Items.AddRange(New Object() {" 16 ns delay", " 32 ns delay", " 48 ns delay", " 64 ns delay", " 80 ns delay", " 96 ns delay", " 112 ns delay", " 128 ns delay", " 144 ns delay", " 160 ns delay", " 176 ns delay", " 192 ns delay", " 208 ns delay", " 224 ns delay", " 240 ns delay", " 256 ns delay"})
        Me.PDRV_DEADTIME_SETPOINTS.Location = New System.Drawing.Point(70, 52)
        Me.PDRV_DEADTIME_SETPOINTS.Name = "PDRV_DEADTIME_SETPOINTS"
        Me.PDRV_DEADTIME_SETPOINTS.Size = New System.Drawing.Size(94, 21)
        Me.PDRV_DEADTIME_SETPOINTS.TabIndex = 71
        '
        'ICOACON_SETPOINTS
        '
        Me.ICOACON_SETPOINTS.FormattingEnabled = True
        Me.ICOACON_SETPOINTS.Items.AddRange(New Object() {" 0mV", " 50mV", " 100mV", " 150mV", " 200mV", " 250mV", " 300mV", " 350mV", " 400mV", " 450mV", " 500mV", " 550mV", " 600mV", " 650mV", " 700mV", " 750mV"})
        Me.ICOACON_SETPOINTS.Location = New System.Drawing.Point(14, 92)
        Me.ICOACON_SETPOINTS.Name = "ICOACON_SETPOINTS"
        Me.ICOACON_SETPOINTS.Size = New System.Drawing.Size(126, 21)
        Me.ICOACON_SETPOINTS.TabIndex = 70
        '
        'LEB_SETPOINTS
        '
        Me.LEB_SETPOINTS.FormattingEnabled = True
        Me.LEB_SETPOINTS.Items.AddRange(New Object() {"0ns", "50ns", "100ns", "200ns"})
        Me.LEB_SETPOINTS.Location = New System.Drawing.Point(13, 52)
        Me.LEB_SETPOINTS.Name = "LEB_SETPOINTS"
        Me.LEB_SETPOINTS.Size = New System.Drawing.Size(51, 21)
        Me.LEB_SETPOINTS.TabIndex = 69
        '
        'CheckBox4
        '
        Me.CheckBox4.AutoSize = True
        Me.CheckBox4.Location = New System.Drawing.Point(15, 16)
        Me.CheckBox4.Name = "CheckBox4"
        Me.CheckBox4.Size = New System.Drawing.Size(80, 17)
        Me.CheckBox4.TabIndex = 67
        Me.CheckBox4.Text = "Enable Edit"
        Me.CheckBox4.UseVisualStyleBackColor = True
        '
        'GroupBox11
        '
        Me.GroupBox11.Controls.Add(Me.REG4_ADD_NumericUpDown)
        Me.GroupBox11.Controls.Add(Me.REG4_DATA_NumericUpDown)
        Me.GroupBox11.Controls.Add(Me.RadioButton7)
        Me.GroupBox11.Controls.Add(Me.Label20)
        Me.GroupBox11.Controls.Add(Me.RadioButton8)
        Me.GroupBox11.Controls.Add(Me.Label21)
        Me.GroupBox11.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.2!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox11.Location = New System.Drawing.Point(5, 263)
        Me.GroupBox11.Margin = New System.Windows.Forms.Padding(2)
        Me.GroupBox11.Name = "GroupBox11"
        Me.GroupBox11.Padding = New System.Windows.Forms.Padding(2)
        Me.GroupBox11.Size = New System.Drawing.Size(261, 41)
        Me.GroupBox11.TabIndex = 66
        Me.GroupBox11.TabStop = False
        Me.GroupBox11.Text = "Register 4"
        '
        'REG4_ADD_NumericUpDown
        '
        Me.REG4_ADD_NumericUpDown.Hexadecimal = True
        Me.REG4_ADD_NumericUpDown.Location = New System.Drawing.Point(24, 15)
        Me.REG4_ADD_NumericUpDown.Maximum = New Decimal(New Integer() {255, 0, 0, 0})
        Me.REG4_ADD_NumericUpDown.Name = "REG4_ADD_NumericUpDown"
        Me.REG4_ADD_NumericUpDown.Size = New System.Drawing.Size(50, 18)
        Me.REG4_ADD_NumericUpDown.TabIndex = 65
        '
        'REG4_DATA_NumericUpDown
        '
        Me.REG4_DATA_NumericUpDown.Hexadecimal = True
        Me.REG4_DATA_NumericUpDown.Location = New System.Drawing.Point(100, 16)
        Me.REG4_DATA_NumericUpDown.Maximum = New Decimal(New Integer() {255, 0, 0, 0})
        Me.REG4_DATA_NumericUpDown.Name = "REG4_DATA_NumericUpDown"
        Me.REG4_DATA_NumericUpDown.Size = New System.Drawing.Size(50, 18)
        Me.REG4_DATA_NumericUpDown.TabIndex = 64
        '
        'RadioButton7
        '
        Me.RadioButton7.AutoSize = True
        Me.RadioButton7.Location = New System.Drawing.Point(203, 16)
        Me.RadioButton7.Name = "RadioButton7"
        Me.RadioButton7.Size = New System.Drawing.Size(40, 17)
        Me.RadioButton7.TabIndex = 61
        Me.RadioButton7.TabStop = True
        Me.RadioButton7.Text = "2/3"
        Me.RadioButton7.UseVisualStyleBackColor = True
        '
        'Label20
        '
        Me.Label20.AutoSize = True
        Me.Label20.Location = New System.Drawing.Point(76, 21)
        Me.Label20.Name = "Label20"
        Me.Label20.Size = New System.Drawing.Size(18, 13)
        Me.Label20.TabIndex = 24
        Me.Label20.Text = "0x"
        '
        'RadioButton8
        '
        Me.RadioButton8.AutoSize = True
        Me.RadioButton8.Location = New System.Drawing.Point(156, 16)
        Me.RadioButton8.Name = "RadioButton8"
        Me.RadioButton8.Size = New System.Drawing.Size(40, 17)
        Me.RadioButton8.TabIndex = 60
        Me.RadioButton8.TabStop = True
        Me.RadioButton8.Text = "0/1"
        Me.RadioButton8.UseVisualStyleBackColor = True
        '
        'Label21
        '
        Me.Label21.AutoSize = True
        Me.Label21.Location = New System.Drawing.Point(4, 21)
        Me.Label21.Name = "Label21"
        Me.Label21.Size = New System.Drawing.Size(18, 13)
        Me.Label21.TabIndex = 25
        Me.Label21.Text = "0x"
        '
        'GroupBox10
        '
        Me.GroupBox10.Controls.Add(Me.REG3_ADD_NumericUpDown)
        Me.GroupBox10.Controls.Add(Me.REG3_DATA_NumericUpDown)
        Me.GroupBox10.Controls.Add(Me.RadioButton5)
        Me.GroupBox10.Controls.Add(Me.Label18)
        Me.GroupBox10.Controls.Add(Me.RadioButton6)
        Me.GroupBox10.Controls.Add(Me.Label19)
        Me.GroupBox10.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.2!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox10.Location = New System.Drawing.Point(5, 224)
        Me.GroupBox10.Margin = New System.Windows.Forms.Padding(2)
        Me.GroupBox10.Name = "GroupBox10"
        Me.GroupBox10.Padding = New System.Windows.Forms.Padding(2)
        Me.GroupBox10.Size = New System.Drawing.Size(261, 41)
        Me.GroupBox10.TabIndex = 65
        Me.GroupBox10.TabStop = False
        Me.GroupBox10.Text = "Register 3"
        '
        'REG3_ADD_NumericUpDown
        '
        Me.REG3_ADD_NumericUpDown.Hexadecimal = True
        Me.REG3_ADD_NumericUpDown.Location = New System.Drawing.Point(24, 18)
        Me.REG3_ADD_NumericUpDown.Maximum = New Decimal(New Integer() {255, 0, 0, 0})
        Me.REG3_ADD_NumericUpDown.Name = "REG3_ADD_NumericUpDown"
        Me.REG3_ADD_NumericUpDown.Size = New System.Drawing.Size(50, 18)
        Me.REG3_ADD_NumericUpDown.TabIndex = 63
        '
        'REG3_DATA_NumericUpDown
        '
        Me.REG3_DATA_NumericUpDown.Hexadecimal = True
        Me.REG3_DATA_NumericUpDown.Location = New System.Drawing.Point(100, 17)
        Me.REG3_DATA_NumericUpDown.Maximum = New Decimal(New Integer() {255, 0, 0, 0})
        Me.REG3_DATA_NumericUpDown.Name = "REG3_DATA_NumericUpDown"
        Me.REG3_DATA_NumericUpDown.Size = New System.Drawing.Size(50, 18)
        Me.REG3_DATA_NumericUpDown.TabIndex = 62
        '
        'RadioButton5
        '
        Me.RadioButton5.AutoSize = True
        Me.RadioButton5.Location = New System.Drawing.Point(203, 17)
        Me.RadioButton5.Name = "RadioButton5"
        Me.RadioButton5.Size = New System.Drawing.Size(40, 17)
        Me.RadioButton5.TabIndex = 61
        Me.RadioButton5.TabStop = True
        Me.RadioButton5.Text = "2/3"
        Me.RadioButton5.UseVisualStyleBackColor = True
        '
        'Label18
        '
        Me.Label18.AutoSize = True
        Me.Label18.Location = New System.Drawing.Point(76, 19)
        Me.Label18.Name = "Label18"
        Me.Label18.Size = New System.Drawing.Size(18, 13)
        Me.Label18.TabIndex = 24
        Me.Label18.Text = "0x"
        '
        'RadioButton6
        '
        Me.RadioButton6.AutoSize = True
        Me.RadioButton6.Location = New System.Drawing.Point(156, 17)
        Me.RadioButton6.Name = "RadioButton6"
        Me.RadioButton6.Size = New System.Drawing.Size(40, 17)
        Me.RadioButton6.TabIndex = 60
        Me.RadioButton6.TabStop = True
        Me.RadioButton6.Text = "0/1"
        Me.RadioButton6.UseVisualStyleBackColor = True
        '
        'Label19
        '
        Me.Label19.AutoSize = True
        Me.Label19.Location = New System.Drawing.Point(4, 21)
        Me.Label19.Name = "Label19"
        Me.Label19.Size = New System.Drawing.Size(18, 13)
        Me.Label19.TabIndex = 25
        Me.Label19.Text = "0x"
        '
        'Label31
        '
        Me.Label31.AutoSize = True
        Me.Label31.Location = New System.Drawing.Point(34, 134)
        Me.Label31.Name = "Label31"
        Me.Label31.Size = New System.Drawing.Size(45, 13)
        Me.Label31.TabIndex = 1
        Me.Label31.Text = "Address"
        '
        'GroupBox9
        '
        Me.GroupBox9.Controls.Add(Me.REG2_ADD_NumericUpDown)
        Me.GroupBox9.Controls.Add(Me.REG2_DATA_NumericUpDown)
        Me.GroupBox9.Controls.Add(Me.RadioButton3)
        Me.GroupBox9.Controls.Add(Me.Label16)
        Me.GroupBox9.Controls.Add(Me.RadioButton4)
        Me.GroupBox9.Controls.Add(Me.Label17)
        Me.GroupBox9.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.2!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox9.Location = New System.Drawing.Point(5, 186)
        Me.GroupBox9.Margin = New System.Windows.Forms.Padding(2)
        Me.GroupBox9.Name = "GroupBox9"
        Me.GroupBox9.Padding = New System.Windows.Forms.Padding(2)
        Me.GroupBox9.Size = New System.Drawing.Size(261, 41)
        Me.GroupBox9.TabIndex = 65
        Me.GroupBox9.TabStop = False
        Me.GroupBox9.Text = "Register 2"
        '
        'REG2_ADD_NumericUpDown
        '
        Me.REG2_ADD_NumericUpDown.Hexadecimal = True
        Me.REG2_ADD_NumericUpDown.Location = New System.Drawing.Point(24, 17)
        Me.REG2_ADD_NumericUpDown.Maximum = New Decimal(New Integer() {255, 0, 0, 0})
        Me.REG2_ADD_NumericUpDown.Name = "REG2_ADD_NumericUpDown"
        Me.REG2_ADD_NumericUpDown.Size = New System.Drawing.Size(50, 18)
        Me.REG2_ADD_NumericUpDown.TabIndex = 63
        '
        'REG2_DATA_NumericUpDown
        '
        Me.REG2_DATA_NumericUpDown.Hexadecimal = True
        Me.REG2_DATA_NumericUpDown.Location = New System.Drawing.Point(100, 17)
        Me.REG2_DATA_NumericUpDown.Maximum = New Decimal(New Integer() {255, 0, 0, 0})
        Me.REG2_DATA_NumericUpDown.Name = "REG2_DATA_NumericUpDown"
        Me.REG2_DATA_NumericUpDown.Size = New System.Drawing.Size(50, 18)
        Me.REG2_DATA_NumericUpDown.TabIndex = 62
        '
        'RadioButton3
        '
        Me.RadioButton3.AutoSize = True
        Me.RadioButton3.Location = New System.Drawing.Point(203, 17)
        Me.RadioButton3.Name = "RadioButton3"
        Me.RadioButton3.Size = New System.Drawing.Size(40, 17)
        Me.RadioButton3.TabIndex = 61
        Me.RadioButton3.TabStop = True
        Me.RadioButton3.Text = "2/3"
        Me.RadioButton3.UseVisualStyleBackColor = True
        '
        'Label16
        '
        Me.Label16.AutoSize = True
        Me.Label16.Location = New System.Drawing.Point(76, 23)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(18, 13)
        Me.Label16.TabIndex = 24
        Me.Label16.Text = "0x"
        '
        'RadioButton4
        '
        Me.RadioButton4.AutoSize = True
        Me.RadioButton4.Location = New System.Drawing.Point(156, 17)
        Me.RadioButton4.Name = "RadioButton4"
        Me.RadioButton4.Size = New System.Drawing.Size(40, 17)
        Me.RadioButton4.TabIndex = 60
        Me.RadioButton4.TabStop = True
        Me.RadioButton4.Text = "0/1"
        Me.RadioButton4.UseVisualStyleBackColor = True
        '
        'Label17
        '
        Me.Label17.AutoSize = True
        Me.Label17.Location = New System.Drawing.Point(4, 23)
        Me.Label17.Name = "Label17"
        Me.Label17.Size = New System.Drawing.Size(18, 13)
        Me.Label17.TabIndex = 25
        Me.Label17.Text = "0x"
        '
        'Label30
        '
        Me.Label30.AutoSize = True
        Me.Label30.Location = New System.Drawing.Point(110, 134)
        Me.Label30.Name = "Label30"
        Me.Label30.Size = New System.Drawing.Size(30, 13)
        Me.Label30.TabIndex = 1
        Me.Label30.Text = "Data"
        '
        'Label45
        '
        Me.Label45.AutoSize = True
        Me.Label45.Location = New System.Drawing.Point(171, 134)
        Me.Label45.Name = "Label45"
        Me.Label45.Size = New System.Drawing.Size(65, 13)
        Me.Label45.TabIndex = 7
        Me.Label45.Text = "Bank Select"
        '
        'GroupBox8
        '
        Me.GroupBox8.Controls.Add(Me.REG1_ADD_NumericUpDown)
        Me.GroupBox8.Controls.Add(Me.REG1_DATA_NumericUpDown)
        Me.GroupBox8.Controls.Add(Me.RadioButton1)
        Me.GroupBox8.Controls.Add(Me.Label14)
        Me.GroupBox8.Controls.Add(Me.RadioButton2)
        Me.GroupBox8.Controls.Add(Me.Label15)
        Me.GroupBox8.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.2!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox8.Location = New System.Drawing.Point(5, 147)
        Me.GroupBox8.Margin = New System.Windows.Forms.Padding(2)
        Me.GroupBox8.Name = "GroupBox8"
        Me.GroupBox8.Padding = New System.Windows.Forms.Padding(2)
        Me.GroupBox8.Size = New System.Drawing.Size(261, 41)
        Me.GroupBox8.TabIndex = 64
        Me.GroupBox8.TabStop = False
        Me.GroupBox8.Text = "Register 1"
        '
        'REG1_ADD_NumericUpDown
        '
        Me.REG1_ADD_NumericUpDown.Hexadecimal = True
        Me.REG1_ADD_NumericUpDown.Location = New System.Drawing.Point(24, 18)
        Me.REG1_ADD_NumericUpDown.Maximum = New Decimal(New Integer() {255, 0, 0, 0})
        Me.REG1_ADD_NumericUpDown.Name = "REG1_ADD_NumericUpDown"
        Me.REG1_ADD_NumericUpDown.Size = New System.Drawing.Size(50, 18)
        Me.REG1_ADD_NumericUpDown.TabIndex = 63
        '
        'REG1_DATA_NumericUpDown
        '
        Me.REG1_DATA_NumericUpDown.Hexadecimal = True
        Me.REG1_DATA_NumericUpDown.Location = New System.Drawing.Point(100, 18)
        Me.REG1_DATA_NumericUpDown.Maximum = New Decimal(New Integer() {255, 0, 0, 0})
        Me.REG1_DATA_NumericUpDown.Name = "REG1_DATA_NumericUpDown"
        Me.REG1_DATA_NumericUpDown.Size = New System.Drawing.Size(50, 18)
        Me.REG1_DATA_NumericUpDown.TabIndex = 62
        '
        'RadioButton1
        '
        Me.RadioButton1.AutoSize = True
        Me.RadioButton1.Location = New System.Drawing.Point(203, 17)
        Me.RadioButton1.Name = "RadioButton1"
        Me.RadioButton1.Size = New System.Drawing.Size(40, 17)
        Me.RadioButton1.TabIndex = 61
        Me.RadioButton1.TabStop = True
        Me.RadioButton1.Text = "2/3"
        Me.RadioButton1.UseVisualStyleBackColor = True
        '
        'Label14
        '
        Me.Label14.AutoSize = True
        Me.Label14.Location = New System.Drawing.Point(76, 21)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(18, 13)
        Me.Label14.TabIndex = 24
        Me.Label14.Text = "0x"
        '
        'RadioButton2
        '
        Me.RadioButton2.AutoSize = True
        Me.RadioButton2.Location = New System.Drawing.Point(156, 17)
        Me.RadioButton2.Name = "RadioButton2"
        Me.RadioButton2.Size = New System.Drawing.Size(40, 17)
        Me.RadioButton2.TabIndex = 60
        Me.RadioButton2.TabStop = True
        Me.RadioButton2.Text = "0/1"
        Me.RadioButton2.UseVisualStyleBackColor = True
        '
        'Label15
        '
        Me.Label15.AutoSize = True
        Me.Label15.Location = New System.Drawing.Point(4, 23)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(18, 13)
        Me.Label15.TabIndex = 25
        Me.Label15.Text = "0x"
        '
        'GroupBox13
        '
        Me.GroupBox13.Controls.Add(Me.NumericUpDown_ADD)
        Me.GroupBox13.Controls.Add(Me.NumericUpDown_DATA)
        Me.GroupBox13.Controls.Add(Me.Label39)
        Me.GroupBox13.Controls.Add(Me.Label38)
        Me.GroupBox13.Controls.Add(Me.RadioButton_BANK2_Controller)
        Me.GroupBox13.Controls.Add(Me.RadioButton_BANK0_Controller)
        Me.GroupBox13.Controls.Add(Me.Button_READ)
        Me.GroupBox13.Controls.Add(Me.Button_Write)
        Me.GroupBox13.Controls.Add(Me.Label37)
        Me.GroupBox13.Controls.Add(Me.Label36)
        Me.GroupBox13.Location = New System.Drawing.Point(269, 336)
        Me.GroupBox13.Name = "GroupBox13"
        Me.GroupBox13.Size = New System.Drawing.Size(278, 94)
        Me.GroupBox13.TabIndex = 48
        Me.GroupBox13.TabStop = False
        Me.GroupBox13.Text = "Register Online Adjust"
        '
        'NumericUpDown_ADD
        '
        Me.NumericUpDown_ADD.Hexadecimal = True
        Me.NumericUpDown_ADD.Location = New System.Drawing.Point(29, 38)
        Me.NumericUpDown_ADD.Maximum = New Decimal(New Integer() {255, 0, 0, 0})
        Me.NumericUpDown_ADD.Name = "NumericUpDown_ADD"
        Me.NumericUpDown_ADD.Size = New System.Drawing.Size(50, 20)
        Me.NumericUpDown_ADD.TabIndex = 67
        '
        'NumericUpDown_DATA
        '
        Me.NumericUpDown_DATA.Hexadecimal = True
        Me.NumericUpDown_DATA.Location = New System.Drawing.Point(105, 38)
        Me.NumericUpDown_DATA.Maximum = New Decimal(New Integer() {255, 0, 0, 0})
        Me.NumericUpDown_DATA.Name = "NumericUpDown_DATA"
        Me.NumericUpDown_DATA.Size = New System.Drawing.Size(50, 20)
        Me.NumericUpDown_DATA.TabIndex = 66
        '
        'Label39
        '
        Me.Label39.AutoSize = True
        Me.Label39.Location = New System.Drawing.Point(81, 41)
        Me.Label39.Name = "Label39"
        Me.Label39.Size = New System.Drawing.Size(18, 13)
        Me.Label39.TabIndex = 4
        Me.Label39.Text = "0x"
        '
        'Label38
        '
        Me.Label38.AutoSize = True
        Me.Label38.Location = New System.Drawing.Point(9, 42)
        Me.Label38.Name = "Label38"
        Me.Label38.Size = New System.Drawing.Size(18, 13)
        Me.Label38.TabIndex = 4
        Me.Label38.Text = "0x"
        '
        'RadioButton_BANK2_Controller
        '
        Me.RadioButton_BANK2_Controller.AutoSize = True
        Me.RadioButton_BANK2_Controller.Location = New System.Drawing.Point(179, 40)
        Me.RadioButton_BANK2_Controller.Name = "RadioButton_BANK2_Controller"
        Me.RadioButton_BANK2_Controller.Size = New System.Drawing.Size(70, 17)
        Me.RadioButton_BANK2_Controller.TabIndex = 3
        Me.RadioButton_BANK2_Controller.TabStop = True
        Me.RadioButton_BANK2_Controller.Text = "Bank 2/3"
        Me.RadioButton_BANK2_Controller.UseVisualStyleBackColor = True
        '
        'RadioButton_BANK0_Controller
        '
        Me.RadioButton_BANK0_Controller.AutoSize = True
        Me.RadioButton_BANK0_Controller.Location = New System.Drawing.Point(179, 21)
        Me.RadioButton_BANK0_Controller.Name = "RadioButton_BANK0_Controller"
        Me.RadioButton_BANK0_Controller.Size = New System.Drawing.Size(70, 17)
        Me.RadioButton_BANK0_Controller.TabIndex = 3
        Me.RadioButton_BANK0_Controller.TabStop = True
        Me.RadioButton_BANK0_Controller.Text = "Bank 0/1"
        Me.RadioButton_BANK0_Controller.UseVisualStyleBackColor = True
        '
        'Button_READ
        '
        Me.Button_READ.Location = New System.Drawing.Point(146, 64)
        Me.Button_READ.Name = "Button_READ"
        Me.Button_READ.Size = New System.Drawing.Size(126, 23)
        Me.Button_READ.TabIndex = 2
        Me.Button_READ.Text = "Read"
        Me.Button_READ.UseVisualStyleBackColor = True
        '
        'Button_Write
        '
        Me.Button_Write.Location = New System.Drawing.Point(15, 64)
        Me.Button_Write.Name = "Button_Write"
        Me.Button_Write.Size = New System.Drawing.Size(125, 23)
        Me.Button_Write.TabIndex = 2
        Me.Button_Write.Text = "Write"
        Me.Button_Write.UseVisualStyleBackColor = True
        '
        'Label37
        '
        Me.Label37.AutoSize = True
        Me.Label37.Location = New System.Drawing.Point(87, 23)
        Me.Label37.Name = "Label37"
        Me.Label37.Size = New System.Drawing.Size(30, 13)
        Me.Label37.TabIndex = 1
        Me.Label37.Text = "Data"
        '
        'Label36
        '
        Me.Label36.AutoSize = True
        Me.Label36.Location = New System.Drawing.Point(10, 23)
        Me.Label36.Name = "Label36"
        Me.Label36.Size = New System.Drawing.Size(45, 13)
        Me.Label36.TabIndex = 1
        Me.Label36.Text = "Address"
        '
        'UpdateController
        '
        Me.UpdateController.BackColor = System.Drawing.Color.Lime
        Me.UpdateController.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.UpdateController.Location = New System.Drawing.Point(265, 486)
        Me.UpdateController.Name = "UpdateController"
        Me.UpdateController.Size = New System.Drawing.Size(118, 41)
        Me.UpdateController.TabIndex = 44
        Me.UpdateController.Text = "Update "
        Me.UpdateController.UseVisualStyleBackColor = False
        '
        'GroupBox5
        '
        Me.GroupBox5.Controls.Add(Me.RadioButton_OFF)
        Me.GroupBox5.Controls.Add(Me.RadioButton_ON)
        Me.GroupBox5.Location = New System.Drawing.Point(13, 17)
        Me.GroupBox5.Name = "GroupBox5"
        Me.GroupBox5.Size = New System.Drawing.Size(250, 49)
        Me.GroupBox5.TabIndex = 37
        Me.GroupBox5.TabStop = False
        Me.GroupBox5.Text = "Drivers Enable/Disable"
        '
        'RadioButton_OFF
        '
        Me.RadioButton_OFF.AutoSize = True
        Me.RadioButton_OFF.Location = New System.Drawing.Point(154, 19)
        Me.RadioButton_OFF.Name = "RadioButton_OFF"
        Me.RadioButton_OFF.Size = New System.Drawing.Size(45, 17)
        Me.RadioButton_OFF.TabIndex = 34
        Me.RadioButton_OFF.TabStop = True
        Me.RadioButton_OFF.Text = "OFF"
        Me.RadioButton_OFF.UseVisualStyleBackColor = True
        '
        'RadioButton_ON
        '
        Me.RadioButton_ON.AutoSize = True
        Me.RadioButton_ON.Location = New System.Drawing.Point(57, 19)
        Me.RadioButton_ON.Name = "RadioButton_ON"
        Me.RadioButton_ON.Size = New System.Drawing.Size(41, 17)
        Me.RadioButton_ON.TabIndex = 34
        Me.RadioButton_ON.TabStop = True
        Me.RadioButton_ON.Text = "ON"
        Me.RadioButton_ON.UseVisualStyleBackColor = True
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.Checkbox_SYNC)
        Me.GroupBox1.Controls.Add(Me.RadioButton_QR)
        Me.GroupBox1.Controls.Add(Me.RadioButton_FF)
        Me.GroupBox1.Location = New System.Drawing.Point(13, 65)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(250, 74)
        Me.GroupBox1.TabIndex = 18
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "Operating Mode"
        '
        'Checkbox_SYNC
        '
        Me.Checkbox_SYNC.AutoSize = True
        Me.Checkbox_SYNC.Location = New System.Drawing.Point(62, 41)
        Me.Checkbox_SYNC.Name = "Checkbox_SYNC"
        Me.Checkbox_SYNC.Size = New System.Drawing.Size(137, 17)
        Me.Checkbox_SYNC.TabIndex = 18
        Me.Checkbox_SYNC.Text = "Synchronous Operation"
        Me.Checkbox_SYNC.UseVisualStyleBackColor = True
        '
        'RadioButton_QR
        '
        Me.RadioButton_QR.AutoSize = True
        Me.RadioButton_QR.Location = New System.Drawing.Point(21, 19)
        Me.RadioButton_QR.Name = "RadioButton_QR"
        Me.RadioButton_QR.Size = New System.Drawing.Size(96, 17)
        Me.RadioButton_QR.TabIndex = 17
        Me.RadioButton_QR.TabStop = True
        Me.RadioButton_QR.Text = "Quasi-resonant"
        Me.RadioButton_QR.UseVisualStyleBackColor = True
        '
        'RadioButton_FF
        '
        Me.RadioButton_FF.AutoSize = True
        Me.RadioButton_FF.Location = New System.Drawing.Point(128, 20)
        Me.RadioButton_FF.Name = "RadioButton_FF"
        Me.RadioButton_FF.Size = New System.Drawing.Size(103, 17)
        Me.RadioButton_FF.TabIndex = 16
        Me.RadioButton_FF.TabStop = True
        Me.RadioButton_FF.Text = "Fixed Frequency"
        Me.RadioButton_FF.UseVisualStyleBackColor = True
        '
        'GroupBox4
        '
        Me.GroupBox4.Controls.Add(Me.ComboBox_TESTPIN)
        Me.GroupBox4.Location = New System.Drawing.Point(13, 432)
        Me.GroupBox4.Name = "GroupBox4"
        Me.GroupBox4.Size = New System.Drawing.Size(534, 44)
        Me.GroupBox4.TabIndex = 46
        Me.GroupBox4.TabStop = False
        Me.GroupBox4.Text = "Test Pin"
        '
        'ComboBox_TESTPIN
        '
        Me.ComboBox_TESTPIN.FormattingEnabled = True
        Me.ComboBox_TESTPIN.Items.AddRange(New Object() {"QRS (Output of Desat Comparator)", "PWM_L (PWM output after monostable)", "PWM (Oscillator Output from the Micro-controller)", "TMR2EQ (When TMR2 equals PR2)", "OV (Over Voltage Comparator Output)", "VIN/15.533", "VREF (DAC Reference voltage setting current regulation level)", "OV_REF (Reference for over voltage comparator)", "VBGR (Bandgap Reference)", "Vs (Voltage proportional to VOUT)", "EA_SC (Error amp after slope compensation output)", "A2 (Secondary Current sense amplifier output)", "IP_ADJ (IP after Pedestal and offset adjust)", "IP_OFF (IP offset reference)", "VDR/n (VDR/n analog driver measurement)", "TEMP_SNS (Analog voltage representing internal temperature)", "GPA0/AN0", "GPA1/AN1", "GPA2/AN2", "GPA3/AN3", "GPB1/AN4"})
        Me.ComboBox_TESTPIN.Location = New System.Drawing.Point(10, 15)
        Me.ComboBox_TESTPIN.Name = "ComboBox_TESTPIN"
        Me.ComboBox_TESTPIN.Size = New System.Drawing.Size(514, 21)
        Me.ComboBox_TESTPIN.TabIndex = 45
        '
        'GroupBox3
        '
        Me.GroupBox3.Controls.Add(Me.CheckBox_Output_OVLO)
        Me.GroupBox3.Controls.Add(Me.CheckBox_Input_UVLO)
        Me.GroupBox3.Controls.Add(Me.CheckBox_Input_OVLO)
        Me.GroupBox3.Controls.Add(Me.Label11)
        Me.GroupBox3.Controls.Add(Me.NumericUpDown_OV)
        Me.GroupBox3.Controls.Add(Me.NumericUpDown_INUV)
        Me.GroupBox3.Controls.Add(Me.Label9)
        Me.GroupBox3.Controls.Add(Me.NumericUpDown_INOV)
        Me.GroupBox3.Controls.Add(Me.Label7)
        Me.GroupBox3.Location = New System.Drawing.Point(10, 269)
        Me.GroupBox3.Name = "GroupBox3"
        Me.GroupBox3.Size = New System.Drawing.Size(253, 105)
        Me.GroupBox3.TabIndex = 43
        Me.GroupBox3.TabStop = False
        Me.GroupBox3.Text = "Protection"
        '
        'CheckBox_Output_OVLO
        '
        Me.CheckBox_Output_OVLO.AutoSize = True
        Me.CheckBox_Output_OVLO.Location = New System.Drawing.Point(19, 80)
        Me.CheckBox_Output_OVLO.Name = "CheckBox_Output_OVLO"
        Me.CheckBox_Output_OVLO.Size = New System.Drawing.Size(126, 17)
        Me.CheckBox_Output_OVLO.TabIndex = 45
        Me.CheckBox_Output_OVLO.Text = "Enable Output OVLO"
        Me.CheckBox_Output_OVLO.UseVisualStyleBackColor = True
        '
        'CheckBox_Input_UVLO
        '
        Me.CheckBox_Input_UVLO.AutoSize = True
        Me.CheckBox_Input_UVLO.Location = New System.Drawing.Point(19, 51)
        Me.CheckBox_Input_UVLO.Name = "CheckBox_Input_UVLO"
        Me.CheckBox_Input_UVLO.Size = New System.Drawing.Size(118, 17)
        Me.CheckBox_Input_UVLO.TabIndex = 44
        Me.CheckBox_Input_UVLO.Text = "Enable Input UVLO"
        Me.CheckBox_Input_UVLO.UseVisualStyleBackColor = True
        '
        'CheckBox_Input_OVLO
        '
        Me.CheckBox_Input_OVLO.AutoSize = True
        Me.CheckBox_Input_OVLO.Location = New System.Drawing.Point(19, 21)
        Me.CheckBox_Input_OVLO.Name = "CheckBox_Input_OVLO"
        Me.CheckBox_Input_OVLO.Size = New System.Drawing.Size(118, 17)
        Me.CheckBox_Input_OVLO.TabIndex = 43
        Me.CheckBox_Input_OVLO.Text = "Enable Input OVLO"
        Me.CheckBox_Input_OVLO.UseVisualStyleBackColor = True
        '
        'Label11
        '
        Me.Label11.AutoSize = True
        Me.Label11.Location = New System.Drawing.Point(206, 81)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(14, 13)
        Me.Label11.TabIndex = 28
        Me.Label11.Text = "V"
        '
        'NumericUpDown_OV
        '
        Me.NumericUpDown_OV.Location = New System.Drawing.Point(155, 77)
        Me.NumericUpDown_OV.Maximum = New Decimal(New Integer() {60, 0, 0, 0})
        Me.NumericUpDown_OV.Name = "NumericUpDown_OV"
        Me.NumericUpDown_OV.Size = New System.Drawing.Size(50, 20)
        Me.NumericUpDown_OV.TabIndex = 28
        '
        'NumericUpDown_INUV
        '
        Me.NumericUpDown_INUV.Location = New System.Drawing.Point(155, 48)
        Me.NumericUpDown_INUV.Maximum = New Decimal(New Integer() {20, 0, 0, 0})
        Me.NumericUpDown_INUV.Minimum = New Decimal(New Integer() {4, 0, 0, 0})
        Me.NumericUpDown_INUV.Name = "NumericUpDown_INUV"
        Me.NumericUpDown_INUV.Size = New System.Drawing.Size(50, 20)
        Me.NumericUpDown_INUV.TabIndex = 40
        Me.NumericUpDown_INUV.Value = New Decimal(New Integer() {6, 0, 0, 0})
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.Location = New System.Drawing.Point(206, 52)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(14, 13)
        Me.Label9.TabIndex = 42
        Me.Label9.Text = "V"
        '
        'NumericUpDown_INOV
        '
        Me.NumericUpDown_INOV.Location = New System.Drawing.Point(155, 19)
        Me.NumericUpDown_INOV.Maximum = New Decimal(New Integer() {24, 0, 0, 0})
        Me.NumericUpDown_INOV.Minimum = New Decimal(New Integer() {9, 0, 0, 0})
        Me.NumericUpDown_INOV.Name = "NumericUpDown_INOV"
        Me.NumericUpDown_INOV.Size = New System.Drawing.Size(50, 20)
        Me.NumericUpDown_INOV.TabIndex = 37
        Me.NumericUpDown_INOV.Value = New Decimal(New Integer() {9, 0, 0, 0})
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Location = New System.Drawing.Point(207, 21)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(14, 13)
        Me.Label7.TabIndex = 39
        Me.Label7.Text = "V"
        '
        'GroupBox2
        '
        Me.GroupBox2.Controls.Add(Me.Label44)
        Me.GroupBox2.Controls.Add(Me.Label2)
        Me.GroupBox2.Controls.Add(Me.NumericUpDown_Resistor)
        Me.GroupBox2.Controls.Add(Me.NumericUpDown_FREQ)
        Me.GroupBox2.Controls.Add(Me.Label35)
        Me.GroupBox2.Controls.Add(Me.NumericUpDown_DUTY)
        Me.GroupBox2.Controls.Add(Me.NumericUpDown_Current)
        Me.GroupBox2.Controls.Add(Me.Label4)
        Me.GroupBox2.Controls.Add(Me.Current)
        Me.GroupBox2.Controls.Add(Me.Label3)
        Me.GroupBox2.Controls.Add(Me.Label5)
        Me.GroupBox2.Controls.Add(Me.Label1)
        Me.GroupBox2.Location = New System.Drawing.Point(10, 137)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(253, 133)
        Me.GroupBox2.TabIndex = 36
        Me.GroupBox2.TabStop = False
        Me.GroupBox2.Text = "Parameters"
        '
        'Label44
        '
        Me.Label44.AutoSize = True
        Me.Label44.Location = New System.Drawing.Point(211, 100)
        Me.Label44.Name = "Label44"
        Me.Label44.Size = New System.Drawing.Size(23, 13)
        Me.Label44.TabIndex = 60
        Me.Label44.Text = "mΩ"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(44, 16)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(106, 13)
        Me.Label2.TabIndex = 31
        Me.Label2.Text = "Switching Frequency"
        '
        'NumericUpDown_Resistor
        '
        Me.NumericUpDown_Resistor.Increment = New Decimal(New Integer() {10, 0, 0, 0})
        Me.NumericUpDown_Resistor.Location = New System.Drawing.Point(158, 98)
        Me.NumericUpDown_Resistor.Maximum = New Decimal(New Integer() {500, 0, 0, 0})
        Me.NumericUpDown_Resistor.Name = "NumericUpDown_Resistor"
        Me.NumericUpDown_Resistor.Size = New System.Drawing.Size(50, 20)
        Me.NumericUpDown_Resistor.TabIndex = 59
        '
        'NumericUpDown_FREQ
        '
        Me.NumericUpDown_FREQ.Increment = New Decimal(New Integer() {10, 0, 0, 0})
        Me.NumericUpDown_FREQ.Location = New System.Drawing.Point(158, 16)
        Me.NumericUpDown_FREQ.Maximum = New Decimal(New Integer() {1000, 0, 0, 0})
        Me.NumericUpDown_FREQ.Minimum = New Decimal(New Integer() {50, 0, 0, 0})
        Me.NumericUpDown_FREQ.Name = "NumericUpDown_FREQ"
        Me.NumericUpDown_FREQ.Size = New System.Drawing.Size(50, 20)
        Me.NumericUpDown_FREQ.TabIndex = 30
        Me.NumericUpDown_FREQ.Value = New Decimal(New Integer() {150, 0, 0, 0})
        '
        'Label35
        '
        Me.Label35.AutoSize = True
        Me.Label35.Location = New System.Drawing.Point(32, 99)
        Me.Label35.Name = "Label35"
        Me.Label35.Size = New System.Drawing.Size(115, 13)
        Me.Label35.TabIndex = 58
        Me.Label35.Text = "Current Sense Resistor"
        '
        'NumericUpDown_DUTY
        '
        Me.NumericUpDown_DUTY.Location = New System.Drawing.Point(158, 43)
        Me.NumericUpDown_DUTY.Name = "NumericUpDown_DUTY"
        Me.NumericUpDown_DUTY.Size = New System.Drawing.Size(50, 20)
        Me.NumericUpDown_DUTY.TabIndex = 33
        '
        'NumericUpDown_Current
        '
        Me.NumericUpDown_Current.Increment = New Decimal(New Integer() {10, 0, 0, 0})
        Me.NumericUpDown_Current.Location = New System.Drawing.Point(158, 71)
        Me.NumericUpDown_Current.Maximum = New Decimal(New Integer() {500, 0, 0, 0})
        Me.NumericUpDown_Current.Name = "NumericUpDown_Current"
        Me.NumericUpDown_Current.Size = New System.Drawing.Size(50, 20)
        Me.NumericUpDown_Current.TabIndex = 28
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Location = New System.Drawing.Point(69, 43)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(81, 13)
        Me.Label4.TabIndex = 34
        Me.Label4.Text = "Max Duty Cycle"
        '
        'Current
        '
        Me.Current.AutoSize = True
        Me.Current.Location = New System.Drawing.Point(69, 72)
        Me.Current.Name = "Current"
        Me.Current.Size = New System.Drawing.Size(76, 13)
        Me.Current.TabIndex = 27
        Me.Current.Text = "Output Current"
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Location = New System.Drawing.Point(210, 18)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(26, 13)
        Me.Label3.TabIndex = 32
        Me.Label3.Text = "kHz"
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Location = New System.Drawing.Point(214, 47)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(15, 13)
        Me.Label5.TabIndex = 35
        Me.Label5.Text = "%"
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(210, 72)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(22, 13)
        Me.Label1.TabIndex = 29
        Me.Label1.Text = "mA"
        '
        'MCP19117
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.AutoSize = True
        Me.ClientSize = New System.Drawing.Size(581, 680)
        Me.Controls.Add(Me.Label34)
        Me.Controls.Add(Me.Controller)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Margin = New System.Windows.Forms.Padding(2)
        Me.Name = "MCP19117"
        Me.Tag = ""
        Me.Text = "Zalvebex Technology"
        Me.Controller.ResumeLayout(False)
        Me.TabPage1.ResumeLayout(False)
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox6.ResumeLayout(False)
        Me.GroupBox6.PerformLayout()
        Me.GroupBox15.ResumeLayout(False)
        Me.GroupBox15.PerformLayout()
        CType(Me.SLPCRCON_UpDown1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox11.ResumeLayout(False)
        Me.GroupBox11.PerformLayout()
        CType(Me.REG4_ADD_NumericUpDown, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.REG4_DATA_NumericUpDown, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox10.ResumeLayout(False)
        Me.GroupBox10.PerformLayout()
        CType(Me.REG3_ADD_NumericUpDown, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.REG3_DATA_NumericUpDown, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox9.ResumeLayout(False)
        Me.GroupBox9.PerformLayout()
        CType(Me.REG2_ADD_NumericUpDown, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.REG2_DATA_NumericUpDown, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox8.ResumeLayout(False)
        Me.GroupBox8.PerformLayout()
        CType(Me.REG1_ADD_NumericUpDown, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.REG1_DATA_NumericUpDown, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox13.ResumeLayout(False)
        Me.GroupBox13.PerformLayout()
        CType(Me.NumericUpDown_ADD, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown_DATA, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox5.ResumeLayout(False)
        Me.GroupBox5.PerformLayout()
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        Me.GroupBox4.ResumeLayout(False)
        Me.GroupBox3.ResumeLayout(False)
        Me.GroupBox3.PerformLayout()
        CType(Me.NumericUpDown_OV, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown_INUV, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown_INOV, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox2.ResumeLayout(False)
        Me.GroupBox2.PerformLayout()
        CType(Me.NumericUpDown_Resistor, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown_FREQ, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown_DUTY, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown_Current, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents TabPage1 As System.Windows.Forms.TabPage
    Friend WithEvents UpdateController As System.Windows.Forms.Button
    Friend WithEvents GroupBox5 As System.Windows.Forms.GroupBox
    Friend WithEvents RadioButton_OFF As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton_ON As System.Windows.Forms.RadioButton
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents Checkbox_SYNC As System.Windows.Forms.CheckBox
    Friend WithEvents RadioButton_QR As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton_FF As System.Windows.Forms.RadioButton
    Friend WithEvents GroupBox4 As System.Windows.Forms.GroupBox
    Friend WithEvents ComboBox_TESTPIN As System.Windows.Forms.ComboBox
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents NumericUpDown_INUV As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents NumericUpDown_INOV As System.Windows.Forms.NumericUpDown
    Friend WithEvents GroupBox3 As System.Windows.Forms.GroupBox
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents NumericUpDown_OV As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents NumericUpDown_DUTY As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents NumericUpDown_FREQ As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents NumericUpDown_Current As System.Windows.Forms.NumericUpDown
    Friend WithEvents Current As System.Windows.Forms.Label
    Friend WithEvents GroupBox2 As System.Windows.Forms.GroupBox
    Friend WithEvents GroupBox13 As System.Windows.Forms.GroupBox
    Friend WithEvents TextBox_Controller_ADDR As System.Windows.Forms.TextBox
    Friend WithEvents TextBox_Controller_DATA As System.Windows.Forms.TextBox
    Friend WithEvents Label39 As System.Windows.Forms.Label
    Friend WithEvents Label38 As System.Windows.Forms.Label
    Friend WithEvents RadioButton_BANK2_Controller As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton_BANK0_Controller As System.Windows.Forms.RadioButton
    Friend WithEvents Button_READ As System.Windows.Forms.Button
    Friend WithEvents Button_Write As System.Windows.Forms.Button
    Friend WithEvents Label37 As System.Windows.Forms.Label
    Friend WithEvents Label36 As System.Windows.Forms.Label
    Friend WithEvents GroupBox15 As System.Windows.Forms.GroupBox
    Friend WithEvents Label45 As System.Windows.Forms.Label
    Friend WithEvents Label30 As System.Windows.Forms.Label
    Friend WithEvents Label31 As System.Windows.Forms.Label
    Friend WithEvents Label44 As System.Windows.Forms.Label
    Friend WithEvents NumericUpDown_Resistor As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label35 As System.Windows.Forms.Label
    Friend WithEvents RichTextBox_Display As System.Windows.Forms.RichTextBox
    Friend WithEvents Button3 As System.Windows.Forms.Button
    Friend WithEvents Button2 As System.Windows.Forms.Button
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents GroupBox11 As System.Windows.Forms.GroupBox
    Friend WithEvents RadioButton7 As System.Windows.Forms.RadioButton
    Friend WithEvents Label20 As System.Windows.Forms.Label
    Friend WithEvents RadioButton8 As System.Windows.Forms.RadioButton
    Friend WithEvents Label21 As System.Windows.Forms.Label
    Friend WithEvents GroupBox10 As System.Windows.Forms.GroupBox
    Friend WithEvents RadioButton5 As System.Windows.Forms.RadioButton
    Friend WithEvents Label18 As System.Windows.Forms.Label
    Friend WithEvents RadioButton6 As System.Windows.Forms.RadioButton
    Friend WithEvents Label19 As System.Windows.Forms.Label
    Friend WithEvents GroupBox9 As System.Windows.Forms.GroupBox
    Friend WithEvents RadioButton3 As System.Windows.Forms.RadioButton
    Friend WithEvents Label16 As System.Windows.Forms.Label
    Friend WithEvents RadioButton4 As System.Windows.Forms.RadioButton
    Friend WithEvents Label17 As System.Windows.Forms.Label
    Friend WithEvents GroupBox8 As System.Windows.Forms.GroupBox
    Friend WithEvents RadioButton1 As System.Windows.Forms.RadioButton
    Friend WithEvents Label14 As System.Windows.Forms.Label
    Friend WithEvents RadioButton2 As System.Windows.Forms.RadioButton
    Friend WithEvents Label15 As System.Windows.Forms.Label
    Friend WithEvents CheckBox4 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox_Output_OVLO As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox_Input_UVLO As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox_Input_OVLO As System.Windows.Forms.CheckBox
    Friend WithEvents LEB_SETPOINTS As System.Windows.Forms.ComboBox
    Friend WithEvents SDRV_DEADTIME_SETPOINTS As System.Windows.Forms.ComboBox
    Friend WithEvents PDRV_DEADTIME_SETPOINTS As System.Windows.Forms.ComboBox
    Friend WithEvents ICOACON_SETPOINTS As System.Windows.Forms.ComboBox
    Friend WithEvents SDRV_label As System.Windows.Forms.Label
    Friend WithEvents PDRV_Label As System.Windows.Forms.Label
    Friend WithEvents ICOACON As System.Windows.Forms.Label
    Friend WithEvents LEB_Label As System.Windows.Forms.Label
    Friend WithEvents SLOPE_label As System.Windows.Forms.Label
    Friend WithEvents SLPCRCON_UpDown1 As System.Windows.Forms.NumericUpDown
    Friend WithEvents REG4_ADD_NumericUpDown As System.Windows.Forms.NumericUpDown
    Friend WithEvents REG4_DATA_NumericUpDown As System.Windows.Forms.NumericUpDown
    Friend WithEvents REG3_ADD_NumericUpDown As System.Windows.Forms.NumericUpDown
    Friend WithEvents REG3_DATA_NumericUpDown As System.Windows.Forms.NumericUpDown
    Friend WithEvents REG2_ADD_NumericUpDown As System.Windows.Forms.NumericUpDown
    Friend WithEvents REG2_DATA_NumericUpDown As System.Windows.Forms.NumericUpDown
    Friend WithEvents REG1_ADD_NumericUpDown As System.Windows.Forms.NumericUpDown
    Friend WithEvents REG1_DATA_NumericUpDown As System.Windows.Forms.NumericUpDown
    Friend WithEvents NumericUpDown_DATA As System.Windows.Forms.NumericUpDown
    Friend WithEvents NumericUpDown_ADD As System.Windows.Forms.NumericUpDown
    Friend WithEvents GroupBox6 As System.Windows.Forms.GroupBox
    Friend WithEvents Switch_1 As System.Windows.Forms.CheckBox
    Friend WithEvents Switch_2 As System.Windows.Forms.CheckBox
    Private WithEvents PictureBox1 As System.Windows.Forms.PictureBox
End Class
