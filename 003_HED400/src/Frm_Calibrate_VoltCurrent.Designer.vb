Partial Class Frm_Calibrate_VoltCurrent
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.GroupBox6 = New System.Windows.Forms.GroupBox()
        Me.Button3 = New System.Windows.Forms.Button()
        Me.RadioButton7 = New System.Windows.Forms.RadioButton()
        Me.RadioButton8 = New System.Windows.Forms.RadioButton()
        Me.RadioButton9 = New System.Windows.Forms.RadioButton()
        Me.GroupBox5 = New System.Windows.Forms.GroupBox()
        Me.Button2 = New System.Windows.Forms.Button()
        Me.RadioButton4 = New System.Windows.Forms.RadioButton()
        Me.RadioButton5 = New System.Windows.Forms.RadioButton()
        Me.RadioButton6 = New System.Windows.Forms.RadioButton()
        Me.GroupBox4 = New System.Windows.Forms.GroupBox()
        Me.Button1 = New System.Windows.Forms.Button()
        Me.RadioButton1 = New System.Windows.Forms.RadioButton()
        Me.RadioButton2 = New System.Windows.Forms.RadioButton()
        Me.RadioButton3 = New System.Windows.Forms.RadioButton()
        Me.GroupBox10 = New System.Windows.Forms.GroupBox()
        Me.Button31 = New System.Windows.Forms.Button()
        Me.RadioButton12 = New System.Windows.Forms.RadioButton()
        Me.RadioButton13 = New System.Windows.Forms.RadioButton()
        Me.RadioButton14 = New System.Windows.Forms.RadioButton()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.NumericUpDown18 = New System.Windows.Forms.NumericUpDown()
        Me.Btn_18 = New System.Windows.Forms.Button()
        Me.NumericUpDown17 = New System.Windows.Forms.NumericUpDown()
        Me.Btn_17 = New System.Windows.Forms.Button()
        Me.NumericUpDown16 = New System.Windows.Forms.NumericUpDown()
        Me.Btn_16 = New System.Windows.Forms.Button()
        Me.NumericUpDown15 = New System.Windows.Forms.NumericUpDown()
        Me.Btn_15 = New System.Windows.Forms.Button()
        Me.LblC_18 = New System.Windows.Forms.Label()
        Me.LblC_17 = New System.Windows.Forms.Label()
        Me.LblC_16 = New System.Windows.Forms.Label()
        Me.LblC_15 = New System.Windows.Forms.Label()
        Me.Panel2 = New System.Windows.Forms.Panel()
        Me.LblV_18 = New System.Windows.Forms.Label()
        Me.LblV_17 = New System.Windows.Forms.Label()
        Me.LblV_16 = New System.Windows.Forms.Label()
        Me.LblV_15 = New System.Windows.Forms.Label()
        Me.LblV_14 = New System.Windows.Forms.Label()
        Me.LblV_13 = New System.Windows.Forms.Label()
        Me.Btn_Init_1 = New System.Windows.Forms.Button()
        Me.Btn_All_1 = New System.Windows.Forms.Button()
        Me.NumericUpDown14 = New System.Windows.Forms.NumericUpDown()
        Me.NumericUpDown13 = New System.Windows.Forms.NumericUpDown()
        Me.Btn_14 = New System.Windows.Forms.Button()
        Me.Btn_13 = New System.Windows.Forms.Button()
        Me.LblC_14 = New System.Windows.Forms.Label()
        Me.LblC_13 = New System.Windows.Forms.Label()
        Me.GroupBox2 = New System.Windows.Forms.GroupBox()
        Me.Button4 = New System.Windows.Forms.Button()
        Me.Button5 = New System.Windows.Forms.Button()
        Me.NumericUpDown21 = New System.Windows.Forms.NumericUpDown()
        Me.Btn_21 = New System.Windows.Forms.Button()
        Me.LblV_21 = New System.Windows.Forms.Label()
        Me.LblC_21 = New System.Windows.Forms.Label()
        Me.NumericUpDown23 = New System.Windows.Forms.NumericUpDown()
        Me.LblV_23 = New System.Windows.Forms.Label()
        Me.LblC_23 = New System.Windows.Forms.Label()
        Me.Btn_23 = New System.Windows.Forms.Button()
        Me.GroupBox3 = New System.Windows.Forms.GroupBox()
        Me.Dtp_31 = New System.Windows.Forms.DateTimePicker()
        Me.Cbo_31 = New System.Windows.Forms.ComboBox()
        Me.Btn_32 = New System.Windows.Forms.Button()
        Me.LblV_31 = New System.Windows.Forms.Label()
        Me.LblV_32 = New System.Windows.Forms.Label()
        Me.Btn_31 = New System.Windows.Forms.Button()
        Me.LblC_32 = New System.Windows.Forms.Label()
        Me.LblC_31 = New System.Windows.Forms.Label()
        Me.Btn_Init_2 = New System.Windows.Forms.Button()
        Me.Btn_All_2 = New System.Windows.Forms.Button()
        Me.Timer1 = New System.Windows.Forms.Timer(Me.components)
        Me.ErrorProvider1 = New System.Windows.Forms.ErrorProvider(Me.components)
        Me.Panel1.SuspendLayout()
        Me.GroupBox6.SuspendLayout()
        Me.GroupBox5.SuspendLayout()
        Me.GroupBox4.SuspendLayout()
        Me.GroupBox10.SuspendLayout()
        Me.GroupBox1.SuspendLayout()
        CType(Me.NumericUpDown18, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown17, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown16, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown15, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel2.SuspendLayout()
        CType(Me.NumericUpDown14, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown13, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox2.SuspendLayout()
        CType(Me.NumericUpDown21, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown23, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox3.SuspendLayout()
        CType(Me.ErrorProvider1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'Panel1
        '
        Me.Panel1.Anchor = System.Windows.Forms.AnchorStyles.Top
        Me.Panel1.Controls.Add(Me.GroupBox6)
        Me.Panel1.Controls.Add(Me.GroupBox5)
        Me.Panel1.Controls.Add(Me.GroupBox4)
        Me.Panel1.Controls.Add(Me.GroupBox10)
        Me.Panel1.Controls.Add(Me.GroupBox1)
        Me.Panel1.Controls.Add(Me.GroupBox2)
        Me.Panel1.Location = New System.Drawing.Point(8, 22)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(826, 536)
        Me.Panel1.TabIndex = 1
        '
        'GroupBox6
        '
        Me.GroupBox6.Controls.Add(Me.Button3)
        Me.GroupBox6.Controls.Add(Me.RadioButton7)
        Me.GroupBox6.Controls.Add(Me.RadioButton8)
        Me.GroupBox6.Controls.Add(Me.RadioButton9)
        Me.GroupBox6.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold)
        Me.GroupBox6.ForeColor = System.Drawing.Color.Blue
        Me.GroupBox6.Location = New System.Drawing.Point(431, 407)
        Me.GroupBox6.Name = "GroupBox6"
        Me.GroupBox6.Size = New System.Drawing.Size(393, 63)
        Me.GroupBox6.TabIndex = 37
        Me.GroupBox6.TabStop = False
        Me.GroupBox6.Text = "设置可编程6传感器类型"
        '
        'Button3
        '
        Me.Button3.ForeColor = System.Drawing.Color.Black
        Me.Button3.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Button3.Location = New System.Drawing.Point(307, 24)
        Me.Button3.Name = "Button3"
        Me.Button3.Size = New System.Drawing.Size(78, 26)
        Me.Button3.TabIndex = 34
        Me.Button3.Text = "设置"
        Me.Button3.UseVisualStyleBackColor = True
        '
        'RadioButton7
        '
        Me.RadioButton7.AutoSize = True
        Me.RadioButton7.Checked = True
        Me.RadioButton7.ForeColor = System.Drawing.Color.Black
        Me.RadioButton7.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.RadioButton7.Location = New System.Drawing.Point(13, 26)
        Me.RadioButton7.Name = "RadioButton7"
        Me.RadioButton7.Size = New System.Drawing.Size(78, 23)
        Me.RadioButton7.TabIndex = 1
        Me.RadioButton7.TabStop = True
        Me.RadioButton7.Text = "电阻型"
        Me.RadioButton7.UseVisualStyleBackColor = True
        '
        'RadioButton8
        '
        Me.RadioButton8.AutoSize = True
        Me.RadioButton8.ForeColor = System.Drawing.Color.Black
        Me.RadioButton8.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.RadioButton8.Location = New System.Drawing.Point(222, 26)
        Me.RadioButton8.Name = "RadioButton8"
        Me.RadioButton8.Size = New System.Drawing.Size(78, 23)
        Me.RadioButton8.TabIndex = 0
        Me.RadioButton8.Text = "电压型"
        Me.RadioButton8.UseVisualStyleBackColor = True
        '
        'RadioButton9
        '
        Me.RadioButton9.AutoSize = True
        Me.RadioButton9.ForeColor = System.Drawing.Color.Black
        Me.RadioButton9.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.RadioButton9.Location = New System.Drawing.Point(128, 26)
        Me.RadioButton9.Name = "RadioButton9"
        Me.RadioButton9.Size = New System.Drawing.Size(78, 23)
        Me.RadioButton9.TabIndex = 0
        Me.RadioButton9.Text = "电流型"
        Me.RadioButton9.UseVisualStyleBackColor = True
        '
        'GroupBox5
        '
        Me.GroupBox5.Controls.Add(Me.Button2)
        Me.GroupBox5.Controls.Add(Me.RadioButton4)
        Me.GroupBox5.Controls.Add(Me.RadioButton5)
        Me.GroupBox5.Controls.Add(Me.RadioButton6)
        Me.GroupBox5.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold)
        Me.GroupBox5.ForeColor = System.Drawing.Color.Blue
        Me.GroupBox5.Location = New System.Drawing.Point(429, 338)
        Me.GroupBox5.Name = "GroupBox5"
        Me.GroupBox5.Size = New System.Drawing.Size(393, 63)
        Me.GroupBox5.TabIndex = 36
        Me.GroupBox5.TabStop = False
        Me.GroupBox5.Text = "设置可编程5传感器类型"
        '
        'Button2
        '
        Me.Button2.ForeColor = System.Drawing.Color.Black
        Me.Button2.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Button2.Location = New System.Drawing.Point(307, 24)
        Me.Button2.Name = "Button2"
        Me.Button2.Size = New System.Drawing.Size(78, 26)
        Me.Button2.TabIndex = 34
        Me.Button2.Text = "设置"
        Me.Button2.UseVisualStyleBackColor = True
        '
        'RadioButton4
        '
        Me.RadioButton4.AutoSize = True
        Me.RadioButton4.Checked = True
        Me.RadioButton4.ForeColor = System.Drawing.Color.Black
        Me.RadioButton4.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.RadioButton4.Location = New System.Drawing.Point(13, 26)
        Me.RadioButton4.Name = "RadioButton4"
        Me.RadioButton4.Size = New System.Drawing.Size(78, 23)
        Me.RadioButton4.TabIndex = 1
        Me.RadioButton4.TabStop = True
        Me.RadioButton4.Text = "电阻型"
        Me.RadioButton4.UseVisualStyleBackColor = True
        '
        'RadioButton5
        '
        Me.RadioButton5.AutoSize = True
        Me.RadioButton5.ForeColor = System.Drawing.Color.Black
        Me.RadioButton5.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.RadioButton5.Location = New System.Drawing.Point(222, 26)
        Me.RadioButton5.Name = "RadioButton5"
        Me.RadioButton5.Size = New System.Drawing.Size(78, 23)
        Me.RadioButton5.TabIndex = 0
        Me.RadioButton5.Text = "电压型"
        Me.RadioButton5.UseVisualStyleBackColor = True
        '
        'RadioButton6
        '
        Me.RadioButton6.AutoSize = True
        Me.RadioButton6.ForeColor = System.Drawing.Color.Black
        Me.RadioButton6.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.RadioButton6.Location = New System.Drawing.Point(128, 26)
        Me.RadioButton6.Name = "RadioButton6"
        Me.RadioButton6.Size = New System.Drawing.Size(78, 23)
        Me.RadioButton6.TabIndex = 0
        Me.RadioButton6.Text = "电流型"
        Me.RadioButton6.UseVisualStyleBackColor = True
        '
        'GroupBox4
        '
        Me.GroupBox4.Controls.Add(Me.Button1)
        Me.GroupBox4.Controls.Add(Me.RadioButton1)
        Me.GroupBox4.Controls.Add(Me.RadioButton2)
        Me.GroupBox4.Controls.Add(Me.RadioButton3)
        Me.GroupBox4.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold)
        Me.GroupBox4.ForeColor = System.Drawing.Color.Blue
        Me.GroupBox4.Location = New System.Drawing.Point(429, 269)
        Me.GroupBox4.Name = "GroupBox4"
        Me.GroupBox4.Size = New System.Drawing.Size(393, 63)
        Me.GroupBox4.TabIndex = 35
        Me.GroupBox4.TabStop = False
        Me.GroupBox4.Text = "设置可编程4传感器类型"
        '
        'Button1
        '
        Me.Button1.ForeColor = System.Drawing.Color.Black
        Me.Button1.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Button1.Location = New System.Drawing.Point(307, 24)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(78, 26)
        Me.Button1.TabIndex = 34
        Me.Button1.Text = "设置"
        Me.Button1.UseVisualStyleBackColor = True
        '
        'RadioButton1
        '
        Me.RadioButton1.AutoSize = True
        Me.RadioButton1.Checked = True
        Me.RadioButton1.ForeColor = System.Drawing.Color.Black
        Me.RadioButton1.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.RadioButton1.Location = New System.Drawing.Point(13, 26)
        Me.RadioButton1.Name = "RadioButton1"
        Me.RadioButton1.Size = New System.Drawing.Size(78, 23)
        Me.RadioButton1.TabIndex = 1
        Me.RadioButton1.TabStop = True
        Me.RadioButton1.Text = "电阻型"
        Me.RadioButton1.UseVisualStyleBackColor = True
        '
        'RadioButton2
        '
        Me.RadioButton2.AutoSize = True
        Me.RadioButton2.ForeColor = System.Drawing.Color.Black
        Me.RadioButton2.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.RadioButton2.Location = New System.Drawing.Point(222, 26)
        Me.RadioButton2.Name = "RadioButton2"
        Me.RadioButton2.Size = New System.Drawing.Size(78, 23)
        Me.RadioButton2.TabIndex = 0
        Me.RadioButton2.Text = "电压型"
        Me.RadioButton2.UseVisualStyleBackColor = True
        '
        'RadioButton3
        '
        Me.RadioButton3.AutoSize = True
        Me.RadioButton3.ForeColor = System.Drawing.Color.Black
        Me.RadioButton3.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.RadioButton3.Location = New System.Drawing.Point(128, 26)
        Me.RadioButton3.Name = "RadioButton3"
        Me.RadioButton3.Size = New System.Drawing.Size(78, 23)
        Me.RadioButton3.TabIndex = 0
        Me.RadioButton3.Text = "电流型"
        Me.RadioButton3.UseVisualStyleBackColor = True
        '
        'GroupBox10
        '
        Me.GroupBox10.Controls.Add(Me.Button31)
        Me.GroupBox10.Controls.Add(Me.RadioButton12)
        Me.GroupBox10.Controls.Add(Me.RadioButton13)
        Me.GroupBox10.Controls.Add(Me.RadioButton14)
        Me.GroupBox10.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold)
        Me.GroupBox10.ForeColor = System.Drawing.Color.Blue
        Me.GroupBox10.Location = New System.Drawing.Point(429, 200)
        Me.GroupBox10.Name = "GroupBox10"
        Me.GroupBox10.Size = New System.Drawing.Size(393, 63)
        Me.GroupBox10.TabIndex = 10
        Me.GroupBox10.TabStop = False
        Me.GroupBox10.Text = "设置可编程3传感器类型"
        '
        'Button31
        '
        Me.Button31.ForeColor = System.Drawing.Color.Black
        Me.Button31.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Button31.Location = New System.Drawing.Point(307, 24)
        Me.Button31.Name = "Button31"
        Me.Button31.Size = New System.Drawing.Size(78, 26)
        Me.Button31.TabIndex = 34
        Me.Button31.Text = "设置"
        Me.Button31.UseVisualStyleBackColor = True
        '
        'RadioButton12
        '
        Me.RadioButton12.AutoSize = True
        Me.RadioButton12.Checked = True
        Me.RadioButton12.ForeColor = System.Drawing.Color.Black
        Me.RadioButton12.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.RadioButton12.Location = New System.Drawing.Point(13, 26)
        Me.RadioButton12.Name = "RadioButton12"
        Me.RadioButton12.Size = New System.Drawing.Size(78, 23)
        Me.RadioButton12.TabIndex = 1
        Me.RadioButton12.TabStop = True
        Me.RadioButton12.Text = "电阻型"
        Me.RadioButton12.UseVisualStyleBackColor = True
        '
        'RadioButton13
        '
        Me.RadioButton13.AutoSize = True
        Me.RadioButton13.ForeColor = System.Drawing.Color.Black
        Me.RadioButton13.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.RadioButton13.Location = New System.Drawing.Point(222, 26)
        Me.RadioButton13.Name = "RadioButton13"
        Me.RadioButton13.Size = New System.Drawing.Size(78, 23)
        Me.RadioButton13.TabIndex = 0
        Me.RadioButton13.Text = "电压型"
        Me.RadioButton13.UseVisualStyleBackColor = True
        '
        'RadioButton14
        '
        Me.RadioButton14.AutoSize = True
        Me.RadioButton14.ForeColor = System.Drawing.Color.Black
        Me.RadioButton14.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.RadioButton14.Location = New System.Drawing.Point(128, 26)
        Me.RadioButton14.Name = "RadioButton14"
        Me.RadioButton14.Size = New System.Drawing.Size(78, 23)
        Me.RadioButton14.TabIndex = 0
        Me.RadioButton14.Text = "电流型"
        Me.RadioButton14.UseVisualStyleBackColor = True
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.NumericUpDown18)
        Me.GroupBox1.Controls.Add(Me.Btn_18)
        Me.GroupBox1.Controls.Add(Me.NumericUpDown17)
        Me.GroupBox1.Controls.Add(Me.Btn_17)
        Me.GroupBox1.Controls.Add(Me.NumericUpDown16)
        Me.GroupBox1.Controls.Add(Me.Btn_16)
        Me.GroupBox1.Controls.Add(Me.NumericUpDown15)
        Me.GroupBox1.Controls.Add(Me.Btn_15)
        Me.GroupBox1.Controls.Add(Me.LblC_18)
        Me.GroupBox1.Controls.Add(Me.LblC_17)
        Me.GroupBox1.Controls.Add(Me.LblC_16)
        Me.GroupBox1.Controls.Add(Me.LblC_15)
        Me.GroupBox1.Controls.Add(Me.Panel2)
        Me.GroupBox1.Controls.Add(Me.Btn_Init_1)
        Me.GroupBox1.Controls.Add(Me.Btn_All_1)
        Me.GroupBox1.Controls.Add(Me.NumericUpDown14)
        Me.GroupBox1.Controls.Add(Me.NumericUpDown13)
        Me.GroupBox1.Controls.Add(Me.Btn_14)
        Me.GroupBox1.Controls.Add(Me.Btn_13)
        Me.GroupBox1.Controls.Add(Me.LblC_14)
        Me.GroupBox1.Controls.Add(Me.LblC_13)
        Me.GroupBox1.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold)
        Me.GroupBox1.ForeColor = System.Drawing.Color.Blue
        Me.GroupBox1.Location = New System.Drawing.Point(11, 20)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(412, 419)
        Me.GroupBox1.TabIndex = 6
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "传感器值系数"
        '
        'NumericUpDown18
        '
        Me.NumericUpDown18.DecimalPlaces = 1
        Me.NumericUpDown18.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold)
        Me.NumericUpDown18.ForeColor = System.Drawing.Color.Green
        Me.ErrorProvider1.SetIconAlignment(Me.NumericUpDown18, System.Windows.Forms.ErrorIconAlignment.MiddleLeft)
        Me.NumericUpDown18.Increment = New Decimal(New Integer() {1, 0, 0, 65536})
        Me.NumericUpDown18.Location = New System.Drawing.Point(235, 234)
        Me.NumericUpDown18.Maximum = New Decimal(New Integer() {1000, 0, 0, 0})
        Me.NumericUpDown18.Name = "NumericUpDown18"
        Me.NumericUpDown18.Size = New System.Drawing.Size(75, 26)
        Me.NumericUpDown18.TabIndex = 47
        Me.NumericUpDown18.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.NumericUpDown18.Value = New Decimal(New Integer() {300, 0, 0, 0})
        '
        'Btn_18
        '
        Me.Btn_18.Font = New System.Drawing.Font("宋体", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Btn_18.ForeColor = System.Drawing.Color.Black
        Me.Btn_18.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Btn_18.Location = New System.Drawing.Point(316, 234)
        Me.Btn_18.Name = "Btn_18"
        Me.Btn_18.Size = New System.Drawing.Size(84, 26)
        Me.Btn_18.TabIndex = 46
        Me.Btn_18.Text = "设置"
        Me.Btn_18.UseVisualStyleBackColor = True
        '
        'NumericUpDown17
        '
        Me.NumericUpDown17.DecimalPlaces = 1
        Me.NumericUpDown17.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold)
        Me.NumericUpDown17.ForeColor = System.Drawing.Color.Green
        Me.ErrorProvider1.SetIconAlignment(Me.NumericUpDown17, System.Windows.Forms.ErrorIconAlignment.MiddleLeft)
        Me.NumericUpDown17.Increment = New Decimal(New Integer() {1, 0, 0, 65536})
        Me.NumericUpDown17.Location = New System.Drawing.Point(235, 197)
        Me.NumericUpDown17.Maximum = New Decimal(New Integer() {1000, 0, 0, 0})
        Me.NumericUpDown17.Name = "NumericUpDown17"
        Me.NumericUpDown17.Size = New System.Drawing.Size(75, 26)
        Me.NumericUpDown17.TabIndex = 45
        Me.NumericUpDown17.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.NumericUpDown17.Value = New Decimal(New Integer() {300, 0, 0, 0})
        '
        'Btn_17
        '
        Me.Btn_17.Font = New System.Drawing.Font("宋体", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Btn_17.ForeColor = System.Drawing.Color.Black
        Me.Btn_17.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Btn_17.Location = New System.Drawing.Point(316, 197)
        Me.Btn_17.Name = "Btn_17"
        Me.Btn_17.Size = New System.Drawing.Size(84, 26)
        Me.Btn_17.TabIndex = 44
        Me.Btn_17.Text = "设置"
        Me.Btn_17.UseVisualStyleBackColor = True
        '
        'NumericUpDown16
        '
        Me.NumericUpDown16.DecimalPlaces = 1
        Me.NumericUpDown16.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold)
        Me.NumericUpDown16.ForeColor = System.Drawing.Color.Green
        Me.ErrorProvider1.SetIconAlignment(Me.NumericUpDown16, System.Windows.Forms.ErrorIconAlignment.MiddleLeft)
        Me.NumericUpDown16.Increment = New Decimal(New Integer() {1, 0, 0, 65536})
        Me.NumericUpDown16.Location = New System.Drawing.Point(235, 157)
        Me.NumericUpDown16.Maximum = New Decimal(New Integer() {1000, 0, 0, 0})
        Me.NumericUpDown16.Name = "NumericUpDown16"
        Me.NumericUpDown16.Size = New System.Drawing.Size(75, 26)
        Me.NumericUpDown16.TabIndex = 43
        Me.NumericUpDown16.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.NumericUpDown16.Value = New Decimal(New Integer() {300, 0, 0, 0})
        '
        'Btn_16
        '
        Me.Btn_16.Font = New System.Drawing.Font("宋体", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Btn_16.ForeColor = System.Drawing.Color.Black
        Me.Btn_16.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Btn_16.Location = New System.Drawing.Point(316, 157)
        Me.Btn_16.Name = "Btn_16"
        Me.Btn_16.Size = New System.Drawing.Size(84, 26)
        Me.Btn_16.TabIndex = 42
        Me.Btn_16.Text = "设置"
        Me.Btn_16.UseVisualStyleBackColor = True
        '
        'NumericUpDown15
        '
        Me.NumericUpDown15.DecimalPlaces = 1
        Me.NumericUpDown15.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold)
        Me.NumericUpDown15.ForeColor = System.Drawing.Color.Green
        Me.ErrorProvider1.SetIconAlignment(Me.NumericUpDown15, System.Windows.Forms.ErrorIconAlignment.MiddleLeft)
        Me.NumericUpDown15.Increment = New Decimal(New Integer() {1, 0, 0, 65536})
        Me.NumericUpDown15.Location = New System.Drawing.Point(235, 115)
        Me.NumericUpDown15.Maximum = New Decimal(New Integer() {1000, 0, 0, 0})
        Me.NumericUpDown15.Name = "NumericUpDown15"
        Me.NumericUpDown15.Size = New System.Drawing.Size(75, 26)
        Me.NumericUpDown15.TabIndex = 41
        Me.NumericUpDown15.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.NumericUpDown15.Value = New Decimal(New Integer() {300, 0, 0, 0})
        '
        'Btn_15
        '
        Me.Btn_15.Font = New System.Drawing.Font("宋体", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Btn_15.ForeColor = System.Drawing.Color.Black
        Me.Btn_15.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Btn_15.Location = New System.Drawing.Point(316, 115)
        Me.Btn_15.Name = "Btn_15"
        Me.Btn_15.Size = New System.Drawing.Size(84, 26)
        Me.Btn_15.TabIndex = 40
        Me.Btn_15.Text = "设置"
        Me.Btn_15.UseVisualStyleBackColor = True
        '
        'LblC_18
        '
        Me.LblC_18.AutoSize = True
        Me.LblC_18.Font = New System.Drawing.Font("宋体", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblC_18.ForeColor = System.Drawing.SystemColors.ControlText
        Me.LblC_18.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.LblC_18.Location = New System.Drawing.Point(11, 239)
        Me.LblC_18.Name = "LblC_18"
        Me.LblC_18.Size = New System.Drawing.Size(119, 16)
        Me.LblC_18.TabIndex = 39
        Me.LblC_18.Text = "可编程传感器6"
        Me.LblC_18.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LblC_17
        '
        Me.LblC_17.AutoSize = True
        Me.LblC_17.Font = New System.Drawing.Font("宋体", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblC_17.ForeColor = System.Drawing.SystemColors.ControlText
        Me.LblC_17.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.LblC_17.Location = New System.Drawing.Point(11, 202)
        Me.LblC_17.Name = "LblC_17"
        Me.LblC_17.Size = New System.Drawing.Size(119, 16)
        Me.LblC_17.TabIndex = 38
        Me.LblC_17.Text = "可编程传感器5"
        Me.LblC_17.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LblC_16
        '
        Me.LblC_16.AutoSize = True
        Me.LblC_16.Font = New System.Drawing.Font("宋体", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblC_16.ForeColor = System.Drawing.SystemColors.ControlText
        Me.LblC_16.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.LblC_16.Location = New System.Drawing.Point(11, 162)
        Me.LblC_16.Name = "LblC_16"
        Me.LblC_16.Size = New System.Drawing.Size(119, 16)
        Me.LblC_16.TabIndex = 37
        Me.LblC_16.Text = "可编程传感器4"
        Me.LblC_16.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LblC_15
        '
        Me.LblC_15.AutoSize = True
        Me.LblC_15.Font = New System.Drawing.Font("宋体", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblC_15.ForeColor = System.Drawing.SystemColors.ControlText
        Me.LblC_15.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.LblC_15.Location = New System.Drawing.Point(11, 118)
        Me.LblC_15.Name = "LblC_15"
        Me.LblC_15.Size = New System.Drawing.Size(119, 16)
        Me.LblC_15.TabIndex = 36
        Me.LblC_15.Text = "可编程传感器3"
        Me.LblC_15.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Panel2
        '
        Me.Panel2.Controls.Add(Me.LblV_18)
        Me.Panel2.Controls.Add(Me.LblV_17)
        Me.Panel2.Controls.Add(Me.LblV_16)
        Me.Panel2.Controls.Add(Me.LblV_15)
        Me.Panel2.Controls.Add(Me.LblV_14)
        Me.Panel2.Controls.Add(Me.LblV_13)
        Me.Panel2.Location = New System.Drawing.Point(160, 22)
        Me.Panel2.Name = "Panel2"
        Me.Panel2.Size = New System.Drawing.Size(72, 245)
        Me.Panel2.TabIndex = 35
        '
        'LblV_18
        '
        Me.LblV_18.AutoSize = True
        Me.LblV_18.Font = New System.Drawing.Font("宋体", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblV_18.ForeColor = System.Drawing.Color.Purple
        Me.LblV_18.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.LblV_18.Location = New System.Drawing.Point(4, 217)
        Me.LblV_18.Name = "LblV_18"
        Me.LblV_18.Size = New System.Drawing.Size(17, 16)
        Me.LblV_18.TabIndex = 34
        Me.LblV_18.Text = "0"
        Me.LblV_18.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LblV_17
        '
        Me.LblV_17.AutoSize = True
        Me.LblV_17.Font = New System.Drawing.Font("宋体", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblV_17.ForeColor = System.Drawing.Color.Purple
        Me.LblV_17.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.LblV_17.Location = New System.Drawing.Point(4, 180)
        Me.LblV_17.Name = "LblV_17"
        Me.LblV_17.Size = New System.Drawing.Size(17, 16)
        Me.LblV_17.TabIndex = 33
        Me.LblV_17.Text = "0"
        Me.LblV_17.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LblV_16
        '
        Me.LblV_16.AutoSize = True
        Me.LblV_16.Font = New System.Drawing.Font("宋体", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblV_16.ForeColor = System.Drawing.Color.Purple
        Me.LblV_16.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.LblV_16.Location = New System.Drawing.Point(4, 140)
        Me.LblV_16.Name = "LblV_16"
        Me.LblV_16.Size = New System.Drawing.Size(17, 16)
        Me.LblV_16.TabIndex = 32
        Me.LblV_16.Text = "0"
        Me.LblV_16.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LblV_15
        '
        Me.LblV_15.AutoSize = True
        Me.LblV_15.Font = New System.Drawing.Font("宋体", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblV_15.ForeColor = System.Drawing.Color.Purple
        Me.LblV_15.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.LblV_15.Location = New System.Drawing.Point(4, 96)
        Me.LblV_15.Name = "LblV_15"
        Me.LblV_15.Size = New System.Drawing.Size(17, 16)
        Me.LblV_15.TabIndex = 31
        Me.LblV_15.Text = "0"
        Me.LblV_15.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LblV_14
        '
        Me.LblV_14.AutoSize = True
        Me.LblV_14.Font = New System.Drawing.Font("宋体", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblV_14.ForeColor = System.Drawing.Color.Purple
        Me.LblV_14.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.LblV_14.Location = New System.Drawing.Point(4, 59)
        Me.LblV_14.Name = "LblV_14"
        Me.LblV_14.Size = New System.Drawing.Size(17, 16)
        Me.LblV_14.TabIndex = 30
        Me.LblV_14.Text = "0"
        Me.LblV_14.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LblV_13
        '
        Me.LblV_13.AutoSize = True
        Me.LblV_13.Font = New System.Drawing.Font("宋体", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblV_13.ForeColor = System.Drawing.Color.Purple
        Me.LblV_13.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.LblV_13.Location = New System.Drawing.Point(4, 14)
        Me.LblV_13.Name = "LblV_13"
        Me.LblV_13.Size = New System.Drawing.Size(17, 16)
        Me.LblV_13.TabIndex = 30
        Me.LblV_13.Text = "0"
        Me.LblV_13.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Btn_Init_1
        '
        Me.Btn_Init_1.Font = New System.Drawing.Font("宋体", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Btn_Init_1.ForeColor = System.Drawing.Color.Black
        Me.Btn_Init_1.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Btn_Init_1.Location = New System.Drawing.Point(192, 382)
        Me.Btn_Init_1.Name = "Btn_Init_1"
        Me.Btn_Init_1.Size = New System.Drawing.Size(106, 26)
        Me.Btn_Init_1.TabIndex = 34
        Me.Btn_Init_1.Text = "默认值"
        Me.Btn_Init_1.UseVisualStyleBackColor = True
        '
        'Btn_All_1
        '
        Me.Btn_All_1.Font = New System.Drawing.Font("宋体", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Btn_All_1.ForeColor = System.Drawing.Color.Black
        Me.Btn_All_1.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Btn_All_1.Location = New System.Drawing.Point(304, 382)
        Me.Btn_All_1.Name = "Btn_All_1"
        Me.Btn_All_1.Size = New System.Drawing.Size(106, 26)
        Me.Btn_All_1.TabIndex = 33
        Me.Btn_All_1.Text = "设置全部"
        Me.Btn_All_1.UseVisualStyleBackColor = True
        '
        'NumericUpDown14
        '
        Me.NumericUpDown14.DecimalPlaces = 1
        Me.NumericUpDown14.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold)
        Me.NumericUpDown14.ForeColor = System.Drawing.Color.Green
        Me.ErrorProvider1.SetIconAlignment(Me.NumericUpDown14, System.Windows.Forms.ErrorIconAlignment.MiddleLeft)
        Me.NumericUpDown14.Increment = New Decimal(New Integer() {1, 0, 0, 65536})
        Me.NumericUpDown14.Location = New System.Drawing.Point(235, 74)
        Me.NumericUpDown14.Maximum = New Decimal(New Integer() {1000, 0, 0, 0})
        Me.NumericUpDown14.Name = "NumericUpDown14"
        Me.NumericUpDown14.Size = New System.Drawing.Size(75, 26)
        Me.NumericUpDown14.TabIndex = 32
        Me.NumericUpDown14.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.NumericUpDown14.Value = New Decimal(New Integer() {300, 0, 0, 0})
        '
        'NumericUpDown13
        '
        Me.NumericUpDown13.DecimalPlaces = 1
        Me.NumericUpDown13.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold)
        Me.NumericUpDown13.ForeColor = System.Drawing.Color.Green
        Me.ErrorProvider1.SetIconAlignment(Me.NumericUpDown13, System.Windows.Forms.ErrorIconAlignment.MiddleLeft)
        Me.NumericUpDown13.Increment = New Decimal(New Integer() {1, 0, 0, 65536})
        Me.NumericUpDown13.Location = New System.Drawing.Point(235, 32)
        Me.NumericUpDown13.Maximum = New Decimal(New Integer() {1000, 0, 0, 0})
        Me.NumericUpDown13.Name = "NumericUpDown13"
        Me.NumericUpDown13.Size = New System.Drawing.Size(75, 26)
        Me.NumericUpDown13.TabIndex = 32
        Me.NumericUpDown13.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.NumericUpDown13.Value = New Decimal(New Integer() {300, 0, 0, 0})
        '
        'Btn_14
        '
        Me.Btn_14.Font = New System.Drawing.Font("宋体", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Btn_14.ForeColor = System.Drawing.Color.Black
        Me.Btn_14.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Btn_14.Location = New System.Drawing.Point(316, 77)
        Me.Btn_14.Name = "Btn_14"
        Me.Btn_14.Size = New System.Drawing.Size(84, 26)
        Me.Btn_14.TabIndex = 31
        Me.Btn_14.Text = "设置"
        Me.Btn_14.UseVisualStyleBackColor = True
        '
        'Btn_13
        '
        Me.Btn_13.Font = New System.Drawing.Font("宋体", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Btn_13.ForeColor = System.Drawing.Color.Black
        Me.Btn_13.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Btn_13.Location = New System.Drawing.Point(316, 32)
        Me.Btn_13.Name = "Btn_13"
        Me.Btn_13.Size = New System.Drawing.Size(84, 26)
        Me.Btn_13.TabIndex = 31
        Me.Btn_13.Text = "设置"
        Me.Btn_13.UseVisualStyleBackColor = True
        '
        'LblC_14
        '
        Me.LblC_14.AutoSize = True
        Me.LblC_14.Font = New System.Drawing.Font("宋体", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblC_14.ForeColor = System.Drawing.SystemColors.ControlText
        Me.LblC_14.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.LblC_14.Location = New System.Drawing.Point(11, 77)
        Me.LblC_14.Name = "LblC_14"
        Me.LblC_14.Size = New System.Drawing.Size(119, 16)
        Me.LblC_14.TabIndex = 29
        Me.LblC_14.Text = "可编程传感器2"
        Me.LblC_14.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LblC_13
        '
        Me.LblC_13.AutoSize = True
        Me.LblC_13.Font = New System.Drawing.Font("宋体", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblC_13.ForeColor = System.Drawing.SystemColors.ControlText
        Me.LblC_13.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.LblC_13.Location = New System.Drawing.Point(11, 32)
        Me.LblC_13.Name = "LblC_13"
        Me.LblC_13.Size = New System.Drawing.Size(119, 16)
        Me.LblC_13.TabIndex = 29
        Me.LblC_13.Text = "可编程传感器1"
        Me.LblC_13.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'GroupBox2
        '
        Me.GroupBox2.Controls.Add(Me.Button4)
        Me.GroupBox2.Controls.Add(Me.Button5)
        Me.GroupBox2.Controls.Add(Me.NumericUpDown21)
        Me.GroupBox2.Controls.Add(Me.Btn_21)
        Me.GroupBox2.Controls.Add(Me.LblV_21)
        Me.GroupBox2.Controls.Add(Me.LblC_21)
        Me.GroupBox2.Controls.Add(Me.NumericUpDown23)
        Me.GroupBox2.Controls.Add(Me.LblV_23)
        Me.GroupBox2.Controls.Add(Me.LblC_23)
        Me.GroupBox2.Controls.Add(Me.Btn_23)
        Me.GroupBox2.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold)
        Me.GroupBox2.ForeColor = System.Drawing.Color.Blue
        Me.GroupBox2.Location = New System.Drawing.Point(442, 20)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(375, 165)
        Me.GroupBox2.TabIndex = 5
        Me.GroupBox2.TabStop = False
        Me.GroupBox2.Text = "电池电压系数"
        '
        'Button4
        '
        Me.Button4.Font = New System.Drawing.Font("宋体", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button4.ForeColor = System.Drawing.Color.Black
        Me.Button4.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Button4.Location = New System.Drawing.Point(151, 133)
        Me.Button4.Name = "Button4"
        Me.Button4.Size = New System.Drawing.Size(106, 26)
        Me.Button4.TabIndex = 49
        Me.Button4.Text = "默认值"
        Me.Button4.UseVisualStyleBackColor = True
        '
        'Button5
        '
        Me.Button5.Font = New System.Drawing.Font("宋体", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button5.ForeColor = System.Drawing.Color.Black
        Me.Button5.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Button5.Location = New System.Drawing.Point(263, 133)
        Me.Button5.Name = "Button5"
        Me.Button5.Size = New System.Drawing.Size(106, 26)
        Me.Button5.TabIndex = 48
        Me.Button5.Text = "设置全部"
        Me.Button5.UseVisualStyleBackColor = True
        '
        'NumericUpDown21
        '
        Me.NumericUpDown21.DecimalPlaces = 1
        Me.NumericUpDown21.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold)
        Me.NumericUpDown21.ForeColor = System.Drawing.Color.Green
        Me.NumericUpDown21.Increment = New Decimal(New Integer() {1, 0, 0, 65536})
        Me.NumericUpDown21.Location = New System.Drawing.Point(192, 29)
        Me.NumericUpDown21.Maximum = New Decimal(New Integer() {999, 0, 0, 65536})
        Me.NumericUpDown21.Minimum = New Decimal(New Integer() {10, 0, 0, 0})
        Me.NumericUpDown21.Name = "NumericUpDown21"
        Me.NumericUpDown21.Size = New System.Drawing.Size(75, 26)
        Me.NumericUpDown21.TabIndex = 24
        Me.NumericUpDown21.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.NumericUpDown21.Value = New Decimal(New Integer() {276, 0, 0, 65536})
        '
        'Btn_21
        '
        Me.Btn_21.Font = New System.Drawing.Font("宋体", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Btn_21.ForeColor = System.Drawing.Color.Black
        Me.Btn_21.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Btn_21.Location = New System.Drawing.Point(279, 29)
        Me.Btn_21.Name = "Btn_21"
        Me.Btn_21.Size = New System.Drawing.Size(84, 26)
        Me.Btn_21.TabIndex = 23
        Me.Btn_21.Text = "设置"
        Me.Btn_21.UseVisualStyleBackColor = True
        '
        'LblV_21
        '
        Me.LblV_21.AutoSize = True
        Me.LblV_21.Font = New System.Drawing.Font("宋体", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblV_21.ForeColor = System.Drawing.Color.Purple
        Me.LblV_21.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.LblV_21.Location = New System.Drawing.Point(124, 31)
        Me.LblV_21.Name = "LblV_21"
        Me.LblV_21.Size = New System.Drawing.Size(17, 16)
        Me.LblV_21.TabIndex = 22
        Me.LblV_21.Text = "0"
        Me.LblV_21.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LblC_21
        '
        Me.LblC_21.AutoSize = True
        Me.LblC_21.Font = New System.Drawing.Font("宋体", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblC_21.ForeColor = System.Drawing.SystemColors.ControlText
        Me.LblC_21.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.LblC_21.Location = New System.Drawing.Point(14, 31)
        Me.LblC_21.Name = "LblC_21"
        Me.LblC_21.Size = New System.Drawing.Size(76, 16)
        Me.LblC_21.TabIndex = 21
        Me.LblC_21.Text = "电池电压"
        Me.LblC_21.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'NumericUpDown23
        '
        Me.NumericUpDown23.DecimalPlaces = 1
        Me.NumericUpDown23.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold)
        Me.NumericUpDown23.ForeColor = System.Drawing.Color.Green
        Me.NumericUpDown23.Increment = New Decimal(New Integer() {1, 0, 0, 65536})
        Me.NumericUpDown23.Location = New System.Drawing.Point(192, 72)
        Me.NumericUpDown23.Maximum = New Decimal(New Integer() {999, 0, 0, 65536})
        Me.NumericUpDown23.Minimum = New Decimal(New Integer() {10, 0, 0, 0})
        Me.NumericUpDown23.Name = "NumericUpDown23"
        Me.NumericUpDown23.Size = New System.Drawing.Size(75, 26)
        Me.NumericUpDown23.TabIndex = 28
        Me.NumericUpDown23.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.NumericUpDown23.Value = New Decimal(New Integer() {276, 0, 0, 65536})
        '
        'LblV_23
        '
        Me.LblV_23.AutoSize = True
        Me.LblV_23.Font = New System.Drawing.Font("宋体", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblV_23.ForeColor = System.Drawing.Color.Purple
        Me.LblV_23.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.LblV_23.Location = New System.Drawing.Point(124, 74)
        Me.LblV_23.Name = "LblV_23"
        Me.LblV_23.Size = New System.Drawing.Size(17, 16)
        Me.LblV_23.TabIndex = 26
        Me.LblV_23.Text = "0"
        Me.LblV_23.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LblC_23
        '
        Me.LblC_23.AutoSize = True
        Me.LblC_23.Font = New System.Drawing.Font("宋体", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblC_23.ForeColor = System.Drawing.SystemColors.ControlText
        Me.LblC_23.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.LblC_23.Location = New System.Drawing.Point(14, 74)
        Me.LblC_23.Name = "LblC_23"
        Me.LblC_23.Size = New System.Drawing.Size(93, 16)
        Me.LblC_23.TabIndex = 25
        Me.LblC_23.Text = "充电机电压"
        Me.LblC_23.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Btn_23
        '
        Me.Btn_23.Font = New System.Drawing.Font("宋体", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Btn_23.ForeColor = System.Drawing.Color.Black
        Me.Btn_23.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Btn_23.Location = New System.Drawing.Point(279, 72)
        Me.Btn_23.Name = "Btn_23"
        Me.Btn_23.Size = New System.Drawing.Size(84, 26)
        Me.Btn_23.TabIndex = 27
        Me.Btn_23.Text = "设置"
        Me.Btn_23.UseVisualStyleBackColor = True
        '
        'GroupBox3
        '
        Me.GroupBox3.Controls.Add(Me.Dtp_31)
        Me.GroupBox3.Controls.Add(Me.Cbo_31)
        Me.GroupBox3.Controls.Add(Me.Btn_32)
        Me.GroupBox3.Controls.Add(Me.LblV_31)
        Me.GroupBox3.Controls.Add(Me.LblV_32)
        Me.GroupBox3.Controls.Add(Me.Btn_31)
        Me.GroupBox3.Controls.Add(Me.LblC_32)
        Me.GroupBox3.Controls.Add(Me.LblC_31)
        Me.GroupBox3.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold)
        Me.GroupBox3.ForeColor = System.Drawing.Color.Blue
        Me.GroupBox3.Location = New System.Drawing.Point(71, 361)
        Me.GroupBox3.Name = "GroupBox3"
        Me.GroupBox3.Size = New System.Drawing.Size(375, 168)
        Me.GroupBox3.TabIndex = 5
        Me.GroupBox3.TabStop = False
        Me.GroupBox3.Text = "授权期限设置"
        Me.GroupBox3.Visible = False
        '
        'Dtp_31
        '
        Me.Dtp_31.CustomFormat = "yyyy-MM-dd"
        Me.Dtp_31.Font = New System.Drawing.Font("Arial", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Dtp_31.Format = System.Windows.Forms.DateTimePickerFormat.Custom
        Me.Dtp_31.Location = New System.Drawing.Point(140, 99)
        Me.Dtp_31.MaxDate = New Date(2099, 12, 31, 0, 0, 0, 0)
        Me.Dtp_31.MinDate = New Date(2000, 1, 1, 0, 0, 0, 0)
        Me.Dtp_31.Name = "Dtp_31"
        Me.Dtp_31.Size = New System.Drawing.Size(120, 24)
        Me.Dtp_31.TabIndex = 30
        Me.Dtp_31.Value = New Date(2099, 1, 1, 0, 0, 0, 0)
        '
        'Cbo_31
        '
        Me.Cbo_31.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.Cbo_31.Font = New System.Drawing.Font("Arial", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Cbo_31.FormattingEnabled = True
        Me.Cbo_31.Location = New System.Drawing.Point(140, 29)
        Me.Cbo_31.Name = "Cbo_31"
        Me.Cbo_31.Size = New System.Drawing.Size(120, 24)
        Me.Cbo_31.TabIndex = 100
        '
        'Btn_32
        '
        Me.Btn_32.Font = New System.Drawing.Font("宋体", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Btn_32.ForeColor = System.Drawing.Color.Black
        Me.Btn_32.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Btn_32.Location = New System.Drawing.Point(279, 98)
        Me.Btn_32.Name = "Btn_32"
        Me.Btn_32.Size = New System.Drawing.Size(84, 26)
        Me.Btn_32.TabIndex = 1
        Me.Btn_32.Text = "设置"
        Me.Btn_32.UseVisualStyleBackColor = True
        '
        'LblV_31
        '
        Me.LblV_31.AutoSize = True
        Me.LblV_31.Font = New System.Drawing.Font("宋体", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblV_31.ForeColor = System.Drawing.Color.Purple
        Me.LblV_31.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.LblV_31.Location = New System.Drawing.Point(143, 63)
        Me.LblV_31.Name = "LblV_31"
        Me.LblV_31.Size = New System.Drawing.Size(17, 16)
        Me.LblV_31.TabIndex = 22
        Me.LblV_31.Text = "0"
        Me.LblV_31.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LblV_32
        '
        Me.LblV_32.AutoSize = True
        Me.LblV_32.Font = New System.Drawing.Font("宋体", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblV_32.ForeColor = System.Drawing.Color.Purple
        Me.LblV_32.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.LblV_32.Location = New System.Drawing.Point(143, 133)
        Me.LblV_32.Name = "LblV_32"
        Me.LblV_32.Size = New System.Drawing.Size(17, 16)
        Me.LblV_32.TabIndex = 22
        Me.LblV_32.Text = "0"
        Me.LblV_32.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Btn_31
        '
        Me.Btn_31.Font = New System.Drawing.Font("宋体", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Btn_31.ForeColor = System.Drawing.Color.Black
        Me.Btn_31.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Btn_31.Location = New System.Drawing.Point(279, 28)
        Me.Btn_31.Name = "Btn_31"
        Me.Btn_31.Size = New System.Drawing.Size(84, 26)
        Me.Btn_31.TabIndex = 0
        Me.Btn_31.Text = "设置"
        Me.Btn_31.UseVisualStyleBackColor = True
        '
        'LblC_32
        '
        Me.LblC_32.AutoSize = True
        Me.LblC_32.Font = New System.Drawing.Font("宋体", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblC_32.ForeColor = System.Drawing.SystemColors.ControlText
        Me.LblC_32.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.LblC_32.Location = New System.Drawing.Point(14, 103)
        Me.LblC_32.Name = "LblC_32"
        Me.LblC_32.Size = New System.Drawing.Size(76, 16)
        Me.LblC_32.TabIndex = 21
        Me.LblC_32.Text = "授权期限"
        Me.LblC_32.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LblC_31
        '
        Me.LblC_31.AutoSize = True
        Me.LblC_31.Font = New System.Drawing.Font("宋体", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblC_31.ForeColor = System.Drawing.SystemColors.ControlText
        Me.LblC_31.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.LblC_31.Location = New System.Drawing.Point(14, 33)
        Me.LblC_31.Name = "LblC_31"
        Me.LblC_31.Size = New System.Drawing.Size(110, 16)
        Me.LblC_31.TabIndex = 21
        Me.LblC_31.Text = "授权到期动作"
        Me.LblC_31.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Btn_Init_2
        '
        Me.Btn_Init_2.Font = New System.Drawing.Font("宋体", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Btn_Init_2.ForeColor = System.Drawing.Color.Black
        Me.Btn_Init_2.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Btn_Init_2.Location = New System.Drawing.Point(555, 521)
        Me.Btn_Init_2.Name = "Btn_Init_2"
        Me.Btn_Init_2.Size = New System.Drawing.Size(106, 26)
        Me.Btn_Init_2.TabIndex = 30
        Me.Btn_Init_2.Text = "默认值"
        Me.Btn_Init_2.UseVisualStyleBackColor = True
        Me.Btn_Init_2.Visible = False
        '
        'Btn_All_2
        '
        Me.Btn_All_2.Font = New System.Drawing.Font("宋体", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Btn_All_2.ForeColor = System.Drawing.Color.Black
        Me.Btn_All_2.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Btn_All_2.Location = New System.Drawing.Point(676, 521)
        Me.Btn_All_2.Name = "Btn_All_2"
        Me.Btn_All_2.Size = New System.Drawing.Size(106, 26)
        Me.Btn_All_2.TabIndex = 29
        Me.Btn_All_2.Text = "设置全部"
        Me.Btn_All_2.UseVisualStyleBackColor = True
        Me.Btn_All_2.Visible = False
        '
        'Timer1
        '
        Me.Timer1.Interval = 500
        '
        'ErrorProvider1
        '
        Me.ErrorProvider1.BlinkStyle = System.Windows.Forms.ErrorBlinkStyle.NeverBlink
        Me.ErrorProvider1.ContainerControl = Me
        '
        'Frm_Calibrate_VoltCurrent
        '
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.None
        Me.ClientSize = New System.Drawing.Size(846, 661)
        Me.Controls.Add(Me.Panel1)
        Me.Controls.Add(Me.Btn_Init_2)
        Me.Controls.Add(Me.GroupBox3)
        Me.Controls.Add(Me.Btn_All_2)
        Me.Name = "Frm_Calibrate_VoltCurrent"
        Me.Text = "Frm_Calibrate_4100"
        Me.Panel1.ResumeLayout(False)
        Me.GroupBox6.ResumeLayout(False)
        Me.GroupBox6.PerformLayout()
        Me.GroupBox5.ResumeLayout(False)
        Me.GroupBox5.PerformLayout()
        Me.GroupBox4.ResumeLayout(False)
        Me.GroupBox4.PerformLayout()
        Me.GroupBox10.ResumeLayout(False)
        Me.GroupBox10.PerformLayout()
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        CType(Me.NumericUpDown18, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown17, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown16, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown15, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel2.ResumeLayout(False)
        Me.Panel2.PerformLayout()
        CType(Me.NumericUpDown14, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown13, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox2.ResumeLayout(False)
        Me.GroupBox2.PerformLayout()
        CType(Me.NumericUpDown21, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown23, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox3.ResumeLayout(False)
        Me.GroupBox3.PerformLayout()
        CType(Me.ErrorProvider1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub

End Class
