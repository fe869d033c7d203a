Partial Class NewMain
    Inherits System.Windows.Forms.Form

    'NOTE: 以下过程是 Windows 窗体设计器所必需的
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(NewMain))
        Me.Button1 = New System.Windows.Forms.Button
        Me.Timer31 = New System.Windows.Forms.Timer(Me.components)
        Me.Label301 = New System.Windows.Forms.Label
        Me.Label602 = New System.Windows.Forms.Label
        Me.Label603 = New System.Windows.Forms.Label
        Me.Timer1 = New System.Windows.Forms.Timer(Me.components)
        Me.Label501 = New System.Windows.Forms.Label
        Me.Label504 = New System.Windows.Forms.Label
        Me.Label302 = New System.Windows.Forms.Label
        Me.Label303 = New System.Windows.Forms.Label
        Me.Label304 = New System.Windows.Forms.Label
        Me.Label901 = New System.Windows.Forms.Label
        Me.Label902 = New System.Windows.Forms.Label
        Me.Label903 = New System.Windows.Forms.Label
        Me.Label913 = New System.Windows.Forms.Label
        Me.Label912 = New System.Windows.Forms.Label
        Me.Label911 = New System.Windows.Forms.Label
        Me.Panel1 = New System.Windows.Forms.Panel
        Me.Label601 = New System.Windows.Forms.Label
        Me.Label607 = New System.Windows.Forms.Label
        Me.Label706 = New System.Windows.Forms.Label
        Me.Label701 = New System.Windows.Forms.Label
        Me.Label606 = New System.Windows.Forms.Label
        Me.Label604 = New System.Windows.Forms.Label
        Me.Label1 = New System.Windows.Forms.Label
        Me.Label704 = New System.Windows.Forms.Label
        Me.Label702 = New System.Windows.Forms.Label
        Me.Label703 = New System.Windows.Forms.Label
        Me.Label10 = New System.Windows.Forms.Label
        Me.TextBox2 = New System.Windows.Forms.TextBox
        Me.RadioButton202 = New System.Windows.Forms.RadioButton
        Me.RadioButton201 = New System.Windows.Forms.RadioButton
        Me.Label11 = New System.Windows.Forms.Label
        Me.ComboBox202 = New System.Windows.Forms.ComboBox
        Me.Label203 = New System.Windows.Forms.Label
        Me.ComboBox201 = New System.Windows.Forms.ComboBox
        Me.TextBox1 = New System.Windows.Forms.TextBox
        Me.Label202 = New System.Windows.Forms.Label
        Me.Label201 = New System.Windows.Forms.Label
        Me.Button2 = New System.Windows.Forms.Button
        Me.Panel2 = New System.Windows.Forms.Panel
        Me.RadioButton203 = New System.Windows.Forms.RadioButton
        Me.SysTray = New System.Windows.Forms.NotifyIcon(Me.components)
        Me.WebBrowser2 = New System.Windows.Forms.WebBrowser
        Me.WebBrowser1 = New System.Windows.Forms.WebBrowser
        Me.PictureBox903 = New System.Windows.Forms.PictureBox
        Me.PictureBox901 = New System.Windows.Forms.PictureBox
        Me.PictureBox902 = New System.Windows.Forms.PictureBox
        Me.PictureBox1 = New System.Windows.Forms.PictureBox
        Me.Label103 = New System.Windows.Forms.Label
        Me.Label101 = New System.Windows.Forms.Label
        Me.Label102 = New System.Windows.Forms.Label
        Me.Label104 = New System.Windows.Forms.Label
        Me.ToolTip1 = New System.Windows.Forms.ToolTip(Me.components)
        Me.Button3 = New System.Windows.Forms.Button
        Me.Button4 = New System.Windows.Forms.Button
        Me.Timer21 = New System.Windows.Forms.Timer(Me.components)
        Me.Timer11 = New System.Windows.Forms.Timer(Me.components)
        Me.Label105 = New System.Windows.Forms.Label
        Me.Timer2 = New System.Windows.Forms.Timer(Me.components)
        Me.Timer3 = New System.Windows.Forms.Timer(Me.components)
        Me.Timer4 = New System.Windows.Forms.Timer(Me.components)
        Me.GroupBox1 = New System.Windows.Forms.GroupBox
        Me.Label608 = New System.Windows.Forms.Label
        Me.Button5 = New System.Windows.Forms.Button
        Me.Panel901 = New System.Windows.Forms.Panel
        Me.Panel902 = New System.Windows.Forms.Panel
        Me.Panel903 = New System.Windows.Forms.Panel
        Me.Panel913 = New System.Windows.Forms.Panel
        Me.Panel912 = New System.Windows.Forms.Panel
        Me.Panel911 = New System.Windows.Forms.Panel
        Me.Panel3 = New System.Windows.Forms.Panel
        Me.Panel4 = New System.Windows.Forms.Panel
        Me.Panel1.SuspendLayout()
        Me.Panel2.SuspendLayout()
        CType(Me.PictureBox903, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox901, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox902, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox1.SuspendLayout()
        Me.Panel3.SuspendLayout()
        Me.Panel4.SuspendLayout()
        Me.SuspendLayout()
        '
        'Button1
        '
        Me.Button1.Font = New System.Drawing.Font("微软雅黑", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Button1.Location = New System.Drawing.Point(2, 253)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(80, 38)
        Me.Button1.TabIndex = 0
        Me.Button1.Text = "开始"
        Me.ToolTip1.SetToolTip(Me.Button1, "按[开始]或者Ctrl+F8开始自动点击，Ctrl+F7隐藏和激活本界面，Ctrl+F1获得帮助。" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "按""开始"",鼠标将按照设置自动进行按键动作")
        Me.Button1.UseVisualStyleBackColor = True
        '
        'Timer31
        '
        '
        'Label301
        '
        Me.Label301.AutoSize = True
        Me.Label301.BackColor = System.Drawing.Color.Transparent
        Me.Label301.Font = New System.Drawing.Font("微软雅黑", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label301.ForeColor = System.Drawing.SystemColors.AppWorkspace
        Me.Label301.Location = New System.Drawing.Point(46, 238)
        Me.Label301.Name = "Label301"
        Me.Label301.Size = New System.Drawing.Size(14, 16)
        Me.Label301.TabIndex = 1
        Me.Label301.Text = "0"
        '
        'Label602
        '
        Me.Label602.AutoSize = True
        Me.Label602.BackColor = System.Drawing.Color.Transparent
        Me.Label602.Font = New System.Drawing.Font("宋体", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label602.Location = New System.Drawing.Point(60, 37)
        Me.Label602.Name = "Label602"
        Me.Label602.Size = New System.Drawing.Size(53, 12)
        Me.Label602.TabIndex = 2
        Me.Label602.Text = "使用颜色"
        '
        'Label603
        '
        Me.Label603.AutoSize = True
        Me.Label603.BackColor = System.Drawing.Color.Transparent
        Me.Label603.Font = New System.Drawing.Font("宋体", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label603.Location = New System.Drawing.Point(60, 53)
        Me.Label603.Name = "Label603"
        Me.Label603.Size = New System.Drawing.Size(59, 12)
        Me.Label603.TabIndex = 3
        Me.Label603.Text = "颜色相符:"
        '
        'Timer1
        '
        '
        'Label501
        '
        Me.Label501.AutoSize = True
        Me.Label501.Font = New System.Drawing.Font("微软雅黑", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label501.ForeColor = System.Drawing.SystemColors.AppWorkspace
        Me.Label501.Location = New System.Drawing.Point(216, 12)
        Me.Label501.Name = "Label501"
        Me.Label501.Size = New System.Drawing.Size(52, 16)
        Me.Label501.TabIndex = 4
        Me.Label501.Text = "按键配置"
        '
        'Label504
        '
        Me.Label504.AutoSize = True
        Me.Label504.BackColor = System.Drawing.Color.Transparent
        Me.Label504.Font = New System.Drawing.Font("微软雅黑", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label504.Location = New System.Drawing.Point(89, 4)
        Me.Label504.Name = "Label504"
        Me.Label504.Size = New System.Drawing.Size(15, 17)
        Me.Label504.TabIndex = 6
        Me.Label504.Text = "0"
        '
        'Label302
        '
        Me.Label302.AutoSize = True
        Me.Label302.BackColor = System.Drawing.Color.Transparent
        Me.Label302.Font = New System.Drawing.Font("微软雅黑", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label302.ForeColor = System.Drawing.SystemColors.ControlDarkDark
        Me.Label302.Location = New System.Drawing.Point(16, -2)
        Me.Label302.Name = "Label302"
        Me.Label302.Size = New System.Drawing.Size(32, 16)
        Me.Label302.TabIndex = 7
        Me.Label302.Text = "1024"
        '
        'Label303
        '
        Me.Label303.AutoSize = True
        Me.Label303.BackColor = System.Drawing.Color.Transparent
        Me.Label303.Font = New System.Drawing.Font("微软雅黑", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label303.ForeColor = System.Drawing.SystemColors.ControlDarkDark
        Me.Label303.Location = New System.Drawing.Point(44, -2)
        Me.Label303.Name = "Label303"
        Me.Label303.Size = New System.Drawing.Size(32, 16)
        Me.Label303.TabIndex = 8
        Me.Label303.Text = "1024"
        '
        'Label304
        '
        Me.Label304.AutoSize = True
        Me.Label304.BackColor = System.Drawing.Color.Transparent
        Me.Label304.Font = New System.Drawing.Font("宋体", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label304.ForeColor = System.Drawing.Color.DimGray
        Me.Label304.Location = New System.Drawing.Point(4, 304)
        Me.Label304.Name = "Label304"
        Me.Label304.Size = New System.Drawing.Size(119, 12)
        Me.Label304.TabIndex = 9
        Me.Label304.Text = "按开始[Ctrl+F8]开始"
        Me.ToolTip1.SetToolTip(Me.Label304, "动作信息")
        '
        'Label901
        '
        Me.Label901.AutoSize = True
        Me.Label901.Location = New System.Drawing.Point(19, 24)
        Me.Label901.Name = "Label901"
        Me.Label901.Size = New System.Drawing.Size(11, 12)
        Me.Label901.TabIndex = 10
        Me.Label901.Text = "c"
        '
        'Label902
        '
        Me.Label902.AutoSize = True
        Me.Label902.Location = New System.Drawing.Point(19, 36)
        Me.Label902.Name = "Label902"
        Me.Label902.Size = New System.Drawing.Size(11, 12)
        Me.Label902.TabIndex = 11
        Me.Label902.Text = "c"
        '
        'Label903
        '
        Me.Label903.AutoSize = True
        Me.Label903.Location = New System.Drawing.Point(19, 50)
        Me.Label903.Name = "Label903"
        Me.Label903.Size = New System.Drawing.Size(11, 12)
        Me.Label903.TabIndex = 12
        Me.Label903.Text = "c"
        '
        'Label913
        '
        Me.Label913.AutoSize = True
        Me.Label913.Location = New System.Drawing.Point(71, 50)
        Me.Label913.Name = "Label913"
        Me.Label913.Size = New System.Drawing.Size(11, 12)
        Me.Label913.TabIndex = 16
        Me.Label913.Text = "c"
        '
        'Label912
        '
        Me.Label912.AutoSize = True
        Me.Label912.Location = New System.Drawing.Point(71, 36)
        Me.Label912.Name = "Label912"
        Me.Label912.Size = New System.Drawing.Size(11, 12)
        Me.Label912.TabIndex = 15
        Me.Label912.Text = "c"
        '
        'Label911
        '
        Me.Label911.AutoSize = True
        Me.Label911.Location = New System.Drawing.Point(71, 24)
        Me.Label911.Name = "Label911"
        Me.Label911.Size = New System.Drawing.Size(11, 12)
        Me.Label911.TabIndex = 14
        Me.Label911.Text = "c"
        '
        'Panel1
        '
        Me.Panel1.BackColor = System.Drawing.Color.Transparent
        Me.Panel1.Controls.Add(Me.Label601)
        Me.Panel1.Controls.Add(Me.Label607)
        Me.Panel1.Controls.Add(Me.Label504)
        Me.Panel1.Controls.Add(Me.Label706)
        Me.Panel1.Controls.Add(Me.Label701)
        Me.Panel1.Controls.Add(Me.Label606)
        Me.Panel1.Controls.Add(Me.Label604)
        Me.Panel1.Controls.Add(Me.Label1)
        Me.Panel1.Controls.Add(Me.Label704)
        Me.Panel1.Controls.Add(Me.Label702)
        Me.Panel1.Controls.Add(Me.Label703)
        Me.Panel1.Controls.Add(Me.Label603)
        Me.Panel1.Controls.Add(Me.Label602)
        Me.Panel1.Location = New System.Drawing.Point(214, 37)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(131, 105)
        Me.Panel1.TabIndex = 17
        '
        'Label601
        '
        Me.Label601.AutoSize = True
        Me.Label601.BackColor = System.Drawing.Color.Transparent
        Me.Label601.Font = New System.Drawing.Font("宋体", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label601.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label601.Location = New System.Drawing.Point(71, 21)
        Me.Label601.Name = "Label601"
        Me.Label601.Size = New System.Drawing.Size(53, 12)
        Me.Label601.TabIndex = 64
        Me.Label601.Text = "按键名称"
        '
        'Label607
        '
        Me.Label607.AutoSize = True
        Me.Label607.BackColor = System.Drawing.Color.Transparent
        Me.Label607.Font = New System.Drawing.Font("宋体", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label607.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label607.Location = New System.Drawing.Point(56, 21)
        Me.Label607.Name = "Label607"
        Me.Label607.Size = New System.Drawing.Size(17, 12)
        Me.Label607.TabIndex = 76
        Me.Label607.Text = "NO"
        '
        'Label706
        '
        Me.Label706.AutoSize = True
        Me.Label706.BackColor = System.Drawing.Color.Transparent
        Me.Label706.Font = New System.Drawing.Font("宋体", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label706.Location = New System.Drawing.Point(3, 86)
        Me.Label706.Name = "Label706"
        Me.Label706.Size = New System.Drawing.Size(53, 12)
        Me.Label706.TabIndex = 85
        Me.Label706.Text = "动作清零"
        '
        'Label701
        '
        Me.Label701.AutoSize = True
        Me.Label701.BackColor = System.Drawing.Color.Transparent
        Me.Label701.Font = New System.Drawing.Font("宋体", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label701.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label701.Location = New System.Drawing.Point(3, 21)
        Me.Label701.Name = "Label701"
        Me.Label701.Size = New System.Drawing.Size(59, 12)
        Me.Label701.TabIndex = 80
        Me.Label701.Text = "按键名称:"
        '
        'Label606
        '
        Me.Label606.AutoSize = True
        Me.Label606.BackColor = System.Drawing.Color.Transparent
        Me.Label606.Font = New System.Drawing.Font("宋体", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label606.Location = New System.Drawing.Point(59, 86)
        Me.Label606.Name = "Label606"
        Me.Label606.Size = New System.Drawing.Size(59, 12)
        Me.Label606.TabIndex = 18
        Me.Label606.Text = "按键清零:"
        '
        'Label604
        '
        Me.Label604.AutoSize = True
        Me.Label604.BackColor = System.Drawing.Color.Transparent
        Me.Label604.Font = New System.Drawing.Font("宋体", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label604.Location = New System.Drawing.Point(59, 70)
        Me.Label604.Name = "Label604"
        Me.Label604.Size = New System.Drawing.Size(53, 12)
        Me.Label604.TabIndex = 84
        Me.Label604.Text = "是否按键"
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.BackColor = System.Drawing.Color.Transparent
        Me.Label1.Font = New System.Drawing.Font("微软雅黑", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label1.Location = New System.Drawing.Point(2, 4)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(92, 17)
        Me.Label1.TabIndex = 79
        Me.Label1.Text = "动作计时周期："
        '
        'Label704
        '
        Me.Label704.AutoSize = True
        Me.Label704.BackColor = System.Drawing.Color.Transparent
        Me.Label704.Font = New System.Drawing.Font("宋体", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label704.Location = New System.Drawing.Point(3, 70)
        Me.Label704.Name = "Label704"
        Me.Label704.Size = New System.Drawing.Size(53, 12)
        Me.Label704.TabIndex = 83
        Me.Label704.Text = "是否按键"
        '
        'Label702
        '
        Me.Label702.AutoSize = True
        Me.Label702.BackColor = System.Drawing.Color.Transparent
        Me.Label702.Font = New System.Drawing.Font("宋体", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label702.Location = New System.Drawing.Point(3, 37)
        Me.Label702.Name = "Label702"
        Me.Label702.Size = New System.Drawing.Size(59, 12)
        Me.Label702.TabIndex = 81
        Me.Label702.Text = "激活方式:"
        '
        'Label703
        '
        Me.Label703.AutoSize = True
        Me.Label703.BackColor = System.Drawing.Color.Transparent
        Me.Label703.Font = New System.Drawing.Font("宋体", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label703.Location = New System.Drawing.Point(3, 53)
        Me.Label703.Name = "Label703"
        Me.Label703.Size = New System.Drawing.Size(53, 12)
        Me.Label703.TabIndex = 82
        Me.Label703.Text = "颜色相符"
        '
        'Label10
        '
        Me.Label10.AutoSize = True
        Me.Label10.BackColor = System.Drawing.Color.Transparent
        Me.Label10.Font = New System.Drawing.Font("微软雅黑", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label10.Location = New System.Drawing.Point(428, 190)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(56, 17)
        Me.Label10.TabIndex = 60
        Me.Label10.Text = "每次用时"
        '
        'TextBox2
        '
        Me.TextBox2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox2.Font = New System.Drawing.Font("微软雅黑", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.TextBox2.ForeColor = System.Drawing.SystemColors.WindowText
        Me.TextBox2.Location = New System.Drawing.Point(490, 185)
        Me.TextBox2.Name = "TextBox2"
        Me.TextBox2.Size = New System.Drawing.Size(25, 22)
        Me.TextBox2.TabIndex = 59
        Me.TextBox2.Text = "0"
        '
        'RadioButton202
        '
        Me.RadioButton202.AutoSize = True
        Me.RadioButton202.BackColor = System.Drawing.Color.Transparent
        Me.RadioButton202.Font = New System.Drawing.Font("微软雅黑", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.RadioButton202.ForeColor = System.Drawing.Color.DarkGreen
        Me.RadioButton202.Location = New System.Drawing.Point(57, 29)
        Me.RadioButton202.Name = "RadioButton202"
        Me.RadioButton202.Size = New System.Drawing.Size(50, 21)
        Me.RadioButton202.TabIndex = 52
        Me.RadioButton202.Text = "固定"
        Me.ToolTip1.SetToolTip(Me.RadioButton202, "按""开始""把鼠标移动到需要按键的位置,鼠标将自动进行按键动作" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "间隔时间为设置的间隔时间")
        Me.RadioButton202.UseVisualStyleBackColor = False
        '
        'RadioButton201
        '
        Me.RadioButton201.AutoSize = True
        Me.RadioButton201.BackColor = System.Drawing.Color.Transparent
        Me.RadioButton201.Font = New System.Drawing.Font("微软雅黑", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.RadioButton201.ForeColor = System.Drawing.Color.MidnightBlue
        Me.RadioButton201.Location = New System.Drawing.Point(6, 29)
        Me.RadioButton201.Name = "RadioButton201"
        Me.RadioButton201.Size = New System.Drawing.Size(50, 21)
        Me.RadioButton201.TabIndex = 51
        Me.RadioButton201.Text = "随机"
        Me.ToolTip1.SetToolTip(Me.RadioButton201, "按""开始""把鼠标移动到需要按键的位置,鼠标将自动进行按键动作" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "每次间隔时间随机产生每次不少于设置的间隔时间")
        Me.RadioButton201.UseVisualStyleBackColor = False
        '
        'Label11
        '
        Me.Label11.AutoSize = True
        Me.Label11.BackColor = System.Drawing.Color.Transparent
        Me.Label11.Font = New System.Drawing.Font("微软雅黑", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label11.Location = New System.Drawing.Point(521, 190)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(32, 17)
        Me.Label11.TabIndex = 58
        Me.Label11.Text = "分钟"
        '
        'ComboBox202
        '
        Me.ComboBox202.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBox202.Font = New System.Drawing.Font("微软雅黑", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.ComboBox202.FormattingEnabled = True
        Me.ComboBox202.Items.AddRange(New Object() {"单击", "双击"})
        Me.ComboBox202.Location = New System.Drawing.Point(79, 2)
        Me.ComboBox202.Name = "ComboBox202"
        Me.ComboBox202.Size = New System.Drawing.Size(48, 24)
        Me.ComboBox202.TabIndex = 49
        Me.ToolTip1.SetToolTip(Me.ComboBox202, "鼠标单击还是双击")
        '
        'Label203
        '
        Me.Label203.AutoSize = True
        Me.Label203.BackColor = System.Drawing.Color.Transparent
        Me.Label203.Font = New System.Drawing.Font("微软雅黑", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label203.Location = New System.Drawing.Point(184, 8)
        Me.Label203.Name = "Label203"
        Me.Label203.Size = New System.Drawing.Size(20, 17)
        Me.Label203.TabIndex = 57
        Me.Label203.Text = "秒"
        Me.ToolTip1.SetToolTip(Me.Label203, "动作的间隔时间不能为空和0")
        '
        'ComboBox201
        '
        Me.ComboBox201.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBox201.Font = New System.Drawing.Font("微软雅黑", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.ComboBox201.FormattingEnabled = True
        Me.ComboBox201.Items.AddRange(New Object() {"左键", "右键", "左右"})
        Me.ComboBox201.Location = New System.Drawing.Point(31, 2)
        Me.ComboBox201.Name = "ComboBox201"
        Me.ComboBox201.Size = New System.Drawing.Size(48, 24)
        Me.ComboBox201.TabIndex = 48
        Me.ToolTip1.SetToolTip(Me.ComboBox201, "选择鼠标按左键右键还是左右键")
        '
        'TextBox1
        '
        Me.TextBox1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox1.Font = New System.Drawing.Font("微软雅黑", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.TextBox1.Location = New System.Drawing.Point(154, 3)
        Me.TextBox1.Name = "TextBox1"
        Me.TextBox1.Size = New System.Drawing.Size(30, 22)
        Me.TextBox1.TabIndex = 50
        Me.TextBox1.Text = "5"
        Me.TextBox1.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ToolTip1.SetToolTip(Me.TextBox1, "动作的间隔时间不能为空和0")
        '
        'Label202
        '
        Me.Label202.AutoSize = True
        Me.Label202.BackColor = System.Drawing.Color.Transparent
        Me.Label202.Font = New System.Drawing.Font("微软雅黑", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label202.Location = New System.Drawing.Point(127, 8)
        Me.Label202.Name = "Label202"
        Me.Label202.Size = New System.Drawing.Size(32, 17)
        Me.Label202.TabIndex = 56
        Me.Label202.Text = "间隔"
        Me.ToolTip1.SetToolTip(Me.Label202, "动作的间隔时间不能为空和0")
        '
        'Label201
        '
        Me.Label201.AutoSize = True
        Me.Label201.BackColor = System.Drawing.Color.Transparent
        Me.Label201.Font = New System.Drawing.Font("微软雅黑", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label201.Location = New System.Drawing.Point(3, 8)
        Me.Label201.Name = "Label201"
        Me.Label201.Size = New System.Drawing.Size(32, 17)
        Me.Label201.TabIndex = 55
        Me.Label201.Text = "鼠标"
        Me.ToolTip1.SetToolTip(Me.Label201, "鼠标动作方式")
        '
        'Button2
        '
        Me.Button2.Font = New System.Drawing.Font("微软雅黑", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Button2.ForeColor = System.Drawing.Color.DarkRed
        Me.Button2.Location = New System.Drawing.Point(161, 26)
        Me.Button2.Name = "Button2"
        Me.Button2.Size = New System.Drawing.Size(40, 25)
        Me.Button2.TabIndex = 5
        Me.Button2.Text = "设置"
        Me.ToolTip1.SetToolTip(Me.Button2, "智能设置" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "勾选智能该设置方生效")
        Me.Button2.UseVisualStyleBackColor = True
        '
        'Panel2
        '
        Me.Panel2.BackColor = System.Drawing.Color.Transparent
        Me.Panel2.Controls.Add(Me.Button2)
        Me.Panel2.Controls.Add(Me.RadioButton202)
        Me.Panel2.Controls.Add(Me.RadioButton201)
        Me.Panel2.Controls.Add(Me.ComboBox202)
        Me.Panel2.Controls.Add(Me.ComboBox201)
        Me.Panel2.Controls.Add(Me.TextBox1)
        Me.Panel2.Controls.Add(Me.Label202)
        Me.Panel2.Controls.Add(Me.Label201)
        Me.Panel2.Controls.Add(Me.Label203)
        Me.Panel2.Controls.Add(Me.RadioButton203)
        Me.Panel2.Location = New System.Drawing.Point(2, 181)
        Me.Panel2.Name = "Panel2"
        Me.Panel2.Size = New System.Drawing.Size(206, 54)
        Me.Panel2.TabIndex = 61
        '
        'RadioButton203
        '
        Me.RadioButton203.AutoSize = True
        Me.RadioButton203.BackColor = System.Drawing.Color.Transparent
        Me.RadioButton203.Checked = True
        Me.RadioButton203.Font = New System.Drawing.Font("微软雅黑", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.RadioButton203.ForeColor = System.Drawing.Color.DarkRed
        Me.RadioButton203.Location = New System.Drawing.Point(115, 29)
        Me.RadioButton203.Name = "RadioButton203"
        Me.RadioButton203.Size = New System.Drawing.Size(50, 21)
        Me.RadioButton203.TabIndex = 58
        Me.RadioButton203.TabStop = True
        Me.RadioButton203.Text = "智能"
        Me.ToolTip1.SetToolTip(Me.RadioButton203, "鼠标按照智能设置里的设置进行按键")
        Me.RadioButton203.UseVisualStyleBackColor = False
        '
        'SysTray
        '
        Me.SysTray.Icon = CType(resources.GetObject("SysTray.Icon"), System.Drawing.Icon)
        Me.SysTray.Text = "鼠标帮手"
        Me.SysTray.Visible = True
        '
        'WebBrowser2
        '
        Me.WebBrowser2.AllowWebBrowserDrop = False
        Me.WebBrowser2.IsWebBrowserContextMenuEnabled = False
        Me.WebBrowser2.Location = New System.Drawing.Point(84, 240)
        Me.WebBrowser2.MinimumSize = New System.Drawing.Size(20, 20)
        Me.WebBrowser2.Name = "WebBrowser2"
        Me.WebBrowser2.ScrollBarsEnabled = False
        Me.WebBrowser2.Size = New System.Drawing.Size(121, 61)
        Me.WebBrowser2.TabIndex = 62
        Me.WebBrowser2.WebBrowserShortcutsEnabled = False
        '
        'WebBrowser1
        '
        Me.WebBrowser1.AllowWebBrowserDrop = False
        Me.WebBrowser1.IsWebBrowserContextMenuEnabled = False
        Me.WebBrowser1.Location = New System.Drawing.Point(5, 36)
        Me.WebBrowser1.MinimumSize = New System.Drawing.Size(20, 20)
        Me.WebBrowser1.Name = "WebBrowser1"
        Me.WebBrowser1.ScrollBarsEnabled = False
        Me.WebBrowser1.Size = New System.Drawing.Size(200, 140)
        Me.WebBrowser1.TabIndex = 63
        '
        'PictureBox903
        '
        Me.PictureBox903.BackColor = System.Drawing.Color.Transparent
        Me.PictureBox903.Image = CType(resources.GetObject("PictureBox903.Image"), System.Drawing.Image)
        Me.PictureBox903.Location = New System.Drawing.Point(6, 9)
        Me.PictureBox903.Name = "PictureBox903"
        Me.PictureBox903.Size = New System.Drawing.Size(16, 16)
        Me.PictureBox903.TabIndex = 65
        Me.PictureBox903.TabStop = False
        Me.ToolTip1.SetToolTip(Me.PictureBox903, "鼠标帮手,解放你的双手")
        '
        'PictureBox901
        '
        Me.PictureBox901.BackgroundImage = CType(resources.GetObject("PictureBox901.BackgroundImage"), System.Drawing.Image)
        Me.PictureBox901.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.PictureBox901.Location = New System.Drawing.Point(136, 0)
        Me.PictureBox901.Name = "PictureBox901"
        Me.PictureBox901.Size = New System.Drawing.Size(33, 22)
        Me.PictureBox901.TabIndex = 67
        Me.PictureBox901.TabStop = False
        Me.ToolTip1.SetToolTip(Me.PictureBox901, "隐藏")
        '
        'PictureBox902
        '
        Me.PictureBox902.BackgroundImage = CType(resources.GetObject("PictureBox902.BackgroundImage"), System.Drawing.Image)
        Me.PictureBox902.Location = New System.Drawing.Point(168, 0)
        Me.PictureBox902.Name = "PictureBox902"
        Me.PictureBox902.Size = New System.Drawing.Size(42, 22)
        Me.PictureBox902.TabIndex = 66
        Me.PictureBox902.TabStop = False
        Me.ToolTip1.SetToolTip(Me.PictureBox902, "关闭")
        '
        'PictureBox1
        '
        Me.PictureBox1.Image = CType(resources.GetObject("PictureBox1.Image"), System.Drawing.Image)
        Me.PictureBox1.Location = New System.Drawing.Point(5, 36)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(200, 140)
        Me.PictureBox1.TabIndex = 68
        Me.PictureBox1.TabStop = False
        '
        'Label103
        '
        Me.Label103.AutoSize = True
        Me.Label103.BackColor = System.Drawing.Color.White
        Me.Label103.Font = New System.Drawing.Font("微软雅黑", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label103.Location = New System.Drawing.Point(155, 134)
        Me.Label103.Name = "Label103"
        Me.Label103.Size = New System.Drawing.Size(28, 16)
        Me.Label103.TabIndex = 69
        Me.Label103.Text = "Ver:"
        '
        'Label101
        '
        Me.Label101.AutoSize = True
        Me.Label101.BackColor = System.Drawing.Color.Transparent
        Me.Label101.Font = New System.Drawing.Font("微软雅黑", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label101.Location = New System.Drawing.Point(21, 8)
        Me.Label101.Name = "Label101"
        Me.Label101.Size = New System.Drawing.Size(56, 17)
        Me.Label101.TabIndex = 70
        Me.Label101.Text = "鼠标帮手"
        Me.ToolTip1.SetToolTip(Me.Label101, "鼠标帮手,解放你的双手")
        '
        'Label102
        '
        Me.Label102.AutoSize = True
        Me.Label102.BackColor = System.Drawing.Color.Transparent
        Me.Label102.Font = New System.Drawing.Font("微软雅黑", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label102.Location = New System.Drawing.Point(70, 8)
        Me.Label102.Name = "Label102"
        Me.Label102.Size = New System.Drawing.Size(23, 16)
        Me.Label102.TabIndex = 71
        Me.Label102.Text = "4.0"
        '
        'Label104
        '
        Me.Label104.AutoSize = True
        Me.Label104.BackColor = System.Drawing.Color.Transparent
        Me.Label104.Font = New System.Drawing.Font("幼圆", 18.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label104.ForeColor = System.Drawing.Color.Maroon
        Me.Label104.Location = New System.Drawing.Point(98, 251)
        Me.Label104.Name = "Label104"
        Me.Label104.Size = New System.Drawing.Size(85, 24)
        Me.Label104.TabIndex = 72
        Me.Label104.Text = "样例站"
        '
        'Button3
        '
        Me.Button3.Font = New System.Drawing.Font("微软雅黑", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Button3.Location = New System.Drawing.Point(42, 230)
        Me.Button3.Name = "Button3"
        Me.Button3.Size = New System.Drawing.Size(40, 22)
        Me.Button3.TabIndex = 59
        Me.Button3.Text = "注册"
        Me.ToolTip1.SetToolTip(Me.Button3, "注册后使用将没有任何限制")
        Me.Button3.UseVisualStyleBackColor = True
        '
        'Button4
        '
        Me.Button4.Font = New System.Drawing.Font("微软雅黑", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Button4.Location = New System.Drawing.Point(2, 230)
        Me.Button4.Name = "Button4"
        Me.Button4.Size = New System.Drawing.Size(40, 22)
        Me.Button4.TabIndex = 78
        Me.Button4.Text = "帮助"
        Me.ToolTip1.SetToolTip(Me.Button4, "帮助")
        Me.Button4.UseVisualStyleBackColor = True
        '
        'Timer21
        '
        '
        'Label105
        '
        Me.Label105.AutoSize = True
        Me.Label105.BackColor = System.Drawing.Color.Transparent
        Me.Label105.Font = New System.Drawing.Font("微软雅黑", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label105.ForeColor = System.Drawing.Color.Blue
        Me.Label105.Location = New System.Drawing.Point(83, 276)
        Me.Label105.Name = "Label105"
        Me.Label105.Size = New System.Drawing.Size(125, 16)
        Me.Label105.TabIndex = 73
        Me.Label105.Text = "www.sample.example"
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.Label913)
        Me.GroupBox1.Controls.Add(Me.Label901)
        Me.GroupBox1.Controls.Add(Me.Label912)
        Me.GroupBox1.Controls.Add(Me.Label902)
        Me.GroupBox1.Controls.Add(Me.Label911)
        Me.GroupBox1.Controls.Add(Me.Label903)
        Me.GroupBox1.Location = New System.Drawing.Point(220, 148)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(125, 76)
        Me.GroupBox1.TabIndex = 77
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "要求颜色  当前"
        '
        'Label608
        '
        Me.Label608.AutoSize = True
        Me.Label608.BackColor = System.Drawing.Color.Transparent
        Me.Label608.Font = New System.Drawing.Font("宋体", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label608.Location = New System.Drawing.Point(218, 236)
        Me.Label608.Name = "Label608"
        Me.Label608.Size = New System.Drawing.Size(59, 12)
        Me.Label608.TabIndex = 86
        Me.Label608.Text = "按键清零:"
        '
        'Button5
        '
        Me.Button5.Font = New System.Drawing.Font("微软雅黑", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Button5.Location = New System.Drawing.Point(128, 353)
        Me.Button5.Name = "Button5"
        Me.Button5.Size = New System.Drawing.Size(80, 38)
        Me.Button5.TabIndex = 87
        Me.Button5.Text = "开始"
        Me.Button5.UseVisualStyleBackColor = True
        '
        'Panel901
        '
        Me.Panel901.Location = New System.Drawing.Point(0, 0)
        Me.Panel901.Name = "Panel901"
        Me.Panel901.Size = New System.Drawing.Size(5, 5)
        Me.Panel901.TabIndex = 88
        '
        'Panel902
        '
        Me.Panel902.Location = New System.Drawing.Point(5, 0)
        Me.Panel902.Name = "Panel902"
        Me.Panel902.Size = New System.Drawing.Size(5, 5)
        Me.Panel902.TabIndex = 89
        '
        'Panel903
        '
        Me.Panel903.Location = New System.Drawing.Point(10, 0)
        Me.Panel903.Name = "Panel903"
        Me.Panel903.Size = New System.Drawing.Size(5, 5)
        Me.Panel903.TabIndex = 89
        '
        'Panel913
        '
        Me.Panel913.Location = New System.Drawing.Point(10, 5)
        Me.Panel913.Name = "Panel913"
        Me.Panel913.Size = New System.Drawing.Size(5, 5)
        Me.Panel913.TabIndex = 91
        '
        'Panel912
        '
        Me.Panel912.Location = New System.Drawing.Point(5, 5)
        Me.Panel912.Name = "Panel912"
        Me.Panel912.Size = New System.Drawing.Size(5, 5)
        Me.Panel912.TabIndex = 92
        '
        'Panel911
        '
        Me.Panel911.Location = New System.Drawing.Point(0, 5)
        Me.Panel911.Name = "Panel911"
        Me.Panel911.Size = New System.Drawing.Size(5, 5)
        Me.Panel911.TabIndex = 90
        '
        'Panel3
        '
        Me.Panel3.BackColor = System.Drawing.Color.Transparent
        Me.Panel3.Controls.Add(Me.Panel4)
        Me.Panel3.Controls.Add(Me.Label302)
        Me.Panel3.Controls.Add(Me.Label303)
        Me.Panel3.Location = New System.Drawing.Point(6, 291)
        Me.Panel3.Name = "Panel3"
        Me.Panel3.Size = New System.Drawing.Size(76, 13)
        Me.Panel3.TabIndex = 93
        '
        'Panel4
        '
        Me.Panel4.Controls.Add(Me.Panel903)
        Me.Panel4.Controls.Add(Me.Panel901)
        Me.Panel4.Controls.Add(Me.Panel902)
        Me.Panel4.Controls.Add(Me.Panel913)
        Me.Panel4.Controls.Add(Me.Panel912)
        Me.Panel4.Controls.Add(Me.Panel911)
        Me.Panel4.Location = New System.Drawing.Point(0, 0)
        Me.Panel4.Name = "Panel4"
        Me.Panel4.Size = New System.Drawing.Size(17, 12)
        Me.Panel4.TabIndex = 94
        '
        'NewMain
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(210, 320)
        Me.Controls.Add(Me.Label304)
        Me.Controls.Add(Me.Button1)
        Me.Controls.Add(Me.Button5)
        Me.Controls.Add(Me.Label608)
        Me.Controls.Add(Me.Button4)
        Me.Controls.Add(Me.GroupBox1)
        Me.Controls.Add(Me.Button3)
        Me.Controls.Add(Me.WebBrowser2)
        Me.Controls.Add(Me.Label104)
        Me.Controls.Add(Me.WebBrowser1)
        Me.Controls.Add(Me.Label103)
        Me.Controls.Add(Me.PictureBox1)
        Me.Controls.Add(Me.PictureBox901)
        Me.Controls.Add(Me.PictureBox902)
        Me.Controls.Add(Me.PictureBox903)
        Me.Controls.Add(Me.Panel2)
        Me.Controls.Add(Me.Label10)
        Me.Controls.Add(Me.TextBox2)
        Me.Controls.Add(Me.Label11)
        Me.Controls.Add(Me.Panel1)
        Me.Controls.Add(Me.Label501)
        Me.Controls.Add(Me.Label301)
        Me.Controls.Add(Me.Label105)
        Me.Controls.Add(Me.Label102)
        Me.Controls.Add(Me.Label101)
        Me.Controls.Add(Me.Panel3)
        Me.ForeColor = System.Drawing.SystemColors.ControlText
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "NewMain"
        Me.ToolTip1.SetToolTip(Me, "按[开始]或者Ctrl+F8开始自动点击，Ctrl+F7隐藏和激活，Ctrl+F1获得帮助。")
        Me.TopMost = True
        Me.Panel1.ResumeLayout(False)
        Me.Panel1.PerformLayout()
        Me.Panel2.ResumeLayout(False)
        Me.Panel2.PerformLayout()
        CType(Me.PictureBox903, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox901, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox902, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        Me.Panel3.ResumeLayout(False)
        Me.Panel3.PerformLayout()
        Me.Panel4.ResumeLayout(False)
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
End Class
