<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Frm_Calibrate_DateTime
    Inherits System.Windows.Forms.Form

    'Form 重写 Dispose，以清理组件列表。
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

    'Windows 窗体设计器所必需的
    Private components As System.ComponentModel.IContainer

    '注意: 以下过程是 Windows 窗体设计器所必需的
    '可以使用 Windows 窗体设计器修改它。
    '不要使用代码编辑器修改它。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container
        Me.Panel1 = New System.Windows.Forms.Panel
        Me.GroupBox2 = New System.Windows.Forms.GroupBox
        Me.ComboBox1 = New System.Windows.Forms.ComboBox
        Me.Button15 = New System.Windows.Forms.Button
        Me.Button16 = New System.Windows.Forms.Button
        Me.ComboBox3 = New System.Windows.Forms.ComboBox
        Me.Label19 = New System.Windows.Forms.Label
        Me.Label20 = New System.Windows.Forms.Label
        Me.Label21 = New System.Windows.Forms.Label
        Me.Label24 = New System.Windows.Forms.Label
        Me.Groupbox11 = New System.Windows.Forms.GroupBox
        Me.Groupbox12 = New System.Windows.Forms.GroupBox
        Me.DateTimePicker1 = New System.Windows.Forms.DateTimePicker
        Me.DateTimePicker2 = New System.Windows.Forms.DateTimePicker
        Me.TimeSet_Command = New System.Windows.Forms.Button
        Me.LblC_11 = New System.Windows.Forms.Label
        Me.LblC_12 = New System.Windows.Forms.Label
        Me._Frame2_89 = New System.Windows.Forms.GroupBox
        Me.PCTime_Command = New System.Windows.Forms.Button
        Me.Groupbox13 = New System.Windows.Forms.GroupBox
        Me.LblC_13 = New System.Windows.Forms.Label
        Me.LblV_11 = New System.Windows.Forms.Label
        Me.LblC_14 = New System.Windows.Forms.Label
        Me.LblV_12 = New System.Windows.Forms.Label
        Me.Groupbox21 = New System.Windows.Forms.GroupBox
        Me.GroupBox22 = New System.Windows.Forms.GroupBox
        Me.LblC_21 = New System.Windows.Forms.Label
        Me.LblC_22 = New System.Windows.Forms.Label
        Me.NumericUpDown5 = New System.Windows.Forms.NumericUpDown
        Me.RuntimeSet_Command = New System.Windows.Forms.Button
        Me.NumericUpDown6 = New System.Windows.Forms.NumericUpDown
        Me.GroupBox23 = New System.Windows.Forms.GroupBox
        Me.LblV_21 = New System.Windows.Forms.Label
        Me.LblC_24 = New System.Windows.Forms.Label
        Me.Timer1 = New System.Windows.Forms.Timer(Me.components)
        Me.Panel1.SuspendLayout()
        Me.GroupBox2.SuspendLayout()
        Me.Groupbox11.SuspendLayout()
        Me.Groupbox12.SuspendLayout()
        Me._Frame2_89.SuspendLayout()
        Me.Groupbox13.SuspendLayout()
        Me.Groupbox21.SuspendLayout()
        Me.GroupBox22.SuspendLayout()
        CType(Me.NumericUpDown5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown6, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox23.SuspendLayout()
        Me.SuspendLayout()
        '
        'Panel1
        '
        Me.Panel1.Anchor = System.Windows.Forms.AnchorStyles.Top
        Me.Panel1.Controls.Add(Me.GroupBox2)
        Me.Panel1.Controls.Add(Me.Groupbox11)
        Me.Panel1.Controls.Add(Me.Groupbox21)
        Me.Panel1.Location = New System.Drawing.Point(45, 3)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(615, 435)
        Me.Panel1.TabIndex = 161
        '
        'GroupBox2
        '
        Me.GroupBox2.Controls.Add(Me.ComboBox1)
        Me.GroupBox2.Controls.Add(Me.Button15)
        Me.GroupBox2.Controls.Add(Me.Button16)
        Me.GroupBox2.Controls.Add(Me.ComboBox3)
        Me.GroupBox2.Controls.Add(Me.Label19)
        Me.GroupBox2.Controls.Add(Me.Label20)
        Me.GroupBox2.Controls.Add(Me.Label21)
        Me.GroupBox2.Controls.Add(Me.Label24)
        Me.GroupBox2.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold)
        Me.GroupBox2.ForeColor = System.Drawing.Color.Blue
        Me.GroupBox2.Location = New System.Drawing.Point(10, 331)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(597, 89)
        Me.GroupBox2.TabIndex = 705
        Me.GroupBox2.TabStop = False
        Me.GroupBox2.Text = "通讯设置"
        Me.GroupBox2.Visible = False
        '
        'ComboBox1
        '
        Me.ComboBox1.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBox1.Font = New System.Drawing.Font("宋体", 10.5!)
        Me.ComboBox1.FormattingEnabled = True
        Me.ComboBox1.Items.AddRange(New Object() {"1", "2"})
        Me.ComboBox1.Location = New System.Drawing.Point(398, 50)
        Me.ComboBox1.Name = "ComboBox1"
        Me.ComboBox1.Size = New System.Drawing.Size(93, 22)
        Me.ComboBox1.TabIndex = 1
        '
        'Button15
        '
        Me.Button15.Cursor = System.Windows.Forms.Cursors.Default
        Me.Button15.Font = New System.Drawing.Font("Arial", 10.5!)
        Me.Button15.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Button15.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Button15.Location = New System.Drawing.Point(497, 48)
        Me.Button15.Name = "Button15"
        Me.Button15.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Button15.Size = New System.Drawing.Size(74, 25)
        Me.Button15.TabIndex = 717
        Me.Button15.Text = "设置"
        Me.Button15.UseVisualStyleBackColor = True
        '
        'Button16
        '
        Me.Button16.Cursor = System.Windows.Forms.Cursors.Default
        Me.Button16.Font = New System.Drawing.Font("Arial", 10.5!)
        Me.Button16.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Button16.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Button16.Location = New System.Drawing.Point(497, 21)
        Me.Button16.Name = "Button16"
        Me.Button16.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Button16.Size = New System.Drawing.Size(74, 25)
        Me.Button16.TabIndex = 717
        Me.Button16.Text = "设置"
        Me.Button16.UseVisualStyleBackColor = True
        '
        'ComboBox3
        '
        Me.ComboBox3.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBox3.Font = New System.Drawing.Font("宋体", 10.5!)
        Me.ComboBox3.FormattingEnabled = True
        Me.ComboBox3.Location = New System.Drawing.Point(398, 22)
        Me.ComboBox3.Name = "ComboBox3"
        Me.ComboBox3.Size = New System.Drawing.Size(93, 22)
        Me.ComboBox3.TabIndex = 8
        '
        'Label19
        '
        Me.Label19.Font = New System.Drawing.Font("宋体", 10.5!)
        Me.Label19.ForeColor = System.Drawing.Color.Black
        Me.Label19.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label19.Location = New System.Drawing.Point(19, 50)
        Me.Label19.Name = "Label19"
        Me.Label19.Size = New System.Drawing.Size(184, 20)
        Me.Label19.TabIndex = 0
        Me.Label19.Text = "RS485停止位"
        Me.Label19.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label20
        '
        Me.Label20.BackColor = System.Drawing.Color.Khaki
        Me.Label20.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label20.Font = New System.Drawing.Font("Arial", 10.5!, System.Drawing.FontStyle.Bold)
        Me.Label20.ForeColor = System.Drawing.Color.Black
        Me.Label20.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label20.Location = New System.Drawing.Point(204, 48)
        Me.Label20.Name = "Label20"
        Me.Label20.Size = New System.Drawing.Size(180, 24)
        Me.Label20.TabIndex = 40
        Me.Label20.Text = "---"
        Me.Label20.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label21
        '
        Me.Label21.BackColor = System.Drawing.Color.Khaki
        Me.Label21.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label21.Font = New System.Drawing.Font("Arial", 10.5!, System.Drawing.FontStyle.Bold)
        Me.Label21.ForeColor = System.Drawing.Color.Black
        Me.Label21.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label21.Location = New System.Drawing.Point(204, 21)
        Me.Label21.Name = "Label21"
        Me.Label21.Size = New System.Drawing.Size(180, 24)
        Me.Label21.TabIndex = 40
        Me.Label21.Text = "---"
        Me.Label21.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label24
        '
        Me.Label24.Font = New System.Drawing.Font("宋体", 10.5!)
        Me.Label24.ForeColor = System.Drawing.Color.Black
        Me.Label24.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label24.Location = New System.Drawing.Point(18, 26)
        Me.Label24.Name = "Label24"
        Me.Label24.Size = New System.Drawing.Size(185, 20)
        Me.Label24.TabIndex = 0
        Me.Label24.Text = "RS485波特率"
        '
        'Groupbox11
        '
        Me.Groupbox11.Controls.Add(Me.Groupbox12)
        Me.Groupbox11.Controls.Add(Me._Frame2_89)
        Me.Groupbox11.Controls.Add(Me.Groupbox13)
        Me.Groupbox11.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold)
        Me.Groupbox11.ForeColor = System.Drawing.Color.Blue
        Me.Groupbox11.Location = New System.Drawing.Point(18, 123)
        Me.Groupbox11.Name = "Groupbox11"
        Me.Groupbox11.Padding = New System.Windows.Forms.Padding(0)
        Me.Groupbox11.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Groupbox11.Size = New System.Drawing.Size(597, 202)
        Me.Groupbox11.TabIndex = 159
        Me.Groupbox11.TabStop = False
        Me.Groupbox11.Text = "日期/时间"
        Me.Groupbox11.Visible = False
        '
        'Groupbox12
        '
        Me.Groupbox12.Controls.Add(Me.DateTimePicker1)
        Me.Groupbox12.Controls.Add(Me.DateTimePicker2)
        Me.Groupbox12.Controls.Add(Me.TimeSet_Command)
        Me.Groupbox12.Controls.Add(Me.LblC_11)
        Me.Groupbox12.Controls.Add(Me.LblC_12)
        Me.Groupbox12.Font = New System.Drawing.Font("Arial", 10.5!)
        Me.Groupbox12.ForeColor = System.Drawing.Color.Blue
        Me.Groupbox12.Location = New System.Drawing.Point(12, 24)
        Me.Groupbox12.Name = "Groupbox12"
        Me.Groupbox12.Padding = New System.Windows.Forms.Padding(0)
        Me.Groupbox12.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Groupbox12.Size = New System.Drawing.Size(369, 98)
        Me.Groupbox12.TabIndex = 165
        Me.Groupbox12.TabStop = False
        Me.Groupbox12.Text = "设置模块日期/时间"
        '
        'DateTimePicker1
        '
        Me.DateTimePicker1.Checked = False
        Me.DateTimePicker1.CustomFormat = "yyyy-MM-dd"
        Me.DateTimePicker1.Format = System.Windows.Forms.DateTimePickerFormat.Custom
        Me.DateTimePicker1.Location = New System.Drawing.Point(65, 22)
        Me.DateTimePicker1.Name = "DateTimePicker1"
        Me.DateTimePicker1.Size = New System.Drawing.Size(119, 24)
        Me.DateTimePicker1.TabIndex = 169
        Me.DateTimePicker1.Value = New Date(2010, 7, 12, 0, 0, 0, 0)
        '
        'DateTimePicker2
        '
        Me.DateTimePicker2.Format = System.Windows.Forms.DateTimePickerFormat.Time
        Me.DateTimePicker2.Location = New System.Drawing.Point(65, 57)
        Me.DateTimePicker2.Name = "DateTimePicker2"
        Me.DateTimePicker2.ShowUpDown = True
        Me.DateTimePicker2.Size = New System.Drawing.Size(119, 24)
        Me.DateTimePicker2.TabIndex = 170
        '
        'TimeSet_Command
        '
        Me.TimeSet_Command.Cursor = System.Windows.Forms.Cursors.Default
        Me.TimeSet_Command.Font = New System.Drawing.Font("Arial", 10.5!)
        Me.TimeSet_Command.ForeColor = System.Drawing.SystemColors.ControlText
        Me.TimeSet_Command.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.TimeSet_Command.Location = New System.Drawing.Point(241, 37)
        Me.TimeSet_Command.Name = "TimeSet_Command"
        Me.TimeSet_Command.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.TimeSet_Command.Size = New System.Drawing.Size(107, 27)
        Me.TimeSet_Command.TabIndex = 166
        Me.TimeSet_Command.Text = "设置"
        Me.TimeSet_Command.UseVisualStyleBackColor = True
        '
        'LblC_11
        '
        Me.LblC_11.AutoSize = True
        Me.LblC_11.Cursor = System.Windows.Forms.Cursors.Default
        Me.LblC_11.Font = New System.Drawing.Font("宋体", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblC_11.ForeColor = System.Drawing.SystemColors.ControlText
        Me.LblC_11.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.LblC_11.Location = New System.Drawing.Point(8, 22)
        Me.LblC_11.Name = "LblC_11"
        Me.LblC_11.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.LblC_11.Size = New System.Drawing.Size(35, 14)
        Me.LblC_11.TabIndex = 168
        Me.LblC_11.Text = "日期"
        '
        'LblC_12
        '
        Me.LblC_12.AutoSize = True
        Me.LblC_12.Cursor = System.Windows.Forms.Cursors.Default
        Me.LblC_12.Font = New System.Drawing.Font("宋体", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblC_12.ForeColor = System.Drawing.SystemColors.ControlText
        Me.LblC_12.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.LblC_12.Location = New System.Drawing.Point(8, 60)
        Me.LblC_12.Name = "LblC_12"
        Me.LblC_12.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.LblC_12.Size = New System.Drawing.Size(35, 14)
        Me.LblC_12.TabIndex = 167
        Me.LblC_12.Text = "时间"
        '
        '_Frame2_89
        '
        Me._Frame2_89.Controls.Add(Me.PCTime_Command)
        Me._Frame2_89.Font = New System.Drawing.Font("Arial", 9.0!)
        Me._Frame2_89.ForeColor = System.Drawing.Color.Blue
        Me._Frame2_89.Location = New System.Drawing.Point(201, 127)
        Me._Frame2_89.Name = "_Frame2_89"
        Me._Frame2_89.Padding = New System.Windows.Forms.Padding(0)
        Me._Frame2_89.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Frame2_89.Size = New System.Drawing.Size(180, 64)
        Me._Frame2_89.TabIndex = 164
        Me._Frame2_89.TabStop = False
        '
        'PCTime_Command
        '
        Me.PCTime_Command.Cursor = System.Windows.Forms.Cursors.Default
        Me.PCTime_Command.Font = New System.Drawing.Font("Arial", 10.5!)
        Me.PCTime_Command.ForeColor = System.Drawing.SystemColors.ControlText
        Me.PCTime_Command.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.PCTime_Command.Location = New System.Drawing.Point(15, 22)
        Me.PCTime_Command.Name = "PCTime_Command"
        Me.PCTime_Command.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.PCTime_Command.Size = New System.Drawing.Size(151, 27)
        Me.PCTime_Command.TabIndex = 169
        Me.PCTime_Command.Text = "与电脑时间同步"
        Me.PCTime_Command.UseVisualStyleBackColor = True
        '
        'Groupbox13
        '
        Me.Groupbox13.Controls.Add(Me.LblC_13)
        Me.Groupbox13.Controls.Add(Me.LblV_11)
        Me.Groupbox13.Controls.Add(Me.LblC_14)
        Me.Groupbox13.Controls.Add(Me.LblV_12)
        Me.Groupbox13.Font = New System.Drawing.Font("Arial", 10.5!)
        Me.Groupbox13.ForeColor = System.Drawing.Color.Blue
        Me.Groupbox13.Location = New System.Drawing.Point(391, 20)
        Me.Groupbox13.Name = "Groupbox13"
        Me.Groupbox13.Padding = New System.Windows.Forms.Padding(0)
        Me.Groupbox13.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Groupbox13.Size = New System.Drawing.Size(196, 175)
        Me.Groupbox13.TabIndex = 159
        Me.Groupbox13.TabStop = False
        Me.Groupbox13.Text = "当前模块"
        '
        'LblC_13
        '
        Me.LblC_13.Cursor = System.Windows.Forms.Cursors.Default
        Me.LblC_13.Font = New System.Drawing.Font("Arial", 10.5!)
        Me.LblC_13.ForeColor = System.Drawing.SystemColors.ControlText
        Me.LblC_13.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.LblC_13.Location = New System.Drawing.Point(10, 24)
        Me.LblC_13.Name = "LblC_13"
        Me.LblC_13.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.LblC_13.Size = New System.Drawing.Size(183, 17)
        Me.LblC_13.TabIndex = 163
        Me.LblC_13.Text = "模块日期(yyyy-mm-dd)"
        Me.LblC_13.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'LblV_11
        '
        Me.LblV_11.Cursor = System.Windows.Forms.Cursors.Default
        Me.LblV_11.Font = New System.Drawing.Font("Arial", 15.0!, System.Drawing.FontStyle.Bold)
        Me.LblV_11.ForeColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.LblV_11.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.LblV_11.Location = New System.Drawing.Point(6, 52)
        Me.LblV_11.Name = "LblV_11"
        Me.LblV_11.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.LblV_11.Size = New System.Drawing.Size(187, 28)
        Me.LblV_11.TabIndex = 162
        Me.LblV_11.Text = "XXXX-XX-XX"
        Me.LblV_11.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'LblC_14
        '
        Me.LblC_14.Cursor = System.Windows.Forms.Cursors.Default
        Me.LblC_14.Font = New System.Drawing.Font("Arial", 10.5!)
        Me.LblC_14.ForeColor = System.Drawing.SystemColors.ControlText
        Me.LblC_14.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.LblC_14.Location = New System.Drawing.Point(6, 103)
        Me.LblC_14.Name = "LblC_14"
        Me.LblC_14.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.LblC_14.Size = New System.Drawing.Size(187, 17)
        Me.LblC_14.TabIndex = 161
        Me.LblC_14.Text = "模块时间(hh:mm:ss)"
        Me.LblC_14.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'LblV_12
        '
        Me.LblV_12.Cursor = System.Windows.Forms.Cursors.Default
        Me.LblV_12.Font = New System.Drawing.Font("Arial", 15.0!, System.Drawing.FontStyle.Bold)
        Me.LblV_12.ForeColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.LblV_12.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.LblV_12.Location = New System.Drawing.Point(6, 126)
        Me.LblV_12.Name = "LblV_12"
        Me.LblV_12.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.LblV_12.Size = New System.Drawing.Size(187, 30)
        Me.LblV_12.TabIndex = 160
        Me.LblV_12.Text = "XX:XX:XX"
        Me.LblV_12.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'Groupbox21
        '
        Me.Groupbox21.Controls.Add(Me.GroupBox22)
        Me.Groupbox21.Controls.Add(Me.GroupBox23)
        Me.Groupbox21.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold)
        Me.Groupbox21.ForeColor = System.Drawing.Color.Blue
        Me.Groupbox21.Location = New System.Drawing.Point(15, 9)
        Me.Groupbox21.Name = "Groupbox21"
        Me.Groupbox21.Padding = New System.Windows.Forms.Padding(0)
        Me.Groupbox21.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Groupbox21.Size = New System.Drawing.Size(597, 95)
        Me.Groupbox21.TabIndex = 704
        Me.Groupbox21.TabStop = False
        Me.Groupbox21.Text = "累计运行时间"
        '
        'GroupBox22
        '
        Me.GroupBox22.Controls.Add(Me.LblC_21)
        Me.GroupBox22.Controls.Add(Me.LblC_22)
        Me.GroupBox22.Controls.Add(Me.NumericUpDown5)
        Me.GroupBox22.Controls.Add(Me.RuntimeSet_Command)
        Me.GroupBox22.Controls.Add(Me.NumericUpDown6)
        Me.GroupBox22.Font = New System.Drawing.Font("Arial", 10.5!)
        Me.GroupBox22.ForeColor = System.Drawing.Color.MediumBlue
        Me.GroupBox22.Location = New System.Drawing.Point(10, 22)
        Me.GroupBox22.Name = "GroupBox22"
        Me.GroupBox22.Size = New System.Drawing.Size(369, 54)
        Me.GroupBox22.TabIndex = 717
        Me.GroupBox22.TabStop = False
        Me.GroupBox22.Text = "时间"
        '
        'LblC_21
        '
        Me.LblC_21.AutoSize = True
        Me.LblC_21.Font = New System.Drawing.Font("宋体", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblC_21.ForeColor = System.Drawing.Color.Black
        Me.LblC_21.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.LblC_21.Location = New System.Drawing.Point(97, 22)
        Me.LblC_21.Name = "LblC_21"
        Me.LblC_21.Size = New System.Drawing.Size(35, 14)
        Me.LblC_21.TabIndex = 714
        Me.LblC_21.Text = "小时"
        '
        'LblC_22
        '
        Me.LblC_22.AutoSize = True
        Me.LblC_22.Font = New System.Drawing.Font("宋体", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblC_22.ForeColor = System.Drawing.Color.Black
        Me.LblC_22.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.LblC_22.Location = New System.Drawing.Point(191, 22)
        Me.LblC_22.Name = "LblC_22"
        Me.LblC_22.Size = New System.Drawing.Size(35, 14)
        Me.LblC_22.TabIndex = 716
        Me.LblC_22.Text = "分钟"
        '
        'NumericUpDown5
        '
        Me.NumericUpDown5.Font = New System.Drawing.Font("Arial", 10.5!)
        Me.NumericUpDown5.Location = New System.Drawing.Point(10, 19)
        Me.NumericUpDown5.Maximum = New Decimal(New Integer() {65534, 0, 0, 0})
        Me.NumericUpDown5.Name = "NumericUpDown5"
        Me.NumericUpDown5.Size = New System.Drawing.Size(83, 24)
        Me.NumericUpDown5.TabIndex = 713
        '
        'RuntimeSet_Command
        '
        Me.RuntimeSet_Command.Cursor = System.Windows.Forms.Cursors.Default
        Me.RuntimeSet_Command.Font = New System.Drawing.Font("Arial", 10.5!)
        Me.RuntimeSet_Command.ForeColor = System.Drawing.SystemColors.ControlText
        Me.RuntimeSet_Command.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.RuntimeSet_Command.Location = New System.Drawing.Point(236, 17)
        Me.RuntimeSet_Command.Name = "RuntimeSet_Command"
        Me.RuntimeSet_Command.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.RuntimeSet_Command.Size = New System.Drawing.Size(107, 25)
        Me.RuntimeSet_Command.TabIndex = 184
        Me.RuntimeSet_Command.Text = "设置"
        Me.RuntimeSet_Command.UseVisualStyleBackColor = True
        '
        'NumericUpDown6
        '
        Me.NumericUpDown6.Font = New System.Drawing.Font("Arial", 10.5!)
        Me.NumericUpDown6.Location = New System.Drawing.Point(143, 19)
        Me.NumericUpDown6.Maximum = New Decimal(New Integer() {59, 0, 0, 0})
        Me.NumericUpDown6.Name = "NumericUpDown6"
        Me.NumericUpDown6.Size = New System.Drawing.Size(42, 24)
        Me.NumericUpDown6.TabIndex = 715
        '
        'GroupBox23
        '
        Me.GroupBox23.Controls.Add(Me.LblV_21)
        Me.GroupBox23.Controls.Add(Me.LblC_24)
        Me.GroupBox23.Font = New System.Drawing.Font("Arial", 10.5!)
        Me.GroupBox23.ForeColor = System.Drawing.Color.Blue
        Me.GroupBox23.Location = New System.Drawing.Point(391, 10)
        Me.GroupBox23.Name = "GroupBox23"
        Me.GroupBox23.Padding = New System.Windows.Forms.Padding(0)
        Me.GroupBox23.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.GroupBox23.Size = New System.Drawing.Size(196, 78)
        Me.GroupBox23.TabIndex = 174
        Me.GroupBox23.TabStop = False
        Me.GroupBox23.Text = "当前模块"
        '
        'LblV_21
        '
        Me.LblV_21.Cursor = System.Windows.Forms.Cursors.Default
        Me.LblV_21.Font = New System.Drawing.Font("Arial", 15.0!, System.Drawing.FontStyle.Bold)
        Me.LblV_21.ForeColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.LblV_21.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.LblV_21.Location = New System.Drawing.Point(6, 40)
        Me.LblV_21.Name = "LblV_21"
        Me.LblV_21.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.LblV_21.Size = New System.Drawing.Size(187, 21)
        Me.LblV_21.TabIndex = 188
        Me.LblV_21.Text = "XX:XX:XX"
        Me.LblV_21.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'LblC_24
        '
        Me.LblC_24.Cursor = System.Windows.Forms.Cursors.Default
        Me.LblC_24.Font = New System.Drawing.Font("Arial", 10.5!)
        Me.LblC_24.ForeColor = System.Drawing.SystemColors.ControlText
        Me.LblC_24.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.LblC_24.Location = New System.Drawing.Point(6, 24)
        Me.LblC_24.Name = "LblC_24"
        Me.LblC_24.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.LblC_24.Size = New System.Drawing.Size(187, 16)
        Me.LblC_24.TabIndex = 187
        Me.LblC_24.Text = "累计运行时间"
        Me.LblC_24.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'Timer1
        '
        Me.Timer1.Interval = 500
        '
        'Frm_Calibrate_DateTime
        '
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.None
        Me.ClientSize = New System.Drawing.Size(706, 570)
        Me.Controls.Add(Me.Panel1)
        Me.Name = "Frm_Calibrate_DateTime"
        Me.Text = "Frm_Calibrate_DateTime"
        Me.Panel1.ResumeLayout(False)
        Me.GroupBox2.ResumeLayout(False)
        Me.Groupbox11.ResumeLayout(False)
        Me.Groupbox12.ResumeLayout(False)
        Me.Groupbox12.PerformLayout()
        Me._Frame2_89.ResumeLayout(False)
        Me.Groupbox13.ResumeLayout(False)
        Me.Groupbox21.ResumeLayout(False)
        Me.GroupBox22.ResumeLayout(False)
        Me.GroupBox22.PerformLayout()
        CType(Me.NumericUpDown5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown6, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox23.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Public WithEvents Groupbox21 As System.Windows.Forms.GroupBox
    Friend WithEvents GroupBox22 As System.Windows.Forms.GroupBox
    Friend WithEvents LblC_21 As System.Windows.Forms.Label
    Friend WithEvents LblC_22 As System.Windows.Forms.Label
    Friend WithEvents NumericUpDown5 As System.Windows.Forms.NumericUpDown
    Public WithEvents RuntimeSet_Command As System.Windows.Forms.Button
    Friend WithEvents NumericUpDown6 As System.Windows.Forms.NumericUpDown
    Public WithEvents GroupBox23 As System.Windows.Forms.GroupBox
    Public WithEvents LblV_21 As System.Windows.Forms.Label
    Public WithEvents LblC_24 As System.Windows.Forms.Label
    Public WithEvents Groupbox11 As System.Windows.Forms.GroupBox
    Public WithEvents Groupbox12 As System.Windows.Forms.GroupBox
    Friend WithEvents DateTimePicker2 As System.Windows.Forms.DateTimePicker
    Friend WithEvents DateTimePicker1 As System.Windows.Forms.DateTimePicker
    Public WithEvents TimeSet_Command As System.Windows.Forms.Button
    Public WithEvents LblC_11 As System.Windows.Forms.Label
    Public WithEvents LblC_12 As System.Windows.Forms.Label
    Public WithEvents _Frame2_89 As System.Windows.Forms.GroupBox
    Public WithEvents PCTime_Command As System.Windows.Forms.Button
    Public WithEvents Groupbox13 As System.Windows.Forms.GroupBox
    Public WithEvents LblC_13 As System.Windows.Forms.Label
    Public WithEvents LblV_11 As System.Windows.Forms.Label
    Public WithEvents LblC_14 As System.Windows.Forms.Label
    Public WithEvents LblV_12 As System.Windows.Forms.Label
    Friend WithEvents Timer1 As System.Windows.Forms.Timer
    Friend WithEvents GroupBox2 As System.Windows.Forms.GroupBox
    Friend WithEvents ComboBox1 As System.Windows.Forms.ComboBox
    Public WithEvents Button15 As System.Windows.Forms.Button
    Public WithEvents Button16 As System.Windows.Forms.Button
    Friend WithEvents ComboBox3 As System.Windows.Forms.ComboBox
    Friend WithEvents Label19 As System.Windows.Forms.Label
    Friend WithEvents Label20 As System.Windows.Forms.Label
    Friend WithEvents Label21 As System.Windows.Forms.Label
    Friend WithEvents Label24 As System.Windows.Forms.Label
End Class
