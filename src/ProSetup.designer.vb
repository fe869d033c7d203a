Partial Class ProSetup
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(ProSetup))
        Me.Label101 = New System.Windows.Forms.Label
        Me.TextBox13 = New System.Windows.Forms.TextBox
        Me.Label11 = New System.Windows.Forms.Label
        Me.Label12 = New System.Windows.Forms.Label
        Me.Label13 = New System.Windows.Forms.Label
        Me.TextBox11 = New System.Windows.Forms.TextBox
        Me.TextBox12 = New System.Windows.Forms.TextBox
        Me.Button31 = New System.Windows.Forms.Button
        Me.GroupBox2 = New System.Windows.Forms.GroupBox
        Me.TextBox24 = New System.Windows.Forms.TextBox
        Me.Label31 = New System.Windows.Forms.Label
        Me.Label30 = New System.Windows.Forms.Label
        Me.Label29 = New System.Windows.Forms.Label
        Me.Label28 = New System.Windows.Forms.Label
        Me.Label22 = New System.Windows.Forms.Label
        Me.Label21 = New System.Windows.Forms.Label
        Me.Label7 = New System.Windows.Forms.Label
        Me.Label6 = New System.Windows.Forms.Label
        Me.Button20 = New System.Windows.Forms.Button
        Me.Panel5 = New System.Windows.Forms.Panel
        Me.Label35 = New System.Windows.Forms.Label
        Me.CheckBox61 = New System.Windows.Forms.CheckBox
        Me.ComboBox202 = New System.Windows.Forms.ComboBox
        Me.ComboBox201 = New System.Windows.Forms.ComboBox
        Me.TextBox21 = New System.Windows.Forms.TextBox
        Me.Label10 = New System.Windows.Forms.Label
        Me.Label8 = New System.Windows.Forms.Label
        Me.Button32 = New System.Windows.Forms.Button
        Me.TextBox19 = New System.Windows.Forms.TextBox
        Me.TextBox20 = New System.Windows.Forms.TextBox
        Me.Button33 = New System.Windows.Forms.Button
        Me.TextBox14 = New System.Windows.Forms.TextBox
        Me.Label14 = New System.Windows.Forms.Label
        Me.Label9 = New System.Windows.Forms.Label
        Me.Label16 = New System.Windows.Forms.Label
        Me.Label19 = New System.Windows.Forms.Label
        Me.TextBox61 = New System.Windows.Forms.TextBox
        Me.Panel4 = New System.Windows.Forms.Panel
        Me.Label23 = New System.Windows.Forms.Label
        Me.RadioButton22 = New System.Windows.Forms.RadioButton
        Me.RadioButton21 = New System.Windows.Forms.RadioButton
        Me.Button34 = New System.Windows.Forms.Button
        Me.TextBox22 = New System.Windows.Forms.TextBox
        Me.TextBox23 = New System.Windows.Forms.TextBox
        Me.CheckBox11 = New System.Windows.Forms.CheckBox
        Me.Label34 = New System.Windows.Forms.Label
        Me.Label32 = New System.Windows.Forms.Label
        Me.Label15 = New System.Windows.Forms.Label
        Me.Panel3 = New System.Windows.Forms.Panel
        Me.Label38 = New System.Windows.Forms.Label
        Me.Label37 = New System.Windows.Forms.Label
        Me.Label36 = New System.Windows.Forms.Label
        Me.RadioButton12 = New System.Windows.Forms.RadioButton
        Me.Label33 = New System.Windows.Forms.Label
        Me.Label24 = New System.Windows.Forms.Label
        Me.Label17 = New System.Windows.Forms.Label
        Me.CheckBox51 = New System.Windows.Forms.CheckBox
        Me.CheckBox41 = New System.Windows.Forms.CheckBox
        Me.CheckBox31 = New System.Windows.Forms.CheckBox
        Me.Button55 = New System.Windows.Forms.Button
        Me.TextBox53 = New System.Windows.Forms.TextBox
        Me.Label25 = New System.Windows.Forms.Label
        Me.TextBox52 = New System.Windows.Forms.TextBox
        Me.TextBox51 = New System.Windows.Forms.TextBox
        Me.Button45 = New System.Windows.Forms.Button
        Me.TextBox43 = New System.Windows.Forms.TextBox
        Me.Label20 = New System.Windows.Forms.Label
        Me.TextBox42 = New System.Windows.Forms.TextBox
        Me.TextBox41 = New System.Windows.Forms.TextBox
        Me.TextBox25 = New System.Windows.Forms.TextBox
        Me.Button35 = New System.Windows.Forms.Button
        Me.TextBox33 = New System.Windows.Forms.TextBox
        Me.Label18 = New System.Windows.Forms.Label
        Me.TextBox32 = New System.Windows.Forms.TextBox
        Me.TextBox31 = New System.Windows.Forms.TextBox
        Me.RadioButton11 = New System.Windows.Forms.RadioButton
        Me.RadioButton13 = New System.Windows.Forms.RadioButton
        Me.ListBox3 = New System.Windows.Forms.ListBox
        Me.ComboBox101 = New System.Windows.Forms.ComboBox
        Me.ListBox4 = New System.Windows.Forms.ListBox
        Me.Button22 = New System.Windows.Forms.Button
        Me.Button21 = New System.Windows.Forms.Button
        Me.Button23 = New System.Windows.Forms.Button
        Me.Panel2 = New System.Windows.Forms.Panel
        Me.ComboBox403 = New System.Windows.Forms.ComboBox
        Me.TextBox301 = New System.Windows.Forms.TextBox
        Me.Button24 = New System.Windows.Forms.Button
        Me.Label3 = New System.Windows.Forms.Label
        Me.Label2 = New System.Windows.Forms.Label
        Me.Label112 = New System.Windows.Forms.Label
        Me.ComboBox104 = New System.Windows.Forms.ComboBox
        Me.Label4 = New System.Windows.Forms.Label
        Me.Timer1 = New System.Windows.Forms.Timer(Me.components)
        Me.ListBox301 = New System.Windows.Forms.ListBox
        Me.GroupBox3 = New System.Windows.Forms.GroupBox
        Me.RadioButton14 = New System.Windows.Forms.RadioButton
        Me.ComboBox401 = New System.Windows.Forms.ComboBox
        Me.ComboBox402 = New System.Windows.Forms.ComboBox
        Me.ComboBox106 = New System.Windows.Forms.ComboBox
        Me.Label105 = New System.Windows.Forms.Label
        Me.ComboBox105 = New System.Windows.Forms.ComboBox
        Me.ListBox402 = New System.Windows.Forms.ListBox
        Me.Label5 = New System.Windows.Forms.Label
        Me.Label104 = New System.Windows.Forms.Label
        Me.Label1 = New System.Windows.Forms.Label
        Me.ListBox105 = New System.Windows.Forms.ListBox
        Me.Label103 = New System.Windows.Forms.Label
        Me.ListBox401 = New System.Windows.Forms.ListBox
        Me.Label102 = New System.Windows.Forms.Label
        Me.GroupBox1 = New System.Windows.Forms.GroupBox
        Me.ComboBox1 = New System.Windows.Forms.ComboBox
        Me.Button11 = New System.Windows.Forms.Button
        Me.ComboBox102 = New System.Windows.Forms.ComboBox
        Me.ComboBox103 = New System.Windows.Forms.ComboBox
        Me.Button12 = New System.Windows.Forms.Button
        Me.Label111 = New System.Windows.Forms.Label
        Me.Label26 = New System.Windows.Forms.Label
        Me.Label27 = New System.Windows.Forms.Label
        Me.GroupBox4 = New System.Windows.Forms.GroupBox
        Me.Button14 = New System.Windows.Forms.Button
        Me.Button13 = New System.Windows.Forms.Button
        Me.ToolTip1 = New System.Windows.Forms.ToolTip(Me.components)
        Me.Timer2 = New System.Windows.Forms.Timer(Me.components)
        Me.Timer3 = New System.Windows.Forms.Timer(Me.components)
        Me.GroupBox2.SuspendLayout()
        Me.Panel5.SuspendLayout()
        Me.Panel4.SuspendLayout()
        Me.Panel3.SuspendLayout()
        Me.Panel2.SuspendLayout()
        Me.GroupBox3.SuspendLayout()
        Me.GroupBox1.SuspendLayout()
        Me.GroupBox4.SuspendLayout()
        Me.SuspendLayout()
        '
        'Label101
        '
        Me.Label101.AutoSize = True
        Me.Label101.Location = New System.Drawing.Point(6, 19)
        Me.Label101.Name = "Label101"
        Me.Label101.Size = New System.Drawing.Size(47, 12)
        Me.Label101.TabIndex = 316
        Me.Label101.Text = "ClickID"
        '
        'TextBox13
        '
        Me.TextBox13.ForeColor = System.Drawing.Color.DarkRed
        Me.TextBox13.Location = New System.Drawing.Point(291, 55)
        Me.TextBox13.Name = "TextBox13"
        Me.TextBox13.Size = New System.Drawing.Size(112, 21)
        Me.TextBox13.TabIndex = 36
        Me.ToolTip1.SetToolTip(Me.TextBox13, "给你的按键动作起个名字" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "某大类某小类某部分的某某" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & _
                "如:""北京""大类""开心农场""小类""偷菜""部分""锄头""键位" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & _
                """Win7""大类""黑暗帝国""小类""""练级""部分""某某""键位" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & _
                "汉字,英文,可以含有数字和""-_""" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "不能含有"",@#$$*,':;""等字符" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "不能留空")
        '
        'Label11
        '
        Me.Label11.AutoSize = True
        Me.Label11.BackColor = System.Drawing.Color.Transparent
        Me.Label11.ForeColor = System.Drawing.Color.DarkRed
        Me.Label11.Location = New System.Drawing.Point(72, 58)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(29, 12)
        Me.Label11.TabIndex = 60
        Me.Label11.Text = "大类"
        Me.ToolTip1.SetToolTip(Me.Label11, "给你的按键动作起个名字" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "某大类某小类某部分的某某" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & _
                "如:""北京""大类""开心农场""小类""偷菜""部分""锄头""键位" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & _
                """Win7""大类""黑暗帝国""小类""""练级""部分""某某""键位" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "不能留空")
        '
        'Label12
        '
        Me.Label12.AutoSize = True
        Me.Label12.BackColor = System.Drawing.Color.Transparent
        Me.Label12.ForeColor = System.Drawing.Color.DarkRed
        Me.Label12.Location = New System.Drawing.Point(405, 58)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(29, 12)
        Me.Label12.TabIndex = 63
        Me.Label12.Text = "动作"
        Me.ToolTip1.SetToolTip(Me.Label12, "给你的按键动作起个名字" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "某大类某小类某部分的某某" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & _
                "如:""北京""大类""开心农场""小类""偷菜""部分""锄头""键位" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & _
                """Win7""大类""黑暗帝国""小类""""练级""部分""某某""键位" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "不能留空")
        '
        'Label13
        '
        Me.Label13.AutoSize = True
        Me.Label13.BackColor = System.Drawing.Color.Transparent
        Me.Label13.Font = New System.Drawing.Font("宋体", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label13.ForeColor = System.Drawing.Color.DarkRed
        Me.Label13.Location = New System.Drawing.Point(1, 58)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(38, 12)
        Me.Label13.TabIndex = 59
        Me.Label13.Text = "命名:"
        Me.ToolTip1.SetToolTip(Me.Label13, "给你的按键动作起个名字" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "某大类某小类某部分的某某" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & _
                "如:""北京""大类""开心农场""小类""偷菜""部分""锄头""键位" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & _
                """Win7""大类""黑暗帝国""小类""""练级""部分""某某""键位")
        '
        'TextBox11
        '
        Me.TextBox11.Location = New System.Drawing.Point(39, 6)
        Me.TextBox11.Name = "TextBox11"
        Me.TextBox11.Size = New System.Drawing.Size(38, 21)
        Me.TextBox11.TabIndex = 30
        Me.TextBox11.Text = "0"
        '
        'TextBox12
        '
        Me.TextBox12.Location = New System.Drawing.Point(77, 6)
        Me.TextBox12.Name = "TextBox12"
        Me.TextBox12.Size = New System.Drawing.Size(38, 21)
        Me.TextBox12.TabIndex = 31
        Me.TextBox12.Text = "0"
        '
        'Button31
        '
        Me.Button31.Font = New System.Drawing.Font("宋体", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Button31.ForeColor = System.Drawing.Color.DarkRed
        Me.Button31.Location = New System.Drawing.Point(322, 3)
        Me.Button31.Name = "Button31"
        Me.Button31.Size = New System.Drawing.Size(45, 23)
        Me.Button31.TabIndex = 54
        Me.Button31.Text = "新建"
        Me.ToolTip1.SetToolTip(Me.Button31, "新建一个动作")
        Me.Button31.UseVisualStyleBackColor = True
        '
        'GroupBox2
        '
        Me.GroupBox2.BackColor = System.Drawing.Color.Transparent
        Me.GroupBox2.Controls.Add(Me.TextBox24)
        Me.GroupBox2.Controls.Add(Me.Label31)
        Me.GroupBox2.Controls.Add(Me.Label30)
        Me.GroupBox2.Controls.Add(Me.Label29)
        Me.GroupBox2.Controls.Add(Me.Label28)
        Me.GroupBox2.Controls.Add(Me.Label22)
        Me.GroupBox2.Controls.Add(Me.Label21)
        Me.GroupBox2.Controls.Add(Me.Label7)
        Me.GroupBox2.Controls.Add(Me.Label6)
        Me.GroupBox2.Controls.Add(Me.Button20)
        Me.GroupBox2.Controls.Add(Me.Panel5)
        Me.GroupBox2.Controls.Add(Me.Panel3)
        Me.GroupBox2.Location = New System.Drawing.Point(0, 216)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(440, 272)
        Me.GroupBox2.TabIndex = 3
        Me.GroupBox2.TabStop = False
        Me.GroupBox2.Text = "鼠标按键动作详细设置"
        '
        'TextBox24
        '
        Me.TextBox24.Location = New System.Drawing.Point(225, 27)
        Me.TextBox24.Name = "TextBox24"
        Me.TextBox24.Size = New System.Drawing.Size(77, 21)
        Me.TextBox24.TabIndex = 25
        '
        'Label31
        '
        Me.Label31.AutoSize = True
        Me.Label31.BackColor = System.Drawing.Color.Transparent
        Me.Label31.ForeColor = System.Drawing.Color.DarkBlue
        Me.Label31.Location = New System.Drawing.Point(365, 30)
        Me.Label31.Name = "Label31"
        Me.Label31.Size = New System.Drawing.Size(53, 12)
        Me.Label31.TabIndex = 29
        Me.Label31.Text = "Windows7"
        '
        'Label30
        '
        Me.Label30.AutoSize = True
        Me.Label30.BackColor = System.Drawing.Color.Transparent
        Me.Label30.ForeColor = System.Drawing.Color.Brown
        Me.Label30.Location = New System.Drawing.Point(365, 13)
        Me.Label30.Name = "Label30"
        Me.Label30.Size = New System.Drawing.Size(53, 12)
        Me.Label30.TabIndex = 27
        Me.Label30.Text = "1366x768"
        '
        'Label29
        '
        Me.Label29.AutoSize = True
        Me.Label29.BackColor = System.Drawing.Color.Transparent
        Me.Label29.Location = New System.Drawing.Point(309, 30)
        Me.Label29.Name = "Label29"
        Me.Label29.Size = New System.Drawing.Size(59, 12)
        Me.Label29.TabIndex = 28
        Me.Label29.Text = "操作系统:"
        '
        'Label28
        '
        Me.Label28.AutoSize = True
        Me.Label28.BackColor = System.Drawing.Color.Transparent
        Me.Label28.Location = New System.Drawing.Point(309, 13)
        Me.Label28.Name = "Label28"
        Me.Label28.Size = New System.Drawing.Size(59, 12)
        Me.Label28.TabIndex = 26
        Me.Label28.Text = "分 辨 率:"
        '
        'Label22
        '
        Me.Label22.AutoSize = True
        Me.Label22.Font = New System.Drawing.Font("宋体", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label22.ForeColor = System.Drawing.Color.DarkRed
        Me.Label22.Location = New System.Drawing.Point(176, 30)
        Me.Label22.Name = "Label22"
        Me.Label22.Size = New System.Drawing.Size(12, 12)
        Me.Label22.TabIndex = 24
        Me.Label22.Text = "0"
        '
        'Label21
        '
        Me.Label21.AutoSize = True
        Me.Label21.Font = New System.Drawing.Font("宋体", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label21.ForeColor = System.Drawing.Color.DarkRed
        Me.Label21.Location = New System.Drawing.Point(144, 30)
        Me.Label21.Name = "Label21"
        Me.Label21.Size = New System.Drawing.Size(12, 12)
        Me.Label21.TabIndex = 23
        Me.Label21.Text = "0"
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.BackColor = System.Drawing.Color.Transparent
        Me.Label7.Location = New System.Drawing.Point(142, 13)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(77, 12)
        Me.Label7.TabIndex = 362
        Me.Label7.Text = "鼠标当前坐标"
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.BackColor = System.Drawing.Color.Transparent
        Me.Label6.Location = New System.Drawing.Point(226, 13)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(77, 12)
        Me.Label6.TabIndex = 361
        Me.Label6.Text = "捕捉到的颜色"
        '
        'Button20
        '
        Me.Button20.Font = New System.Drawing.Font("微软雅黑", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Button20.ForeColor = System.Drawing.Color.DarkRed
        Me.Button20.Location = New System.Drawing.Point(5, 15)
        Me.Button20.Name = "Button20"
        Me.Button20.Size = New System.Drawing.Size(136, 33)
        Me.Button20.TabIndex = 17
        Me.Button20.Text = "捕捉鼠标(Ctrl+F9)"
        Me.ToolTip1.SetToolTip(Me.Button20, "捕捉鼠标(Ctrl+F9)开始捕捉鼠标位置坐标和颜色")
        Me.Button20.UseVisualStyleBackColor = True
        '
        'Panel5
        '
        Me.Panel5.Controls.Add(Me.Label35)
        Me.Panel5.Controls.Add(Me.CheckBox61)
        Me.Panel5.Controls.Add(Me.ComboBox202)
        Me.Panel5.Controls.Add(Me.ComboBox201)
        Me.Panel5.Controls.Add(Me.TextBox21)
        Me.Panel5.Controls.Add(Me.Label10)
        Me.Panel5.Controls.Add(Me.Label8)
        Me.Panel5.Controls.Add(Me.Button32)
        Me.Panel5.Controls.Add(Me.Button31)
        Me.Panel5.Controls.Add(Me.TextBox19)
        Me.Panel5.Controls.Add(Me.TextBox20)
        Me.Panel5.Controls.Add(Me.Button33)
        Me.Panel5.Controls.Add(Me.TextBox14)
        Me.Panel5.Controls.Add(Me.Label13)
        Me.Panel5.Controls.Add(Me.TextBox12)
        Me.Panel5.Controls.Add(Me.TextBox11)
        Me.Panel5.Controls.Add(Me.TextBox13)
        Me.Panel5.Controls.Add(Me.Label14)
        Me.Panel5.Controls.Add(Me.Label12)
        Me.Panel5.Controls.Add(Me.Label9)
        Me.Panel5.Controls.Add(Me.Label16)
        Me.Panel5.Controls.Add(Me.Label19)
        Me.Panel5.Controls.Add(Me.TextBox61)
        Me.Panel5.Controls.Add(Me.Panel4)
        Me.Panel5.Controls.Add(Me.Label11)
        Me.Panel5.Controls.Add(Me.Label34)
        Me.Panel5.Controls.Add(Me.Label32)
        Me.Panel5.Controls.Add(Me.Label15)
        Me.Panel5.Location = New System.Drawing.Point(3, 53)
        Me.Panel5.Name = "Panel5"
        Me.Panel5.Size = New System.Drawing.Size(435, 101)
        Me.Panel5.TabIndex = 359
        '
        'Label35
        '
        Me.Label35.AutoSize = True
        Me.Label35.ForeColor = System.Drawing.Color.DarkRed
        Me.Label35.Location = New System.Drawing.Point(166, 9)
        Me.Label35.Name = "Label35"
        Me.Label35.Size = New System.Drawing.Size(29, 12)
        Me.Label35.TabIndex = 64
        Me.Label35.Text = "鼠标"
        '
        'CheckBox61
        '
        Me.CheckBox61.AutoSize = True
        Me.CheckBox61.ForeColor = System.Drawing.Color.DarkRed
        Me.CheckBox61.Location = New System.Drawing.Point(362, 80)
        Me.CheckBox61.Name = "CheckBox61"
        Me.CheckBox61.Size = New System.Drawing.Size(72, 16)
        Me.CheckBox61.TabIndex = 40
        Me.CheckBox61.Text = "后键清零"
        Me.ToolTip1.SetToolTip(Me.CheckBox61, "选取该项后，当该键位按键后,之后有次数限制的键位的次数置零")
        Me.CheckBox61.UseVisualStyleBackColor = True
        '
        'ComboBox202
        '
        Me.ComboBox202.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBox202.Font = New System.Drawing.Font("宋体", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.ComboBox202.ForeColor = System.Drawing.Color.DarkRed
        Me.ComboBox202.FormattingEnabled = True
        Me.ComboBox202.Items.AddRange(New Object() {"单击", "双击"})
        Me.ComboBox202.Location = New System.Drawing.Point(257, 6)
        Me.ComboBox202.Name = "ComboBox202"
        Me.ComboBox202.Size = New System.Drawing.Size(52, 20)
        Me.ComboBox202.TabIndex = 38
        Me.ToolTip1.SetToolTip(Me.ComboBox202, "鼠标单击还是双击")
        '
        'ComboBox201
        '
        Me.ComboBox201.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBox201.Font = New System.Drawing.Font("宋体", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.ComboBox201.ForeColor = System.Drawing.Color.DarkRed
        Me.ComboBox201.FormattingEnabled = True
        Me.ComboBox201.Items.AddRange(New Object() {"左键", "右键", "左右"})
        Me.ComboBox201.Location = New System.Drawing.Point(199, 6)
        Me.ComboBox201.Name = "ComboBox201"
        Me.ComboBox201.Size = New System.Drawing.Size(52, 20)
        Me.ComboBox201.TabIndex = 37
        Me.ToolTip1.SetToolTip(Me.ComboBox201, "选择鼠标按左键右键还是左右键")
        '
        'TextBox21
        '
        Me.TextBox21.ForeColor = System.Drawing.Color.DarkRed
        Me.TextBox21.Location = New System.Drawing.Point(180, 55)
        Me.TextBox21.Name = "TextBox21"
        Me.TextBox21.Size = New System.Drawing.Size(82, 21)
        Me.TextBox21.TabIndex = 35
        Me.ToolTip1.SetToolTip(Me.TextBox21, "按键所属部分" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "某大类某小类某部分的某某" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & _
                "如:""北京""大类""开心农场""小类""偷菜""部分""锄头""键位" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & _
                """Win7""大类""黑暗帝国""小类""""练级""部分""某某""键位" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "不能留空" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & _
                "汉字,英文,可以含有数字和""-_""" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "不能含有"",@#$$*,':;""等字符")
        '
        'Label10
        '
        Me.Label10.AutoSize = True
        Me.Label10.BackColor = System.Drawing.Color.Transparent
        Me.Label10.ForeColor = System.Drawing.Color.DimGray
        Me.Label10.Location = New System.Drawing.Point(277, 81)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(59, 12)
        Me.Label10.TabIndex = 67
        Me.Label10.Text = "(0为不限)"
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.BackColor = System.Drawing.Color.Transparent
        Me.Label8.ForeColor = System.Drawing.Color.DarkRed
        Me.Label8.Location = New System.Drawing.Point(153, 58)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(29, 12)
        Me.Label8.TabIndex = 61
        Me.Label8.Text = "小类"
        Me.ToolTip1.SetToolTip(Me.Label8, "给你的按键动作起个名字" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "某大类某小类某部分的某某" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & _
                "如:""北京""大类""开心农场""小类""偷菜""部分""锄头""键位" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & _
                """Win7""大类""黑暗帝国""小类""""练级""部分""某某""键位" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "不能留空")
        '
        'Button32
        '
        Me.Button32.Font = New System.Drawing.Font("宋体", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Button32.Location = New System.Drawing.Point(378, 3)
        Me.Button32.Name = "Button32"
        Me.Button32.Size = New System.Drawing.Size(45, 23)
        Me.Button32.TabIndex = 55
        Me.Button32.Text = "修改"
        Me.ToolTip1.SetToolTip(Me.Button32, "修改列表中选中的动作")
        Me.Button32.UseVisualStyleBackColor = True
        '
        'TextBox19
        '
        Me.TextBox19.ForeColor = System.Drawing.Color.DarkRed
        Me.TextBox19.Location = New System.Drawing.Point(37, 55)
        Me.TextBox19.Name = "TextBox19"
        Me.TextBox19.Size = New System.Drawing.Size(35, 21)
        Me.TextBox19.TabIndex = 33
        Me.ToolTip1.SetToolTip(Me.TextBox19, "按键动作所属大类" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "某大类某小类某部分的某某" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & _
                "如:""北京""大类""开心农场""小类""偷菜""部分""锄头""键位" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & _
                """Win7""大类""黑暗帝国""小类""""练级""部分""某某""键位" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & _
                "汉字,英文,可以含有数字和""-_""" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "不能含有"",@#$$*,':;""等字符" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "不能留空")
        '
        'TextBox20
        '
        Me.TextBox20.ForeColor = System.Drawing.Color.DarkRed
        Me.TextBox20.Location = New System.Drawing.Point(101, 55)
        Me.TextBox20.Name = "TextBox20"
        Me.TextBox20.Size = New System.Drawing.Size(52, 21)
        Me.TextBox20.TabIndex = 34
        Me.ToolTip1.SetToolTip(Me.TextBox20, "按键动作所属小类" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "某大类某小类某部分的某某" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & _
                "如:""北京""大类""开心农场""小类""偷菜""部分""锄头""键位" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & _
                """Win7""大类""黑暗帝国""小类""""练级""部分""某某""键位" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "不能留空" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & _
                "汉字,英文,可以含有数字和""-_""" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "不能含有"",@#$$*,':;""等字符")
        '
        'Button33
        '
        Me.Button33.Font = New System.Drawing.Font("宋体", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Button33.Location = New System.Drawing.Point(118, 5)
        Me.Button33.Name = "Button33"
        Me.Button33.Size = New System.Drawing.Size(40, 20)
        Me.Button33.TabIndex = 18
        Me.Button33.Text = "记录"
        Me.ToolTip1.SetToolTip(Me.Button33, "记录鼠标坐标")
        Me.Button33.UseVisualStyleBackColor = True
        '
        'TextBox14
        '
        Me.TextBox14.ForeColor = System.Drawing.Color.DarkRed
        Me.TextBox14.Location = New System.Drawing.Point(236, 78)
        Me.TextBox14.Name = "TextBox14"
        Me.TextBox14.Size = New System.Drawing.Size(24, 21)
        Me.TextBox14.TabIndex = 39
        Me.TextBox14.Text = "0"
        Me.TextBox14.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.ToolTip1.SetToolTip(Me.TextBox14, "模板中第一个按键到最后一个按键为一个周期." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "这里定义每个周期该按键的按键次数.")
        '
        'Label14
        '
        Me.Label14.AutoSize = True
        Me.Label14.BackColor = System.Drawing.Color.Transparent
        Me.Label14.Location = New System.Drawing.Point(4, 9)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(35, 12)
        Me.Label14.TabIndex = 56
        Me.Label14.Text = "坐标:"
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.BackColor = System.Drawing.Color.Transparent
        Me.Label9.ForeColor = System.Drawing.Color.DarkRed
        Me.Label9.Location = New System.Drawing.Point(263, 58)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(29, 12)
        Me.Label9.TabIndex = 62
        Me.Label9.Text = "部分"
        Me.ToolTip1.SetToolTip(Me.Label9, "给你的按键动作起个名字" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "某大类某小类某部分的某某" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & _
                "如:""北京""大类""开心农场""小类""偷菜""部分""锄头""键位" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & _
                """Win7""大类""黑暗帝国""小类""""练级""部分""某某""键位" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "不能留空")
        '
        'Label16
        '
        Me.Label16.AutoSize = True
        Me.Label16.BackColor = System.Drawing.Color.Transparent
        Me.Label16.ForeColor = System.Drawing.Color.DarkRed
        Me.Label16.Location = New System.Drawing.Point(261, 81)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(17, 12)
        Me.Label16.TabIndex = 66
        Me.Label16.Text = "次"
        '
        'Label19
        '
        Me.Label19.AutoSize = True
        Me.Label19.BackColor = System.Drawing.Color.Transparent
        Me.Label19.ForeColor = System.Drawing.Color.DarkRed
        Me.Label19.Location = New System.Drawing.Point(2, 81)
        Me.Label19.Name = "Label19"
        Me.Label19.Size = New System.Drawing.Size(53, 12)
        Me.Label19.TabIndex = 57
        Me.Label19.Text = "间隔时间"
        Me.ToolTip1.SetToolTip(Me.Label19, "到下一个动作的间隔时间")
        '
        'TextBox61
        '
        Me.TextBox61.ForeColor = System.Drawing.Color.DarkRed
        Me.TextBox61.Location = New System.Drawing.Point(55, 78)
        Me.TextBox61.Name = "TextBox61"
        Me.TextBox61.Size = New System.Drawing.Size(28, 21)
        Me.TextBox61.TabIndex = 32
        Me.TextBox61.Text = "10"
        Me.TextBox61.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.ToolTip1.SetToolTip(Me.TextBox61, "到下一个动作的间隔时间")
        '
        'Panel4
        '
        Me.Panel4.Controls.Add(Me.Label23)
        Me.Panel4.Controls.Add(Me.RadioButton22)
        Me.Panel4.Controls.Add(Me.RadioButton21)
        Me.Panel4.Controls.Add(Me.Button34)
        Me.Panel4.Controls.Add(Me.TextBox22)
        Me.Panel4.Controls.Add(Me.TextBox23)
        Me.Panel4.Controls.Add(Me.CheckBox11)
        Me.Panel4.Location = New System.Drawing.Point(0, 27)
        Me.Panel4.Name = "Panel4"
        Me.Panel4.Size = New System.Drawing.Size(434, 28)
        Me.Panel4.TabIndex = 358
        '
        'Label23
        '
        Me.Label23.AutoSize = True
        Me.Label23.BackColor = System.Drawing.Color.Transparent
        Me.Label23.Location = New System.Drawing.Point(366, 7)
        Me.Label23.Name = "Label23"
        Me.Label23.Size = New System.Drawing.Size(65, 12)
        Me.Label23.TabIndex = 357
        Me.Label23.Text = "坐标差距离"
        '
        'RadioButton22
        '
        Me.RadioButton22.AutoSize = True
        Me.RadioButton22.BackColor = System.Drawing.Color.Transparent
        Me.RadioButton22.Location = New System.Drawing.Point(320, 5)
        Me.RadioButton22.Name = "RadioButton22"
        Me.RadioButton22.Size = New System.Drawing.Size(47, 16)
        Me.RadioButton22.TabIndex = 30
        Me.RadioButton22.Text = "水平"
        Me.ToolTip1.SetToolTip(Me.RadioButton22, "勾选此项动作会周期移动该坐标和上面坐标的水平坐标差距离")
        Me.RadioButton22.UseVisualStyleBackColor = False
        '
        'RadioButton21
        '
        Me.RadioButton21.AutoSize = True
        Me.RadioButton21.BackColor = System.Drawing.Color.Transparent
        Me.RadioButton21.Checked = True
        Me.RadioButton21.Location = New System.Drawing.Point(274, 5)
        Me.RadioButton21.Name = "RadioButton21"
        Me.RadioButton21.Size = New System.Drawing.Size(47, 16)
        Me.RadioButton21.TabIndex = 29
        Me.RadioButton21.TabStop = True
        Me.RadioButton21.Text = "垂直"
        Me.ToolTip1.SetToolTip(Me.RadioButton21, "勾选此项动作会周期移动该坐标和上面坐标的垂直坐标差距离")
        Me.RadioButton21.UseVisualStyleBackColor = False
        '
        'Button34
        '
        Me.Button34.Font = New System.Drawing.Font("宋体", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Button34.Location = New System.Drawing.Point(233, 3)
        Me.Button34.Name = "Button34"
        Me.Button34.Size = New System.Drawing.Size(40, 20)
        Me.Button34.TabIndex = 19
        Me.Button34.Text = "记录"
        Me.ToolTip1.SetToolTip(Me.Button34, "勾选此项动作会周期移动该坐标和上面坐标的坐标差距离")
        Me.Button34.UseVisualStyleBackColor = True
        '
        'TextBox22
        '
        Me.TextBox22.Location = New System.Drawing.Point(154, 4)
        Me.TextBox22.Name = "TextBox22"
        Me.TextBox22.Size = New System.Drawing.Size(38, 21)
        Me.TextBox22.TabIndex = 25
        Me.TextBox22.Text = "0"
        Me.ToolTip1.SetToolTip(Me.TextBox22, "勾选此项动作会周期移动该坐标和上面坐标的坐标差距离")
        '
        'TextBox23
        '
        Me.TextBox23.Location = New System.Drawing.Point(193, 4)
        Me.TextBox23.Name = "TextBox23"
        Me.TextBox23.Size = New System.Drawing.Size(38, 21)
        Me.TextBox23.TabIndex = 26
        Me.TextBox23.Text = "0"
        Me.ToolTip1.SetToolTip(Me.TextBox23, "勾选此项动作会周期移动该坐标和上面坐标的坐标差距离")
        '
        'CheckBox11
        '
        Me.CheckBox11.AutoSize = True
        Me.CheckBox11.BackColor = System.Drawing.Color.Transparent
        Me.CheckBox11.Location = New System.Drawing.Point(2, 6)
        Me.CheckBox11.Name = "CheckBox11"
        Me.CheckBox11.Size = New System.Drawing.Size(156, 16)
        Me.CheckBox11.TabIndex = 24
        Me.CheckBox11.Text = "按键位置周期移动同坐标"
        Me.ToolTip1.SetToolTip(Me.CheckBox11, "勾选此项动作会周期移动该坐标和上面坐标的坐标差距离")
        Me.CheckBox11.UseVisualStyleBackColor = False
        '
        'Label34
        '
        Me.Label34.AutoSize = True
        Me.Label34.ForeColor = System.Drawing.Color.DarkRed
        Me.Label34.Location = New System.Drawing.Point(122, 81)
        Me.Label34.Name = "Label34"
        Me.Label34.Size = New System.Drawing.Size(11, 12)
        Me.Label34.TabIndex = 375
        Me.Label34.Text = "1"
        '
        'Label32
        '
        Me.Label32.AutoSize = True
        Me.Label32.ForeColor = System.Drawing.Color.DarkRed
        Me.Label32.Location = New System.Drawing.Point(85, 81)
        Me.Label32.Name = "Label32"
        Me.Label32.Size = New System.Drawing.Size(41, 12)
        Me.Label32.TabIndex = 58
        Me.Label32.Text = "/10秒="
        Me.ToolTip1.SetToolTip(Me.Label32, "到下一个动作的间隔时间")
        '
        'Label15
        '
        Me.Label15.AutoSize = True
        Me.Label15.BackColor = System.Drawing.Color.Transparent
        Me.Label15.ForeColor = System.Drawing.Color.DarkRed
        Me.Label15.Location = New System.Drawing.Point(160, 81)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(77, 12)
        Me.Label15.TabIndex = 65
        Me.Label15.Text = "每个周期按键"
        Me.ToolTip1.SetToolTip(Me.Label15, "模板中第一个按键到最后一个按键为一个周期." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "这里定义每个周期该按键的按键次数.")
        '
        'Panel3
        '
        Me.Panel3.Controls.Add(Me.Label38)
        Me.Panel3.Controls.Add(Me.Label37)
        Me.Panel3.Controls.Add(Me.Label36)
        Me.Panel3.Controls.Add(Me.RadioButton12)
        Me.Panel3.Controls.Add(Me.Label33)
        Me.Panel3.Controls.Add(Me.Label24)
        Me.Panel3.Controls.Add(Me.Label17)
        Me.Panel3.Controls.Add(Me.CheckBox51)
        Me.Panel3.Controls.Add(Me.CheckBox41)
        Me.Panel3.Controls.Add(Me.CheckBox31)
        Me.Panel3.Controls.Add(Me.Button55)
        Me.Panel3.Controls.Add(Me.TextBox53)
        Me.Panel3.Controls.Add(Me.Label25)
        Me.Panel3.Controls.Add(Me.TextBox52)
        Me.Panel3.Controls.Add(Me.TextBox51)
        Me.Panel3.Controls.Add(Me.Button45)
        Me.Panel3.Controls.Add(Me.TextBox43)
        Me.Panel3.Controls.Add(Me.Label20)
        Me.Panel3.Controls.Add(Me.TextBox42)
        Me.Panel3.Controls.Add(Me.TextBox41)
        Me.Panel3.Controls.Add(Me.TextBox25)
        Me.Panel3.Controls.Add(Me.Button35)
        Me.Panel3.Controls.Add(Me.TextBox33)
        Me.Panel3.Controls.Add(Me.Label18)
        Me.Panel3.Controls.Add(Me.TextBox32)
        Me.Panel3.Controls.Add(Me.TextBox31)
        Me.Panel3.Controls.Add(Me.RadioButton11)
        Me.Panel3.Location = New System.Drawing.Point(5, 155)
        Me.Panel3.Name = "Panel3"
        Me.Panel3.Size = New System.Drawing.Size(430, 114)
        Me.Panel3.TabIndex = 345
        '
        'Label38
        '
        Me.Label38.AutoSize = True
        Me.Label38.BackColor = System.Drawing.Color.Transparent
        Me.Label38.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label38.Location = New System.Drawing.Point(7, 72)
        Me.Label38.Name = "Label38"
        Me.Label38.Size = New System.Drawing.Size(17, 12)
        Me.Label38.TabIndex = 372
        Me.Label38.Text = "当"
        '
        'Label37
        '
        Me.Label37.AutoSize = True
        Me.Label37.BackColor = System.Drawing.Color.Transparent
        Me.Label37.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label37.Location = New System.Drawing.Point(7, 25)
        Me.Label37.Name = "Label37"
        Me.Label37.Size = New System.Drawing.Size(17, 12)
        Me.Label37.TabIndex = 371
        Me.Label37.Text = "当"
        '
        'Label36
        '
        Me.Label36.AutoSize = True
        Me.Label36.BackColor = System.Drawing.Color.Transparent
        Me.Label36.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label36.Location = New System.Drawing.Point(7, 48)
        Me.Label36.Name = "Label36"
        Me.Label36.Size = New System.Drawing.Size(17, 12)
        Me.Label36.TabIndex = 370
        Me.Label36.Text = "当"
        '
        'RadioButton12
        '
        Me.RadioButton12.AutoSize = True
        Me.RadioButton12.BackColor = System.Drawing.Color.Transparent
        Me.RadioButton12.ForeColor = System.Drawing.SystemColors.ControlText
        Me.RadioButton12.Location = New System.Drawing.Point(326, 54)
        Me.RadioButton12.Name = "RadioButton12"
        Me.RadioButton12.Size = New System.Drawing.Size(71, 16)
        Me.RadioButton12.TabIndex = 369
        Me.RadioButton12.Text = "同时满足"
        Me.ToolTip1.SetToolTip(Me.RadioButton12, "同时满足所选的激活方式")
        Me.RadioButton12.UseVisualStyleBackColor = False
        '
        'Label33
        '
        Me.Label33.AutoSize = True
        Me.Label33.BackColor = System.Drawing.Color.Transparent
        Me.Label33.ForeColor = System.Drawing.SystemColors.HotTrack
        Me.Label33.Location = New System.Drawing.Point(271, 7)
        Me.Label33.Name = "Label33"
        Me.Label33.Size = New System.Drawing.Size(41, 12)
        Me.Label33.TabIndex = 68
        Me.Label33.Text = "颜色框"
        '
        'Label24
        '
        Me.Label24.AutoSize = True
        Me.Label24.BackColor = System.Drawing.Color.Transparent
        Me.Label24.ForeColor = System.Drawing.SystemColors.HotTrack
        Me.Label24.Location = New System.Drawing.Point(116, 93)
        Me.Label24.Name = "Label24"
        Me.Label24.Size = New System.Drawing.Size(221, 12)
        Me.Label24.TabIndex = 69
        Me.Label24.Text = "在颜色框上点击鼠标左键也可以记录颜色"
        '
        'Label17
        '
        Me.Label17.AutoSize = True
        Me.Label17.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label17.Location = New System.Drawing.Point(4, 5)
        Me.Label17.Name = "Label17"
        Me.Label17.Size = New System.Drawing.Size(245, 12)
        Me.Label17.TabIndex = 333
        Me.Label17.Text = "按键激活方式(鼠标动作按照选择的方式激活)"
        '
        'CheckBox51
        '
        Me.CheckBox51.AutoSize = True
        Me.CheckBox51.BackColor = System.Drawing.Color.Transparent
        Me.CheckBox51.ForeColor = System.Drawing.SystemColors.ControlText
        Me.CheckBox51.Location = New System.Drawing.Point(31, 70)
        Me.CheckBox51.Name = "CheckBox51"
        Me.CheckBox51.Size = New System.Drawing.Size(15, 14)
        Me.CheckBox51.TabIndex = 44
        Me.ToolTip1.SetToolTip(Me.CheckBox51, "选中的位置生效")
        Me.CheckBox51.UseVisualStyleBackColor = False
        '
        'CheckBox41
        '
        Me.CheckBox41.AutoSize = True
        Me.CheckBox41.BackColor = System.Drawing.Color.Transparent
        Me.CheckBox41.ForeColor = System.Drawing.SystemColors.ControlText
        Me.CheckBox41.Location = New System.Drawing.Point(31, 48)
        Me.CheckBox41.Name = "CheckBox41"
        Me.CheckBox41.Size = New System.Drawing.Size(15, 14)
        Me.CheckBox41.TabIndex = 43
        Me.ToolTip1.SetToolTip(Me.CheckBox41, "选中的位置生效")
        Me.CheckBox41.UseVisualStyleBackColor = False
        '
        'CheckBox31
        '
        Me.CheckBox31.AutoSize = True
        Me.CheckBox31.BackColor = System.Drawing.Color.Transparent
        Me.CheckBox31.ForeColor = System.Drawing.SystemColors.ControlText
        Me.CheckBox31.Location = New System.Drawing.Point(31, 25)
        Me.CheckBox31.Name = "CheckBox31"
        Me.CheckBox31.Size = New System.Drawing.Size(15, 14)
        Me.CheckBox31.TabIndex = 42
        Me.ToolTip1.SetToolTip(Me.CheckBox31, "选中的位置生效")
        Me.CheckBox31.UseVisualStyleBackColor = False
        '
        'Button55
        '
        Me.Button55.Font = New System.Drawing.Font("宋体", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Button55.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Button55.Location = New System.Drawing.Point(127, 68)
        Me.Button55.Name = "Button55"
        Me.Button55.Size = New System.Drawing.Size(40, 20)
        Me.Button55.TabIndex = 22
        Me.Button55.Text = "记录"
        Me.ToolTip1.SetToolTip(Me.Button55, "记录鼠标坐标和颜色")
        Me.Button55.UseVisualStyleBackColor = True
        '
        'TextBox53
        '
        Me.TextBox53.ForeColor = System.Drawing.SystemColors.ControlText
        Me.TextBox53.Location = New System.Drawing.Point(268, 69)
        Me.TextBox53.Name = "TextBox53"
        Me.TextBox53.Size = New System.Drawing.Size(50, 21)
        Me.TextBox53.TabIndex = 53
        '
        'Label25
        '
        Me.Label25.AutoSize = True
        Me.Label25.BackColor = System.Drawing.Color.Transparent
        Me.Label25.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label25.Location = New System.Drawing.Point(167, 72)
        Me.Label25.Name = "Label25"
        Me.Label25.Size = New System.Drawing.Size(95, 12)
        Me.Label25.TabIndex = 368
        Me.Label25.Text = "的位置 颜色变为"
        '
        'TextBox52
        '
        Me.TextBox52.ForeColor = System.Drawing.SystemColors.ControlText
        Me.TextBox52.Location = New System.Drawing.Point(87, 69)
        Me.TextBox52.Name = "TextBox52"
        Me.TextBox52.Size = New System.Drawing.Size(38, 21)
        Me.TextBox52.TabIndex = 52
        Me.TextBox52.Text = "0"
        Me.ToolTip1.SetToolTip(Me.TextBox52, "选中的位置生效")
        '
        'TextBox51
        '
        Me.TextBox51.ForeColor = System.Drawing.SystemColors.ControlText
        Me.TextBox51.Location = New System.Drawing.Point(46, 69)
        Me.TextBox51.Name = "TextBox51"
        Me.TextBox51.Size = New System.Drawing.Size(38, 21)
        Me.TextBox51.TabIndex = 51
        Me.TextBox51.Text = "0"
        Me.ToolTip1.SetToolTip(Me.TextBox51, "选中的位置生效")
        '
        'Button45
        '
        Me.Button45.Font = New System.Drawing.Font("宋体", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Button45.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Button45.Location = New System.Drawing.Point(127, 44)
        Me.Button45.Name = "Button45"
        Me.Button45.Size = New System.Drawing.Size(40, 20)
        Me.Button45.TabIndex = 21
        Me.Button45.Text = "记录"
        Me.ToolTip1.SetToolTip(Me.Button45, "记录鼠标坐标和颜色")
        Me.Button45.UseVisualStyleBackColor = True
        '
        'TextBox43
        '
        Me.TextBox43.ForeColor = System.Drawing.SystemColors.ControlText
        Me.TextBox43.Location = New System.Drawing.Point(268, 45)
        Me.TextBox43.Name = "TextBox43"
        Me.TextBox43.Size = New System.Drawing.Size(50, 21)
        Me.TextBox43.TabIndex = 50
        '
        'Label20
        '
        Me.Label20.AutoSize = True
        Me.Label20.BackColor = System.Drawing.Color.Transparent
        Me.Label20.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label20.Location = New System.Drawing.Point(166, 48)
        Me.Label20.Name = "Label20"
        Me.Label20.Size = New System.Drawing.Size(95, 12)
        Me.Label20.TabIndex = 363
        Me.Label20.Text = "的位置 颜色变为"
        '
        'TextBox42
        '
        Me.TextBox42.ForeColor = System.Drawing.SystemColors.ControlText
        Me.TextBox42.Location = New System.Drawing.Point(87, 45)
        Me.TextBox42.Name = "TextBox42"
        Me.TextBox42.Size = New System.Drawing.Size(38, 21)
        Me.TextBox42.TabIndex = 49
        Me.TextBox42.Text = "0"
        Me.ToolTip1.SetToolTip(Me.TextBox42, "选中的位置生效")
        '
        'TextBox41
        '
        Me.TextBox41.ForeColor = System.Drawing.SystemColors.ControlText
        Me.TextBox41.Location = New System.Drawing.Point(46, 45)
        Me.TextBox41.Name = "TextBox41"
        Me.TextBox41.Size = New System.Drawing.Size(38, 21)
        Me.TextBox41.TabIndex = 48
        Me.TextBox41.Text = "0"
        Me.ToolTip1.SetToolTip(Me.TextBox41, "选中的位置生效")
        '
        'TextBox25
        '
        Me.TextBox25.Location = New System.Drawing.Point(452, 20)
        Me.TextBox25.Name = "TextBox25"
        Me.TextBox25.Size = New System.Drawing.Size(10, 21)
        Me.TextBox25.TabIndex = 360
        '
        'Button35
        '
        Me.Button35.Font = New System.Drawing.Font("宋体", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Button35.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Button35.Location = New System.Drawing.Point(127, 21)
        Me.Button35.Name = "Button35"
        Me.Button35.Size = New System.Drawing.Size(40, 20)
        Me.Button35.TabIndex = 20
        Me.Button35.Text = "记录"
        Me.ToolTip1.SetToolTip(Me.Button35, "记录鼠标坐标和颜色")
        Me.Button35.UseVisualStyleBackColor = True
        '
        'TextBox33
        '
        Me.TextBox33.ForeColor = System.Drawing.SystemColors.ControlText
        Me.TextBox33.Location = New System.Drawing.Point(268, 22)
        Me.TextBox33.Name = "TextBox33"
        Me.TextBox33.Size = New System.Drawing.Size(50, 21)
        Me.TextBox33.TabIndex = 47
        '
        'Label18
        '
        Me.Label18.AutoSize = True
        Me.Label18.BackColor = System.Drawing.Color.Transparent
        Me.Label18.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label18.Location = New System.Drawing.Point(167, 25)
        Me.Label18.Name = "Label18"
        Me.Label18.Size = New System.Drawing.Size(95, 12)
        Me.Label18.TabIndex = 338
        Me.Label18.Text = "的位置 颜色变为"
        '
        'TextBox32
        '
        Me.TextBox32.ForeColor = System.Drawing.SystemColors.ControlText
        Me.TextBox32.Location = New System.Drawing.Point(87, 22)
        Me.TextBox32.Name = "TextBox32"
        Me.TextBox32.Size = New System.Drawing.Size(38, 21)
        Me.TextBox32.TabIndex = 46
        Me.TextBox32.Text = "0"
        Me.ToolTip1.SetToolTip(Me.TextBox32, "选中的位置生效")
        '
        'TextBox31
        '
        Me.TextBox31.ForeColor = System.Drawing.SystemColors.ControlText
        Me.TextBox31.Location = New System.Drawing.Point(46, 22)
        Me.TextBox31.Name = "TextBox31"
        Me.TextBox31.Size = New System.Drawing.Size(38, 21)
        Me.TextBox31.TabIndex = 45
        Me.TextBox31.Text = "0"
        Me.ToolTip1.SetToolTip(Me.TextBox31, "选中的位置生效")
        '
        'RadioButton11
        '
        Me.RadioButton11.AutoSize = True
        Me.RadioButton11.BackColor = System.Drawing.Color.Transparent
        Me.RadioButton11.Checked = True
        Me.RadioButton11.ForeColor = System.Drawing.SystemColors.ControlText
        Me.RadioButton11.Location = New System.Drawing.Point(325, 32)
        Me.RadioButton11.Name = "RadioButton11"
        Me.RadioButton11.Size = New System.Drawing.Size(71, 16)
        Me.RadioButton11.TabIndex = 41
        Me.RadioButton11.TabStop = True
        Me.RadioButton11.Text = "任一满足"
        Me.ToolTip1.SetToolTip(Me.RadioButton11, "任一满足所选的激活方式")
        Me.RadioButton11.UseVisualStyleBackColor = False
        '
        'RadioButton13
        '
        Me.RadioButton13.AutoSize = True
        Me.RadioButton13.BackColor = System.Drawing.Color.Transparent
        Me.RadioButton13.Checked = True
        Me.RadioButton13.Location = New System.Drawing.Point(8, 334)
        Me.RadioButton13.Name = "RadioButton13"
        Me.RadioButton13.Size = New System.Drawing.Size(83, 16)
        Me.RadioButton13.TabIndex = 341
        Me.RadioButton13.TabStop = True
        Me.RadioButton13.Text = "当颜色满足"
        Me.RadioButton13.UseVisualStyleBackColor = False
        '
        'ListBox3
        '
        Me.ListBox3.FormattingEnabled = True
        Me.ListBox3.ItemHeight = 12
        Me.ListBox3.Location = New System.Drawing.Point(1, 38)
        Me.ListBox3.Name = "ListBox3"
        Me.ListBox3.Size = New System.Drawing.Size(190, 100)
        Me.ListBox3.TabIndex = 10
        Me.ToolTip1.SetToolTip(Me.ListBox3, "模板中包括的按键动作的键位列表" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "会根据该列表列出中的动作" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "按照编排顺序依次查询并按键")
        '
        'ComboBox101
        '
        Me.ComboBox101.FormattingEnabled = True
        Me.ComboBox101.Location = New System.Drawing.Point(95, 51)
        Me.ComboBox101.Name = "ComboBox101"
        Me.ComboBox101.Size = New System.Drawing.Size(54, 20)
        Me.ComboBox101.TabIndex = 328
        '
        'ListBox4
        '
        Me.ListBox4.FormattingEnabled = True
        Me.ListBox4.ItemHeight = 12
        Me.ListBox4.Location = New System.Drawing.Point(239, 26)
        Me.ListBox4.Name = "ListBox4"
        Me.ListBox4.Size = New System.Drawing.Size(199, 112)
        Me.ListBox4.TabIndex = 12
        Me.ToolTip1.SetToolTip(Me.ListBox4, "全部可用的动作列表")
        '
        'Button22
        '
        Me.Button22.Font = New System.Drawing.Font("宋体", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Button22.Location = New System.Drawing.Point(191, 65)
        Me.Button22.Name = "Button22"
        Me.Button22.Size = New System.Drawing.Size(48, 23)
        Me.Button22.TabIndex = 14
        Me.Button22.Text = "去除>"
        Me.ToolTip1.SetToolTip(Me.Button22, "从模板列表中去除选中的动作" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "按保存方可生效")
        Me.Button22.UseVisualStyleBackColor = True
        '
        'Button21
        '
        Me.Button21.Font = New System.Drawing.Font("宋体", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Button21.Location = New System.Drawing.Point(191, 37)
        Me.Button21.Name = "Button21"
        Me.Button21.Size = New System.Drawing.Size(48, 23)
        Me.Button21.TabIndex = 13
        Me.Button21.Text = "<添加"
        Me.ToolTip1.SetToolTip(Me.Button21, "把右侧列表选中的动作添加到左侧的模板" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "按保存方可生效")
        Me.Button21.UseVisualStyleBackColor = True
        '
        'Button23
        '
        Me.Button23.Font = New System.Drawing.Font("宋体", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Button23.Location = New System.Drawing.Point(191, 113)
        Me.Button23.Name = "Button23"
        Me.Button23.Size = New System.Drawing.Size(48, 23)
        Me.Button23.TabIndex = 15
        Me.Button23.Text = "保存"
        Me.Button23.UseVisualStyleBackColor = True
        '
        'Panel2
        '
        Me.Panel2.Controls.Add(Me.ComboBox403)
        Me.Panel2.Controls.Add(Me.TextBox301)
        Me.Panel2.Controls.Add(Me.Button24)
        Me.Panel2.Controls.Add(Me.Label3)
        Me.Panel2.Controls.Add(Me.Label2)
        Me.Panel2.Controls.Add(Me.Button23)
        Me.Panel2.Controls.Add(Me.ListBox4)
        Me.Panel2.Controls.Add(Me.ListBox3)
        Me.Panel2.Controls.Add(Me.Button21)
        Me.Panel2.Controls.Add(Me.Button22)
        Me.Panel2.Controls.Add(Me.Label112)
        Me.Panel2.Location = New System.Drawing.Point(0, 13)
        Me.Panel2.Name = "Panel2"
        Me.Panel2.Size = New System.Drawing.Size(440, 140)
        Me.Panel2.TabIndex = 331
        '
        'ComboBox403
        '
        Me.ComboBox403.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBox403.Font = New System.Drawing.Font("宋体", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.ComboBox403.ForeColor = System.Drawing.Color.DarkRed
        Me.ComboBox403.FormattingEnabled = True
        Me.ComboBox403.Items.AddRange(New Object() {"最新", "名称", "小类", "大类", "地区"})
        Me.ComboBox403.Location = New System.Drawing.Point(343, 2)
        Me.ComboBox403.Name = "ComboBox403"
        Me.ComboBox403.Size = New System.Drawing.Size(52, 20)
        Me.ComboBox403.TabIndex = 376
        Me.ToolTip1.SetToolTip(Me.ComboBox403, "排序方式")
        '
        'TextBox301
        '
        Me.TextBox301.Location = New System.Drawing.Point(3, 3)
        Me.TextBox301.Name = "TextBox301"
        Me.TextBox301.Size = New System.Drawing.Size(147, 21)
        Me.TextBox301.TabIndex = 9
        Me.ToolTip1.SetToolTip(Me.TextBox301, "模板的名称" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "模板命名规则:某大类某小类某某模板" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & _
                "如:""北京""大类""开心农场""小类""偷菜""部分" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "汉字,英文,可以含有数字和""-_""" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & _
                "不能含有"",@#$$*,':;""等字符")
        '
        'Button24
        '
        Me.Button24.Font = New System.Drawing.Font("宋体", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Button24.ForeColor = System.Drawing.Color.Red
        Me.Button24.Location = New System.Drawing.Point(397, 2)
        Me.Button24.Name = "Button24"
        Me.Button24.Size = New System.Drawing.Size(40, 20)
        Me.Button24.TabIndex = 16
        Me.Button24.Text = "删除"
        Me.ToolTip1.SetToolTip(Me.Button24, "从下面列表中删除" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "谨慎使用,删除后无法恢复")
        Me.Button24.UseVisualStyleBackColor = True
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Location = New System.Drawing.Point(264, 6)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(77, 12)
        Me.Label3.TabIndex = 333
        Me.Label3.Text = "全部可用动作"
        Me.ToolTip1.SetToolTip(Me.Label3, "全部可用的动作列表")
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(22, 25)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(125, 12)
        Me.Label2.TabIndex = 332
        Me.Label2.Text = "每个周期使用以下动作"
        Me.ToolTip1.SetToolTip(Me.Label2, "模板中包括的按键动作的键位列表")
        '
        'Label112
        '
        Me.Label112.AutoSize = True
        Me.Label112.BackColor = System.Drawing.Color.Transparent
        Me.Label112.Font = New System.Drawing.Font("宋体", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label112.ForeColor = System.Drawing.Color.Red
        Me.Label112.Location = New System.Drawing.Point(149, 6)
        Me.Label112.Name = "Label112"
        Me.Label112.Size = New System.Drawing.Size(110, 12)
        Me.Label112.TabIndex = 373
        Me.Label112.Text = "<<在这里输入名称"
        '
        'ComboBox104
        '
        Me.ComboBox104.FormattingEnabled = True
        Me.ComboBox104.Location = New System.Drawing.Point(192, 33)
        Me.ComboBox104.Name = "ComboBox104"
        Me.ComboBox104.Size = New System.Drawing.Size(39, 20)
        Me.ComboBox104.TabIndex = 334
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Location = New System.Drawing.Point(190, 19)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(41, 12)
        Me.Label4.TabIndex = 344
        Me.Label4.Text = "模板ID"
        '
        'ListBox301
        '
        Me.ListBox301.FormattingEnabled = True
        Me.ListBox301.ItemHeight = 12
        Me.ListBox301.Location = New System.Drawing.Point(0, 152)
        Me.ListBox301.Name = "ListBox301"
        Me.ListBox301.Size = New System.Drawing.Size(128, 40)
        Me.ListBox301.TabIndex = 334
        '
        'GroupBox3
        '
        Me.GroupBox3.Controls.Add(Me.RadioButton14)
        Me.GroupBox3.Controls.Add(Me.ComboBox401)
        Me.GroupBox3.Controls.Add(Me.ComboBox402)
        Me.GroupBox3.Controls.Add(Me.ComboBox106)
        Me.GroupBox3.Controls.Add(Me.Label105)
        Me.GroupBox3.Controls.Add(Me.RadioButton13)
        Me.GroupBox3.Controls.Add(Me.ComboBox105)
        Me.GroupBox3.Controls.Add(Me.ListBox402)
        Me.GroupBox3.Controls.Add(Me.Label5)
        Me.GroupBox3.Controls.Add(Me.Label104)
        Me.GroupBox3.Controls.Add(Me.Label1)
        Me.GroupBox3.Controls.Add(Me.ListBox105)
        Me.GroupBox3.Controls.Add(Me.Label103)
        Me.GroupBox3.Controls.Add(Me.ListBox401)
        Me.GroupBox3.Controls.Add(Me.Label102)
        Me.GroupBox3.Controls.Add(Me.ListBox301)
        Me.GroupBox3.Controls.Add(Me.Label101)
        Me.GroupBox3.Controls.Add(Me.ComboBox104)
        Me.GroupBox3.Controls.Add(Me.ComboBox101)
        Me.GroupBox3.Controls.Add(Me.Label4)
        Me.GroupBox3.Location = New System.Drawing.Point(480, 16)
        Me.GroupBox3.Name = "GroupBox3"
        Me.GroupBox3.Size = New System.Drawing.Size(251, 415)
        Me.GroupBox3.TabIndex = 300
        Me.GroupBox3.TabStop = False
        Me.GroupBox3.Text = "隐藏数据"
        '
        'RadioButton14
        '
        Me.RadioButton14.AutoSize = True
        Me.RadioButton14.BackColor = System.Drawing.Color.Transparent
        Me.RadioButton14.Location = New System.Drawing.Point(8, 353)
        Me.RadioButton14.Name = "RadioButton14"
        Me.RadioButton14.Size = New System.Drawing.Size(83, 16)
        Me.RadioButton14.TabIndex = 355
        Me.RadioButton14.Text = "当时间满足"
        Me.RadioButton14.UseVisualStyleBackColor = False
        '
        'ComboBox401
        '
        Me.ComboBox401.FormattingEnabled = True
        Me.ComboBox401.Location = New System.Drawing.Point(0, 302)
        Me.ComboBox401.Name = "ComboBox401"
        Me.ComboBox401.Size = New System.Drawing.Size(128, 20)
        Me.ComboBox401.TabIndex = 354
        '
        'ComboBox402
        '
        Me.ComboBox402.FormattingEnabled = True
        Me.ComboBox402.Location = New System.Drawing.Point(0, 278)
        Me.ComboBox402.Name = "ComboBox402"
        Me.ComboBox402.Size = New System.Drawing.Size(128, 20)
        Me.ComboBox402.TabIndex = 353
        '
        'ComboBox106
        '
        Me.ComboBox106.FormattingEnabled = True
        Me.ComboBox106.Location = New System.Drawing.Point(0, 83)
        Me.ComboBox106.Name = "ComboBox106"
        Me.ComboBox106.Size = New System.Drawing.Size(90, 20)
        Me.ComboBox106.TabIndex = 343
        '
        'Label105
        '
        Me.Label105.AutoSize = True
        Me.Label105.Location = New System.Drawing.Point(157, 10)
        Me.Label105.Name = "Label105"
        Me.Label105.Size = New System.Drawing.Size(29, 24)
        Me.Label105.TabIndex = 352
        Me.Label105.Text = "模板" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "序号"
        '
        'ComboBox105
        '
        Me.ComboBox105.FormattingEnabled = True
        Me.ComboBox105.Location = New System.Drawing.Point(156, 33)
        Me.ComboBox105.Name = "ComboBox105"
        Me.ComboBox105.Size = New System.Drawing.Size(39, 20)
        Me.ComboBox105.TabIndex = 351
        '
        'ListBox402
        '
        Me.ListBox402.FormattingEnabled = True
        Me.ListBox402.ItemHeight = 12
        Me.ListBox402.Location = New System.Drawing.Point(0, 236)
        Me.ListBox402.Name = "ListBox402"
        Me.ListBox402.Size = New System.Drawing.Size(128, 40)
        Me.ListBox402.TabIndex = 350
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Location = New System.Drawing.Point(192, 65)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(41, 12)
        Me.Label5.TabIndex = 349
        Me.Label5.Text = "模板ID"
        '
        'Label104
        '
        Me.Label104.AutoSize = True
        Me.Label104.Location = New System.Drawing.Point(192, 53)
        Me.Label104.Name = "Label104"
        Me.Label104.Size = New System.Drawing.Size(41, 12)
        Me.Label104.TabIndex = 348
        Me.Label104.Text = "模板ID"
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(99, 17)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(29, 36)
        Me.Label1.TabIndex = 347
        Me.Label1.Text = "模板" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "的按" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "键ID"
        '
        'ListBox105
        '
        Me.ListBox105.FormattingEnabled = True
        Me.ListBox105.ItemHeight = 12
        Me.ListBox105.Location = New System.Drawing.Point(0, 106)
        Me.ListBox105.Name = "ListBox105"
        Me.ListBox105.Size = New System.Drawing.Size(90, 40)
        Me.ListBox105.TabIndex = 338
        '
        'Label103
        '
        Me.Label103.AutoSize = True
        Me.Label103.Location = New System.Drawing.Point(96, 74)
        Me.Label103.Name = "Label103"
        Me.Label103.Size = New System.Drawing.Size(53, 12)
        Me.Label103.TabIndex = 337
        Me.Label103.Text = "ClicksID"
        '
        'ListBox401
        '
        Me.ListBox401.FormattingEnabled = True
        Me.ListBox401.ItemHeight = 12
        Me.ListBox401.Location = New System.Drawing.Point(0, 195)
        Me.ListBox401.Name = "ListBox401"
        Me.ListBox401.Size = New System.Drawing.Size(128, 40)
        Me.ListBox401.TabIndex = 336
        '
        'Label102
        '
        Me.Label102.AutoSize = True
        Me.Label102.Location = New System.Drawing.Point(6, 33)
        Me.Label102.Name = "Label102"
        Me.Label102.Size = New System.Drawing.Size(71, 12)
        Me.Label102.TabIndex = 335
        Me.Label102.Text = "模板的class"
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.Panel2)
        Me.GroupBox1.Location = New System.Drawing.Point(0, 58)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(440, 157)
        Me.GroupBox1.TabIndex = 2
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "模板配置"
        '
        'ComboBox1
        '
        Me.ComboBox1.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBox1.FormattingEnabled = True
        Me.ComboBox1.Location = New System.Drawing.Point(150, 30)
        Me.ComboBox1.Name = "ComboBox1"
        Me.ComboBox1.Size = New System.Drawing.Size(163, 20)
        Me.ComboBox1.TabIndex = 6
        Me.ToolTip1.SetToolTip(Me.ComboBox1, "模板的全名")
        '
        'Button11
        '
        Me.Button11.Font = New System.Drawing.Font("宋体", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Button11.ForeColor = System.Drawing.Color.Blue
        Me.Button11.Location = New System.Drawing.Point(359, 9)
        Me.Button11.Name = "Button11"
        Me.Button11.Size = New System.Drawing.Size(38, 20)
        Me.Button11.TabIndex = 7
        Me.Button11.Text = "新建"
        Me.ToolTip1.SetToolTip(Me.Button11, "新建一个模板" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "模板名称可以是汉字,英文,可以含有数字和""-_""" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & _
                "不能含有"",@#$$*,':;""等字符")
        Me.Button11.UseVisualStyleBackColor = True
        '
        'ComboBox102
        '
        Me.ComboBox102.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBox102.FormattingEnabled = True
        Me.ComboBox102.Location = New System.Drawing.Point(4, 30)
        Me.ComboBox102.Name = "ComboBox102"
        Me.ComboBox102.Size = New System.Drawing.Size(58, 20)
        Me.ComboBox102.TabIndex = 4
        Me.ToolTip1.SetToolTip(Me.ComboBox102, "模板大类" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "可以是城市,地区,国家,操作系统名,软件名等" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & _
                "模板命名规则:某大类某小类某某模板" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & _
                "如:""北京""大类""开心农场""小类""偷菜""部分")
        '
        'ComboBox103
        '
        Me.ComboBox103.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBox103.FormattingEnabled = True
        Me.ComboBox103.Location = New System.Drawing.Point(66, 30)
        Me.ComboBox103.Name = "ComboBox103"
        Me.ComboBox103.Size = New System.Drawing.Size(80, 20)
        Me.ComboBox103.TabIndex = 5
        Me.ToolTip1.SetToolTip(Me.ComboBox103, "模板小类" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "可以是操作系统名,软件名等" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & _
                "模板命名规则:某大类某小类某某模板" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & _
                "如:""北京""大类""开心农场""小类""偷菜""部分")
        '
        'Button12
        '
        Me.Button12.Font = New System.Drawing.Font("宋体", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Button12.Location = New System.Drawing.Point(399, 9)
        Me.Button12.Name = "Button12"
        Me.Button12.Size = New System.Drawing.Size(38, 20)
        Me.Button12.TabIndex = 8
        Me.Button12.Text = "应用"
        Me.ToolTip1.SetToolTip(Me.Button12, "使用选中的模板")
        Me.Button12.UseVisualStyleBackColor = True
        '
        'Label111
        '
        Me.Label111.AutoSize = True
        Me.Label111.Location = New System.Drawing.Point(12, 15)
        Me.Label111.Name = "Label111"
        Me.Label111.Size = New System.Drawing.Size(29, 12)
        Me.Label111.TabIndex = 101
        Me.Label111.Text = "大类"
        '
        'Label26
        '
        Me.Label26.AutoSize = True
        Me.Label26.Location = New System.Drawing.Point(72, 15)
        Me.Label26.Name = "Label26"
        Me.Label26.Size = New System.Drawing.Size(29, 12)
        Me.Label26.TabIndex = 102
        Me.Label26.Text = "小类"
        '
        'Label27
        '
        Me.Label27.AutoSize = True
        Me.Label27.Location = New System.Drawing.Point(148, 15)
        Me.Label27.Name = "Label27"
        Me.Label27.Size = New System.Drawing.Size(101, 12)
        Me.Label27.TabIndex = 103
        Me.Label27.Text = "当前使用模板名称"
        '
        'GroupBox4
        '
        Me.GroupBox4.Controls.Add(Me.Button14)
        Me.GroupBox4.Controls.Add(Me.Button13)
        Me.GroupBox4.Controls.Add(Me.Label27)
        Me.GroupBox4.Controls.Add(Me.Label26)
        Me.GroupBox4.Controls.Add(Me.Label111)
        Me.GroupBox4.Controls.Add(Me.Button12)
        Me.GroupBox4.Controls.Add(Me.ComboBox103)
        Me.GroupBox4.Controls.Add(Me.ComboBox102)
        Me.GroupBox4.Controls.Add(Me.Button11)
        Me.GroupBox4.Controls.Add(Me.ComboBox1)
        Me.GroupBox4.Location = New System.Drawing.Point(0, 3)
        Me.GroupBox4.Name = "GroupBox4"
        Me.GroupBox4.Size = New System.Drawing.Size(440, 54)
        Me.GroupBox4.TabIndex = 1
        Me.GroupBox4.TabStop = False
        Me.GroupBox4.Text = "可用模板"
        '
        'Button14
        '
        Me.Button14.Font = New System.Drawing.Font("宋体", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Button14.ForeColor = System.Drawing.Color.Blue
        Me.Button14.Location = New System.Drawing.Point(359, 29)
        Me.Button14.Name = "Button14"
        Me.Button14.Size = New System.Drawing.Size(78, 20)
        Me.Button14.TabIndex = 105
        Me.Button14.Text = "生成文件"
        Me.ToolTip1.SetToolTip(Me.Button14, "生成本地模板文件给普通版用户使用")
        Me.Button14.UseVisualStyleBackColor = True
        '
        'Button13
        '
        Me.Button13.Font = New System.Drawing.Font("宋体", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Button13.ForeColor = System.Drawing.Color.Red
        Me.Button13.Location = New System.Drawing.Point(318, 29)
        Me.Button13.Name = "Button13"
        Me.Button13.Size = New System.Drawing.Size(38, 20)
        Me.Button13.TabIndex = 104
        Me.Button13.Text = "删除"
        Me.ToolTip1.SetToolTip(Me.Button13, "删除选中的模板" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "删除后不可恢复")
        Me.Button13.UseVisualStyleBackColor = True
        '
        'ProSetup
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(440, 488)
        Me.Controls.Add(Me.GroupBox2)
        Me.Controls.Add(Me.GroupBox1)
        Me.Controls.Add(Me.GroupBox4)
        Me.Controls.Add(Me.GroupBox3)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.Fixed3D
        Me.HelpButton = True
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.Name = "ProSetup"
        Me.Text = "按键设置 专业版"
        Me.GroupBox2.ResumeLayout(False)
        Me.GroupBox2.PerformLayout()
        Me.Panel5.ResumeLayout(False)
        Me.Panel5.PerformLayout()
        Me.Panel4.ResumeLayout(False)
        Me.Panel4.PerformLayout()
        Me.Panel3.ResumeLayout(False)
        Me.Panel3.PerformLayout()
        Me.Panel2.ResumeLayout(False)
        Me.Panel2.PerformLayout()
        Me.GroupBox3.ResumeLayout(False)
        Me.GroupBox3.PerformLayout()
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox4.ResumeLayout(False)
        Me.GroupBox4.PerformLayout()
        Me.ResumeLayout(False)

    End Sub
End Class
