Partial Public Class Form1

    Inherits System.Windows.Forms.Form
#Region " Windows Form Designer generated code "

    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container
        Dim resources As System.Resources.ResourceManager = New System.Resources.ResourceManager(GetType(Form1))
        Me.ErrorCatcher1 = New SoftWIRE.ErrorCatcher
        Me.AxMSComm1 = New AxMSCommLib.AxMSComm
        Me.TextBox1 = New System.Windows.Forms.TextBox
        Me.TextBox2 = New System.Windows.Forms.TextBox
        Me.Timer1 = New System.Windows.Forms.Timer(Me.components)
        Me.GroupBox1 = New System.Windows.Forms.GroupBox
        Me.GroupBox16 = New System.Windows.Forms.GroupBox
        Me.TextBox46 = New System.Windows.Forms.TextBox
        Me.TextBox12 = New System.Windows.Forms.TextBox
        Me.TextBox4 = New System.Windows.Forms.TextBox
        Me.Button2 = New System.Windows.Forms.Button
        Me.PictureBox16 = New System.Windows.Forms.PictureBox
        Me.PictureBox15 = New System.Windows.Forms.PictureBox
        Me.PictureBox14 = New System.Windows.Forms.PictureBox
        Me.PictureBox13 = New System.Windows.Forms.PictureBox
        Me.PictureBox12 = New System.Windows.Forms.PictureBox
        Me.PictureBox11 = New System.Windows.Forms.PictureBox
        Me.PictureBox10 = New System.Windows.Forms.PictureBox
        Me.PictureBox9 = New System.Windows.Forms.PictureBox
        Me.PictureBox8 = New System.Windows.Forms.PictureBox
        Me.PictureBox7 = New System.Windows.Forms.PictureBox
        Me.PictureBox6 = New System.Windows.Forms.PictureBox
        Me.PictureBox4 = New System.Windows.Forms.PictureBox
        Me.PictureBox3 = New System.Windows.Forms.PictureBox
        Me.PictureBox5 = New System.Windows.Forms.PictureBox
        Me.Label21 = New System.Windows.Forms.Label
        Me.Label15 = New System.Windows.Forms.Label
        Me.Label14 = New System.Windows.Forms.Label
        Me.TextBox42 = New System.Windows.Forms.TextBox
        Me.TextBox45 = New System.Windows.Forms.TextBox
        Me.Label12 = New System.Windows.Forms.Label
        Me.Label11 = New System.Windows.Forms.Label
        Me.Label71 = New System.Windows.Forms.Label
        Me.chkmasterkayit = New System.Windows.Forms.CheckBox
        Me.Label20 = New System.Windows.Forms.Label
        Me.TextBox44 = New System.Windows.Forms.TextBox
        Me.TextBox43 = New System.Windows.Forms.TextBox
        Me.Label19 = New System.Windows.Forms.Label
        Me.Label18 = New System.Windows.Forms.Label
        Me.slavehavaalma = New System.Windows.Forms.CheckBox
        Me.chkslavecatlaky = New System.Windows.Forms.CheckBox
        Me.Label5 = New System.Windows.Forms.Label
        Me.TextBox41 = New System.Windows.Forms.TextBox
        Me.TextBox40 = New System.Windows.Forms.TextBox
        Me.TextBox39 = New System.Windows.Forms.TextBox
        Me.TextBox38 = New System.Windows.Forms.TextBox
        Me.TextBox37 = New System.Windows.Forms.TextBox
        Me.TextBox36 = New System.Windows.Forms.TextBox
        Me.TextBox35 = New System.Windows.Forms.TextBox
        Me.TextBox34 = New System.Windows.Forms.TextBox
        Me.Label3 = New System.Windows.Forms.Label
        Me.Label2 = New System.Windows.Forms.Label
        Me.Label17 = New System.Windows.Forms.Label
        Me.TextBox33 = New System.Windows.Forms.TextBox
        Me.TextBox32 = New System.Windows.Forms.TextBox
        Me.TextBox31 = New System.Windows.Forms.TextBox
        Me.TextBox30 = New System.Windows.Forms.TextBox
        Me.TextBox29 = New System.Windows.Forms.TextBox
        Me.TextBox28 = New System.Windows.Forms.TextBox
        Me.TextBox27 = New System.Windows.Forms.TextBox
        Me.TextBox26 = New System.Windows.Forms.TextBox
        Me.TextBox25 = New System.Windows.Forms.TextBox
        Me.TextBox24 = New System.Windows.Forms.TextBox
        Me.TextBox13 = New System.Windows.Forms.TextBox
        Me.BarMeter4 = New SoftWIRE.VI.BarMeter
        Me.CheckBox4 = New System.Windows.Forms.CheckBox
        Me.CheckBox5 = New System.Windows.Forms.CheckBox
        Me.CheckBox6 = New System.Windows.Forms.CheckBox
        Me.Label13 = New System.Windows.Forms.Label
        Me.CheckBox1 = New System.Windows.Forms.CheckBox
        Me.TextBox10 = New System.Windows.Forms.TextBox
        Me.TextBox11 = New System.Windows.Forms.TextBox
        Me.TextBox20 = New System.Windows.Forms.TextBox
        Me.TextBox16 = New System.Windows.Forms.TextBox
        Me.TextBox15 = New System.Windows.Forms.TextBox
        Me.TextBox14 = New System.Windows.Forms.TextBox
        Me.chkhavaalma = New System.Windows.Forms.CheckBox
        Me.Label56 = New System.Windows.Forms.Label
        Me.Label55 = New System.Windows.Forms.Label
        Me.Label53 = New System.Windows.Forms.Label
        Me.Label38 = New System.Windows.Forms.Label
        Me.chkmasterk = New System.Windows.Forms.CheckBox
        Me.chkmasterr = New System.Windows.Forms.CheckBox
        Me.chkmastercatlaky = New System.Windows.Forms.CheckBox
        Me.chkmastercatlakv = New System.Windows.Forms.CheckBox
        Me.Label73 = New System.Windows.Forms.Label
        Me.Label74 = New System.Windows.Forms.Label
        Me.Label80 = New System.Windows.Forms.Label
        Me.chkslavecatlakv = New System.Windows.Forms.CheckBox
        Me.chk15k = New System.Windows.Forms.CheckBox
        Me.chk15r = New System.Windows.Forms.CheckBox
        Me.chk86k = New System.Windows.Forms.CheckBox
        Me.chk86r = New System.Windows.Forms.CheckBox
        Me.TextBox21 = New System.Windows.Forms.TextBox
        Me.TextBox22 = New System.Windows.Forms.TextBox
        Me.TextBox23 = New System.Windows.Forms.TextBox
        Me.TextBox19 = New System.Windows.Forms.TextBox
        Me.TextBox18 = New System.Windows.Forms.TextBox
        Me.TextBox17 = New System.Windows.Forms.TextBox
        Me.TextBox6 = New System.Windows.Forms.TextBox
        Me.AnalogMeter3 = New SoftWIRE.VI.AnalogMeter
        Me.AnalogMeter2 = New SoftWIRE.VI.AnalogMeter
        Me.chkslavekayit = New System.Windows.Forms.CheckBox
        Me.TextBox7 = New System.Windows.Forms.TextBox
        Me.TextBox8 = New System.Windows.Forms.TextBox
        Me.TextBox9 = New System.Windows.Forms.TextBox
        Me.BarMeter1 = New SoftWIRE.VI.BarMeter
        Me.BarMeter2 = New SoftWIRE.VI.BarMeter
        Me.BarMeter3 = New SoftWIRE.VI.BarMeter
        Me.AnalogMeter1 = New SoftWIRE.VI.AnalogMeter
        Me.GroupBox7 = New System.Windows.Forms.GroupBox
        Me.GroupBox3 = New System.Windows.Forms.GroupBox
        Me.ComboBox1 = New System.Windows.Forms.ComboBox
        Me.Label6 = New System.Windows.Forms.Label
        Me.PictureBox2 = New System.Windows.Forms.PictureBox
        Me.PictureBox1 = New System.Windows.Forms.PictureBox
        Me.Label4 = New System.Windows.Forms.Label
        Me.Button1 = New System.Windows.Forms.Button
        Me.GroupBox6 = New System.Windows.Forms.GroupBox
        Me.ComboBox5 = New System.Windows.Forms.ComboBox
        Me.Label10 = New System.Windows.Forms.Label
        Me.Button6 = New System.Windows.Forms.Button
        Me.GroupBox4 = New System.Windows.Forms.GroupBox
        Me.Label1 = New System.Windows.Forms.Label
        Me.ComboBox4 = New System.Windows.Forms.ComboBox
        Me.ComboBox3 = New System.Windows.Forms.ComboBox
        Me.Led2 = New SoftWIRE.VI.Led
        Me.ToggleSwitch2 = New SoftWIRE.VI.ToggleSwitch
        Me.Label9 = New System.Windows.Forms.Label
        Me.Button17 = New System.Windows.Forms.Button
        Me.Wire4 = New SoftWIRE.Wire
        Me.Wire5 = New SoftWIRE.Wire
        Me.Wire6 = New SoftWIRE.Wire
        Me.Wire7 = New SoftWIRE.Wire
        Me.Wire8 = New SoftWIRE.Wire
        Me.TextBox3 = New System.Windows.Forms.TextBox
        Me.TextBox5 = New System.Windows.Forms.TextBox
        Me.Wire2 = New SoftWIRE.Wire
        Me.Wire3 = New SoftWIRE.Wire
        Me.Wire9 = New SoftWIRE.Wire
        Me.Wire10 = New SoftWIRE.Wire
        Me.Wire11 = New SoftWIRE.Wire
        Me.Wire12 = New SoftWIRE.Wire
        Me.Wire13 = New SoftWIRE.Wire
        Me.Wire14 = New SoftWIRE.Wire
        CType(Me.AxMSComm1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox1.SuspendLayout()
        Me.GroupBox16.SuspendLayout()
        Me.GroupBox7.SuspendLayout()
        Me.GroupBox3.SuspendLayout()
        Me.GroupBox6.SuspendLayout()
        Me.GroupBox4.SuspendLayout()
        Me.SuspendLayout()
        '
        'ErrorCatcher1
        '
        Me.ErrorCatcher1.AllowThrowExceptions = False
        Me.ErrorCatcher1.CancelBlock = False
        Me.ErrorCatcher1.ControlIn = True
        Me.ErrorCatcher1.ControlName = "ErrorCatcher1"
        Me.ErrorCatcher1.DisplayFormat = SoftWIRE.DisplayFormat.MessageBox
        Me.ErrorCatcher1.FileName = ""
        Me.ErrorCatcher1.FormName = "Form1"
        Me.ErrorCatcher1.Location = New System.Drawing.Point(20000, 20000)
        Me.ErrorCatcher1.LogToFile = False
        Me.ErrorCatcher1.Name = "ErrorCatcher1"
        Me.ErrorCatcher1.Namespace = Nothing
        Me.ErrorCatcher1.Size = New System.Drawing.Size(25, 25)
        Me.ErrorCatcher1.SoftWIRE_Tag = Nothing
        Me.ErrorCatcher1.TabIndex = 0
        Me.ErrorCatcher1.TabStop = False
        '
        'AxMSComm1
        '
        Me.AxMSComm1.ContainingControl = Me
        Me.AxMSComm1.Enabled = True
        Me.AxMSComm1.Location = New System.Drawing.Point(19, 19)
        Me.AxMSComm1.Name = "AxMSComm1"
        Me.AxMSComm1.OcxState = CType(resources.GetObject("AxMSComm1.OcxState"), System.Windows.Forms.AxHost.State)
        Me.AxMSComm1.Size = New System.Drawing.Size(38, 38)
        Me.AxMSComm1.TabIndex = 1
        '
        'TextBox1
        '
        Me.TextBox1.Location = New System.Drawing.Point(7, 26)
        Me.TextBox1.Name = "TextBox1"
        Me.TextBox1.Size = New System.Drawing.Size(61, 20)
        Me.TextBox1.TabIndex = 3
        Me.TextBox1.Text = ""
        '
        'TextBox2
        '
        Me.TextBox2.Location = New System.Drawing.Point(522, 37)
        Me.TextBox2.Name = "TextBox2"
        Me.TextBox2.Size = New System.Drawing.Size(20, 20)
        Me.TextBox2.TabIndex = 4
        Me.TextBox2.Text = ""
        '
        'Timer1
        '
        Me.Timer1.Enabled = True
        Me.Timer1.Interval = 500
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.AxMSComm1)
        Me.GroupBox1.Location = New System.Drawing.Point(500, 76)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(91, 69)
        Me.GroupBox1.TabIndex = 5
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "GroupBox1"
        '
        'GroupBox16
        '
        Me.GroupBox16.Controls.Add(Me.TextBox46)
        Me.GroupBox16.Controls.Add(Me.TextBox12)
        Me.GroupBox16.Controls.Add(Me.TextBox4)
        Me.GroupBox16.Controls.Add(Me.Button2)
        Me.GroupBox16.Controls.Add(Me.PictureBox16)
        Me.GroupBox16.Controls.Add(Me.PictureBox15)
        Me.GroupBox16.Controls.Add(Me.PictureBox14)
        Me.GroupBox16.Controls.Add(Me.PictureBox13)
        Me.GroupBox16.Controls.Add(Me.PictureBox12)
        Me.GroupBox16.Controls.Add(Me.PictureBox11)
        Me.GroupBox16.Controls.Add(Me.PictureBox10)
        Me.GroupBox16.Controls.Add(Me.PictureBox9)
        Me.GroupBox16.Controls.Add(Me.PictureBox8)
        Me.GroupBox16.Controls.Add(Me.PictureBox7)
        Me.GroupBox16.Controls.Add(Me.PictureBox6)
        Me.GroupBox16.Controls.Add(Me.PictureBox4)
        Me.GroupBox16.Controls.Add(Me.PictureBox3)
        Me.GroupBox16.Controls.Add(Me.PictureBox5)
        Me.GroupBox16.Controls.Add(Me.Label21)
        Me.GroupBox16.Controls.Add(Me.Label15)
        Me.GroupBox16.Controls.Add(Me.Label14)
        Me.GroupBox16.Controls.Add(Me.TextBox42)
        Me.GroupBox16.Controls.Add(Me.TextBox45)
        Me.GroupBox16.Controls.Add(Me.Label12)
        Me.GroupBox16.Controls.Add(Me.Label11)
        Me.GroupBox16.Controls.Add(Me.Label71)
        Me.GroupBox16.Controls.Add(Me.chkmasterkayit)
        Me.GroupBox16.Controls.Add(Me.Label20)
        Me.GroupBox16.Controls.Add(Me.TextBox44)
        Me.GroupBox16.Controls.Add(Me.TextBox43)
        Me.GroupBox16.Controls.Add(Me.Label19)
        Me.GroupBox16.Controls.Add(Me.Label18)
        Me.GroupBox16.Controls.Add(Me.slavehavaalma)
        Me.GroupBox16.Controls.Add(Me.chkslavecatlaky)
        Me.GroupBox16.Controls.Add(Me.Label5)
        Me.GroupBox16.Controls.Add(Me.TextBox41)
        Me.GroupBox16.Controls.Add(Me.TextBox40)
        Me.GroupBox16.Controls.Add(Me.TextBox39)
        Me.GroupBox16.Controls.Add(Me.TextBox38)
        Me.GroupBox16.Controls.Add(Me.TextBox37)
        Me.GroupBox16.Controls.Add(Me.TextBox36)
        Me.GroupBox16.Controls.Add(Me.TextBox35)
        Me.GroupBox16.Controls.Add(Me.TextBox34)
        Me.GroupBox16.Controls.Add(Me.Label3)
        Me.GroupBox16.Controls.Add(Me.Label2)
        Me.GroupBox16.Controls.Add(Me.Label17)
        Me.GroupBox16.Controls.Add(Me.TextBox33)
        Me.GroupBox16.Controls.Add(Me.TextBox32)
        Me.GroupBox16.Controls.Add(Me.TextBox31)
        Me.GroupBox16.Controls.Add(Me.TextBox30)
        Me.GroupBox16.Controls.Add(Me.TextBox29)
        Me.GroupBox16.Controls.Add(Me.TextBox28)
        Me.GroupBox16.Controls.Add(Me.TextBox27)
        Me.GroupBox16.Controls.Add(Me.TextBox26)
        Me.GroupBox16.Controls.Add(Me.TextBox25)
        Me.GroupBox16.Controls.Add(Me.TextBox24)
        Me.GroupBox16.Controls.Add(Me.TextBox13)
        Me.GroupBox16.Controls.Add(Me.BarMeter4)
        Me.GroupBox16.Controls.Add(Me.CheckBox4)
        Me.GroupBox16.Controls.Add(Me.CheckBox5)
        Me.GroupBox16.Controls.Add(Me.CheckBox6)
        Me.GroupBox16.Controls.Add(Me.Label13)
        Me.GroupBox16.Controls.Add(Me.CheckBox1)
        Me.GroupBox16.Controls.Add(Me.TextBox10)
        Me.GroupBox16.Controls.Add(Me.TextBox11)
        Me.GroupBox16.Controls.Add(Me.TextBox20)
        Me.GroupBox16.Controls.Add(Me.TextBox16)
        Me.GroupBox16.Controls.Add(Me.TextBox15)
        Me.GroupBox16.Controls.Add(Me.TextBox14)
        Me.GroupBox16.Controls.Add(Me.chkhavaalma)
        Me.GroupBox16.Controls.Add(Me.Label56)
        Me.GroupBox16.Controls.Add(Me.Label55)
        Me.GroupBox16.Controls.Add(Me.Label53)
        Me.GroupBox16.Controls.Add(Me.Label38)
        Me.GroupBox16.Controls.Add(Me.chkmasterk)
        Me.GroupBox16.Controls.Add(Me.chkmasterr)
        Me.GroupBox16.Controls.Add(Me.chkmastercatlaky)
        Me.GroupBox16.Controls.Add(Me.chkmastercatlakv)
        Me.GroupBox16.Controls.Add(Me.Label73)
        Me.GroupBox16.Controls.Add(Me.Label74)
        Me.GroupBox16.Controls.Add(Me.Label80)
        Me.GroupBox16.Controls.Add(Me.chkslavecatlakv)
        Me.GroupBox16.Controls.Add(Me.chk15k)
        Me.GroupBox16.Controls.Add(Me.chk15r)
        Me.GroupBox16.Controls.Add(Me.chk86k)
        Me.GroupBox16.Controls.Add(Me.chk86r)
        Me.GroupBox16.Controls.Add(Me.TextBox21)
        Me.GroupBox16.Controls.Add(Me.TextBox22)
        Me.GroupBox16.Controls.Add(Me.TextBox23)
        Me.GroupBox16.Controls.Add(Me.TextBox19)
        Me.GroupBox16.Controls.Add(Me.TextBox18)
        Me.GroupBox16.Controls.Add(Me.TextBox17)
        Me.GroupBox16.Controls.Add(Me.TextBox6)
        Me.GroupBox16.Controls.Add(Me.AnalogMeter3)
        Me.GroupBox16.Controls.Add(Me.AnalogMeter2)
        Me.GroupBox16.Controls.Add(Me.chkslavekayit)
        Me.GroupBox16.Controls.Add(Me.TextBox7)
        Me.GroupBox16.Controls.Add(Me.TextBox8)
        Me.GroupBox16.Controls.Add(Me.TextBox9)
        Me.GroupBox16.Controls.Add(Me.BarMeter1)
        Me.GroupBox16.Controls.Add(Me.BarMeter2)
        Me.GroupBox16.Controls.Add(Me.BarMeter3)
        Me.GroupBox16.Controls.Add(Me.AnalogMeter1)
        Me.GroupBox16.Location = New System.Drawing.Point(1, 48)
        Me.GroupBox16.Name = "GroupBox16"
        Me.GroupBox16.Size = New System.Drawing.Size(1009, 674)
        Me.GroupBox16.TabIndex = 88
        Me.GroupBox16.TabStop = False
        '
        'TextBox46
        '
        Me.TextBox46.AutoSize = False
        Me.TextBox46.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.TextBox46.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox46.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.TextBox46.ForeColor = System.Drawing.Color.White
        Me.TextBox46.Location = New System.Drawing.Point(434, 537)
        Me.TextBox46.Name = "TextBox46"
        Me.TextBox46.Size = New System.Drawing.Size(30, 22)
        Me.TextBox46.TabIndex = 178
        Me.TextBox46.Text = "0"
        Me.TextBox46.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox12
        '
        Me.TextBox12.AutoSize = False
        Me.TextBox12.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.TextBox12.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox12.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.TextBox12.ForeColor = System.Drawing.Color.White
        Me.TextBox12.Location = New System.Drawing.Point(266, 504)
        Me.TextBox12.Name = "TextBox12"
        Me.TextBox12.Size = New System.Drawing.Size(30, 22)
        Me.TextBox12.TabIndex = 177
        Me.TextBox12.Text = "0"
        Me.TextBox12.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox4
        '
        Me.TextBox4.AutoSize = False
        Me.TextBox4.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.TextBox4.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox4.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.TextBox4.ForeColor = System.Drawing.Color.White
        Me.TextBox4.Location = New System.Drawing.Point(87, 508)
        Me.TextBox4.Name = "TextBox4"
        Me.TextBox4.Size = New System.Drawing.Size(30, 22)
        Me.TextBox4.TabIndex = 176
        Me.TextBox4.Text = "0"
        Me.TextBox4.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Button2
        '
        Me.Button2.Location = New System.Drawing.Point(597, 540)
        Me.Button2.Name = "Button2"
        Me.Button2.Size = New System.Drawing.Size(73, 25)
        Me.Button2.TabIndex = 175
        Me.Button2.Text = "Animasyon"
        '
        'PictureBox16
        '
        Me.PictureBox16.Image = CType(resources.GetObject("PictureBox16.Image"), System.Drawing.Image)
        Me.PictureBox16.Location = New System.Drawing.Point(142, 498)
        Me.PictureBox16.Name = "PictureBox16"
        Me.PictureBox16.Size = New System.Drawing.Size(22, 57)
        Me.PictureBox16.TabIndex = 174
        Me.PictureBox16.TabStop = False
        '
        'PictureBox15
        '
        Me.PictureBox15.Image = CType(resources.GetObject("PictureBox15.Image"), System.Drawing.Image)
        Me.PictureBox15.Location = New System.Drawing.Point(357, 546)
        Me.PictureBox15.Name = "PictureBox15"
        Me.PictureBox15.Size = New System.Drawing.Size(57, 22)
        Me.PictureBox15.TabIndex = 173
        Me.PictureBox15.TabStop = False
        '
        'PictureBox14
        '
        Me.PictureBox14.Image = CType(resources.GetObject("PictureBox14.Image"), System.Drawing.Image)
        Me.PictureBox14.Location = New System.Drawing.Point(18, 535)
        Me.PictureBox14.Name = "PictureBox14"
        Me.PictureBox14.Size = New System.Drawing.Size(36, 78)
        Me.PictureBox14.TabIndex = 172
        Me.PictureBox14.TabStop = False
        '
        'PictureBox13
        '
        Me.PictureBox13.Image = CType(resources.GetObject("PictureBox13.Image"), System.Drawing.Image)
        Me.PictureBox13.Location = New System.Drawing.Point(132, 601)
        Me.PictureBox13.Name = "PictureBox13"
        Me.PictureBox13.Size = New System.Drawing.Size(259, 50)
        Me.PictureBox13.TabIndex = 171
        Me.PictureBox13.TabStop = False
        '
        'PictureBox12
        '
        Me.PictureBox12.Image = CType(resources.GetObject("PictureBox12.Image"), System.Drawing.Image)
        Me.PictureBox12.Location = New System.Drawing.Point(132, 601)
        Me.PictureBox12.Name = "PictureBox12"
        Me.PictureBox12.Size = New System.Drawing.Size(259, 50)
        Me.PictureBox12.TabIndex = 170
        Me.PictureBox12.TabStop = False
        '
        'PictureBox11
        '
        Me.PictureBox11.Image = CType(resources.GetObject("PictureBox11.Image"), System.Drawing.Image)
        Me.PictureBox11.Location = New System.Drawing.Point(132, 601)
        Me.PictureBox11.Name = "PictureBox11"
        Me.PictureBox11.Size = New System.Drawing.Size(259, 50)
        Me.PictureBox11.TabIndex = 169
        Me.PictureBox11.TabStop = False
        '
        'PictureBox10
        '
        Me.PictureBox10.Image = CType(resources.GetObject("PictureBox10.Image"), System.Drawing.Image)
        Me.PictureBox10.Location = New System.Drawing.Point(394, 589)
        Me.PictureBox10.Name = "PictureBox10"
        Me.PictureBox10.Size = New System.Drawing.Size(284, 74)
        Me.PictureBox10.TabIndex = 168
        Me.PictureBox10.TabStop = False
        '
        'PictureBox9
        '
        Me.PictureBox9.Image = CType(resources.GetObject("PictureBox9.Image"), System.Drawing.Image)
        Me.PictureBox9.Location = New System.Drawing.Point(394, 589)
        Me.PictureBox9.Name = "PictureBox9"
        Me.PictureBox9.Size = New System.Drawing.Size(284, 74)
        Me.PictureBox9.TabIndex = 167
        Me.PictureBox9.TabStop = False
        '
        'PictureBox8
        '
        Me.PictureBox8.Image = CType(resources.GetObject("PictureBox8.Image"), System.Drawing.Image)
        Me.PictureBox8.Location = New System.Drawing.Point(394, 589)
        Me.PictureBox8.Name = "PictureBox8"
        Me.PictureBox8.Size = New System.Drawing.Size(284, 74)
        Me.PictureBox8.TabIndex = 166
        Me.PictureBox8.TabStop = False
        '
        'PictureBox7
        '
        Me.PictureBox7.Image = CType(resources.GetObject("PictureBox7.Image"), System.Drawing.Image)
        Me.PictureBox7.Location = New System.Drawing.Point(593, 497)
        Me.PictureBox7.Name = "PictureBox7"
        Me.PictureBox7.Size = New System.Drawing.Size(77, 31)
        Me.PictureBox7.TabIndex = 165
        Me.PictureBox7.TabStop = False
        '
        'PictureBox6
        '
        Me.PictureBox6.Image = CType(resources.GetObject("PictureBox6.Image"), System.Drawing.Image)
        Me.PictureBox6.Location = New System.Drawing.Point(7, 489)
        Me.PictureBox6.Name = "PictureBox6"
        Me.PictureBox6.Size = New System.Drawing.Size(671, 174)
        Me.PictureBox6.TabIndex = 164
        Me.PictureBox6.TabStop = False
        '
        'PictureBox4
        '
        Me.PictureBox4.Image = CType(resources.GetObject("PictureBox4.Image"), System.Drawing.Image)
        Me.PictureBox4.Location = New System.Drawing.Point(693, 631)
        Me.PictureBox4.Name = "PictureBox4"
        Me.PictureBox4.Size = New System.Drawing.Size(77, 31)
        Me.PictureBox4.TabIndex = 163
        Me.PictureBox4.TabStop = False
        '
        'PictureBox3
        '
        Me.PictureBox3.Image = CType(resources.GetObject("PictureBox3.Image"), System.Drawing.Image)
        Me.PictureBox3.Location = New System.Drawing.Point(693, 411)
        Me.PictureBox3.Name = "PictureBox3"
        Me.PictureBox3.Size = New System.Drawing.Size(77, 31)
        Me.PictureBox3.TabIndex = 162
        Me.PictureBox3.TabStop = False
        '
        'PictureBox5
        '
        Me.PictureBox5.Image = CType(resources.GetObject("PictureBox5.Image"), System.Drawing.Image)
        Me.PictureBox5.Location = New System.Drawing.Point(693, 192)
        Me.PictureBox5.Name = "PictureBox5"
        Me.PictureBox5.Size = New System.Drawing.Size(77, 31)
        Me.PictureBox5.TabIndex = 161
        Me.PictureBox5.TabStop = False
        '
        'Label21
        '
        Me.Label21.BackColor = System.Drawing.Color.Red
        Me.Label21.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label21.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.Label21.ForeColor = System.Drawing.Color.White
        Me.Label21.Location = New System.Drawing.Point(652, 202)
        Me.Label21.Name = "Label21"
        Me.Label21.Size = New System.Drawing.Size(24, 21)
        Me.Label21.TabIndex = 158
        Me.Label21.Text = "Kg"
        Me.Label21.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label15
        '
        Me.Label15.BackColor = System.Drawing.Color.SaddleBrown
        Me.Label15.Location = New System.Drawing.Point(4, 480)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(678, 5)
        Me.Label15.TabIndex = 157
        '
        'Label14
        '
        Me.Label14.BackColor = System.Drawing.Color.Transparent
        Me.Label14.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.Label14.ForeColor = System.Drawing.Color.Black
        Me.Label14.Location = New System.Drawing.Point(429, 416)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(241, 35)
        Me.Label14.TabIndex = 156
        Me.Label14.Text = "ÇATLAK, DEFORMASYON, SIZINTI, KAÇAK, ANİ BASINÇ DÜŞÜŞÜ"
        '
        'TextBox42
        '
        Me.TextBox42.BackColor = System.Drawing.Color.Brown
        Me.TextBox42.ForeColor = System.Drawing.Color.White
        Me.TextBox42.Location = New System.Drawing.Point(288, 416)
        Me.TextBox42.Name = "TextBox42"
        Me.TextBox42.Size = New System.Drawing.Size(94, 20)
        Me.TextBox42.TabIndex = 155
        Me.TextBox42.Text = "Maksimum basınc"
        Me.TextBox42.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox45
        '
        Me.TextBox45.BackColor = System.Drawing.Color.Brown
        Me.TextBox45.ForeColor = System.Drawing.Color.White
        Me.TextBox45.Location = New System.Drawing.Point(196, 416)
        Me.TextBox45.Name = "TextBox45"
        Me.TextBox45.Size = New System.Drawing.Size(85, 20)
        Me.TextBox45.TabIndex = 154
        Me.TextBox45.Text = "Minimum basınc"
        Me.TextBox45.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label12
        '
        Me.Label12.BackColor = System.Drawing.Color.Red
        Me.Label12.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.Label12.ForeColor = System.Drawing.Color.White
        Me.Label12.Location = New System.Drawing.Point(4, 416)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(170, 16)
        Me.Label12.TabIndex = 153
        Me.Label12.Text = "2) KABUL TESTİ 105 BAR"
        '
        'Label11
        '
        Me.Label11.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label11.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.Label11.ForeColor = System.Drawing.Color.White
        Me.Label11.Location = New System.Drawing.Point(4, 397)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(433, 16)
        Me.Label11.TabIndex = 152
        Me.Label11.Text = "1) SİLİNDİR YAĞ İLE DOLDURULDU VE HAVA ALMA İŞLEMİ YAPILDI"
        '
        'Label71
        '
        Me.Label71.BackColor = System.Drawing.Color.Red
        Me.Label71.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.Label71.ForeColor = System.Drawing.Color.White
        Me.Label71.Location = New System.Drawing.Point(325, 54)
        Me.Label71.Name = "Label71"
        Me.Label71.Size = New System.Drawing.Size(170, 16)
        Me.Label71.TabIndex = 3
        Me.Label71.Text = "3) KABUL TESTİ 315 BAR"
        '
        'chkmasterkayit
        '
        Me.chkmasterkayit.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.chkmasterkayit.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.chkmasterkayit.Location = New System.Drawing.Point(434, 168)
        Me.chkmasterkayit.Name = "chkmasterkayit"
        Me.chkmasterkayit.Size = New System.Drawing.Size(82, 24)
        Me.chkmasterkayit.TabIndex = 5
        Me.chkmasterkayit.Text = "KAYIT"
        '
        'Label20
        '
        Me.Label20.BackColor = System.Drawing.Color.Transparent
        Me.Label20.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.Label20.ForeColor = System.Drawing.Color.Black
        Me.Label20.Location = New System.Drawing.Point(439, 301)
        Me.Label20.Name = "Label20"
        Me.Label20.Size = New System.Drawing.Size(235, 35)
        Me.Label20.TabIndex = 151
        Me.Label20.Text = "ÇATLAK, DEFORMASYON, SIZINTI, KAÇAK, ANİ BASINÇ DÜŞÜŞÜ"
        '
        'TextBox44
        '
        Me.TextBox44.BackColor = System.Drawing.Color.Brown
        Me.TextBox44.ForeColor = System.Drawing.Color.White
        Me.TextBox44.Location = New System.Drawing.Point(560, 249)
        Me.TextBox44.Name = "TextBox44"
        Me.TextBox44.Size = New System.Drawing.Size(94, 20)
        Me.TextBox44.TabIndex = 150
        Me.TextBox44.Text = "Maksimum basınc"
        Me.TextBox44.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox43
        '
        Me.TextBox43.BackColor = System.Drawing.Color.Brown
        Me.TextBox43.ForeColor = System.Drawing.Color.White
        Me.TextBox43.Location = New System.Drawing.Point(440, 249)
        Me.TextBox43.Name = "TextBox43"
        Me.TextBox43.Size = New System.Drawing.Size(85, 20)
        Me.TextBox43.TabIndex = 149
        Me.TextBox43.Text = "Minimum basınc"
        Me.TextBox43.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label19
        '
        Me.Label19.BackColor = System.Drawing.Color.Red
        Me.Label19.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.Label19.ForeColor = System.Drawing.Color.White
        Me.Label19.Location = New System.Drawing.Point(463, 230)
        Me.Label19.Name = "Label19"
        Me.Label19.Size = New System.Drawing.Size(170, 16)
        Me.Label19.TabIndex = 148
        Me.Label19.Text = "3) KABUL TESTİ 315 BAR"
        '
        'Label18
        '
        Me.Label18.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label18.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.Label18.ForeColor = System.Drawing.Color.White
        Me.Label18.Location = New System.Drawing.Point(4, 250)
        Me.Label18.Name = "Label18"
        Me.Label18.Size = New System.Drawing.Size(157, 16)
        Me.Label18.TabIndex = 147
        Me.Label18.Text = "2) PERFORMANS TESTİ"
        '
        'slavehavaalma
        '
        Me.slavehavaalma.BackColor = System.Drawing.Color.Transparent
        Me.slavehavaalma.Location = New System.Drawing.Point(441, 227)
        Me.slavehavaalma.Name = "slavehavaalma"
        Me.slavehavaalma.Size = New System.Drawing.Size(19, 24)
        Me.slavehavaalma.TabIndex = 5
        '
        'chkslavecatlaky
        '
        Me.chkslavecatlaky.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.chkslavecatlaky.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.chkslavecatlaky.Location = New System.Drawing.Point(444, 335)
        Me.chkslavecatlaky.Name = "chkslavecatlaky"
        Me.chkslavecatlaky.Size = New System.Drawing.Size(53, 24)
        Me.chkslavecatlaky.TabIndex = 5
        Me.chkslavecatlaky.Text = "YOK"
        '
        'Label5
        '
        Me.Label5.BackColor = System.Drawing.Color.SaddleBrown
        Me.Label5.Location = New System.Drawing.Point(4, 365)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(678, 5)
        Me.Label5.TabIndex = 145
        '
        'TextBox41
        '
        Me.TextBox41.BackColor = System.Drawing.Color.Brown
        Me.TextBox41.ForeColor = System.Drawing.Color.White
        Me.TextBox41.Location = New System.Drawing.Point(8, 317)
        Me.TextBox41.Name = "TextBox41"
        Me.TextBox41.Size = New System.Drawing.Size(79, 20)
        Me.TextBox41.TabIndex = 143
        Me.TextBox41.Text = "86 Bar Testi ="
        Me.TextBox41.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox40
        '
        Me.TextBox40.BackColor = System.Drawing.Color.Brown
        Me.TextBox40.ForeColor = System.Drawing.Color.White
        Me.TextBox40.Location = New System.Drawing.Point(184, 270)
        Me.TextBox40.Name = "TextBox40"
        Me.TextBox40.Size = New System.Drawing.Size(94, 20)
        Me.TextBox40.TabIndex = 142
        Me.TextBox40.Text = "Maksimum basınc"
        Me.TextBox40.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox39
        '
        Me.TextBox39.BackColor = System.Drawing.Color.Brown
        Me.TextBox39.ForeColor = System.Drawing.Color.White
        Me.TextBox39.Location = New System.Drawing.Point(92, 270)
        Me.TextBox39.Name = "TextBox39"
        Me.TextBox39.Size = New System.Drawing.Size(85, 20)
        Me.TextBox39.TabIndex = 141
        Me.TextBox39.Text = "Minimum basınc"
        Me.TextBox39.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox38
        '
        Me.TextBox38.BackColor = System.Drawing.Color.Brown
        Me.TextBox38.ForeColor = System.Drawing.Color.White
        Me.TextBox38.Location = New System.Drawing.Point(8, 293)
        Me.TextBox38.Name = "TextBox38"
        Me.TextBox38.Size = New System.Drawing.Size(79, 20)
        Me.TextBox38.TabIndex = 140
        Me.TextBox38.Text = "1,5 Bar Testi ="
        Me.TextBox38.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox37
        '
        Me.TextBox37.Location = New System.Drawing.Point(423, 96)
        Me.TextBox37.Name = "TextBox37"
        Me.TextBox37.Size = New System.Drawing.Size(93, 20)
        Me.TextBox37.TabIndex = 139
        Me.TextBox37.Text = ""
        Me.TextBox37.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox36
        '
        Me.TextBox36.BackColor = System.Drawing.Color.Brown
        Me.TextBox36.ForeColor = System.Drawing.Color.White
        Me.TextBox36.Location = New System.Drawing.Point(423, 73)
        Me.TextBox36.Name = "TextBox36"
        Me.TextBox36.Size = New System.Drawing.Size(93, 20)
        Me.TextBox36.TabIndex = 138
        Me.TextBox36.Text = "Maksimum basınc"
        Me.TextBox36.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox35
        '
        Me.TextBox35.Location = New System.Drawing.Point(305, 96)
        Me.TextBox35.Name = "TextBox35"
        Me.TextBox35.Size = New System.Drawing.Size(85, 20)
        Me.TextBox35.TabIndex = 137
        Me.TextBox35.Text = ""
        Me.TextBox35.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox34
        '
        Me.TextBox34.BackColor = System.Drawing.Color.Brown
        Me.TextBox34.ForeColor = System.Drawing.Color.White
        Me.TextBox34.Location = New System.Drawing.Point(305, 73)
        Me.TextBox34.Name = "TextBox34"
        Me.TextBox34.Size = New System.Drawing.Size(85, 20)
        Me.TextBox34.TabIndex = 136
        Me.TextBox34.Text = "Minimum basınc"
        Me.TextBox34.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label3
        '
        Me.Label3.BackColor = System.Drawing.Color.Blue
        Me.Label3.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label3.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.Label3.ForeColor = System.Drawing.Color.White
        Me.Label3.Location = New System.Drawing.Point(878, 634)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(31, 25)
        Me.Label3.TabIndex = 135
        Me.Label3.Text = "Bar"
        Me.Label3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label2
        '
        Me.Label2.BackColor = System.Drawing.Color.Blue
        Me.Label2.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.Label2.ForeColor = System.Drawing.Color.White
        Me.Label2.Location = New System.Drawing.Point(878, 414)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(31, 25)
        Me.Label2.TabIndex = 134
        Me.Label2.Text = "Bar"
        Me.Label2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label17
        '
        Me.Label17.BackColor = System.Drawing.Color.Blue
        Me.Label17.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label17.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.Label17.ForeColor = System.Drawing.Color.White
        Me.Label17.Location = New System.Drawing.Point(878, 194)
        Me.Label17.Name = "Label17"
        Me.Label17.Size = New System.Drawing.Size(31, 25)
        Me.Label17.TabIndex = 133
        Me.Label17.Text = "Bar"
        Me.Label17.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'TextBox33
        '
        Me.TextBox33.BackColor = System.Drawing.Color.Brown
        Me.TextBox33.ForeColor = System.Drawing.Color.White
        Me.TextBox33.Location = New System.Drawing.Point(138, 144)
        Me.TextBox33.Name = "TextBox33"
        Me.TextBox33.Size = New System.Drawing.Size(66, 20)
        Me.TextBox33.TabIndex = 132
        Me.TextBox33.Text = "70 Bar."
        Me.TextBox33.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox32
        '
        Me.TextBox32.BackColor = System.Drawing.Color.Brown
        Me.TextBox32.ForeColor = System.Drawing.Color.White
        Me.TextBox32.Location = New System.Drawing.Point(138, 120)
        Me.TextBox32.Name = "TextBox32"
        Me.TextBox32.Size = New System.Drawing.Size(66, 20)
        Me.TextBox32.TabIndex = 131
        Me.TextBox32.Text = "60 Bar."
        Me.TextBox32.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox31
        '
        Me.TextBox31.BackColor = System.Drawing.Color.Brown
        Me.TextBox31.ForeColor = System.Drawing.Color.White
        Me.TextBox31.Location = New System.Drawing.Point(209, 73)
        Me.TextBox31.Name = "TextBox31"
        Me.TextBox31.Size = New System.Drawing.Size(49, 20)
        Me.TextBox31.TabIndex = 130
        Me.TextBox31.Text = "Verim %"
        Me.TextBox31.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox30
        '
        Me.TextBox30.BackColor = System.Drawing.Color.Brown
        Me.TextBox30.ForeColor = System.Drawing.Color.White
        Me.TextBox30.Location = New System.Drawing.Point(138, 73)
        Me.TextBox30.Name = "TextBox30"
        Me.TextBox30.Size = New System.Drawing.Size(66, 20)
        Me.TextBox30.TabIndex = 129
        Me.TextBox30.Text = "Test basıncı."
        Me.TextBox30.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox29
        '
        Me.TextBox29.BackColor = System.Drawing.Color.Brown
        Me.TextBox29.ForeColor = System.Drawing.Color.White
        Me.TextBox29.Location = New System.Drawing.Point(138, 96)
        Me.TextBox29.Name = "TextBox29"
        Me.TextBox29.Size = New System.Drawing.Size(66, 20)
        Me.TextBox29.TabIndex = 128
        Me.TextBox29.Text = "50 Bar."
        Me.TextBox29.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox28
        '
        Me.TextBox28.BackColor = System.Drawing.Color.Brown
        Me.TextBox28.ForeColor = System.Drawing.Color.White
        Me.TextBox28.Location = New System.Drawing.Point(7, 168)
        Me.TextBox28.Name = "TextBox28"
        Me.TextBox28.Size = New System.Drawing.Size(66, 20)
        Me.TextBox28.TabIndex = 127
        Me.TextBox28.Text = "40 Bar."
        Me.TextBox28.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox27
        '
        Me.TextBox27.BackColor = System.Drawing.Color.Brown
        Me.TextBox27.ForeColor = System.Drawing.Color.White
        Me.TextBox27.Location = New System.Drawing.Point(7, 144)
        Me.TextBox27.Name = "TextBox27"
        Me.TextBox27.Size = New System.Drawing.Size(66, 20)
        Me.TextBox27.TabIndex = 126
        Me.TextBox27.Text = "30 Bar."
        Me.TextBox27.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox26
        '
        Me.TextBox26.BackColor = System.Drawing.Color.Brown
        Me.TextBox26.ForeColor = System.Drawing.Color.White
        Me.TextBox26.Location = New System.Drawing.Point(7, 120)
        Me.TextBox26.Name = "TextBox26"
        Me.TextBox26.Size = New System.Drawing.Size(66, 20)
        Me.TextBox26.TabIndex = 125
        Me.TextBox26.Text = "20 Bar."
        Me.TextBox26.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox25
        '
        Me.TextBox25.BackColor = System.Drawing.Color.Brown
        Me.TextBox25.ForeColor = System.Drawing.Color.White
        Me.TextBox25.Location = New System.Drawing.Point(78, 73)
        Me.TextBox25.Name = "TextBox25"
        Me.TextBox25.Size = New System.Drawing.Size(49, 20)
        Me.TextBox25.TabIndex = 124
        Me.TextBox25.Text = "Verim %"
        Me.TextBox25.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox24
        '
        Me.TextBox24.BackColor = System.Drawing.Color.Brown
        Me.TextBox24.ForeColor = System.Drawing.Color.White
        Me.TextBox24.Location = New System.Drawing.Point(7, 73)
        Me.TextBox24.Name = "TextBox24"
        Me.TextBox24.Size = New System.Drawing.Size(66, 20)
        Me.TextBox24.TabIndex = 123
        Me.TextBox24.Text = "Test basıncı."
        Me.TextBox24.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox13
        '
        Me.TextBox13.BackColor = System.Drawing.Color.Brown
        Me.TextBox13.ForeColor = System.Drawing.Color.White
        Me.TextBox13.Location = New System.Drawing.Point(7, 96)
        Me.TextBox13.Name = "TextBox13"
        Me.TextBox13.Size = New System.Drawing.Size(66, 20)
        Me.TextBox13.TabIndex = 122
        Me.TextBox13.Text = "10 Bar."
        Me.TextBox13.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'BarMeter4
        '
        Me.BarMeter4.AllowThrowExceptions = False
        Me.BarMeter4.BackColor = System.Drawing.SystemColors.Control
        Me.BarMeter4.BarColor = System.Drawing.Color.IndianRed
        Me.BarMeter4.Border = SoftWIRE.VI.Border.Etched
        Me.BarMeter4.CancelBlock = False
        Me.BarMeter4.Caption = New SoftWIRE.VI.Caption(True, SoftWIRE.VI.CaptionPlacement.Top, "LOADCELL", New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(162, Byte)), System.Drawing.Color.Red, SoftWIRE.VI.TextDisplayStyle.Control)
        Me.BarMeter4.ControlIn = True
        Me.BarMeter4.ControlName = "BarMeter4"
        Me.BarMeter4.ControlSurface = SoftWIRE.VI.ControlSurface.Status
        Me.BarMeter4.DisplayValue = New SoftWIRE.VI.ReadOnlyDisplay(True, New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(162, Byte)), System.Drawing.Color.Red, SoftWIRE.VI.TextDisplayStyle.Control, 0)
        Me.BarMeter4.FormName = "Form1"
        Me.BarMeter4.HighAlarmColor = System.Drawing.Color.Red
        Me.BarMeter4.HighAlarmEnable = False
        Me.BarMeter4.HighAlarmValue = New Decimal(New Integer() {75, 0, 0, 65536})
        Me.BarMeter4.LabelFont = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.BarMeter4.LabelPrecision = 0
        Me.BarMeter4.Location = New System.Drawing.Point(562, 12)
        Me.BarMeter4.LowAlarmColor = System.Drawing.Color.Lime
        Me.BarMeter4.LowAlarmEnable = False
        Me.BarMeter4.LowAlarmValue = New Decimal(New Integer() {25, 0, 0, 65536})
        Me.BarMeter4.MajorTickColor = System.Drawing.Color.Red
        Me.BarMeter4.MajorTickCount = 6
        Me.BarMeter4.MaxValue = New Decimal(New Integer() {1750, 0, 0, 0})
        Me.BarMeter4.MinorTickColor = System.Drawing.Color.Black
        Me.BarMeter4.MinorTickCount = 4
        Me.BarMeter4.MinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.BarMeter4.Name = "BarMeter4"
        Me.BarMeter4.Namespace = Nothing
        Me.BarMeter4.Size = New System.Drawing.Size(119, 215)
        Me.BarMeter4.SoftWIRE_Tag = Nothing
        Me.BarMeter4.TabIndex = 120
        Me.BarMeter4.TickLabelColor = System.Drawing.Color.Black
        Me.BarMeter4.Value = New Decimal(New Integer() {0, 0, 0, 0})
        '
        'CheckBox4
        '
        Me.CheckBox4.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.CheckBox4.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.CheckBox4.Location = New System.Drawing.Point(507, 450)
        Me.CheckBox4.Name = "CheckBox4"
        Me.CheckBox4.Size = New System.Drawing.Size(51, 24)
        Me.CheckBox4.TabIndex = 118
        Me.CheckBox4.Text = "VAR"
        '
        'CheckBox5
        '
        Me.CheckBox5.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.CheckBox5.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.CheckBox5.Location = New System.Drawing.Point(444, 450)
        Me.CheckBox5.Name = "CheckBox5"
        Me.CheckBox5.Size = New System.Drawing.Size(53, 24)
        Me.CheckBox5.TabIndex = 119
        Me.CheckBox5.Text = "YOK"
        '
        'CheckBox6
        '
        Me.CheckBox6.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.CheckBox6.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.CheckBox6.Location = New System.Drawing.Point(568, 450)
        Me.CheckBox6.Name = "CheckBox6"
        Me.CheckBox6.Size = New System.Drawing.Size(82, 24)
        Me.CheckBox6.TabIndex = 117
        Me.CheckBox6.Text = "KAYIT"
        '
        'Label13
        '
        Me.Label13.BackColor = System.Drawing.Color.Transparent
        Me.Label13.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.Label13.ForeColor = System.Drawing.Color.Black
        Me.Label13.Location = New System.Drawing.Point(7, 373)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(197, 24)
        Me.Label13.TabIndex = 107
        Me.Label13.Text = "SENKRON SİLİNDİR"
        '
        'CheckBox1
        '
        Me.CheckBox1.BackColor = System.Drawing.Color.Transparent
        Me.CheckBox1.Location = New System.Drawing.Point(441, 393)
        Me.CheckBox1.Name = "CheckBox1"
        Me.CheckBox1.Size = New System.Drawing.Size(19, 24)
        Me.CheckBox1.TabIndex = 113
        '
        'TextBox10
        '
        Me.TextBox10.Location = New System.Drawing.Point(288, 440)
        Me.TextBox10.Name = "TextBox10"
        Me.TextBox10.Size = New System.Drawing.Size(94, 20)
        Me.TextBox10.TabIndex = 115
        Me.TextBox10.Text = ""
        '
        'TextBox11
        '
        Me.TextBox11.Location = New System.Drawing.Point(196, 440)
        Me.TextBox11.Name = "TextBox11"
        Me.TextBox11.Size = New System.Drawing.Size(85, 20)
        Me.TextBox11.TabIndex = 114
        Me.TextBox11.Text = ""
        '
        'TextBox20
        '
        Me.TextBox20.Location = New System.Drawing.Point(209, 144)
        Me.TextBox20.Name = "TextBox20"
        Me.TextBox20.Size = New System.Drawing.Size(49, 20)
        Me.TextBox20.TabIndex = 13
        Me.TextBox20.Text = ""
        Me.TextBox20.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox16
        '
        Me.TextBox16.Location = New System.Drawing.Point(77, 144)
        Me.TextBox16.Name = "TextBox16"
        Me.TextBox16.Size = New System.Drawing.Size(49, 20)
        Me.TextBox16.TabIndex = 9
        Me.TextBox16.Text = ""
        Me.TextBox16.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox15
        '
        Me.TextBox15.Location = New System.Drawing.Point(77, 120)
        Me.TextBox15.Name = "TextBox15"
        Me.TextBox15.Size = New System.Drawing.Size(49, 20)
        Me.TextBox15.TabIndex = 8
        Me.TextBox15.Text = ""
        Me.TextBox15.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox14
        '
        Me.TextBox14.Location = New System.Drawing.Point(78, 96)
        Me.TextBox14.Name = "TextBox14"
        Me.TextBox14.Size = New System.Drawing.Size(49, 20)
        Me.TextBox14.TabIndex = 7
        Me.TextBox14.Text = ""
        Me.TextBox14.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'chkhavaalma
        '
        Me.chkhavaalma.BackColor = System.Drawing.Color.Transparent
        Me.chkhavaalma.Location = New System.Drawing.Point(443, 32)
        Me.chkhavaalma.Name = "chkhavaalma"
        Me.chkhavaalma.Size = New System.Drawing.Size(19, 24)
        Me.chkhavaalma.TabIndex = 5
        '
        'Label56
        '
        Me.Label56.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label56.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.Label56.ForeColor = System.Drawing.Color.White
        Me.Label56.Location = New System.Drawing.Point(4, 35)
        Me.Label56.Name = "Label56"
        Me.Label56.Size = New System.Drawing.Size(435, 16)
        Me.Label56.TabIndex = 4
        Me.Label56.Text = "1) SİLİNDİR YAĞ İLE DOLDURULDU VE HAVA ALMA İŞLEMİ YAPILDI"
        '
        'Label55
        '
        Me.Label55.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label55.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.Label55.ForeColor = System.Drawing.Color.White
        Me.Label55.Location = New System.Drawing.Point(4, 54)
        Me.Label55.Name = "Label55"
        Me.Label55.Size = New System.Drawing.Size(235, 16)
        Me.Label55.TabIndex = 3
        Me.Label55.Text = "2) VERİM TESTİ (TEST ŞARTI %90)"
        '
        'Label53
        '
        Me.Label53.BackColor = System.Drawing.Color.SaddleBrown
        Me.Label53.Location = New System.Drawing.Point(4, 198)
        Me.Label53.Name = "Label53"
        Me.Label53.Size = New System.Drawing.Size(552, 5)
        Me.Label53.TabIndex = 1
        '
        'Label38
        '
        Me.Label38.BackColor = System.Drawing.Color.Transparent
        Me.Label38.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.Label38.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label38.Location = New System.Drawing.Point(7, 9)
        Me.Label38.Name = "Label38"
        Me.Label38.Size = New System.Drawing.Size(184, 29)
        Me.Label38.TabIndex = 0
        Me.Label38.Text = "MASTER SİLİNDİR"
        '
        'chkmasterk
        '
        Me.chkmasterk.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.chkmasterk.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.chkmasterk.Location = New System.Drawing.Point(138, 168)
        Me.chkmasterk.Name = "chkmasterk"
        Me.chkmasterk.Size = New System.Drawing.Size(68, 24)
        Me.chkmasterk.TabIndex = 5
        Me.chkmasterk.Text = "KABUL"
        '
        'chkmasterr
        '
        Me.chkmasterr.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.chkmasterr.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.chkmasterr.Location = New System.Drawing.Point(209, 168)
        Me.chkmasterr.Name = "chkmasterr"
        Me.chkmasterr.Size = New System.Drawing.Size(53, 24)
        Me.chkmasterr.TabIndex = 5
        Me.chkmasterr.Text = "RED"
        '
        'chkmastercatlaky
        '
        Me.chkmastercatlaky.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.chkmastercatlaky.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.chkmastercatlaky.Location = New System.Drawing.Point(308, 168)
        Me.chkmastercatlaky.Name = "chkmastercatlaky"
        Me.chkmastercatlaky.Size = New System.Drawing.Size(53, 24)
        Me.chkmastercatlaky.TabIndex = 5
        Me.chkmastercatlaky.Text = "YOK"
        '
        'chkmastercatlakv
        '
        Me.chkmastercatlakv.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.chkmastercatlakv.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.chkmastercatlakv.Location = New System.Drawing.Point(372, 168)
        Me.chkmastercatlakv.Name = "chkmastercatlakv"
        Me.chkmastercatlakv.Size = New System.Drawing.Size(51, 24)
        Me.chkmastercatlakv.TabIndex = 5
        Me.chkmastercatlakv.Text = "VAR"
        '
        'Label73
        '
        Me.Label73.BackColor = System.Drawing.Color.Transparent
        Me.Label73.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.Label73.ForeColor = System.Drawing.Color.Black
        Me.Label73.Location = New System.Drawing.Point(304, 130)
        Me.Label73.Name = "Label73"
        Me.Label73.Size = New System.Drawing.Size(237, 35)
        Me.Label73.TabIndex = 3
        Me.Label73.Text = "ÇATLAK, DEFORMASYON, SIZINTI, KAÇAK, ANİ BASINÇ DÜŞÜŞÜ"
        '
        'Label74
        '
        Me.Label74.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label74.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.Label74.ForeColor = System.Drawing.Color.White
        Me.Label74.Location = New System.Drawing.Point(4, 231)
        Me.Label74.Name = "Label74"
        Me.Label74.Size = New System.Drawing.Size(433, 16)
        Me.Label74.TabIndex = 4
        Me.Label74.Text = "1) SİLİNDİR YAĞ İLE DOLDURULDU VE HAVA ALMA İŞLEMİ YAPILDI"
        '
        'Label80
        '
        Me.Label80.BackColor = System.Drawing.Color.Transparent
        Me.Label80.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.Label80.ForeColor = System.Drawing.Color.Black
        Me.Label80.Location = New System.Drawing.Point(7, 206)
        Me.Label80.Name = "Label80"
        Me.Label80.Size = New System.Drawing.Size(167, 29)
        Me.Label80.TabIndex = 0
        Me.Label80.Text = "SLAVE SİLİNDİR"
        '
        'chkslavecatlakv
        '
        Me.chkslavecatlakv.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.chkslavecatlakv.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.chkslavecatlakv.Location = New System.Drawing.Point(507, 335)
        Me.chkslavecatlakv.Name = "chkslavecatlakv"
        Me.chkslavecatlakv.Size = New System.Drawing.Size(51, 24)
        Me.chkslavecatlakv.TabIndex = 5
        Me.chkslavecatlakv.Text = "VAR"
        '
        'chk15k
        '
        Me.chk15k.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.chk15k.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.chk15k.Location = New System.Drawing.Point(282, 291)
        Me.chk15k.Name = "chk15k"
        Me.chk15k.Size = New System.Drawing.Size(68, 24)
        Me.chk15k.TabIndex = 5
        Me.chk15k.Text = "KABUL"
        '
        'chk15r
        '
        Me.chk15r.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.chk15r.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.chk15r.Location = New System.Drawing.Point(357, 291)
        Me.chk15r.Name = "chk15r"
        Me.chk15r.Size = New System.Drawing.Size(52, 24)
        Me.chk15r.TabIndex = 5
        Me.chk15r.Text = "RED"
        '
        'chk86k
        '
        Me.chk86k.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.chk86k.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.chk86k.Location = New System.Drawing.Point(282, 315)
        Me.chk86k.Name = "chk86k"
        Me.chk86k.Size = New System.Drawing.Size(69, 24)
        Me.chk86k.TabIndex = 5
        Me.chk86k.Text = "KABUL"
        '
        'chk86r
        '
        Me.chk86r.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.chk86r.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.chk86r.Location = New System.Drawing.Point(357, 315)
        Me.chk86r.Name = "chk86r"
        Me.chk86r.Size = New System.Drawing.Size(52, 24)
        Me.chk86r.TabIndex = 5
        Me.chk86r.Text = "RED"
        '
        'TextBox21
        '
        Me.TextBox21.Location = New System.Drawing.Point(184, 293)
        Me.TextBox21.Name = "TextBox21"
        Me.TextBox21.Size = New System.Drawing.Size(94, 20)
        Me.TextBox21.TabIndex = 7
        Me.TextBox21.Text = ""
        '
        'TextBox22
        '
        Me.TextBox22.Location = New System.Drawing.Point(184, 317)
        Me.TextBox22.Name = "TextBox22"
        Me.TextBox22.Size = New System.Drawing.Size(94, 20)
        Me.TextBox22.TabIndex = 7
        Me.TextBox22.Text = ""
        '
        'TextBox23
        '
        Me.TextBox23.Location = New System.Drawing.Point(560, 272)
        Me.TextBox23.Name = "TextBox23"
        Me.TextBox23.Size = New System.Drawing.Size(94, 20)
        Me.TextBox23.TabIndex = 7
        Me.TextBox23.Text = ""
        '
        'TextBox19
        '
        Me.TextBox19.Location = New System.Drawing.Point(209, 120)
        Me.TextBox19.Name = "TextBox19"
        Me.TextBox19.Size = New System.Drawing.Size(49, 20)
        Me.TextBox19.TabIndex = 12
        Me.TextBox19.Text = ""
        Me.TextBox19.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox18
        '
        Me.TextBox18.Location = New System.Drawing.Point(209, 96)
        Me.TextBox18.Name = "TextBox18"
        Me.TextBox18.Size = New System.Drawing.Size(49, 20)
        Me.TextBox18.TabIndex = 11
        Me.TextBox18.Text = ""
        Me.TextBox18.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox17
        '
        Me.TextBox17.Location = New System.Drawing.Point(77, 168)
        Me.TextBox17.Name = "TextBox17"
        Me.TextBox17.Size = New System.Drawing.Size(49, 20)
        Me.TextBox17.TabIndex = 10
        Me.TextBox17.Text = ""
        Me.TextBox17.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox6
        '
        Me.TextBox6.Location = New System.Drawing.Point(542, -31)
        Me.TextBox6.Name = "TextBox6"
        Me.TextBox6.Size = New System.Drawing.Size(16, 20)
        Me.TextBox6.TabIndex = 7
        Me.TextBox6.Text = ""
        '
        'AnalogMeter3
        '
        Me.AnalogMeter3.AllowThrowExceptions = False
        Me.AnalogMeter3.BackColor = System.Drawing.Color.AliceBlue
        Me.AnalogMeter3.Border = SoftWIRE.VI.Border.Raised
        Me.AnalogMeter3.CancelBlock = False
        Me.AnalogMeter3.Caption = New SoftWIRE.VI.Caption(True, SoftWIRE.VI.CaptionPlacement.Top, "T3 BASINÇ", New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(162, Byte)), System.Drawing.Color.Blue, SoftWIRE.VI.TextDisplayStyle.Control)
        Me.AnalogMeter3.ControlIn = True
        Me.AnalogMeter3.ControlName = "AnalogMeter3"
        Me.AnalogMeter3.ControlSurface = SoftWIRE.VI.ControlSurface.Status
        Me.AnalogMeter3.DisplayValue = New SoftWIRE.VI.ReadOnlyDisplay(True, New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(162, Byte)), System.Drawing.Color.Blue, SoftWIRE.VI.TextDisplayStyle.Control, 0)
        Me.AnalogMeter3.DisplayValueAlignment = System.Drawing.ContentAlignment.BottomCenter
        Me.AnalogMeter3.FormName = "Form1"
        Me.AnalogMeter3.HighAlarmColor = System.Drawing.Color.Red
        Me.AnalogMeter3.HighAlarmEnable = True
        Me.AnalogMeter3.HighAlarmValue = New Decimal(New Integer() {315, 0, 0, 0})
        Me.AnalogMeter3.HorizontalOffset = 0
        Me.AnalogMeter3.LabelFont = New System.Drawing.Font("Arial", 10.0!)
        Me.AnalogMeter3.LabelPrecision = 0
        Me.AnalogMeter3.Location = New System.Drawing.Point(687, 452)
        Me.AnalogMeter3.LowAlarmColor = System.Drawing.Color.Blue
        Me.AnalogMeter3.LowAlarmEnable = False
        Me.AnalogMeter3.LowAlarmValue = New Decimal(New Integer() {25, 0, 0, 65536})
        Me.AnalogMeter3.MajorTickColor = System.Drawing.Color.Black
        Me.AnalogMeter3.MajorTickCount = 9
        Me.AnalogMeter3.MaxValue = New Decimal(New Integer() {350, 0, 0, 0})
        Me.AnalogMeter3.MinorTickColor = System.Drawing.Color.Black
        Me.AnalogMeter3.MinorTickCount = 3
        Me.AnalogMeter3.MinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.AnalogMeter3.Name = "AnalogMeter3"
        Me.AnalogMeter3.Namespace = Nothing
        Me.AnalogMeter3.PointerColor = System.Drawing.Color.DarkRed
        Me.AnalogMeter3.ScaleStretch = 0
        Me.AnalogMeter3.Size = New System.Drawing.Size(230, 215)
        Me.AnalogMeter3.SoftWIRE_Tag = Nothing
        Me.AnalogMeter3.StartPosition = SoftWIRE.VI.Position.Position90
        Me.AnalogMeter3.StopPosition = SoftWIRE.VI.Position.Position180
        Me.AnalogMeter3.TabIndex = 99
        Me.AnalogMeter3.Value = New Decimal(New Integer() {0, 0, 0, 0})
        Me.AnalogMeter3.VerticalOffset = 0
        '
        'AnalogMeter2
        '
        Me.AnalogMeter2.AllowThrowExceptions = False
        Me.AnalogMeter2.BackColor = System.Drawing.Color.AliceBlue
        Me.AnalogMeter2.Border = SoftWIRE.VI.Border.Raised
        Me.AnalogMeter2.CancelBlock = False
        Me.AnalogMeter2.Caption = New SoftWIRE.VI.Caption(True, SoftWIRE.VI.CaptionPlacement.Top, "T2 BASINÇ", New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(162, Byte)), System.Drawing.Color.Blue, SoftWIRE.VI.TextDisplayStyle.Control)
        Me.AnalogMeter2.ControlIn = True
        Me.AnalogMeter2.ControlName = "AnalogMeter2"
        Me.AnalogMeter2.ControlSurface = SoftWIRE.VI.ControlSurface.Status
        Me.AnalogMeter2.DisplayValue = New SoftWIRE.VI.ReadOnlyDisplay(True, New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(162, Byte)), System.Drawing.Color.Blue, SoftWIRE.VI.TextDisplayStyle.Control, 0)
        Me.AnalogMeter2.DisplayValueAlignment = System.Drawing.ContentAlignment.BottomCenter
        Me.AnalogMeter2.FormName = "Form1"
        Me.AnalogMeter2.HighAlarmColor = System.Drawing.Color.Red
        Me.AnalogMeter2.HighAlarmEnable = True
        Me.AnalogMeter2.HighAlarmValue = New Decimal(New Integer() {315, 0, 0, 0})
        Me.AnalogMeter2.HorizontalOffset = 0
        Me.AnalogMeter2.LabelFont = New System.Drawing.Font("Arial", 10.0!)
        Me.AnalogMeter2.LabelPrecision = 0
        Me.AnalogMeter2.Location = New System.Drawing.Point(687, 232)
        Me.AnalogMeter2.LowAlarmColor = System.Drawing.Color.Blue
        Me.AnalogMeter2.LowAlarmEnable = False
        Me.AnalogMeter2.LowAlarmValue = New Decimal(New Integer() {25, 0, 0, 65536})
        Me.AnalogMeter2.MajorTickColor = System.Drawing.Color.Black
        Me.AnalogMeter2.MajorTickCount = 9
        Me.AnalogMeter2.MaxValue = New Decimal(New Integer() {350, 0, 0, 0})
        Me.AnalogMeter2.MinorTickColor = System.Drawing.Color.Black
        Me.AnalogMeter2.MinorTickCount = 3
        Me.AnalogMeter2.MinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.AnalogMeter2.Name = "AnalogMeter2"
        Me.AnalogMeter2.Namespace = Nothing
        Me.AnalogMeter2.PointerColor = System.Drawing.Color.DarkRed
        Me.AnalogMeter2.ScaleStretch = 0
        Me.AnalogMeter2.Size = New System.Drawing.Size(230, 215)
        Me.AnalogMeter2.SoftWIRE_Tag = Nothing
        Me.AnalogMeter2.StartPosition = SoftWIRE.VI.Position.Position90
        Me.AnalogMeter2.StopPosition = SoftWIRE.VI.Position.Position180
        Me.AnalogMeter2.TabIndex = 98
        Me.AnalogMeter2.Value = New Decimal(New Integer() {0, 0, 0, 0})
        Me.AnalogMeter2.VerticalOffset = 0
        '
        'chkslavekayit
        '
        Me.chkslavekayit.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.chkslavekayit.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.chkslavekayit.Location = New System.Drawing.Point(568, 335)
        Me.chkslavekayit.Name = "chkslavekayit"
        Me.chkslavekayit.Size = New System.Drawing.Size(82, 24)
        Me.chkslavekayit.TabIndex = 5
        Me.chkslavekayit.Text = "KAYIT"
        '
        'TextBox7
        '
        Me.TextBox7.Location = New System.Drawing.Point(440, 272)
        Me.TextBox7.Name = "TextBox7"
        Me.TextBox7.Size = New System.Drawing.Size(85, 20)
        Me.TextBox7.TabIndex = 7
        Me.TextBox7.Text = ""
        '
        'TextBox8
        '
        Me.TextBox8.Location = New System.Drawing.Point(92, 293)
        Me.TextBox8.Name = "TextBox8"
        Me.TextBox8.Size = New System.Drawing.Size(85, 20)
        Me.TextBox8.TabIndex = 7
        Me.TextBox8.Text = ""
        '
        'TextBox9
        '
        Me.TextBox9.Location = New System.Drawing.Point(92, 317)
        Me.TextBox9.Name = "TextBox9"
        Me.TextBox9.Size = New System.Drawing.Size(85, 20)
        Me.TextBox9.TabIndex = 7
        Me.TextBox9.Text = ""
        '
        'BarMeter1
        '
        Me.BarMeter1.AllowThrowExceptions = False
        Me.BarMeter1.BackColor = System.Drawing.SystemColors.Control
        Me.BarMeter1.BarColor = System.Drawing.Color.DodgerBlue
        Me.BarMeter1.Border = SoftWIRE.VI.Border.Etched
        Me.BarMeter1.CancelBlock = False
        Me.BarMeter1.Caption = New SoftWIRE.VI.Caption(False, SoftWIRE.VI.CaptionPlacement.Top, "", New System.Drawing.Font("Arial", 8.0!), System.Drawing.Color.Black, SoftWIRE.VI.TextDisplayStyle.Flat)
        Me.BarMeter1.ControlIn = True
        Me.BarMeter1.ControlName = "BarMeter1"
        Me.BarMeter1.ControlSurface = SoftWIRE.VI.ControlSurface.Status
        Me.BarMeter1.DisplayValue = New SoftWIRE.VI.ReadOnlyDisplay(False, New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(162, Byte)), System.Drawing.Color.Black, SoftWIRE.VI.TextDisplayStyle.Flat, 0)
        Me.BarMeter1.FormName = "Form1"
        Me.BarMeter1.HighAlarmColor = System.Drawing.Color.Red
        Me.BarMeter1.HighAlarmEnable = False
        Me.BarMeter1.HighAlarmValue = New Decimal(New Integer() {75, 0, 0, 65536})
        Me.BarMeter1.LabelFont = New System.Drawing.Font("Arial", 1.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.BarMeter1.LabelPrecision = 0
        Me.BarMeter1.Location = New System.Drawing.Point(923, 12)
        Me.BarMeter1.LowAlarmColor = System.Drawing.Color.Lime
        Me.BarMeter1.LowAlarmEnable = False
        Me.BarMeter1.LowAlarmValue = New Decimal(New Integer() {25, 0, 0, 65536})
        Me.BarMeter1.MajorTickColor = System.Drawing.Color.Red
        Me.BarMeter1.MajorTickCount = 4
        Me.BarMeter1.MaxValue = New Decimal(New Integer() {350, 0, 0, 0})
        Me.BarMeter1.MinorTickColor = System.Drawing.Color.Black
        Me.BarMeter1.MinorTickCount = 3
        Me.BarMeter1.MinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.BarMeter1.Name = "BarMeter1"
        Me.BarMeter1.Namespace = Nothing
        Me.BarMeter1.Size = New System.Drawing.Size(80, 215)
        Me.BarMeter1.SoftWIRE_Tag = Nothing
        Me.BarMeter1.TabIndex = 104
        Me.BarMeter1.TickLabelColor = System.Drawing.Color.Black
        Me.BarMeter1.Value = New Decimal(New Integer() {0, 0, 0, 0})
        '
        'BarMeter2
        '
        Me.BarMeter2.AllowThrowExceptions = False
        Me.BarMeter2.BackColor = System.Drawing.SystemColors.Control
        Me.BarMeter2.BarColor = System.Drawing.Color.DodgerBlue
        Me.BarMeter2.Border = SoftWIRE.VI.Border.Etched
        Me.BarMeter2.CancelBlock = False
        Me.BarMeter2.Caption = New SoftWIRE.VI.Caption(False, SoftWIRE.VI.CaptionPlacement.Top, "", New System.Drawing.Font("Arial", 8.0!), System.Drawing.Color.Black, SoftWIRE.VI.TextDisplayStyle.Flat)
        Me.BarMeter2.ControlIn = True
        Me.BarMeter2.ControlName = "BarMeter2"
        Me.BarMeter2.ControlSurface = SoftWIRE.VI.ControlSurface.Status
        Me.BarMeter2.DisplayValue = New SoftWIRE.VI.ReadOnlyDisplay(False, New System.Drawing.Font("Arial", 8.0!), System.Drawing.Color.Black, SoftWIRE.VI.TextDisplayStyle.Flat, 0)
        Me.BarMeter2.FormName = "Form1"
        Me.BarMeter2.HighAlarmColor = System.Drawing.Color.Red
        Me.BarMeter2.HighAlarmEnable = False
        Me.BarMeter2.HighAlarmValue = New Decimal(New Integer() {75, 0, 0, 65536})
        Me.BarMeter2.LabelFont = New System.Drawing.Font("Arial", 1.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.BarMeter2.LabelPrecision = 0
        Me.BarMeter2.Location = New System.Drawing.Point(923, 232)
        Me.BarMeter2.LowAlarmColor = System.Drawing.Color.Lime
        Me.BarMeter2.LowAlarmEnable = False
        Me.BarMeter2.LowAlarmValue = New Decimal(New Integer() {25, 0, 0, 65536})
        Me.BarMeter2.MajorTickColor = System.Drawing.Color.Red
        Me.BarMeter2.MajorTickCount = 4
        Me.BarMeter2.MaxValue = New Decimal(New Integer() {350, 0, 0, 0})
        Me.BarMeter2.MinorTickColor = System.Drawing.Color.Black
        Me.BarMeter2.MinorTickCount = 3
        Me.BarMeter2.MinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.BarMeter2.Name = "BarMeter2"
        Me.BarMeter2.Namespace = Nothing
        Me.BarMeter2.Size = New System.Drawing.Size(80, 214)
        Me.BarMeter2.SoftWIRE_Tag = Nothing
        Me.BarMeter2.TabIndex = 105
        Me.BarMeter2.TickLabelColor = System.Drawing.Color.Black
        Me.BarMeter2.Value = New Decimal(New Integer() {0, 0, 0, 0})
        '
        'BarMeter3
        '
        Me.BarMeter3.AllowThrowExceptions = False
        Me.BarMeter3.BackColor = System.Drawing.SystemColors.Control
        Me.BarMeter3.BarColor = System.Drawing.Color.DodgerBlue
        Me.BarMeter3.Border = SoftWIRE.VI.Border.Etched
        Me.BarMeter3.CancelBlock = False
        Me.BarMeter3.Caption = New SoftWIRE.VI.Caption(False, SoftWIRE.VI.CaptionPlacement.Top, "", New System.Drawing.Font("Arial", 8.0!), System.Drawing.Color.Black, SoftWIRE.VI.TextDisplayStyle.Flat)
        Me.BarMeter3.ControlIn = True
        Me.BarMeter3.ControlName = "BarMeter3"
        Me.BarMeter3.ControlSurface = SoftWIRE.VI.ControlSurface.Status
        Me.BarMeter3.DisplayValue = New SoftWIRE.VI.ReadOnlyDisplay(False, New System.Drawing.Font("Arial", 8.0!), System.Drawing.Color.Black, SoftWIRE.VI.TextDisplayStyle.Flat, 0)
        Me.BarMeter3.FormName = "Form1"
        Me.BarMeter3.HighAlarmColor = System.Drawing.Color.Red
        Me.BarMeter3.HighAlarmEnable = False
        Me.BarMeter3.HighAlarmValue = New Decimal(New Integer() {75, 0, 0, 65536})
        Me.BarMeter3.LabelFont = New System.Drawing.Font("Arial", 1.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.BarMeter3.LabelPrecision = 0
        Me.BarMeter3.Location = New System.Drawing.Point(923, 452)
        Me.BarMeter3.LowAlarmColor = System.Drawing.Color.Lime
        Me.BarMeter3.LowAlarmEnable = False
        Me.BarMeter3.LowAlarmValue = New Decimal(New Integer() {25, 0, 0, 65536})
        Me.BarMeter3.MajorTickColor = System.Drawing.Color.Red
        Me.BarMeter3.MajorTickCount = 4
        Me.BarMeter3.MaxValue = New Decimal(New Integer() {350, 0, 0, 0})
        Me.BarMeter3.MinorTickColor = System.Drawing.Color.Black
        Me.BarMeter3.MinorTickCount = 3
        Me.BarMeter3.MinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.BarMeter3.Name = "BarMeter3"
        Me.BarMeter3.Namespace = Nothing
        Me.BarMeter3.Size = New System.Drawing.Size(80, 214)
        Me.BarMeter3.SoftWIRE_Tag = Nothing
        Me.BarMeter3.TabIndex = 106
        Me.BarMeter3.TickLabelColor = System.Drawing.Color.Black
        Me.BarMeter3.Value = New Decimal(New Integer() {0, 0, 0, 0})
        '
        'AnalogMeter1
        '
        Me.AnalogMeter1.AllowThrowExceptions = False
        Me.AnalogMeter1.BackColor = System.Drawing.Color.AliceBlue
        Me.AnalogMeter1.Border = SoftWIRE.VI.Border.Raised
        Me.AnalogMeter1.CancelBlock = False
        Me.AnalogMeter1.Caption = New SoftWIRE.VI.Caption(True, SoftWIRE.VI.CaptionPlacement.Top, "T1 BASINÇ", New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(162, Byte)), System.Drawing.Color.Blue, SoftWIRE.VI.TextDisplayStyle.Control)
        Me.AnalogMeter1.ControlIn = True
        Me.AnalogMeter1.ControlName = "AnalogMeter1"
        Me.AnalogMeter1.ControlSurface = SoftWIRE.VI.ControlSurface.Status
        Me.AnalogMeter1.DisplayValue = New SoftWIRE.VI.ReadOnlyDisplay(True, New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(162, Byte)), System.Drawing.Color.Blue, SoftWIRE.VI.TextDisplayStyle.Control, 0)
        Me.AnalogMeter1.DisplayValueAlignment = System.Drawing.ContentAlignment.BottomCenter
        Me.AnalogMeter1.FormName = "Form1"
        Me.AnalogMeter1.HighAlarmColor = System.Drawing.Color.Red
        Me.AnalogMeter1.HighAlarmEnable = True
        Me.AnalogMeter1.HighAlarmValue = New Decimal(New Integer() {315, 0, 0, 0})
        Me.AnalogMeter1.HorizontalOffset = 0
        Me.AnalogMeter1.LabelFont = New System.Drawing.Font("Arial", 10.0!)
        Me.AnalogMeter1.LabelPrecision = 0
        Me.AnalogMeter1.Location = New System.Drawing.Point(687, 12)
        Me.AnalogMeter1.LowAlarmColor = System.Drawing.Color.Blue
        Me.AnalogMeter1.LowAlarmEnable = False
        Me.AnalogMeter1.LowAlarmValue = New Decimal(New Integer() {25, 0, 0, 65536})
        Me.AnalogMeter1.MajorTickColor = System.Drawing.Color.Black
        Me.AnalogMeter1.MajorTickCount = 9
        Me.AnalogMeter1.MaxValue = New Decimal(New Integer() {350, 0, 0, 0})
        Me.AnalogMeter1.MinorTickColor = System.Drawing.Color.Black
        Me.AnalogMeter1.MinorTickCount = 3
        Me.AnalogMeter1.MinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.AnalogMeter1.Name = "AnalogMeter1"
        Me.AnalogMeter1.Namespace = Nothing
        Me.AnalogMeter1.PointerColor = System.Drawing.Color.DarkRed
        Me.AnalogMeter1.ScaleStretch = 0
        Me.AnalogMeter1.Size = New System.Drawing.Size(230, 215)
        Me.AnalogMeter1.SoftWIRE_Tag = Nothing
        Me.AnalogMeter1.StartPosition = SoftWIRE.VI.Position.Position90
        Me.AnalogMeter1.StopPosition = SoftWIRE.VI.Position.Position180
        Me.AnalogMeter1.TabIndex = 97
        Me.AnalogMeter1.Value = New Decimal(New Integer() {0, 0, 0, 0})
        Me.AnalogMeter1.VerticalOffset = 0
        '
        'GroupBox7
        '
        Me.GroupBox7.BackColor = System.Drawing.Color.Moccasin
        Me.GroupBox7.Controls.Add(Me.GroupBox3)
        Me.GroupBox7.Controls.Add(Me.PictureBox2)
        Me.GroupBox7.Controls.Add(Me.PictureBox1)
        Me.GroupBox7.Controls.Add(Me.Label4)
        Me.GroupBox7.Controls.Add(Me.Button1)
        Me.GroupBox7.Controls.Add(Me.GroupBox6)
        Me.GroupBox7.Controls.Add(Me.Button6)
        Me.GroupBox7.Controls.Add(Me.GroupBox4)
        Me.GroupBox7.Controls.Add(Me.ComboBox4)
        Me.GroupBox7.Controls.Add(Me.ComboBox3)
        Me.GroupBox7.Controls.Add(Me.Led2)
        Me.GroupBox7.Controls.Add(Me.ToggleSwitch2)
        Me.GroupBox7.Controls.Add(Me.Label9)
        Me.GroupBox7.Controls.Add(Me.Button17)
        Me.GroupBox7.Location = New System.Drawing.Point(3, -3)
        Me.GroupBox7.Name = "GroupBox7"
        Me.GroupBox7.Size = New System.Drawing.Size(1007, 54)
        Me.GroupBox7.TabIndex = 89
        Me.GroupBox7.TabStop = False
        '
        'GroupBox3
        '
        Me.GroupBox3.BackColor = System.Drawing.Color.Moccasin
        Me.GroupBox3.Controls.Add(Me.ComboBox1)
        Me.GroupBox3.Controls.Add(Me.Label6)
        Me.GroupBox3.Location = New System.Drawing.Point(664, 0)
        Me.GroupBox3.Name = "GroupBox3"
        Me.GroupBox3.Size = New System.Drawing.Size(186, 54)
        Me.GroupBox3.TabIndex = 163
        Me.GroupBox3.TabStop = False
        '
        'ComboBox1
        '
        Me.ComboBox1.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBox1.Location = New System.Drawing.Point(9, 27)
        Me.ComboBox1.Name = "ComboBox1"
        Me.ComboBox1.Size = New System.Drawing.Size(169, 21)
        Me.ComboBox1.TabIndex = 72
        '
        'Label6
        '
        Me.Label6.BackColor = System.Drawing.Color.Moccasin
        Me.Label6.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.Label6.ForeColor = System.Drawing.Color.DarkRed
        Me.Label6.Location = New System.Drawing.Point(8, 9)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(176, 17)
        Me.Label6.TabIndex = 71
        Me.Label6.Text = "OPERATÖR"
        Me.Label6.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'PictureBox2
        '
        Me.PictureBox2.Image = CType(resources.GetObject("PictureBox2.Image"), System.Drawing.Image)
        Me.PictureBox2.Location = New System.Drawing.Point(637, 13)
        Me.PictureBox2.Name = "PictureBox2"
        Me.PictureBox2.Size = New System.Drawing.Size(15, 15)
        Me.PictureBox2.TabIndex = 162
        Me.PictureBox2.TabStop = False
        '
        'PictureBox1
        '
        Me.PictureBox1.Image = CType(resources.GetObject("PictureBox1.Image"), System.Drawing.Image)
        Me.PictureBox1.Location = New System.Drawing.Point(637, 13)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(15, 15)
        Me.PictureBox1.TabIndex = 92
        Me.PictureBox1.TabStop = False
        '
        'Label4
        '
        Me.Label4.BackColor = System.Drawing.Color.Moccasin
        Me.Label4.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.Label4.ForeColor = System.Drawing.Color.DarkRed
        Me.Label4.Location = New System.Drawing.Point(8, 8)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(179, 17)
        Me.Label4.TabIndex = 71
        Me.Label4.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Button1
        '
        Me.Button1.BackColor = System.Drawing.Color.LightGray
        Me.Button1.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.Button1.Location = New System.Drawing.Point(853, 13)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(82, 34)
        Me.Button1.TabIndex = 19
        Me.Button1.Text = "KAYDET"
        '
        'GroupBox6
        '
        Me.GroupBox6.BackColor = System.Drawing.Color.Moccasin
        Me.GroupBox6.Controls.Add(Me.ComboBox5)
        Me.GroupBox6.Controls.Add(Me.Label10)
        Me.GroupBox6.Location = New System.Drawing.Point(390, 0)
        Me.GroupBox6.Name = "GroupBox6"
        Me.GroupBox6.Size = New System.Drawing.Size(88, 54)
        Me.GroupBox6.TabIndex = 72
        Me.GroupBox6.TabStop = False
        '
        'ComboBox5
        '
        Me.ComboBox5.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBox5.Location = New System.Drawing.Point(7, 27)
        Me.ComboBox5.Name = "ComboBox5"
        Me.ComboBox5.Size = New System.Drawing.Size(73, 21)
        Me.ComboBox5.TabIndex = 72
        '
        'Label10
        '
        Me.Label10.BackColor = System.Drawing.Color.Moccasin
        Me.Label10.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.Label10.ForeColor = System.Drawing.Color.DarkRed
        Me.Label10.Location = New System.Drawing.Point(8, 9)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(71, 17)
        Me.Label10.TabIndex = 71
        Me.Label10.Text = "KAYIT NO"
        Me.Label10.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Button6
        '
        Me.Button6.BackColor = System.Drawing.Color.LightGray
        Me.Button6.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.Button6.Location = New System.Drawing.Point(283, 13)
        Me.Button6.Name = "Button6"
        Me.Button6.Size = New System.Drawing.Size(97, 33)
        Me.Button6.TabIndex = 43
        Me.Button6.Text = "KAYIT ARA"
        '
        'GroupBox4
        '
        Me.GroupBox4.BackColor = System.Drawing.Color.Moccasin
        Me.GroupBox4.Controls.Add(Me.Label1)
        Me.GroupBox4.Controls.Add(Me.TextBox1)
        Me.GroupBox4.Location = New System.Drawing.Point(199, 0)
        Me.GroupBox4.Name = "GroupBox4"
        Me.GroupBox4.Size = New System.Drawing.Size(76, 54)
        Me.GroupBox4.TabIndex = 47
        Me.GroupBox4.TabStop = False
        '
        'Label1
        '
        Me.Label1.BackColor = System.Drawing.Color.Moccasin
        Me.Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.Label1.ForeColor = System.Drawing.Color.DarkRed
        Me.Label1.Location = New System.Drawing.Point(7, 9)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(61, 17)
        Me.Label1.TabIndex = 71
        Me.Label1.Text = "SERİ NO"
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'ComboBox4
        '
        Me.ComboBox4.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBox4.Location = New System.Drawing.Point(90, 27)
        Me.ComboBox4.Name = "ComboBox4"
        Me.ComboBox4.Size = New System.Drawing.Size(99, 21)
        Me.ComboBox4.TabIndex = 49
        '
        'ComboBox3
        '
        Me.ComboBox3.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBox3.Location = New System.Drawing.Point(8, 27)
        Me.ComboBox3.Name = "ComboBox3"
        Me.ComboBox3.Size = New System.Drawing.Size(71, 21)
        Me.ComboBox3.TabIndex = 48
        '
        'Led2
        '
        Me.Led2.AllowThrowExceptions = False
        Me.Led2.BackColor = System.Drawing.Color.Moccasin
        Me.Led2.Border = SoftWIRE.VI.Border.Etched
        Me.Led2.CancelBlock = False
        Me.Led2.Caption = New SoftWIRE.VI.Caption(False, SoftWIRE.VI.CaptionPlacement.Top, "", New System.Drawing.Font("Arial", 8.0!), System.Drawing.Color.Black, SoftWIRE.VI.TextDisplayStyle.Flat)
        Me.Led2.ControlIn = True
        Me.Led2.ControlName = "Led2"
        Me.Led2.ControlSurface = SoftWIRE.VI.ControlSurface.Status
        Me.Led2.FormName = "Form1"
        Me.Led2.InputValue = False
        Me.Led2.Location = New System.Drawing.Point(576, 7)
        Me.Led2.Name = "Led2"
        Me.Led2.Namespace = Nothing
        Me.Led2.OffColor = System.Drawing.Color.DarkRed
        Me.Led2.OffText = New SoftWIRE.VI.TextDisplay(False, "OFF", New System.Drawing.Font("Arial", 8.0!), System.Drawing.Color.White, SoftWIRE.VI.TextDisplayStyle.Auto)
        Me.Led2.OnColor = System.Drawing.Color.Lime
        Me.Led2.OnText = New SoftWIRE.VI.TextDisplay(False, "ON", New System.Drawing.Font("Arial", 8.0!), System.Drawing.Color.Black, SoftWIRE.VI.TextDisplayStyle.Auto)
        Me.Led2.Size = New System.Drawing.Size(82, 44)
        Me.Led2.SoftWIRE_Tag = Nothing
        Me.Led2.TabIndex = 91
        '
        'ToggleSwitch2
        '
        Me.ToggleSwitch2.AllowThrowExceptions = False
        Me.ToggleSwitch2.BackColor = System.Drawing.Color.Moccasin
        Me.ToggleSwitch2.Border = SoftWIRE.VI.Border.Etched
        Me.ToggleSwitch2.CancelBlock = False
        Me.ToggleSwitch2.Caption = New SoftWIRE.VI.Caption(False, SoftWIRE.VI.CaptionPlacement.Top, "", New System.Drawing.Font("Arial", 8.0!), System.Drawing.Color.Black, SoftWIRE.VI.TextDisplayStyle.Flat)
        Me.ToggleSwitch2.ControlIn = True
        Me.ToggleSwitch2.ControlName = "ToggleSwitch2"
        Me.ToggleSwitch2.ControlSurface = SoftWIRE.VI.ControlSurface.Status
        Me.ToggleSwitch2.FormName = "Form1"
        Me.ToggleSwitch2.InputValue = False
        Me.ToggleSwitch2.Location = New System.Drawing.Point(483, 8)
        Me.ToggleSwitch2.Name = "ToggleSwitch2"
        Me.ToggleSwitch2.Namespace = Nothing
        Me.ToggleSwitch2.OffText = New SoftWIRE.VI.TextDisplay(True, "PORT KAPALI", New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(162, Byte)), System.Drawing.Color.Brown, SoftWIRE.VI.TextDisplayStyle.Flat)
        Me.ToggleSwitch2.OnText = New SoftWIRE.VI.TextDisplay(True, "PORT AÇIK", New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(162, Byte)), System.Drawing.Color.SeaGreen, SoftWIRE.VI.TextDisplayStyle.Flat)
        Me.ToggleSwitch2.Size = New System.Drawing.Size(87, 43)
        Me.ToggleSwitch2.SoftWIRE_Tag = Nothing
        Me.ToggleSwitch2.SwitchColor = System.Drawing.Color.Gray
        Me.ToggleSwitch2.TabIndex = 90
        '
        'Label9
        '
        Me.Label9.BackColor = System.Drawing.Color.Tan
        Me.Label9.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.Label9.ForeColor = System.Drawing.Color.DarkRed
        Me.Label9.Location = New System.Drawing.Point(9, 8)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(54, 17)
        Me.Label9.TabIndex = 71
        Me.Label9.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Button17
        '
        Me.Button17.Image = CType(resources.GetObject("Button17.Image"), System.Drawing.Image)
        Me.Button17.Location = New System.Drawing.Point(942, 7)
        Me.Button17.Name = "Button17"
        Me.Button17.Size = New System.Drawing.Size(60, 44)
        Me.Button17.TabIndex = 86
        '
        'Wire4
        '
        Me.Wire4.AllowThrowExceptions = False
        Me.Wire4.Beep = False
        Me.Wire4.CancelBlock = False
        Me.Wire4.ControlName = "Wire4"
        Me.Wire4.Enable = True
        Me.Wire4.FormName = ""
        Me.Wire4.Namespace = ""
        Me.Wire4.OneShotEnable = False
        Me.Wire4.Sink = "Form1.AnalogMeter3"
        Me.Wire4.SinkProperty = "Value"
        Me.Wire4.Source = "Form1.NumericText7"
        Me.Wire4.SourceGroup = 1
        Me.Wire4.SourceProperty = "Value"
        Me.Wire4.TriggerEvent = "DataReady"
        Me.Wire4.Value = Nothing
        '
        'Wire5
        '
        Me.Wire5.AllowThrowExceptions = False
        Me.Wire5.Beep = False
        Me.Wire5.CancelBlock = False
        Me.Wire5.ControlName = "Wire5"
        Me.Wire5.Enable = True
        Me.Wire5.FormName = ""
        Me.Wire5.Namespace = ""
        Me.Wire5.OneShotEnable = False
        Me.Wire5.Sink = "Form1.AnalogMeter2"
        Me.Wire5.SinkProperty = "Value"
        Me.Wire5.Source = "Form1.NumericText1"
        Me.Wire5.SourceGroup = 1
        Me.Wire5.SourceProperty = "Value"
        Me.Wire5.TriggerEvent = "DataReady"
        Me.Wire5.Value = Nothing
        '
        'Wire6
        '
        Me.Wire6.AllowThrowExceptions = False
        Me.Wire6.Beep = False
        Me.Wire6.CancelBlock = False
        Me.Wire6.ControlName = "Wire6"
        Me.Wire6.Enable = True
        Me.Wire6.FormName = ""
        Me.Wire6.Namespace = ""
        Me.Wire6.OneShotEnable = False
        Me.Wire6.Sink = "Form1.AnalogMeter1"
        Me.Wire6.SinkProperty = "ControlIn"
        Me.Wire6.Source = "Form1.Button10"
        Me.Wire6.SourceGroup = 1
        Me.Wire6.SourceProperty = "Value"
        Me.Wire6.TriggerEvent = "DataReady"
        Me.Wire6.Value = Nothing
        '
        'Wire7
        '
        Me.Wire7.AllowThrowExceptions = False
        Me.Wire7.Beep = False
        Me.Wire7.CancelBlock = False
        Me.Wire7.ControlName = "Wire7"
        Me.Wire7.Enable = True
        Me.Wire7.FormName = ""
        Me.Wire7.Namespace = ""
        Me.Wire7.OneShotEnable = False
        Me.Wire7.Sink = "Form1.AnalogMeter2"
        Me.Wire7.SinkProperty = "ControlIn"
        Me.Wire7.Source = "Form1.Button10"
        Me.Wire7.SourceGroup = 1
        Me.Wire7.SourceProperty = "Value"
        Me.Wire7.TriggerEvent = "DataReady"
        Me.Wire7.Value = Nothing
        '
        'Wire8
        '
        Me.Wire8.AllowThrowExceptions = False
        Me.Wire8.Beep = False
        Me.Wire8.CancelBlock = False
        Me.Wire8.ControlName = "Wire8"
        Me.Wire8.Enable = True
        Me.Wire8.FormName = ""
        Me.Wire8.Namespace = ""
        Me.Wire8.OneShotEnable = False
        Me.Wire8.Sink = "Form1.AnalogMeter3"
        Me.Wire8.SinkProperty = "ControlIn"
        Me.Wire8.Source = "Form1.Button10"
        Me.Wire8.SourceGroup = 1
        Me.Wire8.SourceProperty = "Value"
        Me.Wire8.TriggerEvent = "DataReady"
        Me.Wire8.Value = Nothing
        '
        'TextBox3
        '
        Me.TextBox3.Location = New System.Drawing.Point(471, 53)
        Me.TextBox3.Name = "TextBox3"
        Me.TextBox3.Size = New System.Drawing.Size(36, 20)
        Me.TextBox3.TabIndex = 100
        Me.TextBox3.Text = ""
        '
        'TextBox5
        '
        Me.TextBox5.Location = New System.Drawing.Point(360, 64)
        Me.TextBox5.Name = "TextBox5"
        Me.TextBox5.Size = New System.Drawing.Size(33, 20)
        Me.TextBox5.TabIndex = 100
        Me.TextBox5.Text = ""
        '
        'Wire2
        '
        Me.Wire2.AllowThrowExceptions = False
        Me.Wire2.Beep = False
        Me.Wire2.CancelBlock = False
        Me.Wire2.ControlName = "Wire2"
        Me.Wire2.Enable = True
        Me.Wire2.FormName = "Form1"
        Me.Wire2.Namespace = ""
        Me.Wire2.OneShotEnable = False
        Me.Wire2.Sink = "Form1.Led2"
        Me.Wire2.SinkProperty = "ControlIn"
        Me.Wire2.Source = "Form1.ToggleSwitch2"
        Me.Wire2.SourceGroup = 1
        Me.Wire2.SourceProperty = "OutputValue"
        Me.Wire2.TriggerEvent = "DataReady"
        Me.Wire2.Value = Nothing
        '
        'Wire3
        '
        Me.Wire3.AllowThrowExceptions = False
        Me.Wire3.Beep = False
        Me.Wire3.CancelBlock = False
        Me.Wire3.ControlName = "Wire3"
        Me.Wire3.Enable = True
        Me.Wire3.FormName = "Form1"
        Me.Wire3.Namespace = ""
        Me.Wire3.OneShotEnable = False
        Me.Wire3.Sink = "Form1.AnalogMeter1"
        Me.Wire3.SinkProperty = "ControlIn"
        Me.Wire3.Source = "Form1.Led2"
        Me.Wire3.SourceGroup = 16
        Me.Wire3.SourceProperty = ""
        Me.Wire3.TriggerEvent = "ControlOut"
        Me.Wire3.Value = Nothing
        '
        'Wire9
        '
        Me.Wire9.AllowThrowExceptions = False
        Me.Wire9.Beep = False
        Me.Wire9.CancelBlock = False
        Me.Wire9.ControlName = "Wire9"
        Me.Wire9.Enable = True
        Me.Wire9.FormName = "Form1"
        Me.Wire9.Namespace = ""
        Me.Wire9.OneShotEnable = False
        Me.Wire9.Sink = "Form1.BarMeter1"
        Me.Wire9.SinkProperty = "ControlIn"
        Me.Wire9.Source = "Form1.AnalogMeter1"
        Me.Wire9.SourceGroup = 999
        Me.Wire9.SourceProperty = ""
        Me.Wire9.TriggerEvent = "ControlOut"
        Me.Wire9.Value = Nothing
        '
        'Wire10
        '
        Me.Wire10.AllowThrowExceptions = False
        Me.Wire10.Beep = False
        Me.Wire10.CancelBlock = False
        Me.Wire10.ControlName = "Wire10"
        Me.Wire10.Enable = True
        Me.Wire10.FormName = "Form1"
        Me.Wire10.Namespace = ""
        Me.Wire10.OneShotEnable = False
        Me.Wire10.Sink = "Form1.AnalogMeter2"
        Me.Wire10.SinkProperty = "ControlIn"
        Me.Wire10.Source = "Form1.BarMeter1"
        Me.Wire10.SourceGroup = 999
        Me.Wire10.SourceProperty = ""
        Me.Wire10.TriggerEvent = "ControlOut"
        Me.Wire10.Value = Nothing
        '
        'Wire11
        '
        Me.Wire11.AllowThrowExceptions = False
        Me.Wire11.Beep = False
        Me.Wire11.CancelBlock = False
        Me.Wire11.ControlName = "Wire11"
        Me.Wire11.Enable = True
        Me.Wire11.FormName = "Form1"
        Me.Wire11.Namespace = ""
        Me.Wire11.OneShotEnable = False
        Me.Wire11.Sink = "Form1.BarMeter2"
        Me.Wire11.SinkProperty = "ControlIn"
        Me.Wire11.Source = "Form1.AnalogMeter2"
        Me.Wire11.SourceGroup = 999
        Me.Wire11.SourceProperty = ""
        Me.Wire11.TriggerEvent = "ControlOut"
        Me.Wire11.Value = Nothing
        '
        'Wire12
        '
        Me.Wire12.AllowThrowExceptions = False
        Me.Wire12.Beep = False
        Me.Wire12.CancelBlock = False
        Me.Wire12.ControlName = "Wire12"
        Me.Wire12.Enable = True
        Me.Wire12.FormName = "Form1"
        Me.Wire12.Namespace = ""
        Me.Wire12.OneShotEnable = False
        Me.Wire12.Sink = "Form1.AnalogMeter3"
        Me.Wire12.SinkProperty = "ControlIn"
        Me.Wire12.Source = "Form1.BarMeter2"
        Me.Wire12.SourceGroup = 999
        Me.Wire12.SourceProperty = ""
        Me.Wire12.TriggerEvent = "ControlOut"
        Me.Wire12.Value = Nothing
        '
        'Wire13
        '
        Me.Wire13.AllowThrowExceptions = False
        Me.Wire13.Beep = False
        Me.Wire13.CancelBlock = False
        Me.Wire13.ControlName = "Wire13"
        Me.Wire13.Enable = True
        Me.Wire13.FormName = "Form1"
        Me.Wire13.Namespace = ""
        Me.Wire13.OneShotEnable = False
        Me.Wire13.Sink = "Form1.BarMeter3"
        Me.Wire13.SinkProperty = "ControlIn"
        Me.Wire13.Source = "Form1.AnalogMeter3"
        Me.Wire13.SourceGroup = 999
        Me.Wire13.SourceProperty = ""
        Me.Wire13.TriggerEvent = "ControlOut"
        Me.Wire13.Value = Nothing
        '
        'Wire14
        '
        Me.Wire14.AllowThrowExceptions = False
        Me.Wire14.Beep = False
        Me.Wire14.CancelBlock = False
        Me.Wire14.ControlName = "Wire14"
        Me.Wire14.Enable = True
        Me.Wire14.FormName = "Form1"
        Me.Wire14.Namespace = ""
        Me.Wire14.OneShotEnable = False
        Me.Wire14.Sink = "Form1.BarMeter4"
        Me.Wire14.SinkProperty = "ControlIn"
        Me.Wire14.Source = "Form1.BarMeter3"
        Me.Wire14.SourceGroup = 999
        Me.Wire14.SourceProperty = ""
        Me.Wire14.TriggerEvent = "ControlOut"
        Me.Wire14.Value = Nothing
        '
        'Form1
        '
        Me.AutoScaleBaseSize = New System.Drawing.Size(5, 13)
        Me.BackColor = System.Drawing.SystemColors.Control
        Me.ClientSize = New System.Drawing.Size(1016, 734)
        Me.Controls.Add(Me.GroupBox7)
        Me.Controls.Add(Me.GroupBox16)
        Me.Controls.Add(Me.ErrorCatcher1)
        Me.Controls.Add(Me.TextBox2)
        Me.Controls.Add(Me.TextBox3)
        Me.Controls.Add(Me.TextBox5)
        Me.Controls.Add(Me.GroupBox1)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "Form1"
        Me.Text = "Bralario Kontrol Sistemleri"
        CType(Me.AxMSComm1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox16.ResumeLayout(False)
        Me.GroupBox7.ResumeLayout(False)
        Me.GroupBox3.ResumeLayout(False)
        Me.GroupBox6.ResumeLayout(False)
        Me.GroupBox4.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
#End Region

End Class
