<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Form1
    Inherits System.Windows.Forms.Form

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

    Private components As System.ComponentModel.IContainer

    'NOTE: Der Windows Form-Designer ben鰐igt die folgende Prozedur
    'Sie kann mit dem Windows Form-Designer modifiziert werden.  
    'Das Bearbeiten mit dem Code-Editor ist nicht m鰃lich.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Form1))
        Me.Manual = New System.Windows.Forms.HScrollBar
        Me.Button1 = New System.Windows.Forms.Button
        Me.Button2 = New System.Windows.Forms.Button
        Me.Button3 = New System.Windows.Forms.Button
        Me.Button4 = New System.Windows.Forms.Button
        Me.Button5 = New System.Windows.Forms.Button
        Me.GroupBox1 = New System.Windows.Forms.GroupBox
        Me.TrackBar2 = New System.Windows.Forms.TrackBar
        Me.TrackBar1 = New System.Windows.Forms.TrackBar
        Me.Label4 = New System.Windows.Forms.Label
        Me.US = New System.Windows.Forms.TextBox
        Me.GroupBox2 = New System.Windows.Forms.GroupBox
        Me.Button7 = New System.Windows.Forms.Button
        Me.Label2 = New System.Windows.Forms.Label
        Me.Label1 = New System.Windows.Forms.Label
        Me.Step1 = New System.Windows.Forms.RadioButton
        Me.Sweep = New System.Windows.Forms.RadioButton
        Me.Button8 = New System.Windows.Forms.Button
        Me.HScrollBar1 = New System.Windows.Forms.HScrollBar
        Me.GroupBox3 = New System.Windows.Forms.GroupBox
        Me.Label3 = New System.Windows.Forms.Label
        Me.CheckBox1 = New System.Windows.Forms.CheckBox
        Me.FS_Start = New System.Windows.Forms.CheckBox
        Me.SAVE = New System.Windows.Forms.Button
        Me.Connect = New System.Windows.Forms.Button
        Me.Timer1 = New System.Windows.Forms.Timer(Me.components)
        Me.OPEN = New System.Windows.Forms.Button
        Me.connected = New System.Windows.Forms.Label
        Me.Timer4 = New System.Windows.Forms.Timer(Me.components)
        Me.Timer5 = New System.Windows.Forms.Timer(Me.components)
        Me.Timer6 = New System.Windows.Forms.Timer(Me.components)
        Me.Timer7 = New System.Windows.Forms.Timer(Me.components)
        Me.RadioButton1 = New System.Windows.Forms.RadioButton
        Me.RadioButton2 = New System.Windows.Forms.RadioButton
        Me.RadioButton3 = New System.Windows.Forms.RadioButton
        Me.RadioButton4 = New System.Windows.Forms.RadioButton
        Me.RadioButton5 = New System.Windows.Forms.RadioButton
        Me.GroupBox4 = New System.Windows.Forms.GroupBox
        Me.OpenFileDialog1 = New System.Windows.Forms.OpenFileDialog
        Me.SaveFileDialog1 = New System.Windows.Forms.SaveFileDialog
        Me.FileSystemWatcher1 = New System.IO.FileSystemWatcher
        Me.Timer8 = New System.Windows.Forms.Timer(Me.components)
        Me.Fail_Sfae = New System.Windows.Forms.CheckBox
        Me.Button6 = New System.Windows.Forms.Button
        Me.Button11 = New System.Windows.Forms.Button
        Me.Direction = New System.Windows.Forms.CheckBox
        Me.CheckBox2 = New System.Windows.Forms.CheckBox
        Me.GroupBox5 = New System.Windows.Forms.GroupBox
        Me.RadioButton11 = New System.Windows.Forms.RadioButton
        Me.RadioButton12 = New System.Windows.Forms.RadioButton
        Me.RadioButton13 = New System.Windows.Forms.RadioButton
        Me.RadioButton14 = New System.Windows.Forms.RadioButton
        Me.RadioButton15 = New System.Windows.Forms.RadioButton
        Me.RadioButton6 = New System.Windows.Forms.RadioButton
        Me.RadioButton7 = New System.Windows.Forms.RadioButton
        Me.RadioButton8 = New System.Windows.Forms.RadioButton
        Me.RadioButton9 = New System.Windows.Forms.RadioButton
        Me.RadioButton10 = New System.Windows.Forms.RadioButton
        Me.CheckBox3 = New System.Windows.Forms.CheckBox
        Me.CheckBox4 = New System.Windows.Forms.CheckBox
        Me.CheckBox5 = New System.Windows.Forms.CheckBox
        Me.GroupBox6 = New System.Windows.Forms.GroupBox
        Me.Button13 = New System.Windows.Forms.Button
        Me.Button12 = New System.Windows.Forms.Button
        Me.Label17 = New System.Windows.Forms.Label
        Me.Button9 = New System.Windows.Forms.Button
        Me.Setting = New System.Windows.Forms.CheckBox
        Me.Label16 = New System.Windows.Forms.Label
        Me.Label15 = New System.Windows.Forms.Label
        Me.Label14 = New System.Windows.Forms.Label
        Me.EPA = New System.Windows.Forms.HScrollBar
        Me.GroupBox7 = New System.Windows.Forms.GroupBox
        Me.RadioButton16 = New System.Windows.Forms.RadioButton
        Me.RadioButton17 = New System.Windows.Forms.RadioButton
        Me.RadioButton18 = New System.Windows.Forms.RadioButton
        Me.RadioButton19 = New System.Windows.Forms.RadioButton
        Me.RadioButton20 = New System.Windows.Forms.RadioButton
        Me.PictureBox1 = New System.Windows.Forms.PictureBox
        Me.GroupBox8 = New System.Windows.Forms.GroupBox
        Me.Process1 = New System.Diagnostics.Process
        Me.Timer3 = New System.Windows.Forms.Timer(Me.components)
        Me.Timer2 = New System.Windows.Forms.Timer(Me.components)
        Me.TextBox5 = New System.Windows.Forms.TextBox
        Me.RichTextBox1 = New System.Windows.Forms.RichTextBox
        Me.RichTextBox2 = New System.Windows.Forms.RichTextBox
        Me.TextBox4 = New System.Windows.Forms.TextBox
        Me.Inputvolts1 = New System.Windows.Forms.TextBox
        Me.Inputvolts2 = New System.Windows.Forms.TextBox
        Me.current1 = New System.Windows.Forms.TextBox
        Me.current2 = New System.Windows.Forms.TextBox
        Me.deg_from_neutral1 = New System.Windows.Forms.TextBox
        Me.deg_from_neutral2 = New System.Windows.Forms.TextBox
        Me.motorvolts1 = New System.Windows.Forms.TextBox
        Me.motorvolts2 = New System.Windows.Forms.TextBox
        Me.pulse_in1 = New System.Windows.Forms.TextBox
        Me.pulse_in2 = New System.Windows.Forms.TextBox
        Me.Rectifie_filtered_torque1 = New System.Windows.Forms.TextBox
        Me.Rectifie_filtered_torque2 = New System.Windows.Forms.TextBox
        Me.deg_from_mech_center1 = New System.Windows.Forms.TextBox
        Me.deg_from_mech_center2 = New System.Windows.Forms.TextBox
        Me.Servo_firmware_version1 = New System.Windows.Forms.TextBox
        Me.Servo_firmware_version2 = New System.Windows.Forms.TextBox
        Me.Encoder1 = New System.Windows.Forms.TextBox
        Me.Encoder2 = New System.Windows.Forms.TextBox
        Me.Current_accumulator1 = New System.Windows.Forms.TextBox
        Me.Current_accumulator2 = New System.Windows.Forms.TextBox
        Me.Current_accumulator3 = New System.Windows.Forms.TextBox
        Me.Current_accumulator4 = New System.Windows.Forms.TextBox
        Me.Total_travel1 = New System.Windows.Forms.TextBox
        Me.Total_travel2 = New System.Windows.Forms.TextBox
        Me.Total_travel3 = New System.Windows.Forms.TextBox
        Me.Total_travel4 = New System.Windows.Forms.TextBox
        Me.Total_hour1 = New System.Windows.Forms.TextBox
        Me.Total_hour2 = New System.Windows.Forms.TextBox
        Me.Total_hour3 = New System.Windows.Forms.TextBox
        Me.Total_hour4 = New System.Windows.Forms.TextBox
        Me.Peak_torque1 = New System.Windows.Forms.TextBox
        Me.Peak_torque2 = New System.Windows.Forms.TextBox
        Me.status = New System.Windows.Forms.TextBox
        Me.settings_from_servo1 = New System.Windows.Forms.TextBox
        Me.settings_from_servo2 = New System.Windows.Forms.TextBox
        Me.settings_from_servo3 = New System.Windows.Forms.TextBox
        Me.checksum1 = New System.Windows.Forms.TextBox
        Me.checksum2 = New System.Windows.Forms.TextBox
        Me.motorvolts = New System.Windows.Forms.TextBox
        Me.pulse_in = New System.Windows.Forms.TextBox
        Me.Rectifie_filtered_torque = New System.Windows.Forms.TextBox
        Me.deg_from_mech_center = New System.Windows.Forms.TextBox
        Me.Servo_firmware_version = New System.Windows.Forms.TextBox
        Me.Encoder = New System.Windows.Forms.TextBox
        Me.Current_accumulator = New System.Windows.Forms.TextBox
        Me.Total_travel = New System.Windows.Forms.TextBox
        Me.Total_hour = New System.Windows.Forms.TextBox
        Me.Peak_torque = New System.Windows.Forms.TextBox
        Me.checksum = New System.Windows.Forms.TextBox
        Me.TextBox2 = New System.Windows.Forms.TextBox
        Me.TextBox3 = New System.Windows.Forms.TextBox
        Me.TextBox1 = New System.Windows.Forms.TextBox
        Me.PictureBox2 = New System.Windows.Forms.PictureBox
        Me.Label5 = New System.Windows.Forms.Label
        Me.Label6 = New System.Windows.Forms.Label
        Me.Label7 = New System.Windows.Forms.Label
        Me.Label8 = New System.Windows.Forms.Label
        Me.Label9 = New System.Windows.Forms.Label
        Me.Label10 = New System.Windows.Forms.Label
        Me.Label11 = New System.Windows.Forms.Label
        Me.Label12 = New System.Windows.Forms.Label
        Me.Label13 = New System.Windows.Forms.Label
        Me.TextBox6 = New System.Windows.Forms.TextBox
        Me.Timer9 = New System.Windows.Forms.Timer(Me.components)
        Me.BackgroundWorker1 = New System.ComponentModel.BackgroundWorker
        Me.ProgressBar1 = New System.Windows.Forms.ProgressBar
        Me.Timer10 = New System.Windows.Forms.Timer(Me.components)
        Me.Timer11 = New System.Windows.Forms.Timer(Me.components)
        Me.TextBox7 = New System.Windows.Forms.TextBox
        Me.Button10 = New System.Windows.Forms.CheckBox
        Me.GroupBox1.SuspendLayout()
        CType(Me.TrackBar2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TrackBar1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox2.SuspendLayout()
        Me.GroupBox3.SuspendLayout()
        Me.GroupBox4.SuspendLayout()
        CType(Me.FileSystemWatcher1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox5.SuspendLayout()
        Me.GroupBox6.SuspendLayout()
        Me.GroupBox7.SuspendLayout()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox8.SuspendLayout()
        CType(Me.PictureBox2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'Manual
        '
        Me.Manual.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Manual.LargeChange = 50
        Me.Manual.Location = New System.Drawing.Point(39, 69)
        Me.Manual.Maximum = 2149
        Me.Manual.Minimum = 900
        Me.Manual.Name = "Manual"
        Me.Manual.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Manual.Size = New System.Drawing.Size(255, 20)
        Me.Manual.TabIndex = 1
        Me.Manual.TabStop = True
        Me.Manual.Value = 1500
        '
        'Button1
        '
        Me.Button1.AutoSize = True
        Me.Button1.Location = New System.Drawing.Point(30, 106)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(44, 22)
        Me.Button1.TabIndex = 2
        Me.Button1.Tag = ""
        Me.Button1.Text = "900"
        Me.Button1.UseVisualStyleBackColor = True
        '
        'Button2
        '
        Me.Button2.AutoSize = True
        Me.Button2.Location = New System.Drawing.Point(143, 106)
        Me.Button2.Name = "Button2"
        Me.Button2.Size = New System.Drawing.Size(44, 22)
        Me.Button2.TabIndex = 3
        Me.Button2.Text = "1500"
        Me.Button2.UseVisualStyleBackColor = True
        '
        'Button3
        '
        Me.Button3.AutoSize = True
        Me.Button3.Location = New System.Drawing.Point(259, 106)
        Me.Button3.Name = "Button3"
        Me.Button3.Size = New System.Drawing.Size(44, 22)
        Me.Button3.TabIndex = 4
        Me.Button3.Text = "2100"
        Me.Button3.UseVisualStyleBackColor = True
        '
        'Button4
        '
        Me.Button4.AutoSize = True
        Me.Button4.Location = New System.Drawing.Point(200, 106)
        Me.Button4.Name = "Button4"
        Me.Button4.Size = New System.Drawing.Size(44, 22)
        Me.Button4.TabIndex = 5
        Me.Button4.Text = "1800"
        Me.Button4.UseVisualStyleBackColor = True
        '
        'Button5
        '
        Me.Button5.AutoSize = True
        Me.Button5.Location = New System.Drawing.Point(88, 106)
        Me.Button5.Name = "Button5"
        Me.Button5.Size = New System.Drawing.Size(44, 22)
        Me.Button5.TabIndex = 6
        Me.Button5.Text = "1200"
        Me.Button5.UseVisualStyleBackColor = True
        '
        'GroupBox1
        '
        Me.GroupBox1.BackColor = System.Drawing.SystemColors.ControlLight
        Me.GroupBox1.Controls.Add(Me.Manual)
        Me.GroupBox1.Controls.Add(Me.TrackBar2)
        Me.GroupBox1.Controls.Add(Me.TrackBar1)
        Me.GroupBox1.Controls.Add(Me.Label4)
        Me.GroupBox1.Controls.Add(Me.US)
        Me.GroupBox1.Controls.Add(Me.Button5)
        Me.GroupBox1.Controls.Add(Me.Button4)
        Me.GroupBox1.Controls.Add(Me.Button3)
        Me.GroupBox1.Controls.Add(Me.Button2)
        Me.GroupBox1.Controls.Add(Me.Button1)
        Me.GroupBox1.Enabled = False
        Me.GroupBox1.Location = New System.Drawing.Point(14, 197)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(319, 133)
        Me.GroupBox1.TabIndex = 7
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "1. Manual"
        Me.GroupBox1.UseCompatibleTextRendering = True
        '
        'TrackBar2
        '
        Me.TrackBar2.LargeChange = 1
        Me.TrackBar2.Location = New System.Drawing.Point(189, 47)
        Me.TrackBar2.Maximum = 2100
        Me.TrackBar2.Minimum = 1600
        Me.TrackBar2.Name = "TrackBar2"
        Me.TrackBar2.Size = New System.Drawing.Size(114, 45)
        Me.TrackBar2.TabIndex = 13
        Me.TrackBar2.Value = 2100
        '
        'TrackBar1
        '
        Me.TrackBar1.LargeChange = 1
        Me.TrackBar1.Location = New System.Drawing.Point(30, 47)
        Me.TrackBar1.Maximum = 1400
        Me.TrackBar1.Minimum = 900
        Me.TrackBar1.Name = "TrackBar1"
        Me.TrackBar1.Size = New System.Drawing.Size(114, 45)
        Me.TrackBar1.TabIndex = 12
        Me.TrackBar1.Value = 900
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Font = New System.Drawing.Font("굴림", 27.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.Label4.ForeColor = System.Drawing.Color.MediumBlue
        Me.Label4.Location = New System.Drawing.Point(89, 11)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(105, 37)
        Me.Label4.TabIndex = 11
        Me.Label4.Text = "1500"
        '
        'US
        '
        Me.US.BackColor = System.Drawing.SystemColors.MenuBar
        Me.US.Font = New System.Drawing.Font("굴림", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.US.ForeColor = System.Drawing.SystemColors.MenuText
        Me.US.Location = New System.Drawing.Point(196, 23)
        Me.US.Name = "US"
        Me.US.Size = New System.Drawing.Size(26, 25)
        Me.US.TabIndex = 8
        Me.US.Text = "us"
        '
        'GroupBox2
        '
        Me.GroupBox2.BackColor = System.Drawing.SystemColors.ControlLight
        Me.GroupBox2.Controls.Add(Me.Button7)
        Me.GroupBox2.Controls.Add(Me.Label2)
        Me.GroupBox2.Controls.Add(Me.Label1)
        Me.GroupBox2.Controls.Add(Me.Step1)
        Me.GroupBox2.Controls.Add(Me.Sweep)
        Me.GroupBox2.Controls.Add(Me.Button8)
        Me.GroupBox2.Controls.Add(Me.HScrollBar1)
        Me.GroupBox2.Enabled = False
        Me.GroupBox2.Location = New System.Drawing.Point(14, 345)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(319, 124)
        Me.GroupBox2.TabIndex = 8
        Me.GroupBox2.TabStop = False
        Me.GroupBox2.Text = "2. Auto"
        Me.GroupBox2.UseCompatibleTextRendering = True
        '
        'Button7
        '
        Me.Button7.Location = New System.Drawing.Point(7, 94)
        Me.Button7.Name = "Button7"
        Me.Button7.Size = New System.Drawing.Size(67, 20)
        Me.Button7.TabIndex = 11
        Me.Button7.Text = "STOP"
        Me.Button7.UseVisualStyleBackColor = True
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(274, 77)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(33, 12)
        Me.Label2.TabIndex = 10
        Me.Label2.Text = "Slow"
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(87, 77)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(29, 12)
        Me.Label1.TabIndex = 9
        Me.Label1.Text = "Fast"
        '
        'Step1
        '
        Me.Step1.AutoSize = True
        Me.Step1.Location = New System.Drawing.Point(106, 29)
        Me.Step1.Name = "Step1"
        Me.Step1.Size = New System.Drawing.Size(48, 16)
        Me.Step1.TabIndex = 6
        Me.Step1.Text = "Step"
        Me.Step1.UseVisualStyleBackColor = True
        '
        'Sweep
        '
        Me.Sweep.AutoSize = True
        Me.Sweep.Checked = True
        Me.Sweep.Location = New System.Drawing.Point(19, 29)
        Me.Sweep.Name = "Sweep"
        Me.Sweep.Size = New System.Drawing.Size(62, 16)
        Me.Sweep.TabIndex = 5
        Me.Sweep.TabStop = True
        Me.Sweep.Text = "Sweep"
        Me.Sweep.UseVisualStyleBackColor = True
        '
        'Button8
        '
        Me.Button8.Location = New System.Drawing.Point(7, 69)
        Me.Button8.Name = "Button8"
        Me.Button8.Size = New System.Drawing.Size(67, 20)
        Me.Button8.TabIndex = 4
        Me.Button8.Text = "START"
        Me.Button8.UseVisualStyleBackColor = True
        '
        'HScrollBar1
        '
        Me.HScrollBar1.AllowDrop = True
        Me.HScrollBar1.Cursor = System.Windows.Forms.Cursors.Hand
        Me.HScrollBar1.Location = New System.Drawing.Point(89, 89)
        Me.HScrollBar1.Maximum = 2000
        Me.HScrollBar1.Minimum = 500
        Me.HScrollBar1.Name = "HScrollBar1"
        Me.HScrollBar1.Size = New System.Drawing.Size(214, 20)
        Me.HScrollBar1.TabIndex = 1
        Me.HScrollBar1.TabStop = True
        Me.HScrollBar1.Value = 1250
        '
        'GroupBox3
        '
        Me.GroupBox3.BackColor = System.Drawing.SystemColors.ControlLight
        Me.GroupBox3.Controls.Add(Me.Label3)
        Me.GroupBox3.Controls.Add(Me.CheckBox1)
        Me.GroupBox3.Controls.Add(Me.FS_Start)
        Me.GroupBox3.Enabled = False
        Me.GroupBox3.Location = New System.Drawing.Point(14, 485)
        Me.GroupBox3.Name = "GroupBox3"
        Me.GroupBox3.Size = New System.Drawing.Size(319, 84)
        Me.GroupBox3.TabIndex = 11
        Me.GroupBox3.TabStop = False
        Me.GroupBox3.Text = "3. Fail Safe Test"
        Me.GroupBox3.UseCompatibleTextRendering = True
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Font = New System.Drawing.Font("굴림", 27.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.Label3.Location = New System.Drawing.Point(161, 17)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(38, 37)
        Me.Label3.TabIndex = 10
        Me.Label3.Text = "0"
        '
        'CheckBox1
        '
        Me.CheckBox1.Appearance = System.Windows.Forms.Appearance.Button
        Me.CheckBox1.AutoSize = True
        Me.CheckBox1.Location = New System.Drawing.Point(21, 52)
        Me.CheckBox1.Name = "CheckBox1"
        Me.CheckBox1.Size = New System.Drawing.Size(81, 22)
        Me.CheckBox1.TabIndex = 78
        Me.CheckBox1.Text = "FS-Position"
        Me.CheckBox1.UseVisualStyleBackColor = True
        '
        'FS_Start
        '
        Me.FS_Start.Appearance = System.Windows.Forms.Appearance.Button
        Me.FS_Start.AutoSize = True
        Me.FS_Start.Location = New System.Drawing.Point(30, 25)
        Me.FS_Start.Name = "FS_Start"
        Me.FS_Start.Size = New System.Drawing.Size(61, 22)
        Me.FS_Start.TabIndex = 75
        Me.FS_Start.Text = "FS_Start"
        Me.FS_Start.UseVisualStyleBackColor = True
        '
        'SAVE
        '
        Me.SAVE.Enabled = False
        Me.SAVE.Location = New System.Drawing.Point(48, 91)
        Me.SAVE.Name = "SAVE"
        Me.SAVE.Size = New System.Drawing.Size(99, 38)
        Me.SAVE.TabIndex = 12
        Me.SAVE.Text = "SAVE"
        Me.SAVE.UseVisualStyleBackColor = True
        '
        'Connect
        '
        Me.Connect.Location = New System.Drawing.Point(48, 42)
        Me.Connect.Name = "Connect"
        Me.Connect.Size = New System.Drawing.Size(99, 38)
        Me.Connect.TabIndex = 52
        Me.Connect.Text = "Connect"
        Me.Connect.UseVisualStyleBackColor = True
        '
        'Timer1
        '
        Me.Timer1.Interval = 120
        '
        'OPEN
        '
        Me.OPEN.Enabled = False
        Me.OPEN.Location = New System.Drawing.Point(163, 91)
        Me.OPEN.Name = "OPEN"
        Me.OPEN.Size = New System.Drawing.Size(99, 38)
        Me.OPEN.TabIndex = 55
        Me.OPEN.Text = "OPEN"
        Me.OPEN.UseVisualStyleBackColor = True
        '
        'connected
        '
        Me.connected.AutoSize = True
        Me.connected.Font = New System.Drawing.Font("굴림", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.connected.ForeColor = System.Drawing.Color.Red
        Me.connected.Location = New System.Drawing.Point(14, 147)
        Me.connected.Name = "connected"
        Me.connected.Size = New System.Drawing.Size(144, 19)
        Me.connected.TabIndex = 56
        Me.connected.Text = "Not Connected"
        '
        'Timer4
        '
        Me.Timer4.Interval = 500
        '
        'Timer6
        '
        Me.Timer6.Interval = 10
        '
        'Timer7
        '
        Me.Timer7.Interval = 300
        '
        'RadioButton1
        '
        Me.RadioButton1.AutoSize = True
        Me.RadioButton1.Location = New System.Drawing.Point(12, 29)
        Me.RadioButton1.Name = "RadioButton1"
        Me.RadioButton1.Size = New System.Drawing.Size(45, 16)
        Me.RadioButton1.TabIndex = 71
        Me.RadioButton1.TabStop = True
        Me.RadioButton1.Text = "20%"
        Me.RadioButton1.UseVisualStyleBackColor = True
        '
        'RadioButton2
        '
        Me.RadioButton2.AutoSize = True
        Me.RadioButton2.Location = New System.Drawing.Point(76, 29)
        Me.RadioButton2.Name = "RadioButton2"
        Me.RadioButton2.Size = New System.Drawing.Size(45, 16)
        Me.RadioButton2.TabIndex = 72
        Me.RadioButton2.TabStop = True
        Me.RadioButton2.Text = "40%"
        Me.RadioButton2.UseVisualStyleBackColor = True
        '
        'RadioButton3
        '
        Me.RadioButton3.AutoSize = True
        Me.RadioButton3.Location = New System.Drawing.Point(145, 29)
        Me.RadioButton3.Name = "RadioButton3"
        Me.RadioButton3.Size = New System.Drawing.Size(45, 16)
        Me.RadioButton3.TabIndex = 73
        Me.RadioButton3.TabStop = True
        Me.RadioButton3.Text = "60%"
        Me.RadioButton3.UseVisualStyleBackColor = True
        '
        'RadioButton4
        '
        Me.RadioButton4.AutoSize = True
        Me.RadioButton4.Location = New System.Drawing.Point(202, 29)
        Me.RadioButton4.Name = "RadioButton4"
        Me.RadioButton4.Size = New System.Drawing.Size(45, 16)
        Me.RadioButton4.TabIndex = 74
        Me.RadioButton4.TabStop = True
        Me.RadioButton4.Text = "80%"
        Me.RadioButton4.UseVisualStyleBackColor = True
        '
        'RadioButton5
        '
        Me.RadioButton5.AutoSize = True
        Me.RadioButton5.Location = New System.Drawing.Point(254, 29)
        Me.RadioButton5.Name = "RadioButton5"
        Me.RadioButton5.Size = New System.Drawing.Size(51, 16)
        Me.RadioButton5.TabIndex = 75
        Me.RadioButton5.TabStop = True
        Me.RadioButton5.Text = "100%"
        Me.RadioButton5.UseVisualStyleBackColor = True
        '
        'GroupBox4
        '
        Me.GroupBox4.BackColor = System.Drawing.SystemColors.ControlLight
        Me.GroupBox4.Controls.Add(Me.RadioButton1)
        Me.GroupBox4.Controls.Add(Me.RadioButton5)
        Me.GroupBox4.Controls.Add(Me.RadioButton2)
        Me.GroupBox4.Controls.Add(Me.RadioButton4)
        Me.GroupBox4.Controls.Add(Me.RadioButton3)
        Me.GroupBox4.Enabled = False
        Me.GroupBox4.Location = New System.Drawing.Point(343, 571)
        Me.GroupBox4.Name = "GroupBox4"
        Me.GroupBox4.Size = New System.Drawing.Size(319, 58)
        Me.GroupBox4.TabIndex = 12
        Me.GroupBox4.TabStop = False
        Me.GroupBox4.Text = "5. Soft Start "
        Me.GroupBox4.UseCompatibleTextRendering = True
        '
        'OpenFileDialog1
        '
        Me.OpenFileDialog1.FileName = "OpenFileDialog1"
        '
        'FileSystemWatcher1
        '
        Me.FileSystemWatcher1.EnableRaisingEvents = True
        Me.FileSystemWatcher1.SynchronizingObject = Me
        '
        'Timer8
        '
        Me.Timer8.Interval = 40
        '
        'Fail_Sfae
        '
        Me.Fail_Sfae.Appearance = System.Windows.Forms.Appearance.Button
        Me.Fail_Sfae.Location = New System.Drawing.Point(51, 32)
        Me.Fail_Sfae.Name = "Fail_Sfae"
        Me.Fail_Sfae.Size = New System.Drawing.Size(70, 31)
        Me.Fail_Sfae.TabIndex = 74
        Me.Fail_Sfae.Text = "Fail_Safe"
        Me.Fail_Sfae.UseVisualStyleBackColor = True
        '
        'Button6
        '
        Me.Button6.Enabled = False
        Me.Button6.Location = New System.Drawing.Point(44, 581)
        Me.Button6.Name = "Button6"
        Me.Button6.Size = New System.Drawing.Size(133, 48)
        Me.Button6.TabIndex = 79
        Me.Button6.Text = "Write All"
        Me.Button6.UseVisualStyleBackColor = True
        '
        'Button11
        '
        Me.Button11.Enabled = False
        Me.Button11.Location = New System.Drawing.Point(188, 581)
        Me.Button11.Name = "Button11"
        Me.Button11.Size = New System.Drawing.Size(129, 48)
        Me.Button11.TabIndex = 82
        Me.Button11.Text = "Read Servo"
        Me.Button11.UseVisualStyleBackColor = True
        '
        'Direction
        '
        Me.Direction.Appearance = System.Windows.Forms.Appearance.Button
        Me.Direction.Checked = True
        Me.Direction.CheckState = System.Windows.Forms.CheckState.Checked
        Me.Direction.Location = New System.Drawing.Point(190, 32)
        Me.Direction.Name = "Direction"
        Me.Direction.Size = New System.Drawing.Size(77, 31)
        Me.Direction.TabIndex = 83
        Me.Direction.Tag = ""
        Me.Direction.Text = "CW"
        Me.Direction.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Direction.UseVisualStyleBackColor = True
        '
        'CheckBox2
        '
        Me.CheckBox2.Appearance = System.Windows.Forms.Appearance.Button
        Me.CheckBox2.Location = New System.Drawing.Point(786, 153)
        Me.CheckBox2.Name = "CheckBox2"
        Me.CheckBox2.Size = New System.Drawing.Size(66, 22)
        Me.CheckBox2.TabIndex = 84
        Me.CheckBox2.Text = "Nomal"
        Me.CheckBox2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.CheckBox2.UseVisualStyleBackColor = True
        Me.CheckBox2.Visible = False
        '
        'GroupBox5
        '
        Me.GroupBox5.BackColor = System.Drawing.SystemColors.ControlLight
        Me.GroupBox5.Controls.Add(Me.RadioButton11)
        Me.GroupBox5.Controls.Add(Me.RadioButton12)
        Me.GroupBox5.Controls.Add(Me.RadioButton13)
        Me.GroupBox5.Controls.Add(Me.RadioButton14)
        Me.GroupBox5.Controls.Add(Me.RadioButton15)
        Me.GroupBox5.Controls.Add(Me.RadioButton6)
        Me.GroupBox5.Controls.Add(Me.RadioButton7)
        Me.GroupBox5.Controls.Add(Me.RadioButton8)
        Me.GroupBox5.Controls.Add(Me.RadioButton9)
        Me.GroupBox5.Controls.Add(Me.RadioButton10)
        Me.GroupBox5.Enabled = False
        Me.GroupBox5.Location = New System.Drawing.Point(343, 292)
        Me.GroupBox5.Name = "GroupBox5"
        Me.GroupBox5.Size = New System.Drawing.Size(319, 70)
        Me.GroupBox5.TabIndex = 85
        Me.GroupBox5.TabStop = False
        Me.GroupBox5.Text = "2. Speed"
        Me.GroupBox5.UseCompatibleTextRendering = True
        '
        'RadioButton11
        '
        Me.RadioButton11.AutoSize = True
        Me.RadioButton11.Location = New System.Drawing.Point(12, 45)
        Me.RadioButton11.Name = "RadioButton11"
        Me.RadioButton11.Size = New System.Drawing.Size(45, 16)
        Me.RadioButton11.TabIndex = 76
        Me.RadioButton11.TabStop = True
        Me.RadioButton11.Text = "60%"
        Me.RadioButton11.UseVisualStyleBackColor = True
        '
        'RadioButton12
        '
        Me.RadioButton12.AutoSize = True
        Me.RadioButton12.Location = New System.Drawing.Point(63, 45)
        Me.RadioButton12.Name = "RadioButton12"
        Me.RadioButton12.Size = New System.Drawing.Size(45, 16)
        Me.RadioButton12.TabIndex = 80
        Me.RadioButton12.TabStop = True
        Me.RadioButton12.Text = "70%"
        Me.RadioButton12.UseVisualStyleBackColor = True
        '
        'RadioButton13
        '
        Me.RadioButton13.AutoSize = True
        Me.RadioButton13.Location = New System.Drawing.Point(120, 45)
        Me.RadioButton13.Name = "RadioButton13"
        Me.RadioButton13.Size = New System.Drawing.Size(45, 16)
        Me.RadioButton13.TabIndex = 77
        Me.RadioButton13.TabStop = True
        Me.RadioButton13.Text = "80%"
        Me.RadioButton13.UseVisualStyleBackColor = True
        '
        'RadioButton14
        '
        Me.RadioButton14.AutoSize = True
        Me.RadioButton14.Location = New System.Drawing.Point(171, 45)
        Me.RadioButton14.Name = "RadioButton14"
        Me.RadioButton14.Size = New System.Drawing.Size(45, 16)
        Me.RadioButton14.TabIndex = 79
        Me.RadioButton14.TabStop = True
        Me.RadioButton14.Text = "90%"
        Me.RadioButton14.UseVisualStyleBackColor = True
        '
        'RadioButton15
        '
        Me.RadioButton15.AutoSize = True
        Me.RadioButton15.Location = New System.Drawing.Point(222, 45)
        Me.RadioButton15.Name = "RadioButton15"
        Me.RadioButton15.Size = New System.Drawing.Size(51, 16)
        Me.RadioButton15.TabIndex = 78
        Me.RadioButton15.TabStop = True
        Me.RadioButton15.Text = "100%"
        Me.RadioButton15.UseVisualStyleBackColor = True
        '
        'RadioButton6
        '
        Me.RadioButton6.AutoSize = True
        Me.RadioButton6.Location = New System.Drawing.Point(12, 22)
        Me.RadioButton6.Name = "RadioButton6"
        Me.RadioButton6.Size = New System.Drawing.Size(45, 16)
        Me.RadioButton6.TabIndex = 71
        Me.RadioButton6.TabStop = True
        Me.RadioButton6.Text = "10%"
        Me.RadioButton6.UseVisualStyleBackColor = True
        '
        'RadioButton7
        '
        Me.RadioButton7.AutoSize = True
        Me.RadioButton7.Location = New System.Drawing.Point(63, 22)
        Me.RadioButton7.Name = "RadioButton7"
        Me.RadioButton7.Size = New System.Drawing.Size(45, 16)
        Me.RadioButton7.TabIndex = 75
        Me.RadioButton7.TabStop = True
        Me.RadioButton7.Text = "20%"
        Me.RadioButton7.UseVisualStyleBackColor = True
        '
        'RadioButton8
        '
        Me.RadioButton8.AutoSize = True
        Me.RadioButton8.Location = New System.Drawing.Point(120, 22)
        Me.RadioButton8.Name = "RadioButton8"
        Me.RadioButton8.Size = New System.Drawing.Size(45, 16)
        Me.RadioButton8.TabIndex = 72
        Me.RadioButton8.TabStop = True
        Me.RadioButton8.Text = "30%"
        Me.RadioButton8.UseVisualStyleBackColor = True
        '
        'RadioButton9
        '
        Me.RadioButton9.AutoSize = True
        Me.RadioButton9.Location = New System.Drawing.Point(171, 22)
        Me.RadioButton9.Name = "RadioButton9"
        Me.RadioButton9.Size = New System.Drawing.Size(45, 16)
        Me.RadioButton9.TabIndex = 74
        Me.RadioButton9.TabStop = True
        Me.RadioButton9.Text = "40%"
        Me.RadioButton9.UseVisualStyleBackColor = True
        '
        'RadioButton10
        '
        Me.RadioButton10.AutoSize = True
        Me.RadioButton10.Location = New System.Drawing.Point(222, 22)
        Me.RadioButton10.Name = "RadioButton10"
        Me.RadioButton10.Size = New System.Drawing.Size(45, 16)
        Me.RadioButton10.TabIndex = 73
        Me.RadioButton10.TabStop = True
        Me.RadioButton10.Text = "50%"
        Me.RadioButton10.UseVisualStyleBackColor = True
        '
        'CheckBox3
        '
        Me.CheckBox3.Appearance = System.Windows.Forms.Appearance.Button
        Me.CheckBox3.AutoSize = True
        Me.CheckBox3.Enabled = False
        Me.CheckBox3.Location = New System.Drawing.Point(798, 47)
        Me.CheckBox3.Name = "CheckBox3"
        Me.CheckBox3.Size = New System.Drawing.Size(35, 22)
        Me.CheckBox3.TabIndex = 86
        Me.CheckBox3.Text = "Left"
        Me.CheckBox3.UseVisualStyleBackColor = True
        Me.CheckBox3.Visible = False
        '
        'CheckBox4
        '
        Me.CheckBox4.Appearance = System.Windows.Forms.Appearance.Button
        Me.CheckBox4.AutoSize = True
        Me.CheckBox4.Enabled = False
        Me.CheckBox4.Location = New System.Drawing.Point(798, 91)
        Me.CheckBox4.Name = "CheckBox4"
        Me.CheckBox4.Size = New System.Drawing.Size(52, 22)
        Me.CheckBox4.TabIndex = 87
        Me.CheckBox4.Text = "Center"
        Me.CheckBox4.UseVisualStyleBackColor = True
        Me.CheckBox4.Visible = False
        '
        'CheckBox5
        '
        Me.CheckBox5.Appearance = System.Windows.Forms.Appearance.Button
        Me.CheckBox5.AutoSize = True
        Me.CheckBox5.Enabled = False
        Me.CheckBox5.Location = New System.Drawing.Point(798, 119)
        Me.CheckBox5.Name = "CheckBox5"
        Me.CheckBox5.Size = New System.Drawing.Size(43, 22)
        Me.CheckBox5.TabIndex = 88
        Me.CheckBox5.Text = "Right"
        Me.CheckBox5.UseVisualStyleBackColor = True
        Me.CheckBox5.Visible = False
        '
        'GroupBox6
        '
        Me.GroupBox6.BackColor = System.Drawing.SystemColors.ControlLight
        Me.GroupBox6.Controls.Add(Me.Button13)
        Me.GroupBox6.Controls.Add(Me.Button12)
        Me.GroupBox6.Controls.Add(Me.Label17)
        Me.GroupBox6.Controls.Add(Me.Button9)
        Me.GroupBox6.Controls.Add(Me.Setting)
        Me.GroupBox6.Controls.Add(Me.Label16)
        Me.GroupBox6.Controls.Add(Me.Label15)
        Me.GroupBox6.Controls.Add(Me.Label14)
        Me.GroupBox6.Controls.Add(Me.EPA)
        Me.GroupBox6.Enabled = False
        Me.GroupBox6.Location = New System.Drawing.Point(343, 377)
        Me.GroupBox6.Name = "GroupBox6"
        Me.GroupBox6.Size = New System.Drawing.Size(319, 109)
        Me.GroupBox6.TabIndex = 89
        Me.GroupBox6.TabStop = False
        Me.GroupBox6.Text = "3. EPA"
        Me.GroupBox6.UseCompatibleTextRendering = True
        '
        'Button13
        '
        Me.Button13.Enabled = False
        Me.Button13.Location = New System.Drawing.Point(264, 80)
        Me.Button13.Name = "Button13"
        Me.Button13.Size = New System.Drawing.Size(49, 20)
        Me.Button13.TabIndex = 111
        Me.Button13.Text = "SKIP"
        Me.Button13.UseVisualStyleBackColor = True
        '
        'Button12
        '
        Me.Button12.AutoSize = True
        Me.Button12.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Button12.Enabled = False
        Me.Button12.Location = New System.Drawing.Point(201, 3)
        Me.Button12.Name = "Button12"
        Me.Button12.Size = New System.Drawing.Size(83, 22)
        Me.Button12.TabIndex = 110
        Me.Button12.Text = "EPA_Reset"
        Me.Button12.UseVisualStyleBackColor = False
        '
        'Label17
        '
        Me.Label17.AutoSize = True
        Me.Label17.Font = New System.Drawing.Font("굴림", 12.0!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Underline), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.Label17.ForeColor = System.Drawing.Color.Red
        Me.Label17.Location = New System.Drawing.Point(119, 84)
        Me.Label17.Name = "Label17"
        Me.Label17.Size = New System.Drawing.Size(75, 16)
        Me.Label17.TabIndex = 109
        Me.Label17.Text = "CENTER"
        '
        'Button9
        '
        Me.Button9.Enabled = False
        Me.Button9.Location = New System.Drawing.Point(212, 80)
        Me.Button9.Name = "Button9"
        Me.Button9.Size = New System.Drawing.Size(49, 20)
        Me.Button9.TabIndex = 108
        Me.Button9.Text = "OK"
        Me.Button9.UseVisualStyleBackColor = True
        '
        'Setting
        '
        Me.Setting.AutoSize = True
        Me.Setting.Location = New System.Drawing.Point(23, 85)
        Me.Setting.Name = "Setting"
        Me.Setting.Size = New System.Drawing.Size(62, 16)
        Me.Setting.TabIndex = 107
        Me.Setting.Text = "Setting"
        Me.Setting.UseVisualStyleBackColor = True
        '
        'Label16
        '
        Me.Label16.Font = New System.Drawing.Font("굴림", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.Label16.ForeColor = System.Drawing.Color.Red
        Me.Label16.Location = New System.Drawing.Point(131, 54)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(58, 13)
        Me.Label16.TabIndex = 106
        Me.Label16.Text = "CENTER"
        Me.Label16.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label15
        '
        Me.Label15.AutoSize = True
        Me.Label15.Font = New System.Drawing.Font("굴림", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.Label15.Location = New System.Drawing.Point(245, 57)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(46, 13)
        Me.Label15.TabIndex = 105
        Me.Label15.Text = "RIGHT"
        Me.Label15.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label14
        '
        Me.Label14.AutoSize = True
        Me.Label14.Font = New System.Drawing.Font("굴림", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.Label14.Location = New System.Drawing.Point(29, 56)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(37, 13)
        Me.Label14.TabIndex = 104
        Me.Label14.Text = "LEFT"
        Me.Label14.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'EPA
        '
        Me.EPA.Cursor = System.Windows.Forms.Cursors.Hand
        Me.EPA.Enabled = False
        Me.EPA.LargeChange = 50
        Me.EPA.Location = New System.Drawing.Point(32, 28)
        Me.EPA.Maximum = 2149
        Me.EPA.Minimum = 900
        Me.EPA.Name = "EPA"
        Me.EPA.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.EPA.Size = New System.Drawing.Size(255, 20)
        Me.EPA.TabIndex = 89
        Me.EPA.TabStop = True
        Me.EPA.Value = 1500
        '
        'GroupBox7
        '
        Me.GroupBox7.BackColor = System.Drawing.SystemColors.ControlLight
        Me.GroupBox7.Controls.Add(Me.RadioButton16)
        Me.GroupBox7.Controls.Add(Me.RadioButton17)
        Me.GroupBox7.Controls.Add(Me.RadioButton18)
        Me.GroupBox7.Controls.Add(Me.RadioButton19)
        Me.GroupBox7.Controls.Add(Me.RadioButton20)
        Me.GroupBox7.Enabled = False
        Me.GroupBox7.Location = New System.Drawing.Point(343, 501)
        Me.GroupBox7.Name = "GroupBox7"
        Me.GroupBox7.Size = New System.Drawing.Size(319, 58)
        Me.GroupBox7.TabIndex = 90
        Me.GroupBox7.TabStop = False
        Me.GroupBox7.Text = "4. Dead Band Width(Resolution)"
        Me.GroupBox7.UseCompatibleTextRendering = True
        '
        'RadioButton16
        '
        Me.RadioButton16.AutoSize = True
        Me.RadioButton16.Location = New System.Drawing.Point(12, 29)
        Me.RadioButton16.Name = "RadioButton16"
        Me.RadioButton16.Size = New System.Drawing.Size(29, 16)
        Me.RadioButton16.TabIndex = 71
        Me.RadioButton16.TabStop = True
        Me.RadioButton16.Text = "1"
        Me.RadioButton16.UseVisualStyleBackColor = True
        '
        'RadioButton17
        '
        Me.RadioButton17.AutoSize = True
        Me.RadioButton17.Location = New System.Drawing.Point(254, 29)
        Me.RadioButton17.Name = "RadioButton17"
        Me.RadioButton17.Size = New System.Drawing.Size(29, 16)
        Me.RadioButton17.TabIndex = 75
        Me.RadioButton17.TabStop = True
        Me.RadioButton17.Text = "5"
        Me.RadioButton17.UseVisualStyleBackColor = True
        '
        'RadioButton18
        '
        Me.RadioButton18.AutoSize = True
        Me.RadioButton18.Location = New System.Drawing.Point(76, 29)
        Me.RadioButton18.Name = "RadioButton18"
        Me.RadioButton18.Size = New System.Drawing.Size(29, 16)
        Me.RadioButton18.TabIndex = 72
        Me.RadioButton18.TabStop = True
        Me.RadioButton18.Text = "2"
        Me.RadioButton18.UseVisualStyleBackColor = True
        '
        'RadioButton19
        '
        Me.RadioButton19.AutoSize = True
        Me.RadioButton19.Location = New System.Drawing.Point(202, 29)
        Me.RadioButton19.Name = "RadioButton19"
        Me.RadioButton19.Size = New System.Drawing.Size(29, 16)
        Me.RadioButton19.TabIndex = 74
        Me.RadioButton19.TabStop = True
        Me.RadioButton19.Text = "4"
        Me.RadioButton19.UseVisualStyleBackColor = True
        '
        'RadioButton20
        '
        Me.RadioButton20.AutoSize = True
        Me.RadioButton20.Location = New System.Drawing.Point(145, 29)
        Me.RadioButton20.Name = "RadioButton20"
        Me.RadioButton20.Size = New System.Drawing.Size(29, 16)
        Me.RadioButton20.TabIndex = 73
        Me.RadioButton20.TabStop = True
        Me.RadioButton20.Text = "3"
        Me.RadioButton20.UseVisualStyleBackColor = True
        '
        'PictureBox1
        '
        Me.PictureBox1.Image = CType(resources.GetObject("PictureBox1.Image"), System.Drawing.Image)
        Me.PictureBox1.InitialImage = Nothing
        Me.PictureBox1.Location = New System.Drawing.Point(305, 27)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(148, 47)
        Me.PictureBox1.TabIndex = 91
        Me.PictureBox1.TabStop = False
        '
        'GroupBox8
        '
        Me.GroupBox8.BackColor = System.Drawing.SystemColors.ControlLight
        Me.GroupBox8.Controls.Add(Me.Fail_Sfae)
        Me.GroupBox8.Controls.Add(Me.Direction)
        Me.GroupBox8.Enabled = False
        Me.GroupBox8.Location = New System.Drawing.Point(343, 199)
        Me.GroupBox8.Name = "GroupBox8"
        Me.GroupBox8.Size = New System.Drawing.Size(319, 81)
        Me.GroupBox8.TabIndex = 92
        Me.GroupBox8.TabStop = False
        Me.GroupBox8.Text = "1. Program"
        Me.GroupBox8.UseCompatibleTextRendering = True
        '
        'Process1
        '
        Me.Process1.StartInfo.Domain = ""
        Me.Process1.StartInfo.LoadUserProfile = False
        Me.Process1.StartInfo.Password = Nothing
        Me.Process1.StartInfo.StandardErrorEncoding = Nothing
        Me.Process1.StartInfo.StandardOutputEncoding = Nothing
        Me.Process1.StartInfo.UserName = ""
        Me.Process1.SynchronizingObject = Me
        '
        'Timer3
        '
        Me.Timer3.Interval = 1000
        '
        'Timer2
        '
        Me.Timer2.Interval = 500
        '
        'TextBox5
        '
        Me.TextBox5.Location = New System.Drawing.Point(18, 59)
        Me.TextBox5.Name = "TextBox5"
        Me.TextBox5.Size = New System.Drawing.Size(26, 21)
        Me.TextBox5.TabIndex = 93
        Me.TextBox5.Visible = False
        '
        'RichTextBox1
        '
        Me.RichTextBox1.Enabled = False
        Me.RichTextBox1.Location = New System.Drawing.Point(1202, 234)
        Me.RichTextBox1.Name = "RichTextBox1"
        Me.RichTextBox1.Size = New System.Drawing.Size(115, 318)
        Me.RichTextBox1.TabIndex = 71
        Me.RichTextBox1.Text = ""
        Me.RichTextBox1.Visible = False
        '
        'RichTextBox2
        '
        Me.RichTextBox2.Enabled = False
        Me.RichTextBox2.Location = New System.Drawing.Point(1071, 42)
        Me.RichTextBox2.Name = "RichTextBox2"
        Me.RichTextBox2.Size = New System.Drawing.Size(100, 228)
        Me.RichTextBox2.TabIndex = 73
        Me.RichTextBox2.Text = ""
        Me.RichTextBox2.Visible = False
        '
        'TextBox4
        '
        Me.TextBox4.AccessibleName = ""
        Me.TextBox4.Location = New System.Drawing.Point(1202, 168)
        Me.TextBox4.Name = "TextBox4"
        Me.TextBox4.Size = New System.Drawing.Size(77, 21)
        Me.TextBox4.TabIndex = 80
        Me.TextBox4.Tag = "Input volts"
        Me.TextBox4.Text = "10"
        Me.TextBox4.Visible = False
        '
        'Inputvolts1
        '
        Me.Inputvolts1.AccessibleName = ""
        Me.Inputvolts1.Location = New System.Drawing.Point(703, 47)
        Me.Inputvolts1.Name = "Inputvolts1"
        Me.Inputvolts1.Size = New System.Drawing.Size(77, 21)
        Me.Inputvolts1.TabIndex = 13
        Me.Inputvolts1.Tag = "Input volts"
        Me.Inputvolts1.Visible = False
        '
        'Inputvolts2
        '
        Me.Inputvolts2.Location = New System.Drawing.Point(703, 74)
        Me.Inputvolts2.Name = "Inputvolts2"
        Me.Inputvolts2.Size = New System.Drawing.Size(77, 21)
        Me.Inputvolts2.TabIndex = 14
        Me.Inputvolts2.Visible = False
        '
        'current1
        '
        Me.current1.Location = New System.Drawing.Point(703, 101)
        Me.current1.Name = "current1"
        Me.current1.Size = New System.Drawing.Size(77, 21)
        Me.current1.TabIndex = 15
        Me.current1.Visible = False
        '
        'current2
        '
        Me.current2.Location = New System.Drawing.Point(703, 128)
        Me.current2.Name = "current2"
        Me.current2.Size = New System.Drawing.Size(77, 21)
        Me.current2.TabIndex = 16
        Me.current2.Visible = False
        '
        'deg_from_neutral1
        '
        Me.deg_from_neutral1.Location = New System.Drawing.Point(703, 155)
        Me.deg_from_neutral1.Name = "deg_from_neutral1"
        Me.deg_from_neutral1.Size = New System.Drawing.Size(77, 21)
        Me.deg_from_neutral1.TabIndex = 17
        Me.deg_from_neutral1.Visible = False
        '
        'deg_from_neutral2
        '
        Me.deg_from_neutral2.Location = New System.Drawing.Point(703, 182)
        Me.deg_from_neutral2.Name = "deg_from_neutral2"
        Me.deg_from_neutral2.Size = New System.Drawing.Size(77, 21)
        Me.deg_from_neutral2.TabIndex = 18
        Me.deg_from_neutral2.Visible = False
        '
        'motorvolts1
        '
        Me.motorvolts1.Location = New System.Drawing.Point(703, 209)
        Me.motorvolts1.Name = "motorvolts1"
        Me.motorvolts1.Size = New System.Drawing.Size(77, 21)
        Me.motorvolts1.TabIndex = 19
        Me.motorvolts1.Visible = False
        '
        'motorvolts2
        '
        Me.motorvolts2.Location = New System.Drawing.Point(703, 236)
        Me.motorvolts2.Name = "motorvolts2"
        Me.motorvolts2.Size = New System.Drawing.Size(77, 21)
        Me.motorvolts2.TabIndex = 20
        Me.motorvolts2.Visible = False
        '
        'pulse_in1
        '
        Me.pulse_in1.Location = New System.Drawing.Point(703, 263)
        Me.pulse_in1.Name = "pulse_in1"
        Me.pulse_in1.Size = New System.Drawing.Size(77, 21)
        Me.pulse_in1.TabIndex = 21
        Me.pulse_in1.Visible = False
        '
        'pulse_in2
        '
        Me.pulse_in2.Location = New System.Drawing.Point(703, 290)
        Me.pulse_in2.Name = "pulse_in2"
        Me.pulse_in2.Size = New System.Drawing.Size(77, 21)
        Me.pulse_in2.TabIndex = 22
        Me.pulse_in2.Visible = False
        '
        'Rectifie_filtered_torque1
        '
        Me.Rectifie_filtered_torque1.Location = New System.Drawing.Point(703, 317)
        Me.Rectifie_filtered_torque1.Name = "Rectifie_filtered_torque1"
        Me.Rectifie_filtered_torque1.Size = New System.Drawing.Size(77, 21)
        Me.Rectifie_filtered_torque1.TabIndex = 23
        Me.Rectifie_filtered_torque1.Tag = ""
        Me.Rectifie_filtered_torque1.Visible = False
        '
        'Rectifie_filtered_torque2
        '
        Me.Rectifie_filtered_torque2.Location = New System.Drawing.Point(703, 344)
        Me.Rectifie_filtered_torque2.Name = "Rectifie_filtered_torque2"
        Me.Rectifie_filtered_torque2.Size = New System.Drawing.Size(77, 21)
        Me.Rectifie_filtered_torque2.TabIndex = 24
        Me.Rectifie_filtered_torque2.Visible = False
        '
        'deg_from_mech_center1
        '
        Me.deg_from_mech_center1.Location = New System.Drawing.Point(703, 371)
        Me.deg_from_mech_center1.Name = "deg_from_mech_center1"
        Me.deg_from_mech_center1.Size = New System.Drawing.Size(77, 21)
        Me.deg_from_mech_center1.TabIndex = 25
        Me.deg_from_mech_center1.Visible = False
        '
        'deg_from_mech_center2
        '
        Me.deg_from_mech_center2.Location = New System.Drawing.Point(703, 398)
        Me.deg_from_mech_center2.Name = "deg_from_mech_center2"
        Me.deg_from_mech_center2.Size = New System.Drawing.Size(77, 21)
        Me.deg_from_mech_center2.TabIndex = 26
        Me.deg_from_mech_center2.Visible = False
        '
        'Servo_firmware_version1
        '
        Me.Servo_firmware_version1.Location = New System.Drawing.Point(703, 425)
        Me.Servo_firmware_version1.Name = "Servo_firmware_version1"
        Me.Servo_firmware_version1.Size = New System.Drawing.Size(77, 21)
        Me.Servo_firmware_version1.TabIndex = 27
        Me.Servo_firmware_version1.Visible = False
        '
        'Servo_firmware_version2
        '
        Me.Servo_firmware_version2.Location = New System.Drawing.Point(703, 452)
        Me.Servo_firmware_version2.Name = "Servo_firmware_version2"
        Me.Servo_firmware_version2.Size = New System.Drawing.Size(77, 21)
        Me.Servo_firmware_version2.TabIndex = 28
        Me.Servo_firmware_version2.Visible = False
        '
        'Encoder1
        '
        Me.Encoder1.Location = New System.Drawing.Point(703, 479)
        Me.Encoder1.Name = "Encoder1"
        Me.Encoder1.Size = New System.Drawing.Size(77, 21)
        Me.Encoder1.TabIndex = 29
        Me.Encoder1.Visible = False
        '
        'Encoder2
        '
        Me.Encoder2.Location = New System.Drawing.Point(703, 506)
        Me.Encoder2.Name = "Encoder2"
        Me.Encoder2.Size = New System.Drawing.Size(77, 21)
        Me.Encoder2.TabIndex = 30
        Me.Encoder2.Visible = False
        '
        'Current_accumulator1
        '
        Me.Current_accumulator1.Location = New System.Drawing.Point(703, 533)
        Me.Current_accumulator1.Name = "Current_accumulator1"
        Me.Current_accumulator1.Size = New System.Drawing.Size(77, 21)
        Me.Current_accumulator1.TabIndex = 31
        Me.Current_accumulator1.Visible = False
        '
        'Current_accumulator2
        '
        Me.Current_accumulator2.Location = New System.Drawing.Point(861, 47)
        Me.Current_accumulator2.Name = "Current_accumulator2"
        Me.Current_accumulator2.Size = New System.Drawing.Size(77, 21)
        Me.Current_accumulator2.TabIndex = 32
        Me.Current_accumulator2.Visible = False
        '
        'Current_accumulator3
        '
        Me.Current_accumulator3.Location = New System.Drawing.Point(861, 74)
        Me.Current_accumulator3.Name = "Current_accumulator3"
        Me.Current_accumulator3.Size = New System.Drawing.Size(77, 21)
        Me.Current_accumulator3.TabIndex = 33
        Me.Current_accumulator3.Visible = False
        '
        'Current_accumulator4
        '
        Me.Current_accumulator4.Location = New System.Drawing.Point(861, 101)
        Me.Current_accumulator4.Name = "Current_accumulator4"
        Me.Current_accumulator4.Size = New System.Drawing.Size(77, 21)
        Me.Current_accumulator4.TabIndex = 34
        Me.Current_accumulator4.Visible = False
        '
        'Total_travel1
        '
        Me.Total_travel1.Location = New System.Drawing.Point(861, 128)
        Me.Total_travel1.Name = "Total_travel1"
        Me.Total_travel1.Size = New System.Drawing.Size(77, 21)
        Me.Total_travel1.TabIndex = 35
        Me.Total_travel1.Visible = False
        '
        'Total_travel2
        '
        Me.Total_travel2.Location = New System.Drawing.Point(861, 155)
        Me.Total_travel2.Name = "Total_travel2"
        Me.Total_travel2.Size = New System.Drawing.Size(77, 21)
        Me.Total_travel2.TabIndex = 36
        Me.Total_travel2.Visible = False
        '
        'Total_travel3
        '
        Me.Total_travel3.Location = New System.Drawing.Point(861, 182)
        Me.Total_travel3.Name = "Total_travel3"
        Me.Total_travel3.Size = New System.Drawing.Size(77, 21)
        Me.Total_travel3.TabIndex = 37
        Me.Total_travel3.Visible = False
        '
        'Total_travel4
        '
        Me.Total_travel4.Location = New System.Drawing.Point(861, 209)
        Me.Total_travel4.Name = "Total_travel4"
        Me.Total_travel4.Size = New System.Drawing.Size(77, 21)
        Me.Total_travel4.TabIndex = 38
        Me.Total_travel4.Visible = False
        '
        'Total_hour1
        '
        Me.Total_hour1.Location = New System.Drawing.Point(861, 236)
        Me.Total_hour1.Name = "Total_hour1"
        Me.Total_hour1.Size = New System.Drawing.Size(77, 21)
        Me.Total_hour1.TabIndex = 39
        Me.Total_hour1.Visible = False
        '
        'Total_hour2
        '
        Me.Total_hour2.Location = New System.Drawing.Point(861, 263)
        Me.Total_hour2.Name = "Total_hour2"
        Me.Total_hour2.Size = New System.Drawing.Size(77, 21)
        Me.Total_hour2.TabIndex = 40
        Me.Total_hour2.Visible = False
        '
        'Total_hour3
        '
        Me.Total_hour3.Location = New System.Drawing.Point(861, 290)
        Me.Total_hour3.Name = "Total_hour3"
        Me.Total_hour3.Size = New System.Drawing.Size(77, 21)
        Me.Total_hour3.TabIndex = 41
        Me.Total_hour3.Visible = False
        '
        'Total_hour4
        '
        Me.Total_hour4.Location = New System.Drawing.Point(861, 317)
        Me.Total_hour4.Name = "Total_hour4"
        Me.Total_hour4.Size = New System.Drawing.Size(77, 21)
        Me.Total_hour4.TabIndex = 42
        Me.Total_hour4.Visible = False
        '
        'Peak_torque1
        '
        Me.Peak_torque1.Location = New System.Drawing.Point(861, 344)
        Me.Peak_torque1.Name = "Peak_torque1"
        Me.Peak_torque1.Size = New System.Drawing.Size(77, 21)
        Me.Peak_torque1.TabIndex = 43
        Me.Peak_torque1.Visible = False
        '
        'Peak_torque2
        '
        Me.Peak_torque2.Location = New System.Drawing.Point(861, 371)
        Me.Peak_torque2.Name = "Peak_torque2"
        Me.Peak_torque2.Size = New System.Drawing.Size(77, 21)
        Me.Peak_torque2.TabIndex = 44
        Me.Peak_torque2.Visible = False
        '
        'status
        '
        Me.status.Location = New System.Drawing.Point(861, 398)
        Me.status.Name = "status"
        Me.status.Size = New System.Drawing.Size(77, 21)
        Me.status.TabIndex = 45
        Me.status.Visible = False
        '
        'settings_from_servo1
        '
        Me.settings_from_servo1.Location = New System.Drawing.Point(861, 425)
        Me.settings_from_servo1.Name = "settings_from_servo1"
        Me.settings_from_servo1.Size = New System.Drawing.Size(77, 21)
        Me.settings_from_servo1.TabIndex = 46
        Me.settings_from_servo1.Visible = False
        '
        'settings_from_servo2
        '
        Me.settings_from_servo2.Location = New System.Drawing.Point(861, 452)
        Me.settings_from_servo2.Name = "settings_from_servo2"
        Me.settings_from_servo2.Size = New System.Drawing.Size(77, 21)
        Me.settings_from_servo2.TabIndex = 47
        Me.settings_from_servo2.Visible = False
        '
        'settings_from_servo3
        '
        Me.settings_from_servo3.Location = New System.Drawing.Point(861, 479)
        Me.settings_from_servo3.Name = "settings_from_servo3"
        Me.settings_from_servo3.Size = New System.Drawing.Size(77, 21)
        Me.settings_from_servo3.TabIndex = 48
        Me.settings_from_servo3.Visible = False
        '
        'checksum1
        '
        Me.checksum1.Location = New System.Drawing.Point(861, 506)
        Me.checksum1.Name = "checksum1"
        Me.checksum1.Size = New System.Drawing.Size(77, 21)
        Me.checksum1.TabIndex = 49
        Me.checksum1.Visible = False
        '
        'checksum2
        '
        Me.checksum2.Location = New System.Drawing.Point(861, 533)
        Me.checksum2.Name = "checksum2"
        Me.checksum2.Size = New System.Drawing.Size(77, 21)
        Me.checksum2.TabIndex = 50
        Me.checksum2.Visible = False
        '
        'motorvolts
        '
        Me.motorvolts.Location = New System.Drawing.Point(786, 222)
        Me.motorvolts.Name = "motorvolts"
        Me.motorvolts.Size = New System.Drawing.Size(77, 21)
        Me.motorvolts.TabIndex = 60
        Me.motorvolts.Visible = False
        '
        'pulse_in
        '
        Me.pulse_in.Location = New System.Drawing.Point(786, 272)
        Me.pulse_in.Name = "pulse_in"
        Me.pulse_in.Size = New System.Drawing.Size(77, 21)
        Me.pulse_in.TabIndex = 61
        Me.pulse_in.Visible = False
        '
        'Rectifie_filtered_torque
        '
        Me.Rectifie_filtered_torque.Location = New System.Drawing.Point(786, 327)
        Me.Rectifie_filtered_torque.Name = "Rectifie_filtered_torque"
        Me.Rectifie_filtered_torque.Size = New System.Drawing.Size(77, 21)
        Me.Rectifie_filtered_torque.TabIndex = 62
        Me.Rectifie_filtered_torque.Visible = False
        '
        'deg_from_mech_center
        '
        Me.deg_from_mech_center.Location = New System.Drawing.Point(786, 386)
        Me.deg_from_mech_center.Name = "deg_from_mech_center"
        Me.deg_from_mech_center.Size = New System.Drawing.Size(77, 21)
        Me.deg_from_mech_center.TabIndex = 63
        Me.deg_from_mech_center.Visible = False
        '
        'Servo_firmware_version
        '
        Me.Servo_firmware_version.Location = New System.Drawing.Point(786, 438)
        Me.Servo_firmware_version.Name = "Servo_firmware_version"
        Me.Servo_firmware_version.Size = New System.Drawing.Size(77, 21)
        Me.Servo_firmware_version.TabIndex = 64
        Me.Servo_firmware_version.Visible = False
        '
        'Encoder
        '
        Me.Encoder.Location = New System.Drawing.Point(786, 485)
        Me.Encoder.Name = "Encoder"
        Me.Encoder.Size = New System.Drawing.Size(77, 21)
        Me.Encoder.TabIndex = 65
        Me.Encoder.Visible = False
        '
        'Current_accumulator
        '
        Me.Current_accumulator.AccessibleName = ""
        Me.Current_accumulator.Location = New System.Drawing.Point(969, 74)
        Me.Current_accumulator.Name = "Current_accumulator"
        Me.Current_accumulator.Size = New System.Drawing.Size(77, 21)
        Me.Current_accumulator.TabIndex = 66
        Me.Current_accumulator.Tag = "Input volts"
        Me.Current_accumulator.Visible = False
        '
        'Total_travel
        '
        Me.Total_travel.Location = New System.Drawing.Point(969, 168)
        Me.Total_travel.Name = "Total_travel"
        Me.Total_travel.Size = New System.Drawing.Size(77, 21)
        Me.Total_travel.TabIndex = 67
        Me.Total_travel.Visible = False
        '
        'Total_hour
        '
        Me.Total_hour.Location = New System.Drawing.Point(969, 275)
        Me.Total_hour.Name = "Total_hour"
        Me.Total_hour.Size = New System.Drawing.Size(77, 21)
        Me.Total_hour.TabIndex = 68
        Me.Total_hour.Visible = False
        '
        'Peak_torque
        '
        Me.Peak_torque.Location = New System.Drawing.Point(969, 358)
        Me.Peak_torque.Name = "Peak_torque"
        Me.Peak_torque.Size = New System.Drawing.Size(77, 21)
        Me.Peak_torque.TabIndex = 69
        Me.Peak_torque.Visible = False
        '
        'checksum
        '
        Me.checksum.Location = New System.Drawing.Point(969, 518)
        Me.checksum.Name = "checksum"
        Me.checksum.Size = New System.Drawing.Size(77, 21)
        Me.checksum.TabIndex = 70
        Me.checksum.Visible = False
        '
        'TextBox2
        '
        Me.TextBox2.Location = New System.Drawing.Point(703, 571)
        Me.TextBox2.Multiline = True
        Me.TextBox2.Name = "TextBox2"
        Me.TextBox2.Size = New System.Drawing.Size(471, 38)
        Me.TextBox2.TabIndex = 53
        Me.TextBox2.Visible = False
        '
        'TextBox3
        '
        Me.TextBox3.Location = New System.Drawing.Point(750, 710)
        Me.TextBox3.Multiline = True
        Me.TextBox3.Name = "TextBox3"
        Me.TextBox3.Size = New System.Drawing.Size(471, 34)
        Me.TextBox3.TabIndex = 54
        Me.TextBox3.Visible = False
        '
        'TextBox1
        '
        Me.TextBox1.Location = New System.Drawing.Point(798, 626)
        Me.TextBox1.Multiline = True
        Me.TextBox1.Name = "TextBox1"
        Me.TextBox1.Size = New System.Drawing.Size(471, 92)
        Me.TextBox1.TabIndex = 51
        Me.TextBox1.Visible = False
        '
        'PictureBox2
        '
        Me.PictureBox2.BackColor = System.Drawing.SystemColors.ButtonShadow
        Me.PictureBox2.BackgroundImage = CType(resources.GetObject("PictureBox2.BackgroundImage"), System.Drawing.Image)
        Me.PictureBox2.InitialImage = Nothing
        Me.PictureBox2.Location = New System.Drawing.Point(501, 27)
        Me.PictureBox2.Name = "PictureBox2"
        Me.PictureBox2.Size = New System.Drawing.Size(161, 155)
        Me.PictureBox2.TabIndex = 94
        Me.PictureBox2.TabStop = False
        '
        'Label5
        '
        Me.Label5.AutoEllipsis = True
        Me.Label5.AutoSize = True
        Me.Label5.Font = New System.Drawing.Font("굴림", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.Label5.Location = New System.Drawing.Point(374, 111)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(25, 13)
        Me.Label5.TabIndex = 95
        Me.Label5.Text = "0.0"
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Font = New System.Drawing.Font("굴림", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.Label6.Location = New System.Drawing.Point(374, 140)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(25, 13)
        Me.Label6.TabIndex = 96
        Me.Label6.Text = "0.0"
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Font = New System.Drawing.Font("굴림", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.Label7.Location = New System.Drawing.Point(374, 165)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(25, 13)
        Me.Label7.TabIndex = 97
        Me.Label7.Text = "0.0"
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.Font = New System.Drawing.Font("굴림", 18.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.Label8.Location = New System.Drawing.Point(421, 158)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(74, 24)
        Me.Label8.TabIndex = 100
        Me.Label8.Text = "[Deg]"
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.Font = New System.Drawing.Font("굴림", 18.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.Label9.Location = New System.Drawing.Point(421, 133)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(55, 24)
        Me.Label9.TabIndex = 99
        Me.Label9.Text = "[%]"
        '
        'Label10
        '
        Me.Label10.AutoSize = True
        Me.Label10.Font = New System.Drawing.Font("굴림", 18.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.Label10.Location = New System.Drawing.Point(421, 104)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(48, 24)
        Me.Label10.TabIndex = 98
        Me.Label10.Text = "[V]"
        '
        'Label11
        '
        Me.Label11.AutoSize = True
        Me.Label11.Font = New System.Drawing.Font("굴림", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.Label11.Location = New System.Drawing.Point(316, 165)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(46, 13)
        Me.Label11.TabIndex = 103
        Me.Label11.Text = "Angle "
        '
        'Label12
        '
        Me.Label12.AutoSize = True
        Me.Label12.Font = New System.Drawing.Font("굴림", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.Label12.Location = New System.Drawing.Point(310, 140)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(52, 13)
        Me.Label12.TabIndex = 102
        Me.Label12.Text = "Torque"
        '
        'Label13
        '
        Me.Label13.AutoEllipsis = True
        Me.Label13.AutoSize = True
        Me.Label13.Font = New System.Drawing.Font("굴림", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.Label13.Location = New System.Drawing.Point(298, 111)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(71, 13)
        Me.Label13.TabIndex = 101
        Me.Label13.Text = "Input Volts"
        '
        'TextBox6
        '
        Me.TextBox6.Location = New System.Drawing.Point(-3, 104)
        Me.TextBox6.Name = "TextBox6"
        Me.TextBox6.Size = New System.Drawing.Size(43, 21)
        Me.TextBox6.TabIndex = 104
        Me.TextBox6.Visible = False
        '
        'ProgressBar1
        '
        Me.ProgressBar1.Location = New System.Drawing.Point(16, 176)
        Me.ProgressBar1.Name = "ProgressBar1"
        Me.ProgressBar1.Size = New System.Drawing.Size(263, 10)
        Me.ProgressBar1.Step = 1
        Me.ProgressBar1.TabIndex = 105
        '
        'Timer10
        '
        Me.Timer10.Interval = 150
        '
        'Timer11
        '
        Me.Timer11.Interval = 50
        '
        'TextBox7
        '
        Me.TextBox7.Location = New System.Drawing.Point(1017, 460)
        Me.TextBox7.Name = "TextBox7"
        Me.TextBox7.Size = New System.Drawing.Size(77, 21)
        Me.TextBox7.TabIndex = 106
        Me.TextBox7.Visible = False
        '
        'Button10
        '
        Me.Button10.Appearance = System.Windows.Forms.Appearance.Button
        Me.Button10.Enabled = False
        Me.Button10.Location = New System.Drawing.Point(163, 42)
        Me.Button10.Name = "Button10"
        Me.Button10.Size = New System.Drawing.Size(99, 38)
        Me.Button10.TabIndex = 107
        Me.Button10.Tag = ""
        Me.Button10.Text = "RC mode"
        Me.Button10.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Button10.UseVisualStyleBackColor = True
        '
        'Form1
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(7.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.AutoSize = True
        Me.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.ClientSize = New System.Drawing.Size(674, 631)
        Me.Controls.Add(Me.Button10)
        Me.Controls.Add(Me.TextBox7)
        Me.Controls.Add(Me.ProgressBar1)
        Me.Controls.Add(Me.CheckBox2)
        Me.Controls.Add(Me.TextBox6)
        Me.Controls.Add(Me.Label11)
        Me.Controls.Add(Me.Label12)
        Me.Controls.Add(Me.Label13)
        Me.Controls.Add(Me.CheckBox5)
        Me.Controls.Add(Me.Label8)
        Me.Controls.Add(Me.CheckBox4)
        Me.Controls.Add(Me.CheckBox3)
        Me.Controls.Add(Me.Label9)
        Me.Controls.Add(Me.Label10)
        Me.Controls.Add(Me.Label7)
        Me.Controls.Add(Me.Label6)
        Me.Controls.Add(Me.Label5)
        Me.Controls.Add(Me.TextBox5)
        Me.Controls.Add(Me.GroupBox8)
        Me.Controls.Add(Me.GroupBox7)
        Me.Controls.Add(Me.GroupBox6)
        Me.Controls.Add(Me.GroupBox5)
        Me.Controls.Add(Me.Button11)
        Me.Controls.Add(Me.TextBox4)
        Me.Controls.Add(Me.Button6)
        Me.Controls.Add(Me.RichTextBox2)
        Me.Controls.Add(Me.RichTextBox1)
        Me.Controls.Add(Me.GroupBox4)
        Me.Controls.Add(Me.checksum)
        Me.Controls.Add(Me.Peak_torque)
        Me.Controls.Add(Me.Total_hour)
        Me.Controls.Add(Me.Total_travel)
        Me.Controls.Add(Me.Current_accumulator)
        Me.Controls.Add(Me.Encoder)
        Me.Controls.Add(Me.Servo_firmware_version)
        Me.Controls.Add(Me.deg_from_mech_center)
        Me.Controls.Add(Me.Rectifie_filtered_torque)
        Me.Controls.Add(Me.pulse_in)
        Me.Controls.Add(Me.motorvolts)
        Me.Controls.Add(Me.connected)
        Me.Controls.Add(Me.OPEN)
        Me.Controls.Add(Me.TextBox3)
        Me.Controls.Add(Me.TextBox2)
        Me.Controls.Add(Me.Connect)
        Me.Controls.Add(Me.TextBox1)
        Me.Controls.Add(Me.checksum2)
        Me.Controls.Add(Me.checksum1)
        Me.Controls.Add(Me.settings_from_servo3)
        Me.Controls.Add(Me.settings_from_servo2)
        Me.Controls.Add(Me.settings_from_servo1)
        Me.Controls.Add(Me.status)
        Me.Controls.Add(Me.Peak_torque2)
        Me.Controls.Add(Me.Peak_torque1)
        Me.Controls.Add(Me.Total_hour4)
        Me.Controls.Add(Me.Total_hour3)
        Me.Controls.Add(Me.Total_hour2)
        Me.Controls.Add(Me.Total_hour1)
        Me.Controls.Add(Me.Total_travel4)
        Me.Controls.Add(Me.Total_travel3)
        Me.Controls.Add(Me.Total_travel2)
        Me.Controls.Add(Me.Total_travel1)
        Me.Controls.Add(Me.Current_accumulator4)
        Me.Controls.Add(Me.Current_accumulator3)
        Me.Controls.Add(Me.Current_accumulator2)
        Me.Controls.Add(Me.Current_accumulator1)
        Me.Controls.Add(Me.Encoder2)
        Me.Controls.Add(Me.Encoder1)
        Me.Controls.Add(Me.Servo_firmware_version2)
        Me.Controls.Add(Me.Servo_firmware_version1)
        Me.Controls.Add(Me.deg_from_mech_center2)
        Me.Controls.Add(Me.deg_from_mech_center1)
        Me.Controls.Add(Me.Rectifie_filtered_torque2)
        Me.Controls.Add(Me.Rectifie_filtered_torque1)
        Me.Controls.Add(Me.pulse_in2)
        Me.Controls.Add(Me.pulse_in1)
        Me.Controls.Add(Me.motorvolts2)
        Me.Controls.Add(Me.motorvolts1)
        Me.Controls.Add(Me.deg_from_neutral2)
        Me.Controls.Add(Me.deg_from_neutral1)
        Me.Controls.Add(Me.current2)
        Me.Controls.Add(Me.current1)
        Me.Controls.Add(Me.Inputvolts2)
        Me.Controls.Add(Me.Inputvolts1)
        Me.Controls.Add(Me.SAVE)
        Me.Controls.Add(Me.GroupBox3)
        Me.Controls.Add(Me.GroupBox2)
        Me.Controls.Add(Me.GroupBox1)
        Me.Controls.Add(Me.PictureBox1)
        Me.Controls.Add(Me.PictureBox2)
        Me.Font = New System.Drawing.Font("굴림", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.Name = "Form1"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Valdania BLDC User interface_Ver 1.7D5"
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        CType(Me.TrackBar2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TrackBar1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox2.ResumeLayout(False)
        Me.GroupBox2.PerformLayout()
        Me.GroupBox3.ResumeLayout(False)
        Me.GroupBox3.PerformLayout()
        Me.GroupBox4.ResumeLayout(False)
        Me.GroupBox4.PerformLayout()
        CType(Me.FileSystemWatcher1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox5.ResumeLayout(False)
        Me.GroupBox5.PerformLayout()
        Me.GroupBox6.ResumeLayout(False)
        Me.GroupBox6.PerformLayout()
        Me.GroupBox7.ResumeLayout(False)
        Me.GroupBox7.PerformLayout()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox8.ResumeLayout(False)
        CType(Me.PictureBox2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents Manual As System.Windows.Forms.HScrollBar
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents Button2 As System.Windows.Forms.Button
    Friend WithEvents Button3 As System.Windows.Forms.Button
    Friend WithEvents Button4 As System.Windows.Forms.Button
    Friend WithEvents Button5 As System.Windows.Forms.Button
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents TrackBar2 As System.Windows.Forms.TrackBar
    Friend WithEvents TrackBar1 As System.Windows.Forms.TrackBar
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents US As System.Windows.Forms.TextBox
    Friend WithEvents GroupBox2 As System.Windows.Forms.GroupBox
    Friend WithEvents Button7 As System.Windows.Forms.Button
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Step1 As System.Windows.Forms.RadioButton
    Friend WithEvents Sweep As System.Windows.Forms.RadioButton
    Friend WithEvents Button8 As System.Windows.Forms.Button
    Friend WithEvents HScrollBar1 As System.Windows.Forms.HScrollBar
    Friend WithEvents GroupBox3 As System.Windows.Forms.GroupBox
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents CheckBox1 As System.Windows.Forms.CheckBox
    Friend WithEvents FS_Start As System.Windows.Forms.CheckBox
    Friend WithEvents SAVE As System.Windows.Forms.Button
    Friend WithEvents Connect As System.Windows.Forms.Button
    Friend WithEvents Timer1 As System.Windows.Forms.Timer
    Friend WithEvents OPEN As System.Windows.Forms.Button
    Friend WithEvents connected As System.Windows.Forms.Label
    Friend WithEvents Timer4 As System.Windows.Forms.Timer
    Friend WithEvents Timer5 As System.Windows.Forms.Timer
    Friend WithEvents Timer6 As System.Windows.Forms.Timer
    Friend WithEvents Timer7 As System.Windows.Forms.Timer
    Friend WithEvents RadioButton1 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton2 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton3 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton4 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton5 As System.Windows.Forms.RadioButton
    Friend WithEvents GroupBox4 As System.Windows.Forms.GroupBox
    Friend WithEvents OpenFileDialog1 As System.Windows.Forms.OpenFileDialog
    Friend WithEvents SaveFileDialog1 As System.Windows.Forms.SaveFileDialog
    Friend WithEvents FileSystemWatcher1 As System.IO.FileSystemWatcher
    Friend WithEvents Timer8 As System.Windows.Forms.Timer
    Friend WithEvents Fail_Sfae As System.Windows.Forms.CheckBox
    Friend WithEvents Button6 As System.Windows.Forms.Button
    Friend WithEvents Button11 As System.Windows.Forms.Button
    Friend WithEvents Direction As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox2 As System.Windows.Forms.CheckBox
    Friend WithEvents GroupBox5 As System.Windows.Forms.GroupBox
    Friend WithEvents RadioButton11 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton12 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton13 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton14 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton15 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton6 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton7 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton8 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton9 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton10 As System.Windows.Forms.RadioButton
    Friend WithEvents CheckBox3 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox4 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox5 As System.Windows.Forms.CheckBox
    Friend WithEvents GroupBox6 As System.Windows.Forms.GroupBox
    Friend WithEvents Button13 As System.Windows.Forms.Button
    Friend WithEvents Button12 As System.Windows.Forms.Button
    Friend WithEvents Label17 As System.Windows.Forms.Label
    Friend WithEvents Button9 As System.Windows.Forms.Button
    Friend WithEvents Setting As System.Windows.Forms.CheckBox
    Friend WithEvents Label16 As System.Windows.Forms.Label
    Friend WithEvents Label15 As System.Windows.Forms.Label
    Friend WithEvents Label14 As System.Windows.Forms.Label
    Friend WithEvents EPA As System.Windows.Forms.HScrollBar
    Friend WithEvents GroupBox7 As System.Windows.Forms.GroupBox
    Friend WithEvents RadioButton16 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton17 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton18 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton19 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton20 As System.Windows.Forms.RadioButton
    Friend WithEvents PictureBox1 As System.Windows.Forms.PictureBox
    Friend WithEvents GroupBox8 As System.Windows.Forms.GroupBox
    Friend WithEvents Process1 As System.Diagnostics.Process
    Friend WithEvents Timer3 As System.Windows.Forms.Timer
    Friend WithEvents Timer2 As System.Windows.Forms.Timer
    Friend WithEvents TextBox5 As System.Windows.Forms.TextBox
    Friend WithEvents RichTextBox1 As System.Windows.Forms.RichTextBox
    Friend WithEvents RichTextBox2 As System.Windows.Forms.RichTextBox
    Friend WithEvents TextBox4 As System.Windows.Forms.TextBox
    Friend WithEvents Inputvolts1 As System.Windows.Forms.TextBox
    Friend WithEvents Inputvolts2 As System.Windows.Forms.TextBox
    Friend WithEvents current1 As System.Windows.Forms.TextBox
    Friend WithEvents current2 As System.Windows.Forms.TextBox
    Friend WithEvents deg_from_neutral1 As System.Windows.Forms.TextBox
    Friend WithEvents deg_from_neutral2 As System.Windows.Forms.TextBox
    Friend WithEvents motorvolts1 As System.Windows.Forms.TextBox
    Friend WithEvents motorvolts2 As System.Windows.Forms.TextBox
    Friend WithEvents pulse_in1 As System.Windows.Forms.TextBox
    Friend WithEvents pulse_in2 As System.Windows.Forms.TextBox
    Friend WithEvents Rectifie_filtered_torque1 As System.Windows.Forms.TextBox
    Friend WithEvents Rectifie_filtered_torque2 As System.Windows.Forms.TextBox
    Friend WithEvents deg_from_mech_center1 As System.Windows.Forms.TextBox
    Friend WithEvents deg_from_mech_center2 As System.Windows.Forms.TextBox
    Friend WithEvents Servo_firmware_version1 As System.Windows.Forms.TextBox
    Friend WithEvents Servo_firmware_version2 As System.Windows.Forms.TextBox
    Friend WithEvents Encoder1 As System.Windows.Forms.TextBox
    Friend WithEvents Encoder2 As System.Windows.Forms.TextBox
    Friend WithEvents Current_accumulator1 As System.Windows.Forms.TextBox
    Friend WithEvents Current_accumulator2 As System.Windows.Forms.TextBox
    Friend WithEvents Current_accumulator3 As System.Windows.Forms.TextBox
    Friend WithEvents Current_accumulator4 As System.Windows.Forms.TextBox
    Friend WithEvents Total_travel1 As System.Windows.Forms.TextBox
    Friend WithEvents Total_travel2 As System.Windows.Forms.TextBox
    Friend WithEvents Total_travel3 As System.Windows.Forms.TextBox
    Friend WithEvents Total_travel4 As System.Windows.Forms.TextBox
    Friend WithEvents Total_hour1 As System.Windows.Forms.TextBox
    Friend WithEvents Total_hour2 As System.Windows.Forms.TextBox
    Friend WithEvents Total_hour3 As System.Windows.Forms.TextBox
    Friend WithEvents Total_hour4 As System.Windows.Forms.TextBox
    Friend WithEvents Peak_torque1 As System.Windows.Forms.TextBox
    Friend WithEvents Peak_torque2 As System.Windows.Forms.TextBox
    Friend WithEvents status As System.Windows.Forms.TextBox
    Friend WithEvents settings_from_servo1 As System.Windows.Forms.TextBox
    Friend WithEvents settings_from_servo2 As System.Windows.Forms.TextBox
    Friend WithEvents settings_from_servo3 As System.Windows.Forms.TextBox
    Friend WithEvents checksum1 As System.Windows.Forms.TextBox
    Friend WithEvents checksum2 As System.Windows.Forms.TextBox
    Friend WithEvents motorvolts As System.Windows.Forms.TextBox
    Friend WithEvents pulse_in As System.Windows.Forms.TextBox
    Friend WithEvents Rectifie_filtered_torque As System.Windows.Forms.TextBox
    Friend WithEvents deg_from_mech_center As System.Windows.Forms.TextBox
    Friend WithEvents Servo_firmware_version As System.Windows.Forms.TextBox
    Friend WithEvents Encoder As System.Windows.Forms.TextBox
    Friend WithEvents Current_accumulator As System.Windows.Forms.TextBox
    Friend WithEvents Total_travel As System.Windows.Forms.TextBox
    Friend WithEvents Total_hour As System.Windows.Forms.TextBox
    Friend WithEvents Peak_torque As System.Windows.Forms.TextBox
    Friend WithEvents checksum As System.Windows.Forms.TextBox
    Friend WithEvents TextBox2 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox3 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox1 As System.Windows.Forms.TextBox
    Friend WithEvents PictureBox2 As System.Windows.Forms.PictureBox
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents Label12 As System.Windows.Forms.Label
    Friend WithEvents Label13 As System.Windows.Forms.Label
    Friend WithEvents TextBox6 As System.Windows.Forms.TextBox
    Friend WithEvents Timer9 As System.Windows.Forms.Timer
    Friend WithEvents BackgroundWorker1 As System.ComponentModel.BackgroundWorker
    Friend WithEvents ProgressBar1 As System.Windows.Forms.ProgressBar
    Friend WithEvents Timer10 As System.Windows.Forms.Timer
    Friend WithEvents Timer11 As System.Windows.Forms.Timer
    Friend WithEvents TextBox7 As System.Windows.Forms.TextBox
    Friend WithEvents Button10 As System.Windows.Forms.CheckBox
End Class
