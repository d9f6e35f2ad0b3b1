<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Form1
    Inherits System.Windows.Forms.Form

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Form1))
        Me.SerialPort1 = New System.IO.Ports.SerialPort(Me.components)
        Me.Timer1 = New System.Windows.Forms.Timer(Me.components)
        Me.Button4 = New System.Windows.Forms.Button()
        Me.Button6 = New System.Windows.Forms.Button()
        Me.Button7 = New System.Windows.Forms.Button()
        Me.TextBox31 = New System.Windows.Forms.TextBox()
        Me.Label28 = New System.Windows.Forms.Label()
        Me.CheckBox13 = New System.Windows.Forms.CheckBox()
        Me.TabPage5 = New System.Windows.Forms.TabPage()
        Me.GroupBox25 = New System.Windows.Forms.GroupBox()
        Me.RadioButton16 = New System.Windows.Forms.RadioButton()
        Me.RadioButton15 = New System.Windows.Forms.RadioButton()
        Me.GroupBox21 = New System.Windows.Forms.GroupBox()
        Me.GroupBox23 = New System.Windows.Forms.GroupBox()
        Me.RadioButton25 = New System.Windows.Forms.RadioButton()
        Me.RadioButton24 = New System.Windows.Forms.RadioButton()
        Me.Label20 = New System.Windows.Forms.Label()
        Me.GroupBox22 = New System.Windows.Forms.GroupBox()
        Me.RadioButton23 = New System.Windows.Forms.RadioButton()
        Me.RadioButton22 = New System.Windows.Forms.RadioButton()
        Me.Label19 = New System.Windows.Forms.Label()
        Me.TextBox18 = New System.Windows.Forms.TextBox()
        Me.TextBox16 = New System.Windows.Forms.TextBox()
        Me.CheckBox17 = New System.Windows.Forms.CheckBox()
        Me.GroupBox7 = New System.Windows.Forms.GroupBox()
        Me.RadioButton5 = New System.Windows.Forms.RadioButton()
        Me.TextBox49 = New System.Windows.Forms.TextBox()
        Me.RadioButton2 = New System.Windows.Forms.RadioButton()
        Me.RadioButton3 = New System.Windows.Forms.RadioButton()
        Me.RadioButton1 = New System.Windows.Forms.RadioButton()
        Me.GroupBox5 = New System.Windows.Forms.GroupBox()
        Me.CheckBox18 = New System.Windows.Forms.CheckBox()
        Me.Label88 = New System.Windows.Forms.Label()
        Me.Label83 = New System.Windows.Forms.Label()
        Me.ComboBox5 = New System.Windows.Forms.ComboBox()
        Me.Label51 = New System.Windows.Forms.Label()
        Me.Label52 = New System.Windows.Forms.Label()
        Me.Label53 = New System.Windows.Forms.Label()
        Me.TextBox14 = New System.Windows.Forms.TextBox()
        Me.TextBox50 = New System.Windows.Forms.TextBox()
        Me.TextBox51 = New System.Windows.Forms.TextBox()
        Me.CheckBox7 = New System.Windows.Forms.CheckBox()
        Me.TextBox8 = New System.Windows.Forms.TextBox()
        Me.TextBox4 = New System.Windows.Forms.TextBox()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.TabPage4 = New System.Windows.Forms.TabPage()
        Me.CheckBox12 = New System.Windows.Forms.CheckBox()
        Me.Button10 = New System.Windows.Forms.Button()
        Me.RichTextBox1 = New System.Windows.Forms.RichTextBox()
        Me.TabPage3 = New System.Windows.Forms.TabPage()
        Me.GroupBox24 = New System.Windows.Forms.GroupBox()
        Me.RadioButton27 = New System.Windows.Forms.RadioButton()
        Me.RadioButton26 = New System.Windows.Forms.RadioButton()
        Me.CheckBox8 = New System.Windows.Forms.CheckBox()
        Me.GroupBox10 = New System.Windows.Forms.GroupBox()
        Me.Label18 = New System.Windows.Forms.Label()
        Me.CheckBox2 = New System.Windows.Forms.CheckBox()
        Me.ComboBox1 = New System.Windows.Forms.ComboBox()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.CheckBox10 = New System.Windows.Forms.CheckBox()
        Me.CheckBox6 = New System.Windows.Forms.CheckBox()
        Me.CheckBox4 = New System.Windows.Forms.CheckBox()
        Me.CheckBox1 = New System.Windows.Forms.CheckBox()
        Me.GroupBox16 = New System.Windows.Forms.GroupBox()
        Me.RadioButton12 = New System.Windows.Forms.RadioButton()
        Me.RadioButton17 = New System.Windows.Forms.RadioButton()
        Me.RadioButton4 = New System.Windows.Forms.RadioButton()
        Me.RadioButton11 = New System.Windows.Forms.RadioButton()
        Me.RadioButton10 = New System.Windows.Forms.RadioButton()
        Me.GroupBox15 = New System.Windows.Forms.GroupBox()
        Me.RadioButton9 = New System.Windows.Forms.RadioButton()
        Me.RadioButton8 = New System.Windows.Forms.RadioButton()
        Me.GroupBox14 = New System.Windows.Forms.GroupBox()
        Me.ComboBox6 = New System.Windows.Forms.ComboBox()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.ComboBox4 = New System.Windows.Forms.ComboBox()
        Me.Label50 = New System.Windows.Forms.Label()
        Me.TabPage2 = New System.Windows.Forms.TabPage()
        Me.GroupBox26 = New System.Windows.Forms.GroupBox()
        Me.CheckBox20 = New System.Windows.Forms.CheckBox()
        Me.CheckBox19 = New System.Windows.Forms.CheckBox()
        Me.GroupBox8 = New System.Windows.Forms.GroupBox()
        Me.Label23 = New System.Windows.Forms.Label()
        Me.Button3 = New System.Windows.Forms.Button()
        Me.Label81 = New System.Windows.Forms.Label()
        Me.TextBox7 = New System.Windows.Forms.TextBox()
        Me.Label86 = New System.Windows.Forms.Label()
        Me.Label84 = New System.Windows.Forms.Label()
        Me.Button9 = New System.Windows.Forms.Button()
        Me.ComboBox3 = New System.Windows.Forms.ComboBox()
        Me.TextBox24 = New System.Windows.Forms.TextBox()
        Me.Label26 = New System.Windows.Forms.Label()
        Me.Label41 = New System.Windows.Forms.Label()
        Me.TextBox25 = New System.Windows.Forms.TextBox()
        Me.TextBox26 = New System.Windows.Forms.TextBox()
        Me.Label43 = New System.Windows.Forms.Label()
        Me.Label44 = New System.Windows.Forms.Label()
        Me.TextBox44 = New System.Windows.Forms.TextBox()
        Me.CheckBox5 = New System.Windows.Forms.CheckBox()
        Me.Label45 = New System.Windows.Forms.Label()
        Me.Label46 = New System.Windows.Forms.Label()
        Me.TextBox45 = New System.Windows.Forms.TextBox()
        Me.Label47 = New System.Windows.Forms.Label()
        Me.Label48 = New System.Windows.Forms.Label()
        Me.Label49 = New System.Windows.Forms.Label()
        Me.TextBox46 = New System.Windows.Forms.TextBox()
        Me.TextBox47 = New System.Windows.Forms.TextBox()
        Me.TextBox48 = New System.Windows.Forms.TextBox()
        Me.GroupBox6 = New System.Windows.Forms.GroupBox()
        Me.LinkLabel5 = New System.Windows.Forms.LinkLabel()
        Me.LinkLabel1 = New System.Windows.Forms.LinkLabel()
        Me.LinkLabel4 = New System.Windows.Forms.LinkLabel()
        Me.LinkLabel2 = New System.Windows.Forms.LinkLabel()
        Me.LinkLabel3 = New System.Windows.Forms.LinkLabel()
        Me.GroupBox13 = New System.Windows.Forms.GroupBox()
        Me.Label22 = New System.Windows.Forms.Label()
        Me.Button2 = New System.Windows.Forms.Button()
        Me.Label85 = New System.Windows.Forms.Label()
        Me.CheckBox9 = New System.Windows.Forms.CheckBox()
        Me.Label82 = New System.Windows.Forms.Label()
        Me.Button8 = New System.Windows.Forms.Button()
        Me.TextBox9 = New System.Windows.Forms.TextBox()
        Me.Label15 = New System.Windows.Forms.Label()
        Me.ComboBox2 = New System.Windows.Forms.ComboBox()
        Me.TextBox43 = New System.Windows.Forms.TextBox()
        Me.Label42 = New System.Windows.Forms.Label()
        Me.Label40 = New System.Windows.Forms.Label()
        Me.TextBox42 = New System.Windows.Forms.TextBox()
        Me.TextBox41 = New System.Windows.Forms.TextBox()
        Me.Label39 = New System.Windows.Forms.Label()
        Me.Label38 = New System.Windows.Forms.Label()
        Me.TextBox13 = New System.Windows.Forms.TextBox()
        Me.Label37 = New System.Windows.Forms.Label()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.TextBox40 = New System.Windows.Forms.TextBox()
        Me.Label13 = New System.Windows.Forms.Label()
        Me.Label14 = New System.Windows.Forms.Label()
        Me.Label12 = New System.Windows.Forms.Label()
        Me.TextBox10 = New System.Windows.Forms.TextBox()
        Me.TextBox11 = New System.Windows.Forms.TextBox()
        Me.TextBox12 = New System.Windows.Forms.TextBox()
        Me.TabPage1 = New System.Windows.Forms.TabPage()
        Me.GroupBox17 = New System.Windows.Forms.GroupBox()
        Me.LinkLabel9 = New System.Windows.Forms.LinkLabel()
        Me.LinkLabel8 = New System.Windows.Forms.LinkLabel()
        Me.Label35 = New System.Windows.Forms.Label()
        Me.Label27 = New System.Windows.Forms.Label()
        Me.Label21 = New System.Windows.Forms.Label()
        Me.CheckBox14 = New System.Windows.Forms.CheckBox()
        Me.TextBox59 = New System.Windows.Forms.TextBox()
        Me.LinkLabel6 = New System.Windows.Forms.LinkLabel()
        Me.TextBox58 = New System.Windows.Forms.TextBox()
        Me.TextBox56 = New System.Windows.Forms.TextBox()
        Me.TextBox57 = New System.Windows.Forms.TextBox()
        Me.GroupBox12 = New System.Windows.Forms.GroupBox()
        Me.LinkLabel7 = New System.Windows.Forms.LinkLabel()
        Me.TextBox55 = New System.Windows.Forms.TextBox()
        Me.TextBox54 = New System.Windows.Forms.TextBox()
        Me.TextBox53 = New System.Windows.Forms.TextBox()
        Me.TextBox52 = New System.Windows.Forms.TextBox()
        Me.TextBox38 = New System.Windows.Forms.TextBox()
        Me.TextBox37 = New System.Windows.Forms.TextBox()
        Me.TextBox35 = New System.Windows.Forms.TextBox()
        Me.CheckBox15 = New System.Windows.Forms.CheckBox()
        Me.RadioButton7 = New System.Windows.Forms.RadioButton()
        Me.RadioButton6 = New System.Windows.Forms.RadioButton()
        Me.Label34 = New System.Windows.Forms.Label()
        Me.TextBox36 = New System.Windows.Forms.TextBox()
        Me.Label33 = New System.Windows.Forms.Label()
        Me.GroupBox11 = New System.Windows.Forms.GroupBox()
        Me.TextBox77 = New System.Windows.Forms.TextBox()
        Me.TextBox76 = New System.Windows.Forms.TextBox()
        Me.TextBox75 = New System.Windows.Forms.TextBox()
        Me.TextBox72 = New System.Windows.Forms.TextBox()
        Me.TextBox73 = New System.Windows.Forms.TextBox()
        Me.TextBox71 = New System.Windows.Forms.TextBox()
        Me.TextBox70 = New System.Windows.Forms.TextBox()
        Me.TextBox69 = New System.Windows.Forms.TextBox()
        Me.TextBox67 = New System.Windows.Forms.TextBox()
        Me.TextBox66 = New System.Windows.Forms.TextBox()
        Me.TextBox65 = New System.Windows.Forms.TextBox()
        Me.TextBox63 = New System.Windows.Forms.TextBox()
        Me.TextBox62 = New System.Windows.Forms.TextBox()
        Me.TextBox61 = New System.Windows.Forms.TextBox()
        Me.Label32 = New System.Windows.Forms.Label()
        Me.Label31 = New System.Windows.Forms.Label()
        Me.Label30 = New System.Windows.Forms.Label()
        Me.Label29 = New System.Windows.Forms.Label()
        Me.TextBox74 = New System.Windows.Forms.TextBox()
        Me.TextBox68 = New System.Windows.Forms.TextBox()
        Me.TextBox64 = New System.Windows.Forms.TextBox()
        Me.TextBox60 = New System.Windows.Forms.TextBox()
        Me.GroupBox4 = New System.Windows.Forms.GroupBox()
        Me.Label87 = New System.Windows.Forms.Label()
        Me.Label80 = New System.Windows.Forms.Label()
        Me.CheckBox16 = New System.Windows.Forms.CheckBox()
        Me.Label36 = New System.Windows.Forms.Label()
        Me.TextBox39 = New System.Windows.Forms.TextBox()
        Me.TextBox3 = New System.Windows.Forms.TextBox()
        Me.TextBox2 = New System.Windows.Forms.TextBox()
        Me.TextBox1 = New System.Windows.Forms.TextBox()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.TabControl1 = New System.Windows.Forms.TabControl()
        Me.TabPage7 = New System.Windows.Forms.TabPage()
        Me.GroupBox2 = New System.Windows.Forms.GroupBox()
        Me.Button1 = New System.Windows.Forms.Button()
        Me.GroupBox19 = New System.Windows.Forms.GroupBox()
        Me.Label79 = New System.Windows.Forms.Label()
        Me.Label63 = New System.Windows.Forms.Label()
        Me.Label64 = New System.Windows.Forms.Label()
        Me.Label65 = New System.Windows.Forms.Label()
        Me.Label61 = New System.Windows.Forms.Label()
        Me.Label55 = New System.Windows.Forms.Label()
        Me.Label54 = New System.Windows.Forms.Label()
        Me.GroupBox18 = New System.Windows.Forms.GroupBox()
        Me.Label78 = New System.Windows.Forms.Label()
        Me.Label77 = New System.Windows.Forms.Label()
        Me.Label76 = New System.Windows.Forms.Label()
        Me.Label75 = New System.Windows.Forms.Label()
        Me.Label74 = New System.Windows.Forms.Label()
        Me.Label73 = New System.Windows.Forms.Label()
        Me.Label72 = New System.Windows.Forms.Label()
        Me.Label71 = New System.Windows.Forms.Label()
        Me.Label70 = New System.Windows.Forms.Label()
        Me.Label69 = New System.Windows.Forms.Label()
        Me.Label68 = New System.Windows.Forms.Label()
        Me.Label67 = New System.Windows.Forms.Label()
        Me.Label66 = New System.Windows.Forms.Label()
        Me.Label58 = New System.Windows.Forms.Label()
        Me.Label59 = New System.Windows.Forms.Label()
        Me.Label60 = New System.Windows.Forms.Label()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.Label62 = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Label25 = New System.Windows.Forms.Label()
        Me.Label57 = New System.Windows.Forms.Label()
        Me.Label56 = New System.Windows.Forms.Label()
        Me.TabPage6 = New System.Windows.Forms.TabPage()
        Me.Label17 = New System.Windows.Forms.Label()
        Me.Label16 = New System.Windows.Forms.Label()
        Me.TextBox5 = New System.Windows.Forms.TextBox()
        Me.TextBox6 = New System.Windows.Forms.TextBox()
        Me.Label24 = New System.Windows.Forms.Label()
        Me.TabPage8 = New System.Windows.Forms.TabPage()
        Me.TextBox23 = New System.Windows.Forms.TextBox()
        Me.Button5 = New System.Windows.Forms.Button()
        Me.AxWinsock1 = New AxMSWinsockLib.AxWinsock()
        Me.CheckBox11 = New System.Windows.Forms.CheckBox()
        Me.CheckBox3 = New System.Windows.Forms.CheckBox()
        Me.TabPage5.SuspendLayout
        Me.GroupBox25.SuspendLayout
        Me.GroupBox21.SuspendLayout
        Me.GroupBox23.SuspendLayout
        Me.GroupBox22.SuspendLayout
        Me.GroupBox7.SuspendLayout
        Me.GroupBox5.SuspendLayout
        Me.TabPage4.SuspendLayout
        Me.TabPage3.SuspendLayout
        Me.GroupBox24.SuspendLayout
        Me.GroupBox10.SuspendLayout
        Me.GroupBox16.SuspendLayout
        Me.GroupBox15.SuspendLayout
        Me.GroupBox14.SuspendLayout
        Me.TabPage2.SuspendLayout
        Me.GroupBox26.SuspendLayout
        Me.GroupBox8.SuspendLayout
        Me.GroupBox6.SuspendLayout
        Me.GroupBox13.SuspendLayout
        Me.TabPage1.SuspendLayout
        Me.GroupBox17.SuspendLayout
        Me.GroupBox12.SuspendLayout
        Me.GroupBox11.SuspendLayout
        Me.GroupBox4.SuspendLayout
        Me.TabControl1.SuspendLayout
        Me.TabPage7.SuspendLayout
        Me.GroupBox2.SuspendLayout
        Me.GroupBox19.SuspendLayout
        Me.GroupBox18.SuspendLayout
        Me.GroupBox1.SuspendLayout
        Me.TabPage6.SuspendLayout
        Me.TabPage8.SuspendLayout
        CType(Me.AxWinsock1,System.ComponentModel.ISupportInitialize).BeginInit
        Me.SuspendLayout
        '
        'Timer1
        '
        Me.Timer1.Enabled = true
        Me.Timer1.Interval = 1000
        '
        'Button4
        '
        Me.Button4.Location = New System.Drawing.Point(401, 4)
        Me.Button4.Name = "Button4"
        Me.Button4.Size = New System.Drawing.Size(75, 23)
        Me.Button4.TabIndex = 14
        Me.Button4.Text = "读取"
        Me.Button4.UseVisualStyleBackColor = true
        '
        'Button6
        '
        Me.Button6.Location = New System.Drawing.Point(482, 4)
        Me.Button6.Name = "Button6"
        Me.Button6.Size = New System.Drawing.Size(75, 23)
        Me.Button6.TabIndex = 15
        Me.Button6.Text = "写入"
        Me.Button6.UseVisualStyleBackColor = true
        '
        'Button7
        '
        Me.Button7.Location = New System.Drawing.Point(13, 24)
        Me.Button7.Name = "Button7"
        Me.Button7.Size = New System.Drawing.Size(75, 23)
        Me.Button7.TabIndex = 17
        Me.Button7.Text = "出厂设置"
        Me.Button7.UseVisualStyleBackColor = true
        '
        'TextBox31
        '
        Me.TextBox31.Location = New System.Drawing.Point(65, 6)
        Me.TextBox31.Name = "TextBox31"
        Me.TextBox31.Size = New System.Drawing.Size(104, 21)
        Me.TextBox31.TabIndex = 25
        Me.TextBox31.Text = "192.168.1.120"
        '
        'Label28
        '
        Me.Label28.AutoSize = true
        Me.Label28.Location = New System.Drawing.Point(19, 9)
        Me.Label28.Name = "Label28"
        Me.Label28.Size = New System.Drawing.Size(41, 12)
        Me.Label28.TabIndex = 26
        Me.Label28.Text = "TNC IP"
        '
        'CheckBox13
        '
        Me.CheckBox13.AutoSize = true
        Me.CheckBox13.Location = New System.Drawing.Point(197, 8)
        Me.CheckBox13.Name = "CheckBox13"
        Me.CheckBox13.Size = New System.Drawing.Size(66, 16)
        Me.CheckBox13.TabIndex = 27
        Me.CheckBox13.Text = "ENGLISH"
        Me.CheckBox13.UseVisualStyleBackColor = true
        '
        'TabPage5
        '
        Me.TabPage5.Controls.Add(Me.GroupBox25)
        Me.TabPage5.Controls.Add(Me.GroupBox21)
        Me.TabPage5.Controls.Add(Me.GroupBox7)
        Me.TabPage5.Controls.Add(Me.GroupBox5)
        Me.TabPage5.Location = New System.Drawing.Point(4, 22)
        Me.TabPage5.Name = "TabPage5"
        Me.TabPage5.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage5.Size = New System.Drawing.Size(693, 437)
        Me.TabPage5.TabIndex = 4
        Me.TabPage5.Text = " G P S "
        Me.TabPage5.UseVisualStyleBackColor = true
        '
        'GroupBox25
        '
        Me.GroupBox25.Controls.Add(Me.RadioButton16)
        Me.GroupBox25.Controls.Add(Me.RadioButton15)
        Me.GroupBox25.Location = New System.Drawing.Point(11, 13)
        Me.GroupBox25.Name = "GroupBox25"
        Me.GroupBox25.Size = New System.Drawing.Size(270, 40)
        Me.GroupBox25.TabIndex = 21
        Me.GroupBox25.TabStop = false
        Me.GroupBox25.Text = "GPS （IO1）速率"
        '
        'RadioButton16
        '
        Me.RadioButton16.AutoSize = true
        Me.RadioButton16.Location = New System.Drawing.Point(102, 18)
        Me.RadioButton16.Name = "RadioButton16"
        Me.RadioButton16.Size = New System.Drawing.Size(71, 16)
        Me.RadioButton16.TabIndex = 6
        Me.RadioButton16.TabStop = true
        Me.RadioButton16.Text = "GPS 9600"
        Me.RadioButton16.UseVisualStyleBackColor = true
        '
        'RadioButton15
        '
        Me.RadioButton15.AutoSize = true
        Me.RadioButton15.Location = New System.Drawing.Point(9, 18)
        Me.RadioButton15.Name = "RadioButton15"
        Me.RadioButton15.Size = New System.Drawing.Size(71, 16)
        Me.RadioButton15.TabIndex = 5
        Me.RadioButton15.TabStop = true
        Me.RadioButton15.Text = "GPS 4800"
        Me.RadioButton15.UseVisualStyleBackColor = true
        '
        'GroupBox21
        '
        Me.GroupBox21.Controls.Add(Me.GroupBox23)
        Me.GroupBox21.Controls.Add(Me.Label20)
        Me.GroupBox21.Controls.Add(Me.GroupBox22)
        Me.GroupBox21.Controls.Add(Me.Label19)
        Me.GroupBox21.Controls.Add(Me.TextBox18)
        Me.GroupBox21.Controls.Add(Me.TextBox16)
        Me.GroupBox21.Controls.Add(Me.CheckBox17)
        Me.GroupBox21.Location = New System.Drawing.Point(6, 261)
        Me.GroupBox21.Name = "GroupBox21"
        Me.GroupBox21.Size = New System.Drawing.Size(681, 60)
        Me.GroupBox21.TabIndex = 20
        Me.GroupBox21.TabStop = false
        Me.GroupBox21.Text = "GPS经纬度偏移  单位：0.01度   格式： -11  +29 "
        '
        'GroupBox23
        '
        Me.GroupBox23.Controls.Add(Me.RadioButton25)
        Me.GroupBox23.Controls.Add(Me.RadioButton24)
        Me.GroupBox23.Location = New System.Drawing.Point(347, 17)
        Me.GroupBox23.Name = "GroupBox23"
        Me.GroupBox23.Size = New System.Drawing.Size(80, 37)
        Me.GroupBox23.TabIndex = 22
        Me.GroupBox23.TabStop = false
        '
        'RadioButton25
        '
        Me.RadioButton25.AutoSize = true
        Me.RadioButton25.Location = New System.Drawing.Point(41, 15)
        Me.RadioButton25.Name = "RadioButton25"
        Me.RadioButton25.Size = New System.Drawing.Size(29, 16)
        Me.RadioButton25.TabIndex = 1
        Me.RadioButton25.TabStop = true
        Me.RadioButton25.Text = "-"
        Me.RadioButton25.UseVisualStyleBackColor = true
        '
        'RadioButton24
        '
        Me.RadioButton24.AutoSize = true
        Me.RadioButton24.Location = New System.Drawing.Point(6, 15)
        Me.RadioButton24.Name = "RadioButton24"
        Me.RadioButton24.Size = New System.Drawing.Size(29, 16)
        Me.RadioButton24.TabIndex = 0
        Me.RadioButton24.TabStop = true
        Me.RadioButton24.Text = "+"
        Me.RadioButton24.UseVisualStyleBackColor = true
        '
        'Label20
        '
        Me.Label20.AutoSize = true
        Me.Label20.Location = New System.Drawing.Point(314, 34)
        Me.Label20.Name = "Label20"
        Me.Label20.Size = New System.Drawing.Size(29, 12)
        Me.Label20.TabIndex = 61
        Me.Label20.Text = "经度"
        '
        'GroupBox22
        '
        Me.GroupBox22.Controls.Add(Me.RadioButton23)
        Me.GroupBox22.Controls.Add(Me.RadioButton22)
        Me.GroupBox22.Location = New System.Drawing.Point(142, 16)
        Me.GroupBox22.Name = "GroupBox22"
        Me.GroupBox22.Size = New System.Drawing.Size(83, 38)
        Me.GroupBox22.TabIndex = 21
        Me.GroupBox22.TabStop = false
        '
        'RadioButton23
        '
        Me.RadioButton23.AutoSize = true
        Me.RadioButton23.Location = New System.Drawing.Point(41, 16)
        Me.RadioButton23.Name = "RadioButton23"
        Me.RadioButton23.Size = New System.Drawing.Size(29, 16)
        Me.RadioButton23.TabIndex = 1
        Me.RadioButton23.TabStop = true
        Me.RadioButton23.Text = "-"
        Me.RadioButton23.UseVisualStyleBackColor = true
        '
        'RadioButton22
        '
        Me.RadioButton22.AutoSize = true
        Me.RadioButton22.Location = New System.Drawing.Point(6, 16)
        Me.RadioButton22.Name = "RadioButton22"
        Me.RadioButton22.Size = New System.Drawing.Size(29, 16)
        Me.RadioButton22.TabIndex = 0
        Me.RadioButton22.TabStop = true
        Me.RadioButton22.Text = "+"
        Me.RadioButton22.UseVisualStyleBackColor = true
        '
        'Label19
        '
        Me.Label19.AutoSize = true
        Me.Label19.Location = New System.Drawing.Point(105, 33)
        Me.Label19.Name = "Label19"
        Me.Label19.Size = New System.Drawing.Size(29, 12)
        Me.Label19.TabIndex = 60
        Me.Label19.Text = "纬度"
        '
        'TextBox18
        '
        Me.TextBox18.Location = New System.Drawing.Point(433, 27)
        Me.TextBox18.MaxLength = 2
        Me.TextBox18.Name = "TextBox18"
        Me.TextBox18.Size = New System.Drawing.Size(47, 21)
        Me.TextBox18.TabIndex = 49
        '
        'TextBox16
        '
        Me.TextBox16.Location = New System.Drawing.Point(231, 30)
        Me.TextBox16.MaxLength = 2
        Me.TextBox16.Name = "TextBox16"
        Me.TextBox16.Size = New System.Drawing.Size(45, 21)
        Me.TextBox16.TabIndex = 47
        '
        'CheckBox17
        '
        Me.CheckBox17.AutoSize = true
        Me.CheckBox17.Location = New System.Drawing.Point(15, 32)
        Me.CheckBox17.Name = "CheckBox17"
        Me.CheckBox17.Size = New System.Drawing.Size(72, 16)
        Me.CheckBox17.TabIndex = 45
        Me.CheckBox17.Text = "启用偏移"
        Me.CheckBox17.UseVisualStyleBackColor = true
        '
        'GroupBox7
        '
        Me.GroupBox7.Controls.Add(Me.RadioButton5)
        Me.GroupBox7.Controls.Add(Me.TextBox49)
        Me.GroupBox7.Controls.Add(Me.RadioButton2)
        Me.GroupBox7.Controls.Add(Me.RadioButton3)
        Me.GroupBox7.Controls.Add(Me.RadioButton1)
        Me.GroupBox7.Location = New System.Drawing.Point(6, 68)
        Me.GroupBox7.Name = "GroupBox7"
        Me.GroupBox7.Size = New System.Drawing.Size(681, 58)
        Me.GroupBox7.TabIndex = 19
        Me.GroupBox7.TabStop = false
        Me.GroupBox7.Text = "工作模式 当使用网关气象信标时，GPS应选关闭"
        '
        'RadioButton5
        '
        Me.RadioButton5.AutoSize = true
        Me.RadioButton5.Location = New System.Drawing.Point(387, 30)
        Me.RadioButton5.Name = "RadioButton5"
        Me.RadioButton5.Size = New System.Drawing.Size(125, 16)
        Me.RadioButton5.TabIndex = 5
        Me.RadioButton5.TabStop = true
        Me.RadioButton5.Text = "手动/联动信标 IO2"
        Me.RadioButton5.UseVisualStyleBackColor = true
        '
        'TextBox49
        '
        Me.TextBox49.Location = New System.Drawing.Point(222, 28)
        Me.TextBox49.MaxLength = 5
        Me.TextBox49.Name = "TextBox49"
        Me.TextBox49.Size = New System.Drawing.Size(64, 21)
        Me.TextBox49.TabIndex = 4
        '
        'RadioButton2
        '
        Me.RadioButton2.AutoSize = true
        Me.RadioButton2.Location = New System.Drawing.Point(91, 30)
        Me.RadioButton2.Name = "RadioButton2"
        Me.RadioButton2.Size = New System.Drawing.Size(125, 16)
        Me.RadioButton2.TabIndex = 3
        Me.RadioButton2.TabStop = true
        Me.RadioButton2.Text = "定时（0-65535秒）"
        Me.RadioButton2.UseVisualStyleBackColor = true
        '
        'RadioButton3
        '
        Me.RadioButton3.AutoSize = true
        Me.RadioButton3.Location = New System.Drawing.Point(306, 30)
        Me.RadioButton3.Name = "RadioButton3"
        Me.RadioButton3.Size = New System.Drawing.Size(71, 16)
        Me.RadioButton3.TabIndex = 2
        Me.RadioButton3.TabStop = true
        Me.RadioButton3.Text = "智能信标"
        Me.RadioButton3.UseVisualStyleBackColor = true
        '
        'RadioButton1
        '
        Me.RadioButton1.AutoSize = true
        Me.RadioButton1.Location = New System.Drawing.Point(14, 30)
        Me.RadioButton1.Name = "RadioButton1"
        Me.RadioButton1.Size = New System.Drawing.Size(47, 16)
        Me.RadioButton1.TabIndex = 0
        Me.RadioButton1.TabStop = true
        Me.RadioButton1.Text = "关闭"
        Me.RadioButton1.UseVisualStyleBackColor = true
        '
        'GroupBox5
        '
        Me.GroupBox5.Controls.Add(Me.CheckBox18)
        Me.GroupBox5.Controls.Add(Me.Label88)
        Me.GroupBox5.Controls.Add(Me.Label83)
        Me.GroupBox5.Controls.Add(Me.ComboBox5)
        Me.GroupBox5.Controls.Add(Me.Label51)
        Me.GroupBox5.Controls.Add(Me.Label52)
        Me.GroupBox5.Controls.Add(Me.Label53)
        Me.GroupBox5.Controls.Add(Me.TextBox14)
        Me.GroupBox5.Controls.Add(Me.TextBox50)
        Me.GroupBox5.Controls.Add(Me.TextBox51)
        Me.GroupBox5.Controls.Add(Me.CheckBox7)
        Me.GroupBox5.Controls.Add(Me.TextBox8)
        Me.GroupBox5.Controls.Add(Me.TextBox4)
        Me.GroupBox5.Controls.Add(Me.Label10)
        Me.GroupBox5.Controls.Add(Me.Label7)
        Me.GroupBox5.Controls.Add(Me.Label6)
        Me.GroupBox5.Location = New System.Drawing.Point(6, 132)
        Me.GroupBox5.Name = "GroupBox5"
        Me.GroupBox5.Size = New System.Drawing.Size(681, 123)
        Me.GroupBox5.TabIndex = 16
        Me.GroupBox5.TabStop = false
        Me.GroupBox5.Text = "GPS 轨迹"
        '
        'CheckBox18
        '
        Me.CheckBox18.AutoSize = true
        Me.CheckBox18.Location = New System.Drawing.Point(15, 95)
        Me.CheckBox18.Name = "CheckBox18"
        Me.CheckBox18.Size = New System.Drawing.Size(144, 16)
        Me.CheckBox18.TabIndex = 45
        Me.CheckBox18.Text = "报告航向、速度、海拔"
        Me.CheckBox18.UseVisualStyleBackColor = true
        '
        'Label88
        '
        Me.Label88.AutoSize = true
        Me.Label88.Location = New System.Drawing.Point(481, 63)
        Me.Label88.Name = "Label88"
        Me.Label88.Size = New System.Drawing.Size(53, 12)
        Me.Label88.TabIndex = 44
        Me.Label88.Text = "小于60字"
        '
        'Label83
        '
        Me.Label83.AutoSize = true
        Me.Label83.Location = New System.Drawing.Point(450, 63)
        Me.Label83.Name = "Label83"
        Me.Label83.Size = New System.Drawing.Size(11, 12)
        Me.Label83.TabIndex = 43
        Me.Label83.Text = "0"
        '
        'ComboBox5
        '
        Me.ComboBox5.FormattingEnabled = true
        Me.ComboBox5.Items.AddRange(New Object() {" - - - ", "WIDE1-1", "WIDE1-1,WIDE2-1"})
        Me.ComboBox5.Location = New System.Drawing.Point(139, 23)
        Me.ComboBox5.Name = "ComboBox5"
        Me.ComboBox5.Size = New System.Drawing.Size(101, 20)
        Me.ComboBox5.TabIndex = 42
        '
        'Label51
        '
        Me.Label51.AutoSize = true
        Me.Label51.Location = New System.Drawing.Point(80, 27)
        Me.Label51.Name = "Label51"
        Me.Label51.Size = New System.Drawing.Size(53, 12)
        Me.Label51.TabIndex = 36
        Me.Label51.Text = "转发路径"
        '
        'Label52
        '
        Me.Label52.AutoSize = true
        Me.Label52.Location = New System.Drawing.Point(323, 27)
        Me.Label52.Name = "Label52"
        Me.Label52.Size = New System.Drawing.Size(41, 12)
        Me.Label52.TabIndex = 37
        Me.Label52.Text = "图标集"
        '
        'Label53
        '
        Me.Label53.AutoSize = true
        Me.Label53.Location = New System.Drawing.Point(258, 27)
        Me.Label53.Name = "Label53"
        Me.Label53.Size = New System.Drawing.Size(29, 12)
        Me.Label53.TabIndex = 38
        Me.Label53.Text = "类型"
        '
        'TextBox14
        '
        Me.TextBox14.Location = New System.Drawing.Point(293, 23)
        Me.TextBox14.MaxLength = 1
        Me.TextBox14.Name = "TextBox14"
        Me.TextBox14.Size = New System.Drawing.Size(24, 21)
        Me.TextBox14.TabIndex = 39
        '
        'TextBox50
        '
        Me.TextBox50.Location = New System.Drawing.Point(366, 22)
        Me.TextBox50.MaxLength = 1
        Me.TextBox50.Name = "TextBox50"
        Me.TextBox50.Size = New System.Drawing.Size(27, 21)
        Me.TextBox50.TabIndex = 40
        '
        'TextBox51
        '
        Me.TextBox51.Location = New System.Drawing.Point(432, 22)
        Me.TextBox51.MaxLength = 1
        Me.TextBox51.Name = "TextBox51"
        Me.TextBox51.Size = New System.Drawing.Size(22, 21)
        Me.TextBox51.TabIndex = 41
        '
        'CheckBox7
        '
        Me.CheckBox7.AutoSize = true
        Me.CheckBox7.Location = New System.Drawing.Point(195, 95)
        Me.CheckBox7.Name = "CheckBox7"
        Me.CheckBox7.Size = New System.Drawing.Size(72, 16)
        Me.CheckBox7.TabIndex = 13
        Me.CheckBox7.Text = "报告电压"
        Me.CheckBox7.UseVisualStyleBackColor = true
        '
        'TextBox8
        '
        Me.TextBox8.Location = New System.Drawing.Point(84, 60)
        Me.TextBox8.MaxLength = 60
        Me.TextBox8.Name = "TextBox8"
        Me.TextBox8.Size = New System.Drawing.Size(356, 21)
        Me.TextBox8.TabIndex = 12
        '
        'TextBox4
        '
        Me.TextBox4.Location = New System.Drawing.Point(35, 23)
        Me.TextBox4.MaxLength = 2
        Me.TextBox4.Name = "TextBox4"
        Me.TextBox4.Size = New System.Drawing.Size(35, 21)
        Me.TextBox4.TabIndex = 8
        '
        'Label10
        '
        Me.Label10.AutoSize = true
        Me.Label10.Location = New System.Drawing.Point(13, 63)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(65, 12)
        Me.Label10.TabIndex = 7
        Me.Label10.Text = "自定义信息"
        '
        'Label7
        '
        Me.Label7.AutoSize = true
        Me.Label7.Location = New System.Drawing.Point(399, 26)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(29, 12)
        Me.Label7.TabIndex = 2
        Me.Label7.Text = "图标"
        '
        'Label6
        '
        Me.Label6.AutoSize = true
        Me.Label6.Location = New System.Drawing.Point(12, 27)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(17, 12)
        Me.Label6.TabIndex = 1
        Me.Label6.Text = "ID"
        '
        'TabPage4
        '
        Me.TabPage4.Controls.Add(Me.CheckBox12)
        Me.TabPage4.Controls.Add(Me.Button10)
        Me.TabPage4.Controls.Add(Me.RichTextBox1)
        Me.TabPage4.Location = New System.Drawing.Point(4, 22)
        Me.TabPage4.Name = "TabPage4"
        Me.TabPage4.Size = New System.Drawing.Size(693, 437)
        Me.TabPage4.TabIndex = 3
        Me.TabPage4.Text = "数据监控"
        Me.TabPage4.UseVisualStyleBackColor = true
        '
        'CheckBox12
        '
        Me.CheckBox12.AutoSize = true
        Me.CheckBox12.Location = New System.Drawing.Point(5, 417)
        Me.CheckBox12.Name = "CheckBox12"
        Me.CheckBox12.Size = New System.Drawing.Size(120, 16)
        Me.CheckBox12.TabIndex = 2
        Me.CheckBox12.Text = "不显示服务器数据"
        Me.CheckBox12.UseVisualStyleBackColor = true
        '
        'Button10
        '
        Me.Button10.Location = New System.Drawing.Point(612, 410)
        Me.Button10.Name = "Button10"
        Me.Button10.Size = New System.Drawing.Size(75, 23)
        Me.Button10.TabIndex = 1
        Me.Button10.Text = "清除"
        Me.Button10.UseVisualStyleBackColor = true
        '
        'RichTextBox1
        '
        Me.RichTextBox1.Location = New System.Drawing.Point(5, 3)
        Me.RichTextBox1.Name = "RichTextBox1"
        Me.RichTextBox1.Size = New System.Drawing.Size(682, 401)
        Me.RichTextBox1.TabIndex = 0
        Me.RichTextBox1.Text = ""
        '
        'TabPage3
        '
        Me.TabPage3.Controls.Add(Me.GroupBox24)
        Me.TabPage3.Controls.Add(Me.GroupBox10)
        Me.TabPage3.Controls.Add(Me.GroupBox16)
        Me.TabPage3.Controls.Add(Me.GroupBox15)
        Me.TabPage3.Controls.Add(Me.GroupBox14)
        Me.TabPage3.Location = New System.Drawing.Point(4, 22)
        Me.TabPage3.Name = "TabPage3"
        Me.TabPage3.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage3.Size = New System.Drawing.Size(693, 437)
        Me.TabPage3.TabIndex = 2
        Me.TabPage3.Text = "T N C "
        Me.TabPage3.UseVisualStyleBackColor = true
        '
        'GroupBox24
        '
        Me.GroupBox24.Controls.Add(Me.CheckBox3)
        Me.GroupBox24.Controls.Add(Me.CheckBox11)
        Me.GroupBox24.Controls.Add(Me.CheckBox8)
        Me.GroupBox24.Controls.Add(Me.RadioButton27)
        Me.GroupBox24.Controls.Add(Me.RadioButton26)
        Me.GroupBox24.Location = New System.Drawing.Point(234, 174)
        Me.GroupBox24.Name = "GroupBox24"
        Me.GroupBox24.Size = New System.Drawing.Size(193, 216)
        Me.GroupBox24.TabIndex = 7
        Me.GroupBox24.TabStop = false
        Me.GroupBox24.Text = "LCD12864(ST7920)"
        '
        'RadioButton27
        '
        Me.RadioButton27.AutoSize = true
        Me.RadioButton27.Location = New System.Drawing.Point(89, 30)
        Me.RadioButton27.Name = "RadioButton27"
        Me.RadioButton27.Size = New System.Drawing.Size(35, 16)
        Me.RadioButton27.TabIndex = 1
        Me.RadioButton27.TabStop = true
        Me.RadioButton27.Text = "ON"
        Me.RadioButton27.UseVisualStyleBackColor = true
        '
        'RadioButton26
        '
        Me.RadioButton26.AutoSize = true
        Me.RadioButton26.Location = New System.Drawing.Point(9, 30)
        Me.RadioButton26.Name = "RadioButton26"
        Me.RadioButton26.Size = New System.Drawing.Size(41, 16)
        Me.RadioButton26.TabIndex = 0
        Me.RadioButton26.TabStop = true
        Me.RadioButton26.Text = "OFF"
        Me.RadioButton26.UseVisualStyleBackColor = true
        '
        'CheckBox8
        '
        Me.CheckBox8.AutoSize = true
        Me.CheckBox8.Location = New System.Drawing.Point(9, 77)
        Me.CheckBox8.Name = "CheckBox8"
        Me.CheckBox8.Size = New System.Drawing.Size(108, 16)
        Me.CheckBox8.TabIndex = 34
        Me.CheckBox8.Text = "显示接收的信标"
        Me.CheckBox8.UseVisualStyleBackColor = true
        '
        'GroupBox10
        '
        Me.GroupBox10.Controls.Add(Me.Label18)
        Me.GroupBox10.Controls.Add(Me.CheckBox2)
        Me.GroupBox10.Controls.Add(Me.ComboBox1)
        Me.GroupBox10.Controls.Add(Me.Label8)
        Me.GroupBox10.Controls.Add(Me.CheckBox10)
        Me.GroupBox10.Controls.Add(Me.CheckBox6)
        Me.GroupBox10.Controls.Add(Me.CheckBox4)
        Me.GroupBox10.Controls.Add(Me.CheckBox1)
        Me.GroupBox10.Location = New System.Drawing.Point(6, 81)
        Me.GroupBox10.Name = "GroupBox10"
        Me.GroupBox10.Size = New System.Drawing.Size(678, 87)
        Me.GroupBox10.TabIndex = 3
        Me.GroupBox10.TabStop = false
        Me.GroupBox10.Text = "数字中继"
        '
        'Label18
        '
        Me.Label18.AutoSize = true
        Me.Label18.ForeColor = System.Drawing.Color.Red
        Me.Label18.Location = New System.Drawing.Point(8, 59)
        Me.Label18.Name = "Label18"
        Me.Label18.Size = New System.Drawing.Size(431, 12)
        Me.Label18.TabIndex = 6
        Me.Label18.Text = "*开启硬件SQL检测功能，当电台没连接时，将导致TNC解码后暂停！，谨慎开启！"
        '
        'CheckBox2
        '
        Me.CheckBox2.AutoSize = true
        Me.CheckBox2.ForeColor = System.Drawing.Color.Red
        Me.CheckBox2.Location = New System.Drawing.Point(295, 40)
        Me.CheckBox2.Name = "CheckBox2"
        Me.CheckBox2.Size = New System.Drawing.Size(198, 16)
        Me.CheckBox2.TabIndex = 5
        Me.CheckBox2.Text = "硬件SQL空闲再转发（谨慎启用）"
        Me.CheckBox2.UseVisualStyleBackColor = true
        '
        'ComboBox1
        '
        Me.ComboBox1.FormattingEnabled = true
        Me.ComboBox1.Items.AddRange(New Object() {"0", "250ms", "500ms", "750ms", "1000ms"})
        Me.ComboBox1.Location = New System.Drawing.Point(545, 16)
        Me.ComboBox1.Name = "ComboBox1"
        Me.ComboBox1.Size = New System.Drawing.Size(72, 20)
        Me.ComboBox1.TabIndex = 4
        '
        'Label8
        '
        Me.Label8.AutoSize = true
        Me.Label8.Location = New System.Drawing.Point(448, 20)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(101, 12)
        Me.Label8.TabIndex = 4
        Me.Label8.Text = "转发前等待(毫秒)"
        '
        'CheckBox10
        '
        Me.CheckBox10.AutoSize = true
        Me.CheckBox10.Location = New System.Drawing.Point(295, 18)
        Me.CheckBox10.Name = "CheckBox10"
        Me.CheckBox10.Size = New System.Drawing.Size(108, 16)
        Me.CheckBox10.TabIndex = 3
        Me.CheckBox10.Text = "通道空闲再转发"
        Me.CheckBox10.UseVisualStyleBackColor = true
        '
        'CheckBox6
        '
        Me.CheckBox6.AutoSize = true
        Me.CheckBox6.Location = New System.Drawing.Point(177, 18)
        Me.CheckBox6.Name = "CheckBox6"
        Me.CheckBox6.Size = New System.Drawing.Size(96, 16)
        Me.CheckBox6.TabIndex = 2
        Me.CheckBox6.Text = "插入网关名称"
        Me.CheckBox6.UseVisualStyleBackColor = true
        '
        'CheckBox4
        '
        Me.CheckBox4.AutoSize = true
        Me.CheckBox4.Location = New System.Drawing.Point(93, 18)
        Me.CheckBox4.Name = "CheckBox4"
        Me.CheckBox4.Size = New System.Drawing.Size(78, 16)
        Me.CheckBox4.TabIndex = 1
        Me.CheckBox4.Text = "启用WIDE2"
        Me.CheckBox4.UseVisualStyleBackColor = true
        '
        'CheckBox1
        '
        Me.CheckBox1.AutoSize = true
        Me.CheckBox1.Location = New System.Drawing.Point(9, 18)
        Me.CheckBox1.Name = "CheckBox1"
        Me.CheckBox1.Size = New System.Drawing.Size(78, 16)
        Me.CheckBox1.TabIndex = 0
        Me.CheckBox1.Text = "启用WIDE1"
        Me.CheckBox1.UseVisualStyleBackColor = true
        '
        'GroupBox16
        '
        Me.GroupBox16.Controls.Add(Me.RadioButton12)
        Me.GroupBox16.Controls.Add(Me.RadioButton17)
        Me.GroupBox16.Controls.Add(Me.RadioButton4)
        Me.GroupBox16.Controls.Add(Me.RadioButton11)
        Me.GroupBox16.Controls.Add(Me.RadioButton10)
        Me.GroupBox16.Location = New System.Drawing.Point(6, 174)
        Me.GroupBox16.Name = "GroupBox16"
        Me.GroupBox16.Size = New System.Drawing.Size(214, 216)
        Me.GroupBox16.TabIndex = 2
        Me.GroupBox16.TabStop = false
        Me.GroupBox16.Text = " T T L 接口输出数据格式"
        '
        'RadioButton12
        '
        Me.RadioButton12.AutoSize = true
        Me.RadioButton12.Location = New System.Drawing.Point(16, 169)
        Me.RadioButton12.Name = "RadioButton12"
        Me.RadioButton12.Size = New System.Drawing.Size(107, 16)
        Me.RadioButton12.TabIndex = 4
        Me.RadioButton12.TabStop = true
        Me.RadioButton12.Text = "HMI 3.2寸彩屏 "
        Me.RadioButton12.UseVisualStyleBackColor = true
        '
        'RadioButton17
        '
        Me.RadioButton17.AutoSize = true
        Me.RadioButton17.Location = New System.Drawing.Point(16, 131)
        Me.RadioButton17.Name = "RadioButton17"
        Me.RadioButton17.Size = New System.Drawing.Size(71, 16)
        Me.RadioButton17.TabIndex = 3
        Me.RadioButton17.TabStop = true
        Me.RadioButton17.Text = "高明9600"
        Me.RadioButton17.UseVisualStyleBackColor = true
        '
        'RadioButton4
        '
        Me.RadioButton4.AutoSize = true
        Me.RadioButton4.Location = New System.Drawing.Point(16, 94)
        Me.RadioButton4.Name = "RadioButton4"
        Me.RadioButton4.Size = New System.Drawing.Size(77, 16)
        Me.RadioButton4.TabIndex = 2
        Me.RadioButton4.TabStop = true
        Me.RadioButton4.Text = "KISS 9600"
        Me.RadioButton4.UseVisualStyleBackColor = true
        '
        'RadioButton11
        '
        Me.RadioButton11.AutoSize = true
        Me.RadioButton11.Location = New System.Drawing.Point(16, 59)
        Me.RadioButton11.Name = "RadioButton11"
        Me.RadioButton11.Size = New System.Drawing.Size(125, 16)
        Me.RadioButton11.TabIndex = 1
        Me.RadioButton11.TabStop = true
        Me.RadioButton11.Text = "文本9600/WIFI OUT"
        Me.RadioButton11.UseVisualStyleBackColor = true
        '
        'RadioButton10
        '
        Me.RadioButton10.AutoSize = true
        Me.RadioButton10.Location = New System.Drawing.Point(16, 25)
        Me.RadioButton10.Name = "RadioButton10"
        Me.RadioButton10.Size = New System.Drawing.Size(71, 16)
        Me.RadioButton10.TabIndex = 0
        Me.RadioButton10.TabStop = true
        Me.RadioButton10.Text = "高明4800"
        Me.RadioButton10.UseVisualStyleBackColor = true
        '
        'GroupBox15
        '
        Me.GroupBox15.Controls.Add(Me.RadioButton9)
        Me.GroupBox15.Controls.Add(Me.RadioButton8)
        Me.GroupBox15.Location = New System.Drawing.Point(304, 26)
        Me.GroupBox15.Name = "GroupBox15"
        Me.GroupBox15.Size = New System.Drawing.Size(167, 49)
        Me.GroupBox15.TabIndex = 1
        Me.GroupBox15.TabStop = false
        Me.GroupBox15.Text = "发射输出电平"
        '
        'RadioButton9
        '
        Me.RadioButton9.AutoSize = true
        Me.RadioButton9.Location = New System.Drawing.Point(94, 22)
        Me.RadioButton9.Name = "RadioButton9"
        Me.RadioButton9.Size = New System.Drawing.Size(65, 16)
        Me.RadioButton9.TabIndex = 1
        Me.RadioButton9.TabStop = true
        Me.RadioButton9.Text = "ICOM 高"
        Me.RadioButton9.UseVisualStyleBackColor = true
        '
        'RadioButton8
        '
        Me.RadioButton8.AutoSize = true
        Me.RadioButton8.Location = New System.Drawing.Point(17, 22)
        Me.RadioButton8.Name = "RadioButton8"
        Me.RadioButton8.Size = New System.Drawing.Size(71, 16)
        Me.RadioButton8.TabIndex = 0
        Me.RadioButton8.TabStop = true
        Me.RadioButton8.Text = "YAESU 低"
        Me.RadioButton8.UseVisualStyleBackColor = true
        '
        'GroupBox14
        '
        Me.GroupBox14.Controls.Add(Me.ComboBox6)
        Me.GroupBox14.Controls.Add(Me.Label9)
        Me.GroupBox14.Controls.Add(Me.ComboBox4)
        Me.GroupBox14.Controls.Add(Me.Label50)
        Me.GroupBox14.Location = New System.Drawing.Point(6, 26)
        Me.GroupBox14.Name = "GroupBox14"
        Me.GroupBox14.Size = New System.Drawing.Size(292, 49)
        Me.GroupBox14.TabIndex = 0
        Me.GroupBox14.TabStop = false
        Me.GroupBox14.Text = "电台 PTT  ( 毫秒)"
        '
        'ComboBox6
        '
        Me.ComboBox6.FormattingEnabled = true
        Me.ComboBox6.Items.AddRange(New Object() {"0", "250ms", "500ms", "750ms", "1000ms"})
        Me.ComboBox6.Location = New System.Drawing.Point(202, 21)
        Me.ComboBox6.Name = "ComboBox6"
        Me.ComboBox6.Size = New System.Drawing.Size(76, 20)
        Me.ComboBox6.TabIndex = 3
        '
        'Label9
        '
        Me.Label9.AutoSize = true
        Me.Label9.Location = New System.Drawing.Point(143, 26)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(53, 12)
        Me.Label9.TabIndex = 2
        Me.Label9.Text = "最小间隔"
        '
        'ComboBox4
        '
        Me.ComboBox4.FormattingEnabled = true
        Me.ComboBox4.Items.AddRange(New Object() {"250ms", "500ms", "750ms", "1000ms", "1250ms", "1500ms"})
        Me.ComboBox4.Location = New System.Drawing.Point(66, 21)
        Me.ComboBox4.Name = "ComboBox4"
        Me.ComboBox4.Size = New System.Drawing.Size(71, 20)
        Me.ComboBox4.TabIndex = 1
        '
        'Label50
        '
        Me.Label50.AutoSize = true
        Me.Label50.Location = New System.Drawing.Point(7, 26)
        Me.Label50.Name = "Label50"
        Me.Label50.Size = New System.Drawing.Size(53, 12)
        Me.Label50.TabIndex = 0
        Me.Label50.Text = "PTT 延时"
        '
        'TabPage2
        '
        Me.TabPage2.Controls.Add(Me.GroupBox26)
        Me.TabPage2.Controls.Add(Me.GroupBox8)
        Me.TabPage2.Controls.Add(Me.GroupBox6)
        Me.TabPage2.Controls.Add(Me.GroupBox13)
        Me.TabPage2.Location = New System.Drawing.Point(4, 22)
        Me.TabPage2.Name = "TabPage2"
        Me.TabPage2.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage2.Size = New System.Drawing.Size(693, 437)
        Me.TabPage2.TabIndex = 1
        Me.TabPage2.Text = " 信 标 "
        Me.TabPage2.UseVisualStyleBackColor = true
        '
        'GroupBox26
        '
        Me.GroupBox26.Controls.Add(Me.CheckBox20)
        Me.GroupBox26.Controls.Add(Me.CheckBox19)
        Me.GroupBox26.Location = New System.Drawing.Point(6, 384)
        Me.GroupBox26.Name = "GroupBox26"
        Me.GroupBox26.Size = New System.Drawing.Size(637, 47)
        Me.GroupBox26.TabIndex = 26
        Me.GroupBox26.TabStop = false
        Me.GroupBox26.Text = "网关、气象信标共用选项  气象接口板默认连接IO1,当启用GPS经纬度时，注意GPS接IO1,气象接口板连接IO2"
        '
        'CheckBox20
        '
        Me.CheckBox20.AutoSize = true
        Me.CheckBox20.Location = New System.Drawing.Point(154, 20)
        Me.CheckBox20.Name = "CheckBox20"
        Me.CheckBox20.Size = New System.Drawing.Size(132, 16)
        Me.CheckBox20.TabIndex = 36
        Me.CheckBox20.Text = "使用GPS(IO1)经纬度"
        Me.CheckBox20.UseVisualStyleBackColor = true
        '
        'CheckBox19
        '
        Me.CheckBox19.AutoSize = true
        Me.CheckBox19.Location = New System.Drawing.Point(18, 20)
        Me.CheckBox19.Name = "CheckBox19"
        Me.CheckBox19.Size = New System.Drawing.Size(84, 16)
        Me.CheckBox19.TabIndex = 33
        Me.CheckBox19.Text = "检测PM 2.5"
        Me.CheckBox19.UseVisualStyleBackColor = true
        '
        'GroupBox8
        '
        Me.GroupBox8.Controls.Add(Me.Label23)
        Me.GroupBox8.Controls.Add(Me.Button3)
        Me.GroupBox8.Controls.Add(Me.Label81)
        Me.GroupBox8.Controls.Add(Me.TextBox7)
        Me.GroupBox8.Controls.Add(Me.Label86)
        Me.GroupBox8.Controls.Add(Me.Label84)
        Me.GroupBox8.Controls.Add(Me.Button9)
        Me.GroupBox8.Controls.Add(Me.ComboBox3)
        Me.GroupBox8.Controls.Add(Me.TextBox24)
        Me.GroupBox8.Controls.Add(Me.Label26)
        Me.GroupBox8.Controls.Add(Me.Label41)
        Me.GroupBox8.Controls.Add(Me.TextBox25)
        Me.GroupBox8.Controls.Add(Me.TextBox26)
        Me.GroupBox8.Controls.Add(Me.Label43)
        Me.GroupBox8.Controls.Add(Me.Label44)
        Me.GroupBox8.Controls.Add(Me.TextBox44)
        Me.GroupBox8.Controls.Add(Me.CheckBox5)
        Me.GroupBox8.Controls.Add(Me.Label45)
        Me.GroupBox8.Controls.Add(Me.Label46)
        Me.GroupBox8.Controls.Add(Me.TextBox45)
        Me.GroupBox8.Controls.Add(Me.Label47)
        Me.GroupBox8.Controls.Add(Me.Label48)
        Me.GroupBox8.Controls.Add(Me.Label49)
        Me.GroupBox8.Controls.Add(Me.TextBox46)
        Me.GroupBox8.Controls.Add(Me.TextBox47)
        Me.GroupBox8.Controls.Add(Me.TextBox48)
        Me.GroupBox8.Location = New System.Drawing.Point(6, 170)
        Me.GroupBox8.Name = "GroupBox8"
        Me.GroupBox8.Size = New System.Drawing.Size(638, 149)
        Me.GroupBox8.TabIndex = 25
        Me.GroupBox8.TabStop = false
        Me.GroupBox8.Text = "气象信标  时间：0-65535秒  0=关闭，不发送。 纬度格式：3134.10N   经度格式：12020.20E 。  信息小于50字。"
        '
        'Label23
        '
        Me.Label23.AutoSize = true
        Me.Label23.Location = New System.Drawing.Point(364, 102)
        Me.Label23.Name = "Label23"
        Me.Label23.Size = New System.Drawing.Size(65, 12)
        Me.Label23.TabIndex = 35
        Me.Label23.Text = "不要填中文"
        '
        'Button3
        '
        Me.Button3.Location = New System.Drawing.Point(542, 93)
        Me.Button3.Name = "Button3"
        Me.Button3.Size = New System.Drawing.Size(75, 23)
        Me.Button3.TabIndex = 31
        Me.Button3.Text = "RF测试"
        Me.Button3.UseVisualStyleBackColor = true
        '
        'Label81
        '
        Me.Label81.AutoSize = true
        Me.Label81.Location = New System.Drawing.Point(173, 97)
        Me.Label81.Name = "Label81"
        Me.Label81.Size = New System.Drawing.Size(29, 12)
        Me.Label81.TabIndex = 30
        Me.Label81.Text = "经度"
        '
        'TextBox7
        '
        Me.TextBox7.Location = New System.Drawing.Point(210, 93)
        Me.TextBox7.MaxLength = 9
        Me.TextBox7.Name = "TextBox7"
        Me.TextBox7.Size = New System.Drawing.Size(81, 21)
        Me.TextBox7.TabIndex = 29
        '
        'Label86
        '
        Me.Label86.AutoSize = true
        Me.Label86.Location = New System.Drawing.Point(443, 125)
        Me.Label86.Name = "Label86"
        Me.Label86.Size = New System.Drawing.Size(11, 12)
        Me.Label86.TabIndex = 28
        Me.Label86.Text = "0"
        '
        'Label84
        '
        Me.Label84.AutoSize = true
        Me.Label84.Location = New System.Drawing.Point(475, 125)
        Me.Label84.Name = "Label84"
        Me.Label84.Size = New System.Drawing.Size(53, 12)
        Me.Label84.TabIndex = 27
        Me.Label84.Text = "小于50字"
        '
        'Button9
        '
        Me.Button9.Location = New System.Drawing.Point(542, 120)
        Me.Button9.Name = "Button9"
        Me.Button9.Size = New System.Drawing.Size(75, 23)
        Me.Button9.TabIndex = 24
        Me.Button9.Text = "IS测试"
        Me.Button9.UseVisualStyleBackColor = true
        '
        'ComboBox3
        '
        Me.ComboBox3.FormattingEnabled = true
        Me.ComboBox3.Items.AddRange(New Object() {" - - -", "WIDE1-1", "WIDE1-1,WIDE2-1"})
        Me.ComboBox3.Location = New System.Drawing.Point(86, 56)
        Me.ComboBox3.Name = "ComboBox3"
        Me.ComboBox3.Size = New System.Drawing.Size(81, 20)
        Me.ComboBox3.TabIndex = 19
        '
        'TextBox24
        '
        Me.TextBox24.Location = New System.Drawing.Point(86, 93)
        Me.TextBox24.MaxLength = 8
        Me.TextBox24.Name = "TextBox24"
        Me.TextBox24.Size = New System.Drawing.Size(81, 21)
        Me.TextBox24.TabIndex = 18
        '
        'Label26
        '
        Me.Label26.AutoSize = true
        Me.Label26.Location = New System.Drawing.Point(18, 97)
        Me.Label26.Name = "Label26"
        Me.Label26.Size = New System.Drawing.Size(29, 12)
        Me.Label26.TabIndex = 17
        Me.Label26.Text = "纬度"
        '
        'Label41
        '
        Me.Label41.AutoSize = true
        Me.Label41.Location = New System.Drawing.Point(16, 60)
        Me.Label41.Name = "Label41"
        Me.Label41.Size = New System.Drawing.Size(53, 12)
        Me.Label41.TabIndex = 7
        Me.Label41.Text = "转发路径"
        '
        'TextBox25
        '
        Me.TextBox25.Location = New System.Drawing.Point(379, 22)
        Me.TextBox25.MaxLength = 5
        Me.TextBox25.Name = "TextBox25"
        Me.TextBox25.Size = New System.Drawing.Size(50, 21)
        Me.TextBox25.TabIndex = 6
        '
        'TextBox26
        '
        Me.TextBox26.Location = New System.Drawing.Point(235, 22)
        Me.TextBox26.MaxLength = 5
        Me.TextBox26.Name = "TextBox26"
        Me.TextBox26.Size = New System.Drawing.Size(50, 21)
        Me.TextBox26.TabIndex = 5
        '
        'Label43
        '
        Me.Label43.AutoSize = true
        Me.Label43.Location = New System.Drawing.Point(291, 26)
        Me.Label43.Name = "Label43"
        Me.Label43.Size = New System.Drawing.Size(89, 12)
        Me.Label43.TabIndex = 3
        Me.Label43.Text = "电台RF报告时间"
        '
        'Label44
        '
        Me.Label44.AutoSize = true
        Me.Label44.Location = New System.Drawing.Point(142, 26)
        Me.Label44.Name = "Label44"
        Me.Label44.Size = New System.Drawing.Size(89, 12)
        Me.Label44.TabIndex = 2
        Me.Label44.Text = "网络IS报告时间"
        '
        'TextBox44
        '
        Me.TextBox44.Location = New System.Drawing.Point(86, 121)
        Me.TextBox44.MaxLength = 50
        Me.TextBox44.Name = "TextBox44"
        Me.TextBox44.Size = New System.Drawing.Size(343, 21)
        Me.TextBox44.TabIndex = 17
        '
        'CheckBox5
        '
        Me.CheckBox5.AutoSize = true
        Me.CheckBox5.Location = New System.Drawing.Point(477, 59)
        Me.CheckBox5.Name = "CheckBox5"
        Me.CheckBox5.Size = New System.Drawing.Size(72, 16)
        Me.CheckBox5.TabIndex = 20
        Me.CheckBox5.Text = "报告电压"
        Me.CheckBox5.UseVisualStyleBackColor = true
        '
        'Label45
        '
        Me.Label45.AutoSize = true
        Me.Label45.Location = New System.Drawing.Point(16, 26)
        Me.Label45.Name = "Label45"
        Me.Label45.Size = New System.Drawing.Size(41, 12)
        Me.Label45.TabIndex = 1
        Me.Label45.Text = "气象ID"
        '
        'Label46
        '
        Me.Label46.AutoSize = true
        Me.Label46.Location = New System.Drawing.Point(18, 125)
        Me.Label46.Name = "Label46"
        Me.Label46.Size = New System.Drawing.Size(53, 12)
        Me.Label46.TabIndex = 12
        Me.Label46.Text = "自定信息"
        '
        'TextBox45
        '
        Me.TextBox45.Location = New System.Drawing.Point(86, 22)
        Me.TextBox45.MaxLength = 2
        Me.TextBox45.Name = "TextBox45"
        Me.TextBox45.Size = New System.Drawing.Size(37, 21)
        Me.TextBox45.TabIndex = 0
        '
        'Label47
        '
        Me.Label47.AutoSize = true
        Me.Label47.Location = New System.Drawing.Point(264, 60)
        Me.Label47.Name = "Label47"
        Me.Label47.Size = New System.Drawing.Size(41, 12)
        Me.Label47.TabIndex = 10
        Me.Label47.Text = "图标集"
        '
        'Label48
        '
        Me.Label48.AutoSize = true
        Me.Label48.Location = New System.Drawing.Point(364, 60)
        Me.Label48.Name = "Label48"
        Me.Label48.Size = New System.Drawing.Size(29, 12)
        Me.Label48.TabIndex = 9
        Me.Label48.Text = "图标"
        '
        'Label49
        '
        Me.Label49.AutoSize = true
        Me.Label49.Location = New System.Drawing.Point(173, 60)
        Me.Label49.Name = "Label49"
        Me.Label49.Size = New System.Drawing.Size(29, 12)
        Me.Label49.TabIndex = 11
        Me.Label49.Text = "类型"
        '
        'TextBox46
        '
        Me.TextBox46.Location = New System.Drawing.Point(210, 55)
        Me.TextBox46.MaxLength = 1
        Me.TextBox46.Name = "TextBox46"
        Me.TextBox46.Size = New System.Drawing.Size(24, 21)
        Me.TextBox46.TabIndex = 14
        '
        'TextBox47
        '
        Me.TextBox47.Location = New System.Drawing.Point(311, 53)
        Me.TextBox47.MaxLength = 1
        Me.TextBox47.Name = "TextBox47"
        Me.TextBox47.Size = New System.Drawing.Size(27, 21)
        Me.TextBox47.TabIndex = 15
        '
        'TextBox48
        '
        Me.TextBox48.Location = New System.Drawing.Point(407, 55)
        Me.TextBox48.MaxLength = 1
        Me.TextBox48.Name = "TextBox48"
        Me.TextBox48.Size = New System.Drawing.Size(22, 21)
        Me.TextBox48.TabIndex = 16
        '
        'GroupBox6
        '
        Me.GroupBox6.Controls.Add(Me.LinkLabel5)
        Me.GroupBox6.Controls.Add(Me.LinkLabel1)
        Me.GroupBox6.Controls.Add(Me.LinkLabel4)
        Me.GroupBox6.Controls.Add(Me.LinkLabel2)
        Me.GroupBox6.Controls.Add(Me.LinkLabel3)
        Me.GroupBox6.Location = New System.Drawing.Point(6, 325)
        Me.GroupBox6.Name = "GroupBox6"
        Me.GroupBox6.Size = New System.Drawing.Size(638, 53)
        Me.GroupBox6.TabIndex = 24
        Me.GroupBox6.TabStop = false
        Me.GroupBox6.Text = "APRS.IS 服务器快速链接"
        '
        'LinkLabel5
        '
        Me.LinkLabel5.AutoSize = true
        Me.LinkLabel5.Location = New System.Drawing.Point(416, 27)
        Me.LinkLabel5.Name = "LinkLabel5"
        Me.LinkLabel5.Size = New System.Drawing.Size(53, 12)
        Me.LinkLabel5.TabIndex = 30
        Me.LinkLabel5.TabStop = true
        Me.LinkLabel5.Text = "气象图表"
        '
        'LinkLabel1
        '
        Me.LinkLabel1.AutoSize = true
        Me.LinkLabel1.Location = New System.Drawing.Point(18, 27)
        Me.LinkLabel1.Name = "LinkLabel1"
        Me.LinkLabel1.Size = New System.Drawing.Size(53, 12)
        Me.LinkLabel1.TabIndex = 26
        Me.LinkLabel1.TabStop = true
        Me.LinkLabel1.Text = "网关地图"
        '
        'LinkLabel4
        '
        Me.LinkLabel4.AutoSize = true
        Me.LinkLabel4.Location = New System.Drawing.Point(316, 27)
        Me.LinkLabel4.Name = "LinkLabel4"
        Me.LinkLabel4.Size = New System.Drawing.Size(77, 12)
        Me.LinkLabel4.TabIndex = 29
        Me.LinkLabel4.TabStop = true
        Me.LinkLabel4.Text = "气象原始数据"
        '
        'LinkLabel2
        '
        Me.LinkLabel2.AutoSize = true
        Me.LinkLabel2.Location = New System.Drawing.Point(116, 27)
        Me.LinkLabel2.Name = "LinkLabel2"
        Me.LinkLabel2.Size = New System.Drawing.Size(77, 12)
        Me.LinkLabel2.TabIndex = 27
        Me.LinkLabel2.TabStop = true
        Me.LinkLabel2.Text = "网关原始数据"
        '
        'LinkLabel3
        '
        Me.LinkLabel3.AutoSize = true
        Me.LinkLabel3.Location = New System.Drawing.Point(233, 27)
        Me.LinkLabel3.Name = "LinkLabel3"
        Me.LinkLabel3.Size = New System.Drawing.Size(53, 12)
        Me.LinkLabel3.TabIndex = 28
        Me.LinkLabel3.TabStop = true
        Me.LinkLabel3.Text = "气象地图"
        '
        'GroupBox13
        '
        Me.GroupBox13.Controls.Add(Me.Label22)
        Me.GroupBox13.Controls.Add(Me.Button2)
        Me.GroupBox13.Controls.Add(Me.Label85)
        Me.GroupBox13.Controls.Add(Me.CheckBox9)
        Me.GroupBox13.Controls.Add(Me.Label82)
        Me.GroupBox13.Controls.Add(Me.Button8)
        Me.GroupBox13.Controls.Add(Me.TextBox9)
        Me.GroupBox13.Controls.Add(Me.Label15)
        Me.GroupBox13.Controls.Add(Me.ComboBox2)
        Me.GroupBox13.Controls.Add(Me.TextBox43)
        Me.GroupBox13.Controls.Add(Me.Label42)
        Me.GroupBox13.Controls.Add(Me.Label40)
        Me.GroupBox13.Controls.Add(Me.TextBox42)
        Me.GroupBox13.Controls.Add(Me.TextBox41)
        Me.GroupBox13.Controls.Add(Me.Label39)
        Me.GroupBox13.Controls.Add(Me.Label38)
        Me.GroupBox13.Controls.Add(Me.TextBox13)
        Me.GroupBox13.Controls.Add(Me.Label37)
        Me.GroupBox13.Controls.Add(Me.Label11)
        Me.GroupBox13.Controls.Add(Me.TextBox40)
        Me.GroupBox13.Controls.Add(Me.Label13)
        Me.GroupBox13.Controls.Add(Me.Label14)
        Me.GroupBox13.Controls.Add(Me.Label12)
        Me.GroupBox13.Controls.Add(Me.TextBox10)
        Me.GroupBox13.Controls.Add(Me.TextBox11)
        Me.GroupBox13.Controls.Add(Me.TextBox12)
        Me.GroupBox13.Location = New System.Drawing.Point(6, 15)
        Me.GroupBox13.Name = "GroupBox13"
        Me.GroupBox13.Size = New System.Drawing.Size(638, 149)
        Me.GroupBox13.TabIndex = 23
        Me.GroupBox13.TabStop = false
        Me.GroupBox13.Text = "网关信标  时间：0-65535秒  0=关闭，不发送。 纬度格式：3134.10N   经度格式：12020.20E 。  信息小于70字。"
        '
        'Label22
        '
        Me.Label22.AutoSize = true
        Me.Label22.Location = New System.Drawing.Point(328, 100)
        Me.Label22.Name = "Label22"
        Me.Label22.Size = New System.Drawing.Size(101, 12)
        Me.Label22.TabIndex = 33
        Me.Label22.Text = "中文请小于20个字"
        '
        'Button2
        '
        Me.Button2.Location = New System.Drawing.Point(542, 86)
        Me.Button2.Name = "Button2"
        Me.Button2.Size = New System.Drawing.Size(75, 23)
        Me.Button2.TabIndex = 32
        Me.Button2.Text = "RF测试"
        Me.Button2.UseVisualStyleBackColor = true
        '
        'Label85
        '
        Me.Label85.AutoSize = true
        Me.Label85.Location = New System.Drawing.Point(444, 119)
        Me.Label85.Name = "Label85"
        Me.Label85.Size = New System.Drawing.Size(11, 12)
        Me.Label85.TabIndex = 28
        Me.Label85.Text = "0"
        '
        'CheckBox9
        '
        Me.CheckBox9.AutoSize = true
        Me.CheckBox9.Location = New System.Drawing.Point(477, 60)
        Me.CheckBox9.Name = "CheckBox9"
        Me.CheckBox9.Size = New System.Drawing.Size(72, 16)
        Me.CheckBox9.TabIndex = 20
        Me.CheckBox9.Text = "报告电压"
        Me.CheckBox9.UseVisualStyleBackColor = true
        '
        'Label82
        '
        Me.Label82.AutoSize = true
        Me.Label82.Location = New System.Drawing.Point(475, 119)
        Me.Label82.Name = "Label82"
        Me.Label82.Size = New System.Drawing.Size(53, 12)
        Me.Label82.TabIndex = 26
        Me.Label82.Text = "小于70字"
        '
        'Button8
        '
        Me.Button8.Location = New System.Drawing.Point(542, 114)
        Me.Button8.Name = "Button8"
        Me.Button8.Size = New System.Drawing.Size(75, 23)
        Me.Button8.TabIndex = 24
        Me.Button8.Text = "IS 测试"
        Me.Button8.UseVisualStyleBackColor = true
        '
        'TextBox9
        '
        Me.TextBox9.Location = New System.Drawing.Point(210, 86)
        Me.TextBox9.MaxLength = 9
        Me.TextBox9.Name = "TextBox9"
        Me.TextBox9.Size = New System.Drawing.Size(75, 21)
        Me.TextBox9.TabIndex = 23
        '
        'Label15
        '
        Me.Label15.AutoSize = true
        Me.Label15.Location = New System.Drawing.Point(173, 89)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(29, 12)
        Me.Label15.TabIndex = 22
        Me.Label15.Text = "经度"
        '
        'ComboBox2
        '
        Me.ComboBox2.FormattingEnabled = true
        Me.ComboBox2.Items.AddRange(New Object() {" - - -", "WIDE1-1", "WIDE1-1,WIDE2-1"})
        Me.ComboBox2.Location = New System.Drawing.Point(86, 54)
        Me.ComboBox2.Name = "ComboBox2"
        Me.ComboBox2.Size = New System.Drawing.Size(81, 20)
        Me.ComboBox2.TabIndex = 19
        '
        'TextBox43
        '
        Me.TextBox43.Location = New System.Drawing.Point(86, 86)
        Me.TextBox43.MaxLength = 8
        Me.TextBox43.Name = "TextBox43"
        Me.TextBox43.Size = New System.Drawing.Size(81, 21)
        Me.TextBox43.TabIndex = 18
        '
        'Label42
        '
        Me.Label42.AutoSize = true
        Me.Label42.Location = New System.Drawing.Point(18, 89)
        Me.Label42.Name = "Label42"
        Me.Label42.Size = New System.Drawing.Size(29, 12)
        Me.Label42.TabIndex = 17
        Me.Label42.Text = "纬度"
        '
        'Label40
        '
        Me.Label40.AutoSize = true
        Me.Label40.Location = New System.Drawing.Point(18, 60)
        Me.Label40.Name = "Label40"
        Me.Label40.Size = New System.Drawing.Size(53, 12)
        Me.Label40.TabIndex = 7
        Me.Label40.Text = "转发路径"
        '
        'TextBox42
        '
        Me.TextBox42.Location = New System.Drawing.Point(379, 20)
        Me.TextBox42.MaxLength = 5
        Me.TextBox42.Name = "TextBox42"
        Me.TextBox42.Size = New System.Drawing.Size(50, 21)
        Me.TextBox42.TabIndex = 6
        '
        'TextBox41
        '
        Me.TextBox41.Location = New System.Drawing.Point(235, 22)
        Me.TextBox41.MaxLength = 5
        Me.TextBox41.Name = "TextBox41"
        Me.TextBox41.Size = New System.Drawing.Size(50, 21)
        Me.TextBox41.TabIndex = 5
        '
        'Label39
        '
        Me.Label39.AutoSize = true
        Me.Label39.Location = New System.Drawing.Point(291, 22)
        Me.Label39.Name = "Label39"
        Me.Label39.Size = New System.Drawing.Size(89, 12)
        Me.Label39.TabIndex = 3
        Me.Label39.Text = "电台RF报告时间"
        '
        'Label38
        '
        Me.Label38.AutoSize = true
        Me.Label38.Location = New System.Drawing.Point(142, 25)
        Me.Label38.Name = "Label38"
        Me.Label38.Size = New System.Drawing.Size(89, 12)
        Me.Label38.TabIndex = 2
        Me.Label38.Text = "网络IS报告时间"
        '
        'TextBox13
        '
        Me.TextBox13.Location = New System.Drawing.Point(86, 115)
        Me.TextBox13.MaxLength = 70
        Me.TextBox13.Name = "TextBox13"
        Me.TextBox13.Size = New System.Drawing.Size(343, 21)
        Me.TextBox13.TabIndex = 17
        '
        'Label37
        '
        Me.Label37.AutoSize = true
        Me.Label37.Location = New System.Drawing.Point(16, 29)
        Me.Label37.Name = "Label37"
        Me.Label37.Size = New System.Drawing.Size(41, 12)
        Me.Label37.TabIndex = 1
        Me.Label37.Text = "网关ID"
        '
        'Label11
        '
        Me.Label11.AutoSize = true
        Me.Label11.Location = New System.Drawing.Point(18, 119)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(53, 12)
        Me.Label11.TabIndex = 12
        Me.Label11.Text = "自定信息"
        '
        'TextBox40
        '
        Me.TextBox40.Location = New System.Drawing.Point(86, 23)
        Me.TextBox40.MaxLength = 2
        Me.TextBox40.Name = "TextBox40"
        Me.TextBox40.Size = New System.Drawing.Size(37, 21)
        Me.TextBox40.TabIndex = 0
        '
        'Label13
        '
        Me.Label13.AutoSize = true
        Me.Label13.Location = New System.Drawing.Point(264, 58)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(41, 12)
        Me.Label13.TabIndex = 10
        Me.Label13.Text = "图标集"
        '
        'Label14
        '
        Me.Label14.AutoSize = true
        Me.Label14.Location = New System.Drawing.Point(364, 58)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(29, 12)
        Me.Label14.TabIndex = 9
        Me.Label14.Text = "图标"
        '
        'Label12
        '
        Me.Label12.AutoSize = true
        Me.Label12.Location = New System.Drawing.Point(173, 60)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(29, 12)
        Me.Label12.TabIndex = 11
        Me.Label12.Text = "类型"
        '
        'TextBox10
        '
        Me.TextBox10.Location = New System.Drawing.Point(210, 55)
        Me.TextBox10.MaxLength = 1
        Me.TextBox10.Name = "TextBox10"
        Me.TextBox10.Size = New System.Drawing.Size(24, 21)
        Me.TextBox10.TabIndex = 14
        '
        'TextBox11
        '
        Me.TextBox11.Location = New System.Drawing.Point(311, 55)
        Me.TextBox11.MaxLength = 1
        Me.TextBox11.Name = "TextBox11"
        Me.TextBox11.Size = New System.Drawing.Size(27, 21)
        Me.TextBox11.TabIndex = 15
        '
        'TextBox12
        '
        Me.TextBox12.Location = New System.Drawing.Point(407, 55)
        Me.TextBox12.MaxLength = 1
        Me.TextBox12.Name = "TextBox12"
        Me.TextBox12.Size = New System.Drawing.Size(22, 21)
        Me.TextBox12.TabIndex = 16
        '
        'TabPage1
        '
        Me.TabPage1.Controls.Add(Me.GroupBox17)
        Me.TabPage1.Controls.Add(Me.GroupBox12)
        Me.TabPage1.Controls.Add(Me.GroupBox11)
        Me.TabPage1.Controls.Add(Me.GroupBox4)
        Me.TabPage1.Location = New System.Drawing.Point(4, 22)
        Me.TabPage1.Name = "TabPage1"
        Me.TabPage1.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage1.Size = New System.Drawing.Size(693, 437)
        Me.TabPage1.TabIndex = 0
        Me.TabPage1.Text = " 网 络 "
        Me.TabPage1.UseVisualStyleBackColor = true
        '
        'GroupBox17
        '
        Me.GroupBox17.Controls.Add(Me.LinkLabel9)
        Me.GroupBox17.Controls.Add(Me.LinkLabel8)
        Me.GroupBox17.Controls.Add(Me.Label35)
        Me.GroupBox17.Controls.Add(Me.Label27)
        Me.GroupBox17.Controls.Add(Me.Label21)
        Me.GroupBox17.Controls.Add(Me.CheckBox14)
        Me.GroupBox17.Controls.Add(Me.TextBox59)
        Me.GroupBox17.Controls.Add(Me.LinkLabel6)
        Me.GroupBox17.Controls.Add(Me.TextBox58)
        Me.GroupBox17.Controls.Add(Me.TextBox56)
        Me.GroupBox17.Controls.Add(Me.TextBox57)
        Me.GroupBox17.Location = New System.Drawing.Point(6, 310)
        Me.GroupBox17.Name = "GroupBox17"
        Me.GroupBox17.Size = New System.Drawing.Size(637, 121)
        Me.GroupBox17.TabIndex = 18
        Me.GroupBox17.TabStop = false
        Me.GroupBox17.Text = " UDP服务器"
        '
        'LinkLabel9
        '
        Me.LinkLabel9.AutoSize = true
        Me.LinkLabel9.Location = New System.Drawing.Point(462, 74)
        Me.LinkLabel9.Name = "LinkLabel9"
        Me.LinkLabel9.Size = New System.Drawing.Size(83, 12)
        Me.LinkLabel9.TabIndex = 30
        Me.LinkLabel9.TabStop = true
        Me.LinkLabel9.Text = "203.0.113.2"
        '
        'LinkLabel8
        '
        Me.LinkLabel8.AutoSize = true
        Me.LinkLabel8.Location = New System.Drawing.Point(462, 95)
        Me.LinkLabel8.Name = "LinkLabel8"
        Me.LinkLabel8.Size = New System.Drawing.Size(95, 12)
        Me.LinkLabel8.TabIndex = 29
        Me.LinkLabel8.TabStop = true
        Me.LinkLabel8.Text = "WWW.APRSHAM.COM"
        '
        'Label35
        '
        Me.Label35.AutoSize = true
        Me.Label35.Location = New System.Drawing.Point(21, 76)
        Me.Label35.Name = "Label35"
        Me.Label35.Size = New System.Drawing.Size(299, 12)
        Me.Label35.TabIndex = 28
        Me.Label35.Text = "N0CALL    双线服务器    IP : 203.0.113.2   14580"
        '
        'Label27
        '
        Me.Label27.AutoSize = true
        Me.Label27.Location = New System.Drawing.Point(21, 95)
        Me.Label27.Name = "Label27"
        Me.Label27.Size = New System.Drawing.Size(359, 12)
        Me.Label27.TabIndex = 27
        Me.Label27.Text = "欧讯   www.aprsham.com  服务器    IP : 120.25.100.30  14580"
        '
        'Label21
        '
        Me.Label21.AutoSize = true
        Me.Label21.Location = New System.Drawing.Point(16, 55)
        Me.Label21.Name = "Label21"
        Me.Label21.Size = New System.Drawing.Size(395, 12)
        Me.Label21.TabIndex = 26
        Me.Label21.Text = " N1CALL    APRS.RELAYNODE.EXAMPLE 服务器    IP : 203.0.113.11   14580"
        '
        'CheckBox14
        '
        Me.CheckBox14.AutoSize = true
        Me.CheckBox14.Location = New System.Drawing.Point(17, 21)
        Me.CheckBox14.Name = "CheckBox14"
        Me.CheckBox14.Size = New System.Drawing.Size(102, 16)
        Me.CheckBox14.TabIndex = 16
        Me.CheckBox14.Text = "启用UDP服务器"
        Me.CheckBox14.UseVisualStyleBackColor = true
        '
        'TextBox59
        '
        Me.TextBox59.Location = New System.Drawing.Point(255, 19)
        Me.TextBox59.MaxLength = 3
        Me.TextBox59.Name = "TextBox59"
        Me.TextBox59.Size = New System.Drawing.Size(30, 21)
        Me.TextBox59.TabIndex = 25
        '
        'LinkLabel6
        '
        Me.LinkLabel6.AutoSize = true
        Me.LinkLabel6.Location = New System.Drawing.Point(460, 52)
        Me.LinkLabel6.Name = "LinkLabel6"
        Me.LinkLabel6.Size = New System.Drawing.Size(101, 12)
        Me.LinkLabel6.TabIndex = 17
        Me.LinkLabel6.TabStop = true
        Me.LinkLabel6.Text = "APRS.RELAYNODE.EXAMPLE"
        '
        'TextBox58
        '
        Me.TextBox58.Location = New System.Drawing.Point(219, 19)
        Me.TextBox58.MaxLength = 3
        Me.TextBox58.Name = "TextBox58"
        Me.TextBox58.Size = New System.Drawing.Size(30, 21)
        Me.TextBox58.TabIndex = 24
        '
        'TextBox56
        '
        Me.TextBox56.Location = New System.Drawing.Point(147, 19)
        Me.TextBox56.MaxLength = 3
        Me.TextBox56.Name = "TextBox56"
        Me.TextBox56.Size = New System.Drawing.Size(30, 21)
        Me.TextBox56.TabIndex = 22
        '
        'TextBox57
        '
        Me.TextBox57.Location = New System.Drawing.Point(183, 19)
        Me.TextBox57.MaxLength = 3
        Me.TextBox57.Name = "TextBox57"
        Me.TextBox57.Size = New System.Drawing.Size(30, 21)
        Me.TextBox57.TabIndex = 23
        '
        'GroupBox12
        '
        Me.GroupBox12.Controls.Add(Me.LinkLabel7)
        Me.GroupBox12.Controls.Add(Me.TextBox55)
        Me.GroupBox12.Controls.Add(Me.TextBox54)
        Me.GroupBox12.Controls.Add(Me.TextBox53)
        Me.GroupBox12.Controls.Add(Me.TextBox52)
        Me.GroupBox12.Controls.Add(Me.TextBox38)
        Me.GroupBox12.Controls.Add(Me.TextBox37)
        Me.GroupBox12.Controls.Add(Me.TextBox35)
        Me.GroupBox12.Controls.Add(Me.CheckBox15)
        Me.GroupBox12.Controls.Add(Me.RadioButton7)
        Me.GroupBox12.Controls.Add(Me.RadioButton6)
        Me.GroupBox12.Controls.Add(Me.Label34)
        Me.GroupBox12.Controls.Add(Me.TextBox36)
        Me.GroupBox12.Controls.Add(Me.Label33)
        Me.GroupBox12.Location = New System.Drawing.Point(6, 201)
        Me.GroupBox12.Name = "GroupBox12"
        Me.GroupBox12.Size = New System.Drawing.Size(638, 91)
        Me.GroupBox12.TabIndex = 15
        Me.GroupBox12.TabStop = false
        Me.GroupBox12.Text = "APRS.IS 服务器 IP   端口： 14580"
        '
        'LinkLabel7
        '
        Me.LinkLabel7.AutoSize = true
        Me.LinkLabel7.Location = New System.Drawing.Point(462, 61)
        Me.LinkLabel7.Name = "LinkLabel7"
        Me.LinkLabel7.Size = New System.Drawing.Size(89, 12)
        Me.LinkLabel7.TabIndex = 33
        Me.LinkLabel7.TabStop = true
        Me.LinkLabel7.Text = "http://APRS.IS"
        '
        'TextBox55
        '
        Me.TextBox55.Location = New System.Drawing.Point(377, 24)
        Me.TextBox55.MaxLength = 3
        Me.TextBox55.Name = "TextBox55"
        Me.TextBox55.Size = New System.Drawing.Size(30, 21)
        Me.TextBox55.TabIndex = 21
        '
        'TextBox54
        '
        Me.TextBox54.Location = New System.Drawing.Point(341, 24)
        Me.TextBox54.MaxLength = 3
        Me.TextBox54.Name = "TextBox54"
        Me.TextBox54.Size = New System.Drawing.Size(30, 21)
        Me.TextBox54.TabIndex = 20
        '
        'TextBox53
        '
        Me.TextBox53.Location = New System.Drawing.Point(305, 24)
        Me.TextBox53.MaxLength = 3
        Me.TextBox53.Name = "TextBox53"
        Me.TextBox53.Size = New System.Drawing.Size(30, 21)
        Me.TextBox53.TabIndex = 19
        '
        'TextBox52
        '
        Me.TextBox52.Location = New System.Drawing.Point(269, 24)
        Me.TextBox52.MaxLength = 3
        Me.TextBox52.Name = "TextBox52"
        Me.TextBox52.Size = New System.Drawing.Size(30, 21)
        Me.TextBox52.TabIndex = 18
        '
        'TextBox38
        '
        Me.TextBox38.Location = New System.Drawing.Point(162, 24)
        Me.TextBox38.MaxLength = 3
        Me.TextBox38.Name = "TextBox38"
        Me.TextBox38.Size = New System.Drawing.Size(30, 21)
        Me.TextBox38.TabIndex = 17
        '
        'TextBox37
        '
        Me.TextBox37.Location = New System.Drawing.Point(126, 24)
        Me.TextBox37.MaxLength = 3
        Me.TextBox37.Name = "TextBox37"
        Me.TextBox37.Size = New System.Drawing.Size(30, 21)
        Me.TextBox37.TabIndex = 16
        '
        'TextBox35
        '
        Me.TextBox35.Location = New System.Drawing.Point(55, 24)
        Me.TextBox35.MaxLength = 3
        Me.TextBox35.Name = "TextBox35"
        Me.TextBox35.Size = New System.Drawing.Size(30, 21)
        Me.TextBox35.TabIndex = 15
        '
        'CheckBox15
        '
        Me.CheckBox15.AutoSize = true
        Me.CheckBox15.Location = New System.Drawing.Point(287, 59)
        Me.CheckBox15.Name = "CheckBox15"
        Me.CheckBox15.Size = New System.Drawing.Size(114, 16)
        Me.CheckBox15.TabIndex = 9
        Me.CheckBox15.Text = "连接超时2次重启"
        Me.CheckBox15.UseVisualStyleBackColor = true
        '
        'RadioButton7
        '
        Me.RadioButton7.AutoSize = true
        Me.RadioButton7.Location = New System.Drawing.Point(150, 61)
        Me.RadioButton7.Name = "RadioButton7"
        Me.RadioButton7.Size = New System.Drawing.Size(113, 16)
        Me.RadioButton7.TabIndex = 8
        Me.RadioButton7.TabStop = true
        Me.RadioButton7.Text = "始终使用服务器A"
        Me.RadioButton7.UseVisualStyleBackColor = true
        '
        'RadioButton6
        '
        Me.RadioButton6.AutoSize = true
        Me.RadioButton6.Location = New System.Drawing.Point(23, 61)
        Me.RadioButton6.Name = "RadioButton6"
        Me.RadioButton6.Size = New System.Drawing.Size(107, 16)
        Me.RadioButton6.TabIndex = 7
        Me.RadioButton6.TabStop = true
        Me.RadioButton6.Text = "服务器自动轮换"
        Me.RadioButton6.UseVisualStyleBackColor = true
        '
        'Label34
        '
        Me.Label34.AutoSize = true
        Me.Label34.Location = New System.Drawing.Point(246, 28)
        Me.Label34.Name = "Label34"
        Me.Label34.Size = New System.Drawing.Size(11, 12)
        Me.Label34.TabIndex = 4
        Me.Label34.Text = "B"
        '
        'TextBox36
        '
        Me.TextBox36.Location = New System.Drawing.Point(90, 24)
        Me.TextBox36.MaxLength = 3
        Me.TextBox36.Name = "TextBox36"
        Me.TextBox36.Size = New System.Drawing.Size(30, 21)
        Me.TextBox36.TabIndex = 1
        '
        'Label33
        '
        Me.Label33.AutoSize = true
        Me.Label33.Location = New System.Drawing.Point(16, 28)
        Me.Label33.Name = "Label33"
        Me.Label33.Size = New System.Drawing.Size(11, 12)
        Me.Label33.TabIndex = 0
        Me.Label33.Text = "A"
        '
        'GroupBox11
        '
        Me.GroupBox11.Controls.Add(Me.TextBox77)
        Me.GroupBox11.Controls.Add(Me.TextBox76)
        Me.GroupBox11.Controls.Add(Me.TextBox75)
        Me.GroupBox11.Controls.Add(Me.TextBox72)
        Me.GroupBox11.Controls.Add(Me.TextBox73)
        Me.GroupBox11.Controls.Add(Me.TextBox71)
        Me.GroupBox11.Controls.Add(Me.TextBox70)
        Me.GroupBox11.Controls.Add(Me.TextBox69)
        Me.GroupBox11.Controls.Add(Me.TextBox67)
        Me.GroupBox11.Controls.Add(Me.TextBox66)
        Me.GroupBox11.Controls.Add(Me.TextBox65)
        Me.GroupBox11.Controls.Add(Me.TextBox63)
        Me.GroupBox11.Controls.Add(Me.TextBox62)
        Me.GroupBox11.Controls.Add(Me.TextBox61)
        Me.GroupBox11.Controls.Add(Me.Label32)
        Me.GroupBox11.Controls.Add(Me.Label31)
        Me.GroupBox11.Controls.Add(Me.Label30)
        Me.GroupBox11.Controls.Add(Me.Label29)
        Me.GroupBox11.Controls.Add(Me.TextBox74)
        Me.GroupBox11.Controls.Add(Me.TextBox68)
        Me.GroupBox11.Controls.Add(Me.TextBox64)
        Me.GroupBox11.Controls.Add(Me.TextBox60)
        Me.GroupBox11.Location = New System.Drawing.Point(6, 6)
        Me.GroupBox11.Name = "GroupBox11"
        Me.GroupBox11.Size = New System.Drawing.Size(637, 92)
        Me.GroupBox11.TabIndex = 14
        Me.GroupBox11.TabStop = false
        Me.GroupBox11.Text = "51TNC IP"
        '
        'TextBox77
        '
        Me.TextBox77.Location = New System.Drawing.Point(449, 56)
        Me.TextBox77.MaxLength = 2
        Me.TextBox77.Name = "TextBox77"
        Me.TextBox77.Size = New System.Drawing.Size(30, 21)
        Me.TextBox77.TabIndex = 25
        Me.TextBox77.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox76
        '
        Me.TextBox76.Location = New System.Drawing.Point(413, 56)
        Me.TextBox76.MaxLength = 2
        Me.TextBox76.Name = "TextBox76"
        Me.TextBox76.ReadOnly = true
        Me.TextBox76.Size = New System.Drawing.Size(30, 21)
        Me.TextBox76.TabIndex = 21
        Me.TextBox76.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox75
        '
        Me.TextBox75.Location = New System.Drawing.Point(377, 56)
        Me.TextBox75.MaxLength = 2
        Me.TextBox75.Name = "TextBox75"
        Me.TextBox75.ReadOnly = true
        Me.TextBox75.Size = New System.Drawing.Size(30, 21)
        Me.TextBox75.TabIndex = 20
        Me.TextBox75.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox72
        '
        Me.TextBox72.Location = New System.Drawing.Point(269, 56)
        Me.TextBox72.MaxLength = 2
        Me.TextBox72.Name = "TextBox72"
        Me.TextBox72.ReadOnly = true
        Me.TextBox72.Size = New System.Drawing.Size(30, 21)
        Me.TextBox72.TabIndex = 18
        Me.TextBox72.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox73
        '
        Me.TextBox73.Location = New System.Drawing.Point(305, 56)
        Me.TextBox73.MaxLength = 2
        Me.TextBox73.Name = "TextBox73"
        Me.TextBox73.ReadOnly = true
        Me.TextBox73.Size = New System.Drawing.Size(30, 21)
        Me.TextBox73.TabIndex = 17
        Me.TextBox73.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox71
        '
        Me.TextBox71.Location = New System.Drawing.Point(162, 56)
        Me.TextBox71.MaxLength = 3
        Me.TextBox71.Name = "TextBox71"
        Me.TextBox71.Size = New System.Drawing.Size(30, 21)
        Me.TextBox71.TabIndex = 16
        Me.TextBox71.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox70
        '
        Me.TextBox70.Location = New System.Drawing.Point(126, 56)
        Me.TextBox70.MaxLength = 3
        Me.TextBox70.Name = "TextBox70"
        Me.TextBox70.Size = New System.Drawing.Size(30, 21)
        Me.TextBox70.TabIndex = 15
        Me.TextBox70.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox69
        '
        Me.TextBox69.Location = New System.Drawing.Point(90, 56)
        Me.TextBox69.MaxLength = 3
        Me.TextBox69.Name = "TextBox69"
        Me.TextBox69.Size = New System.Drawing.Size(30, 21)
        Me.TextBox69.TabIndex = 14
        Me.TextBox69.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox67
        '
        Me.TextBox67.Location = New System.Drawing.Point(377, 20)
        Me.TextBox67.MaxLength = 3
        Me.TextBox67.Name = "TextBox67"
        Me.TextBox67.Size = New System.Drawing.Size(30, 21)
        Me.TextBox67.TabIndex = 13
        Me.TextBox67.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox66
        '
        Me.TextBox66.Location = New System.Drawing.Point(341, 20)
        Me.TextBox66.MaxLength = 3
        Me.TextBox66.Name = "TextBox66"
        Me.TextBox66.Size = New System.Drawing.Size(30, 21)
        Me.TextBox66.TabIndex = 12
        Me.TextBox66.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox65
        '
        Me.TextBox65.Location = New System.Drawing.Point(305, 20)
        Me.TextBox65.MaxLength = 3
        Me.TextBox65.Name = "TextBox65"
        Me.TextBox65.Size = New System.Drawing.Size(30, 21)
        Me.TextBox65.TabIndex = 11
        Me.TextBox65.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox63
        '
        Me.TextBox63.Location = New System.Drawing.Point(162, 20)
        Me.TextBox63.MaxLength = 3
        Me.TextBox63.Name = "TextBox63"
        Me.TextBox63.Size = New System.Drawing.Size(30, 21)
        Me.TextBox63.TabIndex = 10
        Me.TextBox63.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox62
        '
        Me.TextBox62.Location = New System.Drawing.Point(126, 20)
        Me.TextBox62.MaxLength = 3
        Me.TextBox62.Name = "TextBox62"
        Me.TextBox62.Size = New System.Drawing.Size(30, 21)
        Me.TextBox62.TabIndex = 9
        Me.TextBox62.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox61
        '
        Me.TextBox61.Location = New System.Drawing.Point(90, 20)
        Me.TextBox61.MaxLength = 3
        Me.TextBox61.Name = "TextBox61"
        Me.TextBox61.Size = New System.Drawing.Size(30, 21)
        Me.TextBox61.TabIndex = 8
        Me.TextBox61.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label32
        '
        Me.Label32.AutoSize = true
        Me.Label32.Location = New System.Drawing.Point(228, 60)
        Me.Label32.Name = "Label32"
        Me.Label32.Size = New System.Drawing.Size(23, 12)
        Me.Label32.TabIndex = 7
        Me.Label32.Text = "MAC"
        '
        'Label31
        '
        Me.Label31.AutoSize = true
        Me.Label31.Location = New System.Drawing.Point(9, 60)
        Me.Label31.Name = "Label31"
        Me.Label31.Size = New System.Drawing.Size(29, 12)
        Me.Label31.TabIndex = 6
        Me.Label31.Text = "网关"
        '
        'Label30
        '
        Me.Label30.AutoSize = true
        Me.Label30.Location = New System.Drawing.Point(228, 24)
        Me.Label30.Name = "Label30"
        Me.Label30.Size = New System.Drawing.Size(29, 12)
        Me.Label30.TabIndex = 5
        Me.Label30.Text = "掩码"
        '
        'Label29
        '
        Me.Label29.AutoSize = true
        Me.Label29.Location = New System.Drawing.Point(8, 24)
        Me.Label29.Name = "Label29"
        Me.Label29.Size = New System.Drawing.Size(41, 12)
        Me.Label29.TabIndex = 4
        Me.Label29.Text = "IP地址"
        '
        'TextBox74
        '
        Me.TextBox74.Location = New System.Drawing.Point(341, 56)
        Me.TextBox74.MaxLength = 2
        Me.TextBox74.Name = "TextBox74"
        Me.TextBox74.ReadOnly = true
        Me.TextBox74.Size = New System.Drawing.Size(30, 21)
        Me.TextBox74.TabIndex = 3
        Me.TextBox74.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox68
        '
        Me.TextBox68.Location = New System.Drawing.Point(55, 56)
        Me.TextBox68.MaxLength = 3
        Me.TextBox68.Name = "TextBox68"
        Me.TextBox68.Size = New System.Drawing.Size(30, 21)
        Me.TextBox68.TabIndex = 2
        Me.TextBox68.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox64
        '
        Me.TextBox64.Location = New System.Drawing.Point(269, 20)
        Me.TextBox64.MaxLength = 3
        Me.TextBox64.Name = "TextBox64"
        Me.TextBox64.Size = New System.Drawing.Size(30, 21)
        Me.TextBox64.TabIndex = 1
        Me.TextBox64.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox60
        '
        Me.TextBox60.Location = New System.Drawing.Point(55, 20)
        Me.TextBox60.MaxLength = 3
        Me.TextBox60.Name = "TextBox60"
        Me.TextBox60.Size = New System.Drawing.Size(30, 21)
        Me.TextBox60.TabIndex = 0
        Me.TextBox60.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'GroupBox4
        '
        Me.GroupBox4.Controls.Add(Me.Label87)
        Me.GroupBox4.Controls.Add(Me.Label80)
        Me.GroupBox4.Controls.Add(Me.CheckBox16)
        Me.GroupBox4.Controls.Add(Me.Label36)
        Me.GroupBox4.Controls.Add(Me.TextBox39)
        Me.GroupBox4.Controls.Add(Me.TextBox3)
        Me.GroupBox4.Controls.Add(Me.TextBox2)
        Me.GroupBox4.Controls.Add(Me.TextBox1)
        Me.GroupBox4.Controls.Add(Me.Label5)
        Me.GroupBox4.Controls.Add(Me.Label4)
        Me.GroupBox4.Controls.Add(Me.Label1)
        Me.GroupBox4.Location = New System.Drawing.Point(6, 104)
        Me.GroupBox4.Name = "GroupBox4"
        Me.GroupBox4.Size = New System.Drawing.Size(638, 91)
        Me.GroupBox4.TabIndex = 13
        Me.GroupBox4.TabStop = false
        Me.GroupBox4.Text = "APRS.IS 服务器登录设置   （呼号不要带后缀，大写）   过滤条件格式：  Filter m/10"
        '
        'Label87
        '
        Me.Label87.AutoSize = true
        Me.Label87.Location = New System.Drawing.Point(534, 58)
        Me.Label87.Name = "Label87"
        Me.Label87.Size = New System.Drawing.Size(53, 12)
        Me.Label87.TabIndex = 27
        Me.Label87.Text = "小于63字"
        '
        'Label80
        '
        Me.Label80.AutoSize = true
        Me.Label80.Location = New System.Drawing.Point(498, 58)
        Me.Label80.Name = "Label80"
        Me.Label80.Size = New System.Drawing.Size(11, 12)
        Me.Label80.TabIndex = 11
        Me.Label80.Text = "0"
        '
        'CheckBox16
        '
        Me.CheckBox16.AutoSize = true
        Me.CheckBox16.Location = New System.Drawing.Point(383, 23)
        Me.CheckBox16.Name = "CheckBox16"
        Me.CheckBox16.Size = New System.Drawing.Size(96, 16)
        Me.CheckBox16.TabIndex = 10
        Me.CheckBox16.Text = "允许 IS - RF"
        Me.CheckBox16.UseVisualStyleBackColor = true
        '
        'Label36
        '
        Me.Label36.AutoSize = true
        Me.Label36.Location = New System.Drawing.Point(9, 58)
        Me.Label36.Name = "Label36"
        Me.Label36.Size = New System.Drawing.Size(29, 12)
        Me.Label36.TabIndex = 7
        Me.Label36.Text = "过滤"
        '
        'TextBox39
        '
        Me.TextBox39.Location = New System.Drawing.Point(55, 54)
        Me.TextBox39.MaxLength = 64
        Me.TextBox39.Name = "TextBox39"
        Me.TextBox39.Size = New System.Drawing.Size(424, 21)
        Me.TextBox39.TabIndex = 6
        '
        'TextBox3
        '
        Me.TextBox3.Location = New System.Drawing.Point(257, 21)
        Me.TextBox3.MaxLength = 5
        Me.TextBox3.Name = "TextBox3"
        Me.TextBox3.Size = New System.Drawing.Size(59, 21)
        Me.TextBox3.TabIndex = 5
        '
        'TextBox2
        '
        Me.TextBox2.Location = New System.Drawing.Point(164, 21)
        Me.TextBox2.MaxLength = 2
        Me.TextBox2.Name = "TextBox2"
        Me.TextBox2.Size = New System.Drawing.Size(38, 21)
        Me.TextBox2.TabIndex = 4
        '
        'TextBox1
        '
        Me.TextBox1.Location = New System.Drawing.Point(55, 21)
        Me.TextBox1.MaxLength = 6
        Me.TextBox1.Name = "TextBox1"
        Me.TextBox1.Size = New System.Drawing.Size(75, 21)
        Me.TextBox1.TabIndex = 3
        '
        'Label5
        '
        Me.Label5.AutoSize = true
        Me.Label5.Location = New System.Drawing.Point(208, 25)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(41, 12)
        Me.Label5.TabIndex = 2
        Me.Label5.Text = "验证码"
        '
        'Label4
        '
        Me.Label4.AutoSize = true
        Me.Label4.Location = New System.Drawing.Point(145, 25)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(17, 12)
        Me.Label4.TabIndex = 1
        Me.Label4.Text = "ID"
        '
        'Label1
        '
        Me.Label1.AutoSize = true
        Me.Label1.Location = New System.Drawing.Point(6, 25)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(29, 12)
        Me.Label1.TabIndex = 0
        Me.Label1.Text = "呼号"
        '
        'TabControl1
        '
        Me.TabControl1.Controls.Add(Me.TabPage7)
        Me.TabControl1.Controls.Add(Me.TabPage1)
        Me.TabControl1.Controls.Add(Me.TabPage2)
        Me.TabControl1.Controls.Add(Me.TabPage3)
        Me.TabControl1.Controls.Add(Me.TabPage5)
        Me.TabControl1.Controls.Add(Me.TabPage4)
        Me.TabControl1.Controls.Add(Me.TabPage6)
        Me.TabControl1.Controls.Add(Me.TabPage8)
        Me.TabControl1.Location = New System.Drawing.Point(12, 33)
        Me.TabControl1.Name = "TabControl1"
        Me.TabControl1.SelectedIndex = 0
        Me.TabControl1.Size = New System.Drawing.Size(701, 463)
        Me.TabControl1.TabIndex = 24
        '
        'TabPage7
        '
        Me.TabPage7.Controls.Add(Me.GroupBox2)
        Me.TabPage7.Controls.Add(Me.GroupBox19)
        Me.TabPage7.Controls.Add(Me.GroupBox18)
        Me.TabPage7.Controls.Add(Me.GroupBox1)
        Me.TabPage7.Controls.Add(Me.Label56)
        Me.TabPage7.Location = New System.Drawing.Point(4, 22)
        Me.TabPage7.Name = "TabPage7"
        Me.TabPage7.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage7.Size = New System.Drawing.Size(693, 437)
        Me.TabPage7.TabIndex = 6
        Me.TabPage7.Text = " 状 态 "
        Me.TabPage7.UseVisualStyleBackColor = true
        '
        'GroupBox2
        '
        Me.GroupBox2.Controls.Add(Me.Button7)
        Me.GroupBox2.Controls.Add(Me.Button1)
        Me.GroupBox2.Location = New System.Drawing.Point(7, 305)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(604, 60)
        Me.GroupBox2.TabIndex = 19
        Me.GroupBox2.TabStop = false
        Me.GroupBox2.Text = "特殊操作  请保证网络通畅，IP地址正确"
        '
        'Button1
        '
        Me.Button1.Location = New System.Drawing.Point(152, 24)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(75, 23)
        Me.Button1.TabIndex = 18
        Me.Button1.Text = "复  位"
        Me.Button1.UseVisualStyleBackColor = true
        '
        'GroupBox19
        '
        Me.GroupBox19.Controls.Add(Me.Label79)
        Me.GroupBox19.Controls.Add(Me.Label63)
        Me.GroupBox19.Controls.Add(Me.Label64)
        Me.GroupBox19.Controls.Add(Me.Label65)
        Me.GroupBox19.Controls.Add(Me.Label61)
        Me.GroupBox19.Controls.Add(Me.Label55)
        Me.GroupBox19.Controls.Add(Me.Label54)
        Me.GroupBox19.Location = New System.Drawing.Point(7, 90)
        Me.GroupBox19.Name = "GroupBox19"
        Me.GroupBox19.Size = New System.Drawing.Size(604, 53)
        Me.GroupBox19.TabIndex = 11
        Me.GroupBox19.TabStop = false
        Me.GroupBox19.Text = "网络状态"
        '
        'Label79
        '
        Me.Label79.AutoSize = true
        Me.Label79.Location = New System.Drawing.Point(411, 27)
        Me.Label79.Name = "Label79"
        Me.Label79.Size = New System.Drawing.Size(23, 12)
        Me.Label79.TabIndex = 11
        Me.Label79.Text = "---"
        '
        'Label63
        '
        Me.Label63.AutoSize = true
        Me.Label63.Location = New System.Drawing.Point(80, 27)
        Me.Label63.Name = "Label63"
        Me.Label63.Size = New System.Drawing.Size(17, 12)
        Me.Label63.TabIndex = 8
        Me.Label63.Text = "--"
        '
        'Label64
        '
        Me.Label64.AutoSize = true
        Me.Label64.Location = New System.Drawing.Point(221, 27)
        Me.Label64.Name = "Label64"
        Me.Label64.Size = New System.Drawing.Size(17, 12)
        Me.Label64.TabIndex = 9
        Me.Label64.Text = "--"
        '
        'Label65
        '
        Me.Label65.AutoSize = true
        Me.Label65.Location = New System.Drawing.Point(368, 27)
        Me.Label65.Name = "Label65"
        Me.Label65.Size = New System.Drawing.Size(17, 12)
        Me.Label65.TabIndex = 10
        Me.Label65.Text = "--"
        '
        'Label61
        '
        Me.Label61.AutoSize = true
        Me.Label61.Location = New System.Drawing.Point(289, 27)
        Me.Label61.Name = "Label61"
        Me.Label61.Size = New System.Drawing.Size(65, 12)
        Me.Label61.TabIndex = 3
        Me.Label61.Text = "服务器状态"
        '
        'Label55
        '
        Me.Label55.AutoSize = true
        Me.Label55.Location = New System.Drawing.Point(150, 27)
        Me.Label55.Name = "Label55"
        Me.Label55.Size = New System.Drawing.Size(65, 12)
        Me.Label55.TabIndex = 2
        Me.Label55.Text = "当前端口号"
        '
        'Label54
        '
        Me.Label54.AutoSize = true
        Me.Label54.Location = New System.Drawing.Point(9, 27)
        Me.Label54.Name = "Label54"
        Me.Label54.Size = New System.Drawing.Size(65, 12)
        Me.Label54.TabIndex = 1
        Me.Label54.Text = "当前服务器"
        '
        'GroupBox18
        '
        Me.GroupBox18.Controls.Add(Me.Label78)
        Me.GroupBox18.Controls.Add(Me.Label77)
        Me.GroupBox18.Controls.Add(Me.Label76)
        Me.GroupBox18.Controls.Add(Me.Label75)
        Me.GroupBox18.Controls.Add(Me.Label74)
        Me.GroupBox18.Controls.Add(Me.Label73)
        Me.GroupBox18.Controls.Add(Me.Label72)
        Me.GroupBox18.Controls.Add(Me.Label71)
        Me.GroupBox18.Controls.Add(Me.Label70)
        Me.GroupBox18.Controls.Add(Me.Label69)
        Me.GroupBox18.Controls.Add(Me.Label68)
        Me.GroupBox18.Controls.Add(Me.Label67)
        Me.GroupBox18.Controls.Add(Me.Label66)
        Me.GroupBox18.Controls.Add(Me.Label58)
        Me.GroupBox18.Controls.Add(Me.Label59)
        Me.GroupBox18.Controls.Add(Me.Label60)
        Me.GroupBox18.Location = New System.Drawing.Point(7, 149)
        Me.GroupBox18.Name = "GroupBox18"
        Me.GroupBox18.Size = New System.Drawing.Size(604, 134)
        Me.GroupBox18.TabIndex = 10
        Me.GroupBox18.TabStop = false
        Me.GroupBox18.Text = "外置气象接口板数据"
        '
        'Label78
        '
        Me.Label78.AutoSize = true
        Me.Label78.Location = New System.Drawing.Point(376, 99)
        Me.Label78.Name = "Label78"
        Me.Label78.Size = New System.Drawing.Size(35, 12)
        Me.Label78.TabIndex = 20
        Me.Label78.Text = "- - -"
        '
        'Label77
        '
        Me.Label77.AutoSize = true
        Me.Label77.Location = New System.Drawing.Point(376, 65)
        Me.Label77.Name = "Label77"
        Me.Label77.Size = New System.Drawing.Size(35, 12)
        Me.Label77.TabIndex = 19
        Me.Label77.Text = "- - -"
        '
        'Label76
        '
        Me.Label76.AutoSize = true
        Me.Label76.Location = New System.Drawing.Point(138, 99)
        Me.Label76.Name = "Label76"
        Me.Label76.Size = New System.Drawing.Size(35, 12)
        Me.Label76.TabIndex = 18
        Me.Label76.Text = "- - -"
        '
        'Label75
        '
        Me.Label75.AutoSize = true
        Me.Label75.Location = New System.Drawing.Point(138, 65)
        Me.Label75.Name = "Label75"
        Me.Label75.Size = New System.Drawing.Size(35, 12)
        Me.Label75.TabIndex = 17
        Me.Label75.Text = "- - -"
        '
        'Label74
        '
        Me.Label74.AutoSize = true
        Me.Label74.Location = New System.Drawing.Point(78, 36)
        Me.Label74.Name = "Label74"
        Me.Label74.Size = New System.Drawing.Size(23, 12)
        Me.Label74.TabIndex = 16
        Me.Label74.Text = "---"
        '
        'Label73
        '
        Me.Label73.AutoSize = true
        Me.Label73.Location = New System.Drawing.Point(439, 36)
        Me.Label73.Name = "Label73"
        Me.Label73.Size = New System.Drawing.Size(29, 12)
        Me.Label73.TabIndex = 15
        Me.Label73.Text = "气压"
        '
        'Label72
        '
        Me.Label72.AutoSize = true
        Me.Label72.Location = New System.Drawing.Point(267, 99)
        Me.Label72.Name = "Label72"
        Me.Label72.Size = New System.Drawing.Size(101, 12)
        Me.Label72.TabIndex = 14
        Me.Label72.Text = "雨量（前24小时）"
        '
        'Label71
        '
        Me.Label71.AutoSize = true
        Me.Label71.Location = New System.Drawing.Point(267, 65)
        Me.Label71.Name = "Label71"
        Me.Label71.Size = New System.Drawing.Size(95, 12)
        Me.Label71.TabIndex = 13
        Me.Label71.Text = "雨量（前1小时）"
        '
        'Label70
        '
        Me.Label70.AutoSize = true
        Me.Label70.Location = New System.Drawing.Point(13, 99)
        Me.Label70.Name = "Label70"
        Me.Label70.Size = New System.Drawing.Size(119, 12)
        Me.Label70.TabIndex = 12
        Me.Label70.Text = "风速（前5分钟最高）"
        '
        'Label69
        '
        Me.Label69.AutoSize = true
        Me.Label69.Location = New System.Drawing.Point(11, 65)
        Me.Label69.Name = "Label69"
        Me.Label69.Size = New System.Drawing.Size(95, 12)
        Me.Label69.TabIndex = 11
        Me.Label69.Text = "风速（前1分钟）"
        '
        'Label68
        '
        Me.Label68.AutoSize = true
        Me.Label68.Location = New System.Drawing.Point(325, 36)
        Me.Label68.Name = "Label68"
        Me.Label68.Size = New System.Drawing.Size(17, 12)
        Me.Label68.TabIndex = 10
        Me.Label68.Text = "--"
        '
        'Label67
        '
        Me.Label67.AutoSize = true
        Me.Label67.Location = New System.Drawing.Point(210, 36)
        Me.Label67.Name = "Label67"
        Me.Label67.Size = New System.Drawing.Size(17, 12)
        Me.Label67.TabIndex = 9
        Me.Label67.Text = "--"
        '
        'Label66
        '
        Me.Label66.AutoSize = true
        Me.Label66.Location = New System.Drawing.Point(501, 36)
        Me.Label66.Name = "Label66"
        Me.Label66.Size = New System.Drawing.Size(17, 12)
        Me.Label66.TabIndex = 8
        Me.Label66.Text = "--"
        '
        'Label58
        '
        Me.Label58.AutoSize = true
        Me.Label58.Location = New System.Drawing.Point(11, 36)
        Me.Label58.Name = "Label58"
        Me.Label58.Size = New System.Drawing.Size(29, 12)
        Me.Label58.TabIndex = 5
        Me.Label58.Text = "风向"
        '
        'Label59
        '
        Me.Label59.AutoSize = true
        Me.Label59.Location = New System.Drawing.Point(138, 36)
        Me.Label59.Name = "Label59"
        Me.Label59.Size = New System.Drawing.Size(29, 12)
        Me.Label59.TabIndex = 6
        Me.Label59.Text = "湿度"
        '
        'Label60
        '
        Me.Label60.AutoSize = true
        Me.Label60.Location = New System.Drawing.Point(267, 36)
        Me.Label60.Name = "Label60"
        Me.Label60.Size = New System.Drawing.Size(29, 12)
        Me.Label60.TabIndex = 7
        Me.Label60.Text = "温度"
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.Label62)
        Me.GroupBox1.Controls.Add(Me.Label3)
        Me.GroupBox1.Controls.Add(Me.Label2)
        Me.GroupBox1.Controls.Add(Me.Label25)
        Me.GroupBox1.Controls.Add(Me.Label57)
        Me.GroupBox1.Location = New System.Drawing.Point(6, 28)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(605, 56)
        Me.GroupBox1.TabIndex = 9
        Me.GroupBox1.TabStop = false
        Me.GroupBox1.Text = "主板"
        '
        'Label62
        '
        Me.Label62.AutoSize = true
        Me.Label62.Location = New System.Drawing.Point(369, 27)
        Me.Label62.Name = "Label62"
        Me.Label62.Size = New System.Drawing.Size(17, 12)
        Me.Label62.TabIndex = 7
        Me.Label62.Text = "--"
        '
        'Label3
        '
        Me.Label3.AutoSize = true
        Me.Label3.Location = New System.Drawing.Point(79, 27)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(17, 12)
        Me.Label3.TabIndex = 6
        Me.Label3.Text = "--"
        '
        'Label2
        '
        Me.Label2.AutoSize = true
        Me.Label2.Location = New System.Drawing.Point(79, 27)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(0, 12)
        Me.Label2.TabIndex = 5
        '
        'Label25
        '
        Me.Label25.AutoSize = true
        Me.Label25.Location = New System.Drawing.Point(9, 27)
        Me.Label25.Name = "Label25"
        Me.Label25.Size = New System.Drawing.Size(53, 12)
        Me.Label25.TabIndex = 0
        Me.Label25.Text = "固件版本"
        '
        'Label57
        '
        Me.Label57.AutoSize = true
        Me.Label57.Location = New System.Drawing.Point(290, 27)
        Me.Label57.Name = "Label57"
        Me.Label57.Size = New System.Drawing.Size(53, 12)
        Me.Label57.TabIndex = 4
        Me.Label57.Text = "主板电压"
        '
        'Label56
        '
        Me.Label56.AutoSize = true
        Me.Label56.Location = New System.Drawing.Point(34, 129)
        Me.Label56.Name = "Label56"
        Me.Label56.Size = New System.Drawing.Size(0, 12)
        Me.Label56.TabIndex = 3
        '
        'TabPage6
        '
        Me.TabPage6.Controls.Add(Me.Label17)
        Me.TabPage6.Controls.Add(Me.Label16)
        Me.TabPage6.Controls.Add(Me.TextBox5)
        Me.TabPage6.Controls.Add(Me.TextBox6)
        Me.TabPage6.Controls.Add(Me.Label24)
        Me.TabPage6.Location = New System.Drawing.Point(4, 22)
        Me.TabPage6.Name = "TabPage6"
        Me.TabPage6.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage6.Size = New System.Drawing.Size(693, 437)
        Me.TabPage6.TabIndex = 5
        Me.TabPage6.Text = "内部调试"
        Me.TabPage6.UseVisualStyleBackColor = true
        '
        'Label17
        '
        Me.Label17.AutoSize = true
        Me.Label17.Location = New System.Drawing.Point(336, 4)
        Me.Label17.Name = "Label17"
        Me.Label17.Size = New System.Drawing.Size(23, 12)
        Me.Label17.TabIndex = 39
        Me.Label17.Text = "TXD"
        '
        'Label16
        '
        Me.Label16.AutoSize = true
        Me.Label16.Location = New System.Drawing.Point(10, 4)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(23, 12)
        Me.Label16.TabIndex = 38
        Me.Label16.Text = "RXD"
        '
        'TextBox5
        '
        Me.TextBox5.Location = New System.Drawing.Point(338, 19)
        Me.TextBox5.Multiline = true
        Me.TextBox5.Name = "TextBox5"
        Me.TextBox5.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.TextBox5.Size = New System.Drawing.Size(320, 405)
        Me.TextBox5.TabIndex = 37
        '
        'TextBox6
        '
        Me.TextBox6.Location = New System.Drawing.Point(6, 19)
        Me.TextBox6.Multiline = true
        Me.TextBox6.Name = "TextBox6"
        Me.TextBox6.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.TextBox6.Size = New System.Drawing.Size(326, 405)
        Me.TextBox6.TabIndex = 36
        '
        'Label24
        '
        Me.Label24.AutoSize = true
        Me.Label24.Location = New System.Drawing.Point(63, 4)
        Me.Label24.Name = "Label24"
        Me.Label24.Size = New System.Drawing.Size(11, 12)
        Me.Label24.TabIndex = 33
        Me.Label24.Text = "0"
        '
        'TabPage8
        '
        Me.TabPage8.Controls.Add(Me.TextBox23)
        Me.TabPage8.Location = New System.Drawing.Point(4, 22)
        Me.TabPage8.Name = "TabPage8"
        Me.TabPage8.Size = New System.Drawing.Size(693, 437)
        Me.TabPage8.TabIndex = 7
        Me.TabPage8.Text = "固件历史"
        Me.TabPage8.UseVisualStyleBackColor = true
        '
        'TextBox23
        '
        Me.TextBox23.Location = New System.Drawing.Point(5, 3)
        Me.TextBox23.Multiline = true
        Me.TextBox23.Name = "TextBox23"
        Me.TextBox23.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.TextBox23.Size = New System.Drawing.Size(682, 420)
        Me.TextBox23.TabIndex = 0
        Me.TextBox23.Text = "技术问题请先参考手册及QQ群交流"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"51Tnc和ShsAprs 12345678"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"RALBENOR.SHOP.EXAMPLE   "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)
        '
        'Button5
        '
        Me.Button5.Location = New System.Drawing.Point(292, 4)
        Me.Button5.Name = "Button5"
        Me.Button5.Size = New System.Drawing.Size(75, 23)
        Me.Button5.TabIndex = 31
        Me.Button5.Text = "连接"
        Me.Button5.UseVisualStyleBackColor = true
        '
        'AxWinsock1
        '
        Me.AxWinsock1.Enabled = true
        Me.AxWinsock1.Location = New System.Drawing.Point(611, 4)
        Me.AxWinsock1.Name = "AxWinsock1"
        Me.AxWinsock1.OcxState = CType(resources.GetObject("AxWinsock1.OcxState"),System.Windows.Forms.AxHost.State)
        Me.AxWinsock1.Size = New System.Drawing.Size(28, 28)
        Me.AxWinsock1.TabIndex = 32
        '
        'CheckBox11
        '
        Me.CheckBox11.AutoSize = true
        Me.CheckBox11.Location = New System.Drawing.Point(9, 112)
        Me.CheckBox11.Name = "CheckBox11"
        Me.CheckBox11.Size = New System.Drawing.Size(90, 16)
        Me.CheckBox11.TabIndex = 8
        Me.CheckBox11.Text = "显示GPS数据"
        Me.CheckBox11.UseVisualStyleBackColor = true
        '
        'CheckBox3
        '
        Me.CheckBox3.AutoSize = true
        Me.CheckBox3.Location = New System.Drawing.Point(9, 149)
        Me.CheckBox3.Name = "CheckBox3"
        Me.CheckBox3.Size = New System.Drawing.Size(96, 16)
        Me.CheckBox3.TabIndex = 35
        Me.CheckBox3.Text = "显示气象数据"
        Me.CheckBox3.UseVisualStyleBackColor = true
        '
        'Form1
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6!, 12!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(715, 500)
        Me.Controls.Add(Me.AxWinsock1)
        Me.Controls.Add(Me.Button5)
        Me.Controls.Add(Me.CheckBox13)
        Me.Controls.Add(Me.Label28)
        Me.Controls.Add(Me.TextBox31)
        Me.Controls.Add(Me.TabControl1)
        Me.Controls.Add(Me.Button6)
        Me.Controls.Add(Me.Button4)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.MaximizeBox = false
        Me.Name = "Form1"
        Me.Text = "APRS网络版51TNC设置软件 2017-12-27  RALBENOR"
        Me.TabPage5.ResumeLayout(false)
        Me.GroupBox25.ResumeLayout(false)
        Me.GroupBox25.PerformLayout
        Me.GroupBox21.ResumeLayout(false)
        Me.GroupBox21.PerformLayout
        Me.GroupBox23.ResumeLayout(false)
        Me.GroupBox23.PerformLayout
        Me.GroupBox22.ResumeLayout(false)
        Me.GroupBox22.PerformLayout
        Me.GroupBox7.ResumeLayout(false)
        Me.GroupBox7.PerformLayout
        Me.GroupBox5.ResumeLayout(false)
        Me.GroupBox5.PerformLayout
        Me.TabPage4.ResumeLayout(false)
        Me.TabPage4.PerformLayout
        Me.TabPage3.ResumeLayout(false)
        Me.GroupBox24.ResumeLayout(false)
        Me.GroupBox24.PerformLayout
        Me.GroupBox10.ResumeLayout(false)
        Me.GroupBox10.PerformLayout
        Me.GroupBox16.ResumeLayout(false)
        Me.GroupBox16.PerformLayout
        Me.GroupBox15.ResumeLayout(false)
        Me.GroupBox15.PerformLayout
        Me.GroupBox14.ResumeLayout(false)
        Me.GroupBox14.PerformLayout
        Me.TabPage2.ResumeLayout(false)
        Me.GroupBox26.ResumeLayout(false)
        Me.GroupBox26.PerformLayout
        Me.GroupBox8.ResumeLayout(false)
        Me.GroupBox8.PerformLayout
        Me.GroupBox6.ResumeLayout(false)
        Me.GroupBox6.PerformLayout
        Me.GroupBox13.ResumeLayout(false)
        Me.GroupBox13.PerformLayout
        Me.TabPage1.ResumeLayout(false)
        Me.GroupBox17.ResumeLayout(false)
        Me.GroupBox17.PerformLayout
        Me.GroupBox12.ResumeLayout(false)
        Me.GroupBox12.PerformLayout
        Me.GroupBox11.ResumeLayout(false)
        Me.GroupBox11.PerformLayout
        Me.GroupBox4.ResumeLayout(false)
        Me.GroupBox4.PerformLayout
        Me.TabControl1.ResumeLayout(false)
        Me.TabPage7.ResumeLayout(false)
        Me.TabPage7.PerformLayout
        Me.GroupBox2.ResumeLayout(false)
        Me.GroupBox19.ResumeLayout(false)
        Me.GroupBox19.PerformLayout
        Me.GroupBox18.ResumeLayout(false)
        Me.GroupBox18.PerformLayout
        Me.GroupBox1.ResumeLayout(false)
        Me.GroupBox1.PerformLayout
        Me.TabPage6.ResumeLayout(false)
        Me.TabPage6.PerformLayout
        Me.TabPage8.ResumeLayout(false)
        Me.TabPage8.PerformLayout
        CType(Me.AxWinsock1,System.ComponentModel.ISupportInitialize).EndInit
        Me.ResumeLayout(false)
        Me.PerformLayout

End Sub
    Friend WithEvents SerialPort1 As System.IO.Ports.SerialPort
    Friend WithEvents Timer1 As System.Windows.Forms.Timer
    Friend WithEvents Label28 As System.Windows.Forms.Label
    Friend WithEvents GroupBox7 As System.Windows.Forms.GroupBox
    Friend WithEvents TextBox49 As System.Windows.Forms.TextBox
    Friend WithEvents RadioButton2 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton3 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton1 As System.Windows.Forms.RadioButton
    Friend WithEvents GroupBox5 As System.Windows.Forms.GroupBox
    Friend WithEvents ComboBox5 As System.Windows.Forms.ComboBox
    Friend WithEvents Label51 As System.Windows.Forms.Label
    Friend WithEvents Label52 As System.Windows.Forms.Label
    Friend WithEvents Label53 As System.Windows.Forms.Label
    Friend WithEvents TextBox14 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox50 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox51 As System.Windows.Forms.TextBox
    Friend WithEvents CheckBox7 As System.Windows.Forms.CheckBox
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents RichTextBox1 As System.Windows.Forms.RichTextBox
    Friend WithEvents GroupBox10 As System.Windows.Forms.GroupBox
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents CheckBox10 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox6 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox4 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox1 As System.Windows.Forms.CheckBox
    Friend WithEvents GroupBox16 As System.Windows.Forms.GroupBox
    Friend WithEvents RadioButton11 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton10 As System.Windows.Forms.RadioButton
    Friend WithEvents GroupBox15 As System.Windows.Forms.GroupBox
    Friend WithEvents RadioButton9 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton8 As System.Windows.Forms.RadioButton
    Friend WithEvents GroupBox14 As System.Windows.Forms.GroupBox
    Friend WithEvents ComboBox6 As System.Windows.Forms.ComboBox
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents ComboBox4 As System.Windows.Forms.ComboBox
    Friend WithEvents Label50 As System.Windows.Forms.Label
    Friend WithEvents GroupBox8 As System.Windows.Forms.GroupBox
    Friend WithEvents Label84 As System.Windows.Forms.Label
    Friend WithEvents Button9 As System.Windows.Forms.Button
    Friend WithEvents ComboBox3 As System.Windows.Forms.ComboBox
    Friend WithEvents TextBox24 As System.Windows.Forms.TextBox
    Friend WithEvents Label26 As System.Windows.Forms.Label
    Friend WithEvents Label41 As System.Windows.Forms.Label
    Friend WithEvents TextBox25 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox26 As System.Windows.Forms.TextBox
    Friend WithEvents Label43 As System.Windows.Forms.Label
    Friend WithEvents Label44 As System.Windows.Forms.Label
    Friend WithEvents CheckBox5 As System.Windows.Forms.CheckBox
    Friend WithEvents Label45 As System.Windows.Forms.Label
    Friend WithEvents Label46 As System.Windows.Forms.Label
    Friend WithEvents Label47 As System.Windows.Forms.Label
    Friend WithEvents Label48 As System.Windows.Forms.Label
    Friend WithEvents Label49 As System.Windows.Forms.Label
    Friend WithEvents TextBox46 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox47 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox48 As System.Windows.Forms.TextBox
    Friend WithEvents GroupBox6 As System.Windows.Forms.GroupBox
    Friend WithEvents LinkLabel5 As System.Windows.Forms.LinkLabel
    Friend WithEvents LinkLabel1 As System.Windows.Forms.LinkLabel
    Friend WithEvents LinkLabel4 As System.Windows.Forms.LinkLabel
    Friend WithEvents LinkLabel2 As System.Windows.Forms.LinkLabel
    Friend WithEvents LinkLabel3 As System.Windows.Forms.LinkLabel
    Friend WithEvents GroupBox13 As System.Windows.Forms.GroupBox
    Friend WithEvents CheckBox9 As System.Windows.Forms.CheckBox
    Friend WithEvents Label82 As System.Windows.Forms.Label
    Friend WithEvents Button8 As System.Windows.Forms.Button
    Friend WithEvents TextBox9 As System.Windows.Forms.TextBox
    Friend WithEvents Label15 As System.Windows.Forms.Label
    Friend WithEvents ComboBox2 As System.Windows.Forms.ComboBox
    Friend WithEvents TextBox43 As System.Windows.Forms.TextBox
    Friend WithEvents Label42 As System.Windows.Forms.Label
    Friend WithEvents Label40 As System.Windows.Forms.Label
    Friend WithEvents TextBox42 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox41 As System.Windows.Forms.TextBox
    Friend WithEvents Label39 As System.Windows.Forms.Label
    Friend WithEvents Label38 As System.Windows.Forms.Label
    Friend WithEvents Label37 As System.Windows.Forms.Label
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents Label13 As System.Windows.Forms.Label
    Friend WithEvents Label14 As System.Windows.Forms.Label
    Friend WithEvents Label12 As System.Windows.Forms.Label
    Friend WithEvents TextBox10 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox11 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox12 As System.Windows.Forms.TextBox
    Friend WithEvents GroupBox17 As System.Windows.Forms.GroupBox
    Friend WithEvents CheckBox14 As System.Windows.Forms.CheckBox
    Friend WithEvents TextBox59 As System.Windows.Forms.TextBox
    Friend WithEvents LinkLabel6 As System.Windows.Forms.LinkLabel
    Friend WithEvents TextBox58 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox56 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox57 As System.Windows.Forms.TextBox
    Friend WithEvents GroupBox12 As System.Windows.Forms.GroupBox
    Friend WithEvents LinkLabel7 As System.Windows.Forms.LinkLabel
    Friend WithEvents TextBox55 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox54 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox53 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox52 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox38 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox37 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox35 As System.Windows.Forms.TextBox
    Friend WithEvents CheckBox15 As System.Windows.Forms.CheckBox
    Friend WithEvents RadioButton7 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton6 As System.Windows.Forms.RadioButton
    Friend WithEvents Label34 As System.Windows.Forms.Label
    Friend WithEvents TextBox36 As System.Windows.Forms.TextBox
    Friend WithEvents Label33 As System.Windows.Forms.Label
    Friend WithEvents GroupBox11 As System.Windows.Forms.GroupBox
    Friend WithEvents TextBox77 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox76 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox75 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox72 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox73 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox71 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox70 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox69 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox67 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox66 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox65 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox63 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox62 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox61 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox74 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox68 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox64 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox60 As System.Windows.Forms.TextBox
    Friend WithEvents GroupBox4 As System.Windows.Forms.GroupBox
    Friend WithEvents CheckBox16 As System.Windows.Forms.CheckBox
    Friend WithEvents Label36 As System.Windows.Forms.Label
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents TabControl1 As System.Windows.Forms.TabControl
    Friend WithEvents Label79 As System.Windows.Forms.Label
    Friend WithEvents Label63 As System.Windows.Forms.Label
    Friend WithEvents Label64 As System.Windows.Forms.Label
    Friend WithEvents Label65 As System.Windows.Forms.Label
    Friend WithEvents Label78 As System.Windows.Forms.Label
    Friend WithEvents Label77 As System.Windows.Forms.Label
    Friend WithEvents Label76 As System.Windows.Forms.Label
    Friend WithEvents Label75 As System.Windows.Forms.Label
    Friend WithEvents Label74 As System.Windows.Forms.Label
    Friend WithEvents Label68 As System.Windows.Forms.Label
    Friend WithEvents Label67 As System.Windows.Forms.Label
    Friend WithEvents Label66 As System.Windows.Forms.Label
    Friend WithEvents Label62 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label56 As System.Windows.Forms.Label
    Friend WithEvents TextBox6 As System.Windows.Forms.TextBox
    Friend WithEvents Label24 As System.Windows.Forms.Label
End Class
