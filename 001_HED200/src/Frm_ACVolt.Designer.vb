<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Frm_ACVolt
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
        Me.Panel1 = New System.Windows.Forms.Panel
        Me.GroupBox9 = New System.Windows.Forms.GroupBox
        Me.Panel10 = New System.Windows.Forms.Panel
        Me.GroupBox11 = New System.Windows.Forms.GroupBox
        Me.Panel12 = New System.Windows.Forms.Panel
        Me.EditConfig_30 = New SmartGen.EditConfig_
        Me.EditConfig_32 = New SmartGen.EditConfig_
        Me.CheckBox8 = New System.Windows.Forms.CheckBox
        Me.GroupBox10 = New System.Windows.Forms.GroupBox
        Me.Panel11 = New System.Windows.Forms.Panel
        Me.EditConfig_27 = New SmartGen.EditConfig_
        Me.EditConfig_28 = New SmartGen.EditConfig_
        Me.EditConfig_29 = New SmartGen.EditConfig_
        Me.CheckBox7 = New System.Windows.Forms.CheckBox
        Me.EditConfig_26 = New SmartGen.EditConfig_
        Me.EditConfig_25 = New SmartGen.EditConfig_
        Me.GroupBox5 = New System.Windows.Forms.GroupBox
        Me.Panel6 = New System.Windows.Forms.Panel
        Me.GroupBox6 = New System.Windows.Forms.GroupBox
        Me.Panel7 = New System.Windows.Forms.Panel
        Me.EditConfig_16 = New SmartGen.EditConfig_
        Me.EditConfig_17 = New SmartGen.EditConfig_
        Me.EditConfig_18 = New SmartGen.EditConfig_
        Me.CheckBox4 = New System.Windows.Forms.CheckBox
        Me.EditConfig_1 = New SmartGen.EditConfig_
        Me.GroupBox2 = New System.Windows.Forms.GroupBox
        Me.Panel3 = New System.Windows.Forms.Panel
        Me.EditConfig_12 = New SmartGen.EditConfig_
        Me.EditConfig_3 = New SmartGen.EditConfig_
        Me.EditConfig_2 = New SmartGen.EditConfig_
        Me.CheckBox1 = New System.Windows.Forms.CheckBox
        Me.GroupBox3 = New System.Windows.Forms.GroupBox
        Me.Panel4 = New System.Windows.Forms.Panel
        Me.EditConfig_13 = New SmartGen.EditConfig_
        Me.EditConfig_5 = New SmartGen.EditConfig_
        Me.EditConfig_4 = New SmartGen.EditConfig_
        Me.CheckBox2 = New System.Windows.Forms.CheckBox
        Me.GroupBox1 = New System.Windows.Forms.GroupBox
        Me.Panel2 = New System.Windows.Forms.Panel
        Me.GroupBox13 = New System.Windows.Forms.GroupBox
        Me.Panel14 = New System.Windows.Forms.Panel
        Me.EditConfig_31 = New SmartGen.EditConfig_
        Me.CheckBox10 = New System.Windows.Forms.CheckBox
        Me.EditConfig_6 = New SmartGen.EditConfig_
        Me.GroupBox12 = New System.Windows.Forms.GroupBox
        Me.Panel13 = New System.Windows.Forms.Panel
        Me.EditConfig_33 = New SmartGen.EditConfig_
        Me.CheckBox9 = New System.Windows.Forms.CheckBox
        Me.GroupBox8 = New System.Windows.Forms.GroupBox
        Me.Panel9 = New System.Windows.Forms.Panel
        Me.EditConfig_34 = New SmartGen.EditConfig_
        Me.EditConfig_21 = New SmartGen.EditConfig_
        Me.EditConfig_23 = New SmartGen.EditConfig_
        Me.EditConfig_24 = New SmartGen.EditConfig_
        Me.CheckBox6 = New System.Windows.Forms.CheckBox
        Me.GroupBox7 = New System.Windows.Forms.GroupBox
        Me.Panel8 = New System.Windows.Forms.Panel
        Me.EditConfig_20 = New SmartGen.EditConfig_
        Me.EditConfig_22 = New SmartGen.EditConfig_
        Me.CheckBox5 = New System.Windows.Forms.CheckBox
        Me.EditConfig_19 = New SmartGen.EditConfig_
        Me.EditConfig_15 = New SmartGen.EditConfig_
        Me.EditConfig_14 = New SmartGen.EditConfig_
        Me.GroupBox4 = New System.Windows.Forms.GroupBox
        Me.Panel5 = New System.Windows.Forms.Panel
        Me.EditConfig_11 = New SmartGen.EditConfig_
        Me.EditConfig_9 = New SmartGen.EditConfig_
        Me.EditConfig_10 = New SmartGen.EditConfig_
        Me.CheckBox3 = New System.Windows.Forms.CheckBox
        Me.EditConfig_8 = New SmartGen.EditConfig_
        Me.EditConfig_7 = New SmartGen.EditConfig_
        Me.ComboBox1 = New System.Windows.Forms.ComboBox
        Me.Label1 = New System.Windows.Forms.Label
        Me.Panel1.SuspendLayout()
        Me.GroupBox9.SuspendLayout()
        Me.Panel10.SuspendLayout()
        Me.GroupBox11.SuspendLayout()
        Me.Panel12.SuspendLayout()
        Me.GroupBox10.SuspendLayout()
        Me.Panel11.SuspendLayout()
        Me.GroupBox5.SuspendLayout()
        Me.Panel6.SuspendLayout()
        Me.GroupBox6.SuspendLayout()
        Me.Panel7.SuspendLayout()
        Me.GroupBox2.SuspendLayout()
        Me.Panel3.SuspendLayout()
        Me.GroupBox3.SuspendLayout()
        Me.Panel4.SuspendLayout()
        Me.GroupBox1.SuspendLayout()
        Me.Panel2.SuspendLayout()
        Me.GroupBox13.SuspendLayout()
        Me.Panel14.SuspendLayout()
        Me.GroupBox12.SuspendLayout()
        Me.Panel13.SuspendLayout()
        Me.GroupBox8.SuspendLayout()
        Me.Panel9.SuspendLayout()
        Me.GroupBox7.SuspendLayout()
        Me.Panel8.SuspendLayout()
        Me.GroupBox4.SuspendLayout()
        Me.Panel5.SuspendLayout()
        Me.SuspendLayout()
        '
        'Panel1
        '
        Me.Panel1.Anchor = System.Windows.Forms.AnchorStyles.Top
        Me.Panel1.Controls.Add(Me.GroupBox9)
        Me.Panel1.Controls.Add(Me.GroupBox5)
        Me.Panel1.Controls.Add(Me.GroupBox1)
        Me.Panel1.Controls.Add(Me.ComboBox1)
        Me.Panel1.Controls.Add(Me.Label1)
        Me.Panel1.Location = New System.Drawing.Point(4, 12)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(802, 1680)
        Me.Panel1.TabIndex = 3
        '
        'GroupBox9
        '
        Me.GroupBox9.Controls.Add(Me.Panel10)
        Me.GroupBox9.Font = New System.Drawing.Font("宋体", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.GroupBox9.ForeColor = System.Drawing.Color.Blue
        Me.GroupBox9.Location = New System.Drawing.Point(9, 1264)
        Me.GroupBox9.Name = "GroupBox9"
        Me.GroupBox9.Size = New System.Drawing.Size(776, 409)
        Me.GroupBox9.TabIndex = 35
        Me.GroupBox9.TabStop = False
        Me.GroupBox9.Text = "车速"
        '
        'Panel10
        '
        Me.Panel10.Controls.Add(Me.GroupBox11)
        Me.Panel10.Controls.Add(Me.GroupBox10)
        Me.Panel10.Controls.Add(Me.EditConfig_26)
        Me.Panel10.Controls.Add(Me.EditConfig_25)
        Me.Panel10.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel10.Font = New System.Drawing.Font("宋体", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Panel10.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Panel10.Location = New System.Drawing.Point(3, 22)
        Me.Panel10.Name = "Panel10"
        Me.Panel10.Size = New System.Drawing.Size(770, 384)
        Me.Panel10.TabIndex = 0
        '
        'GroupBox11
        '
        Me.GroupBox11.Controls.Add(Me.Panel12)
        Me.GroupBox11.Controls.Add(Me.CheckBox8)
        Me.GroupBox11.Font = New System.Drawing.Font("宋体", 10.5!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.GroupBox11.ForeColor = System.Drawing.Color.Blue
        Me.GroupBox11.Location = New System.Drawing.Point(12, 260)
        Me.GroupBox11.Name = "GroupBox11"
        Me.GroupBox11.Size = New System.Drawing.Size(761, 107)
        Me.GroupBox11.TabIndex = 6
        Me.GroupBox11.TabStop = False
        '
        'Panel12
        '
        Me.Panel12.Controls.Add(Me.EditConfig_30)
        Me.Panel12.Controls.Add(Me.EditConfig_32)
        Me.Panel12.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel12.Location = New System.Drawing.Point(3, 19)
        Me.Panel12.Name = "Panel12"
        Me.Panel12.Size = New System.Drawing.Size(755, 85)
        Me.Panel12.TabIndex = 2
        '
        'EditConfig_30
        '
        Me.EditConfig_30.CName = "延时值"
        Me.EditConfig_30.CNTScale = CType(1, Long)
        Me.EditConfig_30.CNumIncrement = 1
        Me.EditConfig_30.CNumMax = 3600
        Me.EditConfig_30.CNumMin = 0
        Me.EditConfig_30.CNumPoint = 0
        Me.EditConfig_30.CNumRightMove = 30
        Me.EditConfig_30.CRange = "(0-3600)s"
        Me.EditConfig_30.CRangeRightMove = 30
        Me.EditConfig_30.CTrackMax = 3600
        Me.EditConfig_30.CTrackMin = 0
        Me.EditConfig_30.CUnit = "s"
        Me.EditConfig_30.CValue = CType(0, Long)
        Me.EditConfig_30.CView = "CView"
        Me.EditConfig_30.CViewStyle = SmartGen.EditConfig_.CVType.HexView
        Me.EditConfig_30.Font = New System.Drawing.Font("宋体", 9.0!)
        Me.EditConfig_30.Location = New System.Drawing.Point(18, 40)
        Me.EditConfig_30.Margin = New System.Windows.Forms.Padding(0)
        Me.EditConfig_30.Name = "EditConfig_30"
        Me.EditConfig_30.Size = New System.Drawing.Size(724, 29)
        Me.EditConfig_30.TabIndex = 3
        '
        'EditConfig_32
        '
        Me.EditConfig_32.CName = "设置值"
        Me.EditConfig_32.CNTScale = CType(1, Long)
        Me.EditConfig_32.CNumIncrement = 1
        Me.EditConfig_32.CNumMax = 100
        Me.EditConfig_32.CNumMin = 0
        Me.EditConfig_32.CNumPoint = 0
        Me.EditConfig_32.CNumRightMove = 30
        Me.EditConfig_32.CRange = "(0-100)km/h"
        Me.EditConfig_32.CRangeRightMove = 30
        Me.EditConfig_32.CTrackMax = 100
        Me.EditConfig_32.CTrackMin = 0
        Me.EditConfig_32.CUnit = "km/h"
        Me.EditConfig_32.CValue = CType(0, Long)
        Me.EditConfig_32.CView = "CView"
        Me.EditConfig_32.CViewStyle = SmartGen.EditConfig_.CVType.NumStr
        Me.EditConfig_32.Font = New System.Drawing.Font("宋体", 9.0!)
        Me.EditConfig_32.Location = New System.Drawing.Point(19, 12)
        Me.EditConfig_32.Margin = New System.Windows.Forms.Padding(0)
        Me.EditConfig_32.Name = "EditConfig_32"
        Me.EditConfig_32.Size = New System.Drawing.Size(724, 29)
        Me.EditConfig_32.TabIndex = 1
        '
        'CheckBox8
        '
        Me.CheckBox8.AutoSize = True
        Me.CheckBox8.Checked = True
        Me.CheckBox8.CheckState = System.Windows.Forms.CheckState.Checked
        Me.CheckBox8.Location = New System.Drawing.Point(6, 1)
        Me.CheckBox8.Name = "CheckBox8"
        Me.CheckBox8.Size = New System.Drawing.Size(86, 18)
        Me.CheckBox8.TabIndex = 1
        Me.CheckBox8.Text = "超速停机"
        Me.CheckBox8.UseVisualStyleBackColor = True
        '
        'GroupBox10
        '
        Me.GroupBox10.Controls.Add(Me.Panel11)
        Me.GroupBox10.Controls.Add(Me.CheckBox7)
        Me.GroupBox10.Font = New System.Drawing.Font("宋体", 10.5!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.GroupBox10.ForeColor = System.Drawing.Color.Blue
        Me.GroupBox10.Location = New System.Drawing.Point(12, 115)
        Me.GroupBox10.Name = "GroupBox10"
        Me.GroupBox10.Size = New System.Drawing.Size(761, 128)
        Me.GroupBox10.TabIndex = 5
        Me.GroupBox10.TabStop = False
        '
        'Panel11
        '
        Me.Panel11.Controls.Add(Me.EditConfig_27)
        Me.Panel11.Controls.Add(Me.EditConfig_28)
        Me.Panel11.Controls.Add(Me.EditConfig_29)
        Me.Panel11.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel11.Location = New System.Drawing.Point(3, 19)
        Me.Panel11.Name = "Panel11"
        Me.Panel11.Size = New System.Drawing.Size(755, 106)
        Me.Panel11.TabIndex = 2
        '
        'EditConfig_27
        '
        Me.EditConfig_27.CName = "延时值"
        Me.EditConfig_27.CNTScale = CType(1, Long)
        Me.EditConfig_27.CNumIncrement = 1
        Me.EditConfig_27.CNumMax = 3600
        Me.EditConfig_27.CNumMin = 0
        Me.EditConfig_27.CNumPoint = 0
        Me.EditConfig_27.CNumRightMove = 30
        Me.EditConfig_27.CRange = "(0-3600)s"
        Me.EditConfig_27.CRangeRightMove = 30
        Me.EditConfig_27.CTrackMax = 3600
        Me.EditConfig_27.CTrackMin = 0
        Me.EditConfig_27.CUnit = "s"
        Me.EditConfig_27.CValue = CType(0, Long)
        Me.EditConfig_27.CView = "CView"
        Me.EditConfig_27.CViewStyle = SmartGen.EditConfig_.CVType.HexView
        Me.EditConfig_27.Font = New System.Drawing.Font("宋体", 9.0!)
        Me.EditConfig_27.Location = New System.Drawing.Point(18, 70)
        Me.EditConfig_27.Margin = New System.Windows.Forms.Padding(0)
        Me.EditConfig_27.Name = "EditConfig_27"
        Me.EditConfig_27.Size = New System.Drawing.Size(724, 29)
        Me.EditConfig_27.TabIndex = 3
        '
        'EditConfig_28
        '
        Me.EditConfig_28.CName = "返回值"
        Me.EditConfig_28.CNTScale = CType(1, Long)
        Me.EditConfig_28.CNumIncrement = 1
        Me.EditConfig_28.CNumMax = 100
        Me.EditConfig_28.CNumMin = 0
        Me.EditConfig_28.CNumPoint = 0
        Me.EditConfig_28.CNumRightMove = 30
        Me.EditConfig_28.CRange = "(0-100)km/h"
        Me.EditConfig_28.CRangeRightMove = 30
        Me.EditConfig_28.CTrackMax = 100
        Me.EditConfig_28.CTrackMin = 0
        Me.EditConfig_28.CUnit = "km/h"
        Me.EditConfig_28.CValue = CType(0, Long)
        Me.EditConfig_28.CView = "CView"
        Me.EditConfig_28.CViewStyle = SmartGen.EditConfig_.CVType.NumStr
        Me.EditConfig_28.Font = New System.Drawing.Font("宋体", 9.0!)
        Me.EditConfig_28.Location = New System.Drawing.Point(19, 41)
        Me.EditConfig_28.Margin = New System.Windows.Forms.Padding(0)
        Me.EditConfig_28.Name = "EditConfig_28"
        Me.EditConfig_28.Size = New System.Drawing.Size(724, 29)
        Me.EditConfig_28.TabIndex = 2
        '
        'EditConfig_29
        '
        Me.EditConfig_29.CName = "设置值"
        Me.EditConfig_29.CNTScale = CType(1, Long)
        Me.EditConfig_29.CNumIncrement = 1
        Me.EditConfig_29.CNumMax = 100
        Me.EditConfig_29.CNumMin = 0
        Me.EditConfig_29.CNumPoint = 0
        Me.EditConfig_29.CNumRightMove = 30
        Me.EditConfig_29.CRange = "(0-100)km/h"
        Me.EditConfig_29.CRangeRightMove = 30
        Me.EditConfig_29.CTrackMax = 100
        Me.EditConfig_29.CTrackMin = 0
        Me.EditConfig_29.CUnit = "km/h"
        Me.EditConfig_29.CValue = CType(0, Long)
        Me.EditConfig_29.CView = "CView"
        Me.EditConfig_29.CViewStyle = SmartGen.EditConfig_.CVType.NumStr
        Me.EditConfig_29.Font = New System.Drawing.Font("宋体", 9.0!)
        Me.EditConfig_29.Location = New System.Drawing.Point(19, 12)
        Me.EditConfig_29.Margin = New System.Windows.Forms.Padding(0)
        Me.EditConfig_29.Name = "EditConfig_29"
        Me.EditConfig_29.Size = New System.Drawing.Size(724, 29)
        Me.EditConfig_29.TabIndex = 1
        '
        'CheckBox7
        '
        Me.CheckBox7.AutoSize = True
        Me.CheckBox7.Checked = True
        Me.CheckBox7.CheckState = System.Windows.Forms.CheckState.Checked
        Me.CheckBox7.Location = New System.Drawing.Point(6, 1)
        Me.CheckBox7.Name = "CheckBox7"
        Me.CheckBox7.Size = New System.Drawing.Size(86, 18)
        Me.CheckBox7.TabIndex = 1
        Me.CheckBox7.Text = "超速警告"
        Me.CheckBox7.UseVisualStyleBackColor = True
        '
        'EditConfig_26
        '
        Me.EditConfig_26.CName = "轮胎直径"
        Me.EditConfig_26.CNTScale = CType(1, Long)
        Me.EditConfig_26.CNumIncrement = 1
        Me.EditConfig_26.CNumMax = 60000
        Me.EditConfig_26.CNumMin = 0
        Me.EditConfig_26.CNumPoint = 0
        Me.EditConfig_26.CNumRightMove = 30
        Me.EditConfig_26.CRange = "(0-60000)mm"
        Me.EditConfig_26.CRangeRightMove = 30
        Me.EditConfig_26.CTrackMax = 60000
        Me.EditConfig_26.CTrackMin = 0
        Me.EditConfig_26.CUnit = "mm"
        Me.EditConfig_26.CValue = CType(0, Long)
        Me.EditConfig_26.CView = "CView"
        Me.EditConfig_26.CViewStyle = SmartGen.EditConfig_.CVType.NumStr
        Me.EditConfig_26.Font = New System.Drawing.Font("宋体", 9.0!)
        Me.EditConfig_26.Location = New System.Drawing.Point(24, 72)
        Me.EditConfig_26.Margin = New System.Windows.Forms.Padding(0)
        Me.EditConfig_26.Name = "EditConfig_26"
        Me.EditConfig_26.Size = New System.Drawing.Size(737, 29)
        Me.EditConfig_26.TabIndex = 4
        '
        'EditConfig_25
        '
        Me.EditConfig_25.CName = "车桥总减速比"
        Me.EditConfig_25.CNTScale = CType(100, Long)
        Me.EditConfig_25.CNumIncrement = 0.01R
        Me.EditConfig_25.CNumMax = 99.99R
        Me.EditConfig_25.CNumMin = 0
        Me.EditConfig_25.CNumPoint = 2
        Me.EditConfig_25.CNumRightMove = 30
        Me.EditConfig_25.CRange = "(0-99.99)"
        Me.EditConfig_25.CRangeRightMove = 30
        Me.EditConfig_25.CTrackMax = 9999
        Me.EditConfig_25.CTrackMin = 0
        Me.EditConfig_25.CUnit = ""
        Me.EditConfig_25.CValue = CType(0, Long)
        Me.EditConfig_25.CView = "CView"
        Me.EditConfig_25.CViewStyle = SmartGen.EditConfig_.CVType.NumStr
        Me.EditConfig_25.Font = New System.Drawing.Font("宋体", 9.0!)
        Me.EditConfig_25.Location = New System.Drawing.Point(24, 26)
        Me.EditConfig_25.Margin = New System.Windows.Forms.Padding(0)
        Me.EditConfig_25.Name = "EditConfig_25"
        Me.EditConfig_25.Size = New System.Drawing.Size(724, 29)
        Me.EditConfig_25.TabIndex = 1
        '
        'GroupBox5
        '
        Me.GroupBox5.Controls.Add(Me.Panel6)
        Me.GroupBox5.Font = New System.Drawing.Font("宋体", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.GroupBox5.ForeColor = System.Drawing.Color.Blue
        Me.GroupBox5.Location = New System.Drawing.Point(15, 760)
        Me.GroupBox5.Name = "GroupBox5"
        Me.GroupBox5.Size = New System.Drawing.Size(776, 495)
        Me.GroupBox5.TabIndex = 3
        Me.GroupBox5.TabStop = False
        Me.GroupBox5.Text = "电池电压"
        '
        'Panel6
        '
        Me.Panel6.Controls.Add(Me.GroupBox6)
        Me.Panel6.Controls.Add(Me.EditConfig_1)
        Me.Panel6.Controls.Add(Me.GroupBox2)
        Me.Panel6.Controls.Add(Me.GroupBox3)
        Me.Panel6.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel6.Font = New System.Drawing.Font("宋体", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Panel6.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Panel6.Location = New System.Drawing.Point(3, 22)
        Me.Panel6.Name = "Panel6"
        Me.Panel6.Size = New System.Drawing.Size(770, 470)
        Me.Panel6.TabIndex = 0
        '
        'GroupBox6
        '
        Me.GroupBox6.Controls.Add(Me.Panel7)
        Me.GroupBox6.Controls.Add(Me.CheckBox4)
        Me.GroupBox6.Font = New System.Drawing.Font("宋体", 10.5!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.GroupBox6.ForeColor = System.Drawing.Color.Blue
        Me.GroupBox6.Location = New System.Drawing.Point(3, 324)
        Me.GroupBox6.Name = "GroupBox6"
        Me.GroupBox6.Size = New System.Drawing.Size(761, 131)
        Me.GroupBox6.TabIndex = 6
        Me.GroupBox6.TabStop = False
        '
        'Panel7
        '
        Me.Panel7.Controls.Add(Me.EditConfig_16)
        Me.Panel7.Controls.Add(Me.EditConfig_17)
        Me.Panel7.Controls.Add(Me.EditConfig_18)
        Me.Panel7.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel7.Location = New System.Drawing.Point(3, 19)
        Me.Panel7.Name = "Panel7"
        Me.Panel7.Size = New System.Drawing.Size(755, 109)
        Me.Panel7.TabIndex = 2
        '
        'EditConfig_16
        '
        Me.EditConfig_16.CName = "延时值"
        Me.EditConfig_16.CNTScale = CType(1, Long)
        Me.EditConfig_16.CNumIncrement = 1
        Me.EditConfig_16.CNumMax = 3600
        Me.EditConfig_16.CNumMin = 0
        Me.EditConfig_16.CNumPoint = 0
        Me.EditConfig_16.CNumRightMove = 30
        Me.EditConfig_16.CRange = "(0-3600)s"
        Me.EditConfig_16.CRangeRightMove = 30
        Me.EditConfig_16.CTrackMax = 3600
        Me.EditConfig_16.CTrackMin = 0
        Me.EditConfig_16.CUnit = "s"
        Me.EditConfig_16.CValue = CType(0, Long)
        Me.EditConfig_16.CView = "CView"
        Me.EditConfig_16.CViewStyle = SmartGen.EditConfig_.CVType.HexView
        Me.EditConfig_16.Font = New System.Drawing.Font("宋体", 9.0!)
        Me.EditConfig_16.Location = New System.Drawing.Point(18, 68)
        Me.EditConfig_16.Margin = New System.Windows.Forms.Padding(0)
        Me.EditConfig_16.Name = "EditConfig_16"
        Me.EditConfig_16.Size = New System.Drawing.Size(724, 29)
        Me.EditConfig_16.TabIndex = 3
        '
        'EditConfig_17
        '
        Me.EditConfig_17.CName = "返回值"
        Me.EditConfig_17.CNTScale = CType(10, Long)
        Me.EditConfig_17.CNumIncrement = 0.1R
        Me.EditConfig_17.CNumMax = 60.0R
        Me.EditConfig_17.CNumMin = 0
        Me.EditConfig_17.CNumPoint = 1
        Me.EditConfig_17.CNumRightMove = 30
        Me.EditConfig_17.CRange = "(0-60.0)V"
        Me.EditConfig_17.CRangeRightMove = 30
        Me.EditConfig_17.CTrackMax = 600
        Me.EditConfig_17.CTrackMin = 0
        Me.EditConfig_17.CUnit = "V"
        Me.EditConfig_17.CValue = CType(0, Long)
        Me.EditConfig_17.CView = "CView"
        Me.EditConfig_17.CViewStyle = SmartGen.EditConfig_.CVType.NumStr
        Me.EditConfig_17.Font = New System.Drawing.Font("宋体", 9.0!)
        Me.EditConfig_17.Location = New System.Drawing.Point(19, 39)
        Me.EditConfig_17.Margin = New System.Windows.Forms.Padding(0)
        Me.EditConfig_17.Name = "EditConfig_17"
        Me.EditConfig_17.Size = New System.Drawing.Size(724, 29)
        Me.EditConfig_17.TabIndex = 1
        '
        'EditConfig_18
        '
        Me.EditConfig_18.CName = "设置值"
        Me.EditConfig_18.CNTScale = CType(10, Long)
        Me.EditConfig_18.CNumIncrement = 0.1R
        Me.EditConfig_18.CNumMax = 60.0R
        Me.EditConfig_18.CNumMin = 0
        Me.EditConfig_18.CNumPoint = 1
        Me.EditConfig_18.CNumRightMove = 30
        Me.EditConfig_18.CRange = "(0-60.0)V"
        Me.EditConfig_18.CRangeRightMove = 30
        Me.EditConfig_18.CTrackMax = 600
        Me.EditConfig_18.CTrackMin = 0
        Me.EditConfig_18.CUnit = "V"
        Me.EditConfig_18.CValue = CType(0, Long)
        Me.EditConfig_18.CView = "CView"
        Me.EditConfig_18.CViewStyle = SmartGen.EditConfig_.CVType.NumStr
        Me.EditConfig_18.Font = New System.Drawing.Font("宋体", 9.0!)
        Me.EditConfig_18.Location = New System.Drawing.Point(19, 10)
        Me.EditConfig_18.Margin = New System.Windows.Forms.Padding(0)
        Me.EditConfig_18.Name = "EditConfig_18"
        Me.EditConfig_18.Size = New System.Drawing.Size(724, 29)
        Me.EditConfig_18.TabIndex = 0
        '
        'CheckBox4
        '
        Me.CheckBox4.AutoSize = True
        Me.CheckBox4.Checked = True
        Me.CheckBox4.CheckState = System.Windows.Forms.CheckState.Checked
        Me.CheckBox4.Location = New System.Drawing.Point(6, 1)
        Me.CheckBox4.Name = "CheckBox4"
        Me.CheckBox4.Size = New System.Drawing.Size(86, 18)
        Me.CheckBox4.TabIndex = 1
        Me.CheckBox4.Text = "充电失败"
        Me.CheckBox4.UseVisualStyleBackColor = True
        '
        'EditConfig_1
        '
        Me.EditConfig_1.CName = "额定电压"
        Me.EditConfig_1.CNTScale = CType(10, Long)
        Me.EditConfig_1.CNumIncrement = 0.1R
        Me.EditConfig_1.CNumMax = 60.0R
        Me.EditConfig_1.CNumMin = 0
        Me.EditConfig_1.CNumPoint = 1
        Me.EditConfig_1.CNumRightMove = 30
        Me.EditConfig_1.CRange = "(0-60.0)V"
        Me.EditConfig_1.CRangeRightMove = 30
        Me.EditConfig_1.CTrackMax = 600
        Me.EditConfig_1.CTrackMin = 0
        Me.EditConfig_1.CUnit = "V"
        Me.EditConfig_1.CValue = CType(0, Long)
        Me.EditConfig_1.CView = "CView"
        Me.EditConfig_1.CViewStyle = SmartGen.EditConfig_.CVType.NumStr
        Me.EditConfig_1.Font = New System.Drawing.Font("宋体", 9.0!)
        Me.EditConfig_1.Location = New System.Drawing.Point(25, 9)
        Me.EditConfig_1.Margin = New System.Windows.Forms.Padding(0)
        Me.EditConfig_1.Name = "EditConfig_1"
        Me.EditConfig_1.Size = New System.Drawing.Size(724, 29)
        Me.EditConfig_1.TabIndex = 5
        '
        'GroupBox2
        '
        Me.GroupBox2.Controls.Add(Me.Panel3)
        Me.GroupBox2.Controls.Add(Me.CheckBox1)
        Me.GroupBox2.Font = New System.Drawing.Font("宋体", 10.5!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.GroupBox2.ForeColor = System.Drawing.Color.Blue
        Me.GroupBox2.Location = New System.Drawing.Point(3, 48)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(761, 131)
        Me.GroupBox2.TabIndex = 4
        Me.GroupBox2.TabStop = False
        '
        'Panel3
        '
        Me.Panel3.Controls.Add(Me.EditConfig_12)
        Me.Panel3.Controls.Add(Me.EditConfig_3)
        Me.Panel3.Controls.Add(Me.EditConfig_2)
        Me.Panel3.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel3.Location = New System.Drawing.Point(3, 19)
        Me.Panel3.Name = "Panel3"
        Me.Panel3.Size = New System.Drawing.Size(755, 109)
        Me.Panel3.TabIndex = 2
        '
        'EditConfig_12
        '
        Me.EditConfig_12.CName = "延时值"
        Me.EditConfig_12.CNTScale = CType(1, Long)
        Me.EditConfig_12.CNumIncrement = 1
        Me.EditConfig_12.CNumMax = 3600
        Me.EditConfig_12.CNumMin = 0
        Me.EditConfig_12.CNumPoint = 0
        Me.EditConfig_12.CNumRightMove = 30
        Me.EditConfig_12.CRange = "(0-3600)s"
        Me.EditConfig_12.CRangeRightMove = 30
        Me.EditConfig_12.CTrackMax = 3600
        Me.EditConfig_12.CTrackMin = 0
        Me.EditConfig_12.CUnit = "s"
        Me.EditConfig_12.CValue = CType(0, Long)
        Me.EditConfig_12.CView = "CView"
        Me.EditConfig_12.CViewStyle = SmartGen.EditConfig_.CVType.HexView
        Me.EditConfig_12.Font = New System.Drawing.Font("宋体", 9.0!)
        Me.EditConfig_12.Location = New System.Drawing.Point(18, 68)
        Me.EditConfig_12.Margin = New System.Windows.Forms.Padding(0)
        Me.EditConfig_12.Name = "EditConfig_12"
        Me.EditConfig_12.Size = New System.Drawing.Size(724, 29)
        Me.EditConfig_12.TabIndex = 3
        '
        'EditConfig_3
        '
        Me.EditConfig_3.CName = "返回值"
        Me.EditConfig_3.CNTScale = CType(1, Long)
        Me.EditConfig_3.CNumIncrement = 1
        Me.EditConfig_3.CNumMax = 200
        Me.EditConfig_3.CNumMin = 0
        Me.EditConfig_3.CNumPoint = 0
        Me.EditConfig_3.CNumRightMove = 30
        Me.EditConfig_3.CRange = "(0-200)%"
        Me.EditConfig_3.CRangeRightMove = 30
        Me.EditConfig_3.CTrackMax = 200
        Me.EditConfig_3.CTrackMin = 0
        Me.EditConfig_3.CUnit = "%"
        Me.EditConfig_3.CValue = CType(0, Long)
        Me.EditConfig_3.CView = "CView"
        Me.EditConfig_3.CViewStyle = SmartGen.EditConfig_.CVType.NumStr
        Me.EditConfig_3.Font = New System.Drawing.Font("宋体", 9.0!)
        Me.EditConfig_3.Location = New System.Drawing.Point(19, 39)
        Me.EditConfig_3.Margin = New System.Windows.Forms.Padding(0)
        Me.EditConfig_3.Name = "EditConfig_3"
        Me.EditConfig_3.Size = New System.Drawing.Size(724, 29)
        Me.EditConfig_3.TabIndex = 1
        '
        'EditConfig_2
        '
        Me.EditConfig_2.CName = "设置值"
        Me.EditConfig_2.CNTScale = CType(1, Long)
        Me.EditConfig_2.CNumIncrement = 1
        Me.EditConfig_2.CNumMax = 200
        Me.EditConfig_2.CNumMin = 0
        Me.EditConfig_2.CNumPoint = 0
        Me.EditConfig_2.CNumRightMove = 30
        Me.EditConfig_2.CRange = "(0-200)%"
        Me.EditConfig_2.CRangeRightMove = 30
        Me.EditConfig_2.CTrackMax = 200
        Me.EditConfig_2.CTrackMin = 0
        Me.EditConfig_2.CUnit = "%"
        Me.EditConfig_2.CValue = CType(0, Long)
        Me.EditConfig_2.CView = "CView"
        Me.EditConfig_2.CViewStyle = SmartGen.EditConfig_.CVType.NumStr
        Me.EditConfig_2.Font = New System.Drawing.Font("宋体", 9.0!)
        Me.EditConfig_2.Location = New System.Drawing.Point(19, 10)
        Me.EditConfig_2.Margin = New System.Windows.Forms.Padding(0)
        Me.EditConfig_2.Name = "EditConfig_2"
        Me.EditConfig_2.Size = New System.Drawing.Size(724, 29)
        Me.EditConfig_2.TabIndex = 0
        '
        'CheckBox1
        '
        Me.CheckBox1.AutoSize = True
        Me.CheckBox1.Checked = True
        Me.CheckBox1.CheckState = System.Windows.Forms.CheckState.Checked
        Me.CheckBox1.Location = New System.Drawing.Point(6, 1)
        Me.CheckBox1.Name = "CheckBox1"
        Me.CheckBox1.Size = New System.Drawing.Size(116, 18)
        Me.CheckBox1.TabIndex = 1
        Me.CheckBox1.Text = "电压过高警告"
        Me.CheckBox1.UseVisualStyleBackColor = True
        '
        'GroupBox3
        '
        Me.GroupBox3.Controls.Add(Me.Panel4)
        Me.GroupBox3.Controls.Add(Me.CheckBox2)
        Me.GroupBox3.Font = New System.Drawing.Font("宋体", 10.5!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.GroupBox3.ForeColor = System.Drawing.Color.Blue
        Me.GroupBox3.Location = New System.Drawing.Point(3, 185)
        Me.GroupBox3.Name = "GroupBox3"
        Me.GroupBox3.Size = New System.Drawing.Size(761, 128)
        Me.GroupBox3.TabIndex = 3
        Me.GroupBox3.TabStop = False
        '
        'Panel4
        '
        Me.Panel4.Controls.Add(Me.EditConfig_13)
        Me.Panel4.Controls.Add(Me.EditConfig_5)
        Me.Panel4.Controls.Add(Me.EditConfig_4)
        Me.Panel4.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel4.Location = New System.Drawing.Point(3, 19)
        Me.Panel4.Name = "Panel4"
        Me.Panel4.Size = New System.Drawing.Size(755, 106)
        Me.Panel4.TabIndex = 2
        '
        'EditConfig_13
        '
        Me.EditConfig_13.CName = "延时值"
        Me.EditConfig_13.CNTScale = CType(1, Long)
        Me.EditConfig_13.CNumIncrement = 1
        Me.EditConfig_13.CNumMax = 3600
        Me.EditConfig_13.CNumMin = 0
        Me.EditConfig_13.CNumPoint = 0
        Me.EditConfig_13.CNumRightMove = 30
        Me.EditConfig_13.CRange = "(0-3600)s"
        Me.EditConfig_13.CRangeRightMove = 30
        Me.EditConfig_13.CTrackMax = 3600
        Me.EditConfig_13.CTrackMin = 0
        Me.EditConfig_13.CUnit = "s"
        Me.EditConfig_13.CValue = CType(0, Long)
        Me.EditConfig_13.CView = "CView"
        Me.EditConfig_13.CViewStyle = SmartGen.EditConfig_.CVType.HexView
        Me.EditConfig_13.Font = New System.Drawing.Font("宋体", 9.0!)
        Me.EditConfig_13.Location = New System.Drawing.Point(18, 70)
        Me.EditConfig_13.Margin = New System.Windows.Forms.Padding(0)
        Me.EditConfig_13.Name = "EditConfig_13"
        Me.EditConfig_13.Size = New System.Drawing.Size(724, 29)
        Me.EditConfig_13.TabIndex = 3
        '
        'EditConfig_5
        '
        Me.EditConfig_5.CName = "返回值"
        Me.EditConfig_5.CNTScale = CType(1, Long)
        Me.EditConfig_5.CNumIncrement = 1
        Me.EditConfig_5.CNumMax = 200
        Me.EditConfig_5.CNumMin = 0
        Me.EditConfig_5.CNumPoint = 0
        Me.EditConfig_5.CNumRightMove = 30
        Me.EditConfig_5.CRange = "(0-200)%"
        Me.EditConfig_5.CRangeRightMove = 30
        Me.EditConfig_5.CTrackMax = 200
        Me.EditConfig_5.CTrackMin = 0
        Me.EditConfig_5.CUnit = "%"
        Me.EditConfig_5.CValue = CType(0, Long)
        Me.EditConfig_5.CView = "CView"
        Me.EditConfig_5.CViewStyle = SmartGen.EditConfig_.CVType.NumStr
        Me.EditConfig_5.Font = New System.Drawing.Font("宋体", 9.0!)
        Me.EditConfig_5.Location = New System.Drawing.Point(19, 41)
        Me.EditConfig_5.Margin = New System.Windows.Forms.Padding(0)
        Me.EditConfig_5.Name = "EditConfig_5"
        Me.EditConfig_5.Size = New System.Drawing.Size(724, 29)
        Me.EditConfig_5.TabIndex = 2
        '
        'EditConfig_4
        '
        Me.EditConfig_4.CName = "设置值"
        Me.EditConfig_4.CNTScale = CType(1, Long)
        Me.EditConfig_4.CNumIncrement = 1
        Me.EditConfig_4.CNumMax = 200
        Me.EditConfig_4.CNumMin = 0
        Me.EditConfig_4.CNumPoint = 0
        Me.EditConfig_4.CNumRightMove = 30
        Me.EditConfig_4.CRange = "(0-200)%"
        Me.EditConfig_4.CRangeRightMove = 30
        Me.EditConfig_4.CTrackMax = 200
        Me.EditConfig_4.CTrackMin = 0
        Me.EditConfig_4.CUnit = "%"
        Me.EditConfig_4.CValue = CType(0, Long)
        Me.EditConfig_4.CView = "CView"
        Me.EditConfig_4.CViewStyle = SmartGen.EditConfig_.CVType.NumStr
        Me.EditConfig_4.Font = New System.Drawing.Font("宋体", 9.0!)
        Me.EditConfig_4.Location = New System.Drawing.Point(19, 12)
        Me.EditConfig_4.Margin = New System.Windows.Forms.Padding(0)
        Me.EditConfig_4.Name = "EditConfig_4"
        Me.EditConfig_4.Size = New System.Drawing.Size(724, 29)
        Me.EditConfig_4.TabIndex = 1
        '
        'CheckBox2
        '
        Me.CheckBox2.AutoSize = True
        Me.CheckBox2.Checked = True
        Me.CheckBox2.CheckState = System.Windows.Forms.CheckState.Checked
        Me.CheckBox2.Location = New System.Drawing.Point(6, 1)
        Me.CheckBox2.Name = "CheckBox2"
        Me.CheckBox2.Size = New System.Drawing.Size(116, 18)
        Me.CheckBox2.TabIndex = 1
        Me.CheckBox2.Text = "电压过低警告"
        Me.CheckBox2.UseVisualStyleBackColor = True
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.Panel2)
        Me.GroupBox1.Font = New System.Drawing.Font("宋体", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.GroupBox1.ForeColor = System.Drawing.Color.Blue
        Me.GroupBox1.Location = New System.Drawing.Point(12, 11)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(776, 743)
        Me.GroupBox1.TabIndex = 0
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "发动机设置"
        '
        'Panel2
        '
        Me.Panel2.Controls.Add(Me.GroupBox13)
        Me.Panel2.Controls.Add(Me.EditConfig_6)
        Me.Panel2.Controls.Add(Me.GroupBox12)
        Me.Panel2.Controls.Add(Me.GroupBox8)
        Me.Panel2.Controls.Add(Me.GroupBox7)
        Me.Panel2.Controls.Add(Me.EditConfig_19)
        Me.Panel2.Controls.Add(Me.EditConfig_15)
        Me.Panel2.Controls.Add(Me.EditConfig_14)
        Me.Panel2.Controls.Add(Me.GroupBox4)
        Me.Panel2.Controls.Add(Me.EditConfig_8)
        Me.Panel2.Controls.Add(Me.EditConfig_7)
        Me.Panel2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel2.Font = New System.Drawing.Font("宋体", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Panel2.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Panel2.Location = New System.Drawing.Point(3, 22)
        Me.Panel2.Name = "Panel2"
        Me.Panel2.Size = New System.Drawing.Size(770, 718)
        Me.Panel2.TabIndex = 0
        '
        'GroupBox13
        '
        Me.GroupBox13.Controls.Add(Me.Panel14)
        Me.GroupBox13.Controls.Add(Me.CheckBox10)
        Me.GroupBox13.Font = New System.Drawing.Font("宋体", 10.5!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.GroupBox13.ForeColor = System.Drawing.Color.Blue
        Me.GroupBox13.Location = New System.Drawing.Point(1, 239)
        Me.GroupBox13.Name = "GroupBox13"
        Me.GroupBox13.Size = New System.Drawing.Size(764, 69)
        Me.GroupBox13.TabIndex = 45
        Me.GroupBox13.TabStop = False
        '
        'Panel14
        '
        Me.Panel14.Controls.Add(Me.EditConfig_31)
        Me.Panel14.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel14.Location = New System.Drawing.Point(3, 19)
        Me.Panel14.Name = "Panel14"
        Me.Panel14.Size = New System.Drawing.Size(758, 47)
        Me.Panel14.TabIndex = 2
        '
        'EditConfig_31
        '
        Me.EditConfig_31.CName = "设置值"
        Me.EditConfig_31.CNTScale = CType(10, Long)
        Me.EditConfig_31.CNumIncrement = 0.1R
        Me.EditConfig_31.CNumMax = 60.0R
        Me.EditConfig_31.CNumMin = 0
        Me.EditConfig_31.CNumPoint = 1
        Me.EditConfig_31.CNumRightMove = 30
        Me.EditConfig_31.CRange = "(0-60.0)V"
        Me.EditConfig_31.CRangeRightMove = 30
        Me.EditConfig_31.CTrackMax = 600
        Me.EditConfig_31.CTrackMin = 0
        Me.EditConfig_31.CUnit = "V"
        Me.EditConfig_31.CValue = CType(0, Long)
        Me.EditConfig_31.CView = "CView"
        Me.EditConfig_31.CViewStyle = SmartGen.EditConfig_.CVType.NumStr
        Me.EditConfig_31.Font = New System.Drawing.Font("宋体", 9.0!)
        Me.EditConfig_31.Location = New System.Drawing.Point(19, 10)
        Me.EditConfig_31.Margin = New System.Windows.Forms.Padding(0)
        Me.EditConfig_31.Name = "EditConfig_31"
        Me.EditConfig_31.Size = New System.Drawing.Size(724, 29)
        Me.EditConfig_31.TabIndex = 0
        '
        'CheckBox10
        '
        Me.CheckBox10.AutoSize = True
        Me.CheckBox10.Checked = True
        Me.CheckBox10.CheckState = System.Windows.Forms.CheckState.Checked
        Me.CheckBox10.Location = New System.Drawing.Point(6, 1)
        Me.CheckBox10.Name = "CheckBox10"
        Me.CheckBox10.Size = New System.Drawing.Size(146, 18)
        Me.CheckBox10.TabIndex = 1
        Me.CheckBox10.Text = "起动成功电池电压"
        Me.CheckBox10.UseVisualStyleBackColor = True
        '
        'EditConfig_6
        '
        Me.EditConfig_6.CName = "ECU调速源地址"
        Me.EditConfig_6.CNTScale = CType(1, Long)
        Me.EditConfig_6.CNumIncrement = 1
        Me.EditConfig_6.CNumMax = 255
        Me.EditConfig_6.CNumMin = 0
        Me.EditConfig_6.CNumPoint = 0
        Me.EditConfig_6.CNumRightMove = 0
        Me.EditConfig_6.CRange = "(0-255)"
        Me.EditConfig_6.CRangeRightMove = 30
        Me.EditConfig_6.CTrackMax = 255
        Me.EditConfig_6.CTrackMin = 0
        Me.EditConfig_6.CUnit = ""
        Me.EditConfig_6.CValue = CType(0, Long)
        Me.EditConfig_6.CView = "CView"
        Me.EditConfig_6.CViewStyle = SmartGen.EditConfig_.CVType.NumStr
        Me.EditConfig_6.Font = New System.Drawing.Font("宋体", 9.0!)
        Me.EditConfig_6.Location = New System.Drawing.Point(93, 13)
        Me.EditConfig_6.Margin = New System.Windows.Forms.Padding(0)
        Me.EditConfig_6.Name = "EditConfig_6"
        Me.EditConfig_6.Size = New System.Drawing.Size(705, 29)
        Me.EditConfig_6.TabIndex = 35
        Me.EditConfig_6.Visible = False
        '
        'GroupBox12
        '
        Me.GroupBox12.Controls.Add(Me.Panel13)
        Me.GroupBox12.Controls.Add(Me.CheckBox9)
        Me.GroupBox12.Font = New System.Drawing.Font("宋体", 10.5!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.GroupBox12.ForeColor = System.Drawing.Color.Blue
        Me.GroupBox12.Location = New System.Drawing.Point(3, 159)
        Me.GroupBox12.Name = "GroupBox12"
        Me.GroupBox12.Size = New System.Drawing.Size(764, 69)
        Me.GroupBox12.TabIndex = 44
        Me.GroupBox12.TabStop = False
        '
        'Panel13
        '
        Me.Panel13.Controls.Add(Me.EditConfig_33)
        Me.Panel13.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel13.Location = New System.Drawing.Point(3, 19)
        Me.Panel13.Name = "Panel13"
        Me.Panel13.Size = New System.Drawing.Size(758, 47)
        Me.Panel13.TabIndex = 2
        '
        'EditConfig_33
        '
        Me.EditConfig_33.CName = "设置值"
        Me.EditConfig_33.CNTScale = CType(1, Long)
        Me.EditConfig_33.CNumIncrement = 1
        Me.EditConfig_33.CNumMax = 1000
        Me.EditConfig_33.CNumMin = 0
        Me.EditConfig_33.CNumPoint = 0
        Me.EditConfig_33.CNumRightMove = 30
        Me.EditConfig_33.CRange = "(0-1000)KPa"
        Me.EditConfig_33.CRangeRightMove = 30
        Me.EditConfig_33.CTrackMax = 1000
        Me.EditConfig_33.CTrackMin = 0
        Me.EditConfig_33.CUnit = "KPa"
        Me.EditConfig_33.CValue = CType(0, Long)
        Me.EditConfig_33.CView = "CView"
        Me.EditConfig_33.CViewStyle = SmartGen.EditConfig_.CVType.NumStr
        Me.EditConfig_33.Font = New System.Drawing.Font("宋体", 9.0!)
        Me.EditConfig_33.Location = New System.Drawing.Point(9, 3)
        Me.EditConfig_33.Margin = New System.Windows.Forms.Padding(0)
        Me.EditConfig_33.Name = "EditConfig_33"
        Me.EditConfig_33.Size = New System.Drawing.Size(724, 29)
        Me.EditConfig_33.TabIndex = 3
        '
        'CheckBox9
        '
        Me.CheckBox9.AutoSize = True
        Me.CheckBox9.Checked = True
        Me.CheckBox9.CheckState = System.Windows.Forms.CheckState.Checked
        Me.CheckBox9.Location = New System.Drawing.Point(6, 1)
        Me.CheckBox9.Name = "CheckBox9"
        Me.CheckBox9.Size = New System.Drawing.Size(116, 18)
        Me.CheckBox9.TabIndex = 1
        Me.CheckBox9.Text = "起动成功油压"
        Me.CheckBox9.UseVisualStyleBackColor = True
        '
        'GroupBox8
        '
        Me.GroupBox8.Controls.Add(Me.Panel9)
        Me.GroupBox8.Controls.Add(Me.CheckBox6)
        Me.GroupBox8.Font = New System.Drawing.Font("宋体", 10.5!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.GroupBox8.ForeColor = System.Drawing.Color.Blue
        Me.GroupBox8.Location = New System.Drawing.Point(0, 555)
        Me.GroupBox8.Name = "GroupBox8"
        Me.GroupBox8.Size = New System.Drawing.Size(764, 150)
        Me.GroupBox8.TabIndex = 43
        Me.GroupBox8.TabStop = False
        '
        'Panel9
        '
        Me.Panel9.Controls.Add(Me.EditConfig_34)
        Me.Panel9.Controls.Add(Me.EditConfig_21)
        Me.Panel9.Controls.Add(Me.EditConfig_23)
        Me.Panel9.Controls.Add(Me.EditConfig_24)
        Me.Panel9.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel9.Location = New System.Drawing.Point(3, 19)
        Me.Panel9.Name = "Panel9"
        Me.Panel9.Size = New System.Drawing.Size(758, 128)
        Me.Panel9.TabIndex = 2
        '
        'EditConfig_34
        '
        Me.EditConfig_34.CName = "延时值"
        Me.EditConfig_34.CNTScale = CType(1, Long)
        Me.EditConfig_34.CNumIncrement = 1
        Me.EditConfig_34.CNumMax = 3600
        Me.EditConfig_34.CNumMin = 0
        Me.EditConfig_34.CNumPoint = 0
        Me.EditConfig_34.CNumRightMove = 30
        Me.EditConfig_34.CRange = "(0-3600)s"
        Me.EditConfig_34.CRangeRightMove = 30
        Me.EditConfig_34.CTrackMax = 3600
        Me.EditConfig_34.CTrackMin = 0
        Me.EditConfig_34.CUnit = "s"
        Me.EditConfig_34.CValue = CType(0, Long)
        Me.EditConfig_34.CView = "CView"
        Me.EditConfig_34.CViewStyle = SmartGen.EditConfig_.CVType.HexView
        Me.EditConfig_34.Font = New System.Drawing.Font("宋体", 9.0!)
        Me.EditConfig_34.Location = New System.Drawing.Point(19, 97)
        Me.EditConfig_34.Margin = New System.Windows.Forms.Padding(0)
        Me.EditConfig_34.Name = "EditConfig_34"
        Me.EditConfig_34.Size = New System.Drawing.Size(739, 29)
        Me.EditConfig_34.TabIndex = 3
        '
        'EditConfig_21
        '
        Me.EditConfig_21.CName = "延时值"
        Me.EditConfig_21.CNTScale = CType(1, Long)
        Me.EditConfig_21.CNumIncrement = 1
        Me.EditConfig_21.CNumMax = 3600
        Me.EditConfig_21.CNumMin = 0
        Me.EditConfig_21.CNumPoint = 0
        Me.EditConfig_21.CNumRightMove = 30
        Me.EditConfig_21.CRange = "(0-3600)s"
        Me.EditConfig_21.CRangeRightMove = 30
        Me.EditConfig_21.CTrackMax = 3600
        Me.EditConfig_21.CTrackMin = 0
        Me.EditConfig_21.CUnit = "s"
        Me.EditConfig_21.CValue = CType(0, Long)
        Me.EditConfig_21.CView = "CView"
        Me.EditConfig_21.CViewStyle = SmartGen.EditConfig_.CVType.HexView
        Me.EditConfig_21.Font = New System.Drawing.Font("宋体", 9.0!)
        Me.EditConfig_21.Location = New System.Drawing.Point(19, 68)
        Me.EditConfig_21.Margin = New System.Windows.Forms.Padding(0)
        Me.EditConfig_21.Name = "EditConfig_21"
        Me.EditConfig_21.Size = New System.Drawing.Size(739, 29)
        Me.EditConfig_21.TabIndex = 2
        '
        'EditConfig_23
        '
        Me.EditConfig_23.CName = "返回值"
        Me.EditConfig_23.CNTScale = CType(1, Long)
        Me.EditConfig_23.CNumIncrement = 1
        Me.EditConfig_23.CNumMax = 4000
        Me.EditConfig_23.CNumMin = 0
        Me.EditConfig_23.CNumPoint = 0
        Me.EditConfig_23.CNumRightMove = 30
        Me.EditConfig_23.CRange = "(0-4000)RPM"
        Me.EditConfig_23.CRangeRightMove = 30
        Me.EditConfig_23.CTrackMax = 4000
        Me.EditConfig_23.CTrackMin = 0
        Me.EditConfig_23.CUnit = "RPM"
        Me.EditConfig_23.CValue = CType(0, Long)
        Me.EditConfig_23.CView = "CView"
        Me.EditConfig_23.CViewStyle = SmartGen.EditConfig_.CVType.NumStr
        Me.EditConfig_23.Font = New System.Drawing.Font("宋体", 9.0!)
        Me.EditConfig_23.Location = New System.Drawing.Point(19, 39)
        Me.EditConfig_23.Margin = New System.Windows.Forms.Padding(0)
        Me.EditConfig_23.Name = "EditConfig_23"
        Me.EditConfig_23.Size = New System.Drawing.Size(739, 29)
        Me.EditConfig_23.TabIndex = 1
        '
        'EditConfig_24
        '
        Me.EditConfig_24.CName = "设置值"
        Me.EditConfig_24.CNTScale = CType(1, Long)
        Me.EditConfig_24.CNumIncrement = 1
        Me.EditConfig_24.CNumMax = 4000
        Me.EditConfig_24.CNumMin = 0
        Me.EditConfig_24.CNumPoint = 0
        Me.EditConfig_24.CNumRightMove = 30
        Me.EditConfig_24.CRange = "(0-4000)RPM"
        Me.EditConfig_24.CRangeRightMove = 30
        Me.EditConfig_24.CTrackMax = 4000
        Me.EditConfig_24.CTrackMin = 0
        Me.EditConfig_24.CUnit = "RPM"
        Me.EditConfig_24.CValue = CType(0, Long)
        Me.EditConfig_24.CView = "CView"
        Me.EditConfig_24.CViewStyle = SmartGen.EditConfig_.CVType.NumStr
        Me.EditConfig_24.Font = New System.Drawing.Font("宋体", 9.0!)
        Me.EditConfig_24.Location = New System.Drawing.Point(19, 10)
        Me.EditConfig_24.Margin = New System.Windows.Forms.Padding(0)
        Me.EditConfig_24.Name = "EditConfig_24"
        Me.EditConfig_24.Size = New System.Drawing.Size(739, 29)
        Me.EditConfig_24.TabIndex = 0
        '
        'CheckBox6
        '
        Me.CheckBox6.AutoSize = True
        Me.CheckBox6.Checked = True
        Me.CheckBox6.CheckState = System.Windows.Forms.CheckState.Checked
        Me.CheckBox6.Location = New System.Drawing.Point(6, 1)
        Me.CheckBox6.Name = "CheckBox6"
        Me.CheckBox6.Size = New System.Drawing.Size(86, 18)
        Me.CheckBox6.TabIndex = 1
        Me.CheckBox6.Text = "过载输出"
        Me.CheckBox6.UseVisualStyleBackColor = True
        '
        'GroupBox7
        '
        Me.GroupBox7.Controls.Add(Me.Panel8)
        Me.GroupBox7.Controls.Add(Me.CheckBox5)
        Me.GroupBox7.Font = New System.Drawing.Font("宋体", 10.5!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.GroupBox7.ForeColor = System.Drawing.Color.Blue
        Me.GroupBox7.Location = New System.Drawing.Point(6, 450)
        Me.GroupBox7.Name = "GroupBox7"
        Me.GroupBox7.Size = New System.Drawing.Size(764, 91)
        Me.GroupBox7.TabIndex = 42
        Me.GroupBox7.TabStop = False
        '
        'Panel8
        '
        Me.Panel8.Controls.Add(Me.EditConfig_20)
        Me.Panel8.Controls.Add(Me.EditConfig_22)
        Me.Panel8.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel8.Location = New System.Drawing.Point(3, 19)
        Me.Panel8.Name = "Panel8"
        Me.Panel8.Size = New System.Drawing.Size(758, 69)
        Me.Panel8.TabIndex = 2
        '
        'EditConfig_20
        '
        Me.EditConfig_20.CName = "延时值"
        Me.EditConfig_20.CNTScale = CType(1, Long)
        Me.EditConfig_20.CNumIncrement = 1
        Me.EditConfig_20.CNumMax = 3600
        Me.EditConfig_20.CNumMin = 0
        Me.EditConfig_20.CNumPoint = 0
        Me.EditConfig_20.CNumRightMove = 30
        Me.EditConfig_20.CRange = "(0-3600)s"
        Me.EditConfig_20.CRangeRightMove = 30
        Me.EditConfig_20.CTrackMax = 3600
        Me.EditConfig_20.CTrackMin = 0
        Me.EditConfig_20.CUnit = "s"
        Me.EditConfig_20.CValue = CType(0, Long)
        Me.EditConfig_20.CView = "CView"
        Me.EditConfig_20.CViewStyle = SmartGen.EditConfig_.CVType.HexView
        Me.EditConfig_20.Font = New System.Drawing.Font("宋体", 9.0!)
        Me.EditConfig_20.Location = New System.Drawing.Point(19, 38)
        Me.EditConfig_20.Margin = New System.Windows.Forms.Padding(0)
        Me.EditConfig_20.Name = "EditConfig_20"
        Me.EditConfig_20.Size = New System.Drawing.Size(724, 29)
        Me.EditConfig_20.TabIndex = 2
        '
        'EditConfig_22
        '
        Me.EditConfig_22.CName = "设置值"
        Me.EditConfig_22.CNTScale = CType(10, Long)
        Me.EditConfig_22.CNumIncrement = 0.1R
        Me.EditConfig_22.CNumMax = 200.0R
        Me.EditConfig_22.CNumMin = 0
        Me.EditConfig_22.CNumPoint = 1
        Me.EditConfig_22.CNumRightMove = 30
        Me.EditConfig_22.CRange = "(0-200)%"
        Me.EditConfig_22.CRangeRightMove = 30
        Me.EditConfig_22.CTrackMax = 2000
        Me.EditConfig_22.CTrackMin = 0
        Me.EditConfig_22.CUnit = "%"
        Me.EditConfig_22.CValue = CType(0, Long)
        Me.EditConfig_22.CView = "CView"
        Me.EditConfig_22.CViewStyle = SmartGen.EditConfig_.CVType.NumStr
        Me.EditConfig_22.Font = New System.Drawing.Font("宋体", 9.0!)
        Me.EditConfig_22.Location = New System.Drawing.Point(19, 10)
        Me.EditConfig_22.Margin = New System.Windows.Forms.Padding(0)
        Me.EditConfig_22.Name = "EditConfig_22"
        Me.EditConfig_22.Size = New System.Drawing.Size(724, 29)
        Me.EditConfig_22.TabIndex = 0
        '
        'CheckBox5
        '
        Me.CheckBox5.AutoSize = True
        Me.CheckBox5.Checked = True
        Me.CheckBox5.CheckState = System.Windows.Forms.CheckState.Checked
        Me.CheckBox5.Location = New System.Drawing.Point(6, 1)
        Me.CheckBox5.Name = "CheckBox5"
        Me.CheckBox5.Size = New System.Drawing.Size(86, 18)
        Me.CheckBox5.TabIndex = 1
        Me.CheckBox5.Text = "超速停机"
        Me.CheckBox5.UseVisualStyleBackColor = True
        '
        'EditConfig_19
        '
        Me.EditConfig_19.CName = "得电停机输出断开转速"
        Me.EditConfig_19.CNTScale = CType(1, Long)
        Me.EditConfig_19.CNumIncrement = 1
        Me.EditConfig_19.CNumMax = 3000
        Me.EditConfig_19.CNumMin = 0
        Me.EditConfig_19.CNumPoint = 0
        Me.EditConfig_19.CNumRightMove = 30
        Me.EditConfig_19.CRange = "(0-3000)RPM"
        Me.EditConfig_19.CRangeRightMove = 30
        Me.EditConfig_19.CTrackMax = 3000
        Me.EditConfig_19.CTrackMin = 0
        Me.EditConfig_19.CUnit = "RPM"
        Me.EditConfig_19.CValue = CType(0, Long)
        Me.EditConfig_19.CView = "CView"
        Me.EditConfig_19.CViewStyle = SmartGen.EditConfig_.CVType.NumStr
        Me.EditConfig_19.Font = New System.Drawing.Font("宋体", 9.0!)
        Me.EditConfig_19.Location = New System.Drawing.Point(24, 127)
        Me.EditConfig_19.Margin = New System.Windows.Forms.Padding(0)
        Me.EditConfig_19.Name = "EditConfig_19"
        Me.EditConfig_19.Size = New System.Drawing.Size(728, 29)
        Me.EditConfig_19.TabIndex = 41
        '
        'EditConfig_15
        '
        Me.EditConfig_15.CName = "发动机齿数"
        Me.EditConfig_15.CNTScale = CType(10, Long)
        Me.EditConfig_15.CNumIncrement = 0.1R
        Me.EditConfig_15.CNumMax = 300.0R
        Me.EditConfig_15.CNumMin = 1
        Me.EditConfig_15.CNumPoint = 1
        Me.EditConfig_15.CNumRightMove = 30
        Me.EditConfig_15.CRange = "(1.0-300.0)"
        Me.EditConfig_15.CRangeRightMove = 30
        Me.EditConfig_15.CTrackMax = 3000
        Me.EditConfig_15.CTrackMin = 10
        Me.EditConfig_15.CUnit = ""
        Me.EditConfig_15.CValue = CType(10, Long)
        Me.EditConfig_15.CView = "CView"
        Me.EditConfig_15.CViewStyle = SmartGen.EditConfig_.CVType.NumStr
        Me.EditConfig_15.Font = New System.Drawing.Font("宋体", 9.0!)
        Me.EditConfig_15.Location = New System.Drawing.Point(24, 13)
        Me.EditConfig_15.Margin = New System.Windows.Forms.Padding(0)
        Me.EditConfig_15.Name = "EditConfig_15"
        Me.EditConfig_15.Size = New System.Drawing.Size(728, 29)
        Me.EditConfig_15.TabIndex = 40
        '
        'EditConfig_14
        '
        Me.EditConfig_14.CName = "怠速"
        Me.EditConfig_14.CNTScale = CType(1, Long)
        Me.EditConfig_14.CNumIncrement = 1
        Me.EditConfig_14.CNumMax = 1000
        Me.EditConfig_14.CNumMin = 0
        Me.EditConfig_14.CNumPoint = 0
        Me.EditConfig_14.CNumRightMove = 30
        Me.EditConfig_14.CRange = "(0-1000)RPM"
        Me.EditConfig_14.CRangeRightMove = 30
        Me.EditConfig_14.CTrackMax = 1000
        Me.EditConfig_14.CTrackMin = 0
        Me.EditConfig_14.CUnit = "RPM"
        Me.EditConfig_14.CValue = CType(0, Long)
        Me.EditConfig_14.CView = "CView"
        Me.EditConfig_14.CViewStyle = SmartGen.EditConfig_.CVType.NumStr
        Me.EditConfig_14.Font = New System.Drawing.Font("宋体", 9.0!)
        Me.EditConfig_14.Location = New System.Drawing.Point(24, 98)
        Me.EditConfig_14.Margin = New System.Windows.Forms.Padding(0)
        Me.EditConfig_14.Name = "EditConfig_14"
        Me.EditConfig_14.Size = New System.Drawing.Size(728, 29)
        Me.EditConfig_14.TabIndex = 39
        '
        'GroupBox4
        '
        Me.GroupBox4.Controls.Add(Me.Panel5)
        Me.GroupBox4.Controls.Add(Me.CheckBox3)
        Me.GroupBox4.Font = New System.Drawing.Font("宋体", 10.5!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.GroupBox4.ForeColor = System.Drawing.Color.Blue
        Me.GroupBox4.Location = New System.Drawing.Point(6, 315)
        Me.GroupBox4.Name = "GroupBox4"
        Me.GroupBox4.Size = New System.Drawing.Size(764, 124)
        Me.GroupBox4.TabIndex = 38
        Me.GroupBox4.TabStop = False
        '
        'Panel5
        '
        Me.Panel5.Controls.Add(Me.EditConfig_11)
        Me.Panel5.Controls.Add(Me.EditConfig_9)
        Me.Panel5.Controls.Add(Me.EditConfig_10)
        Me.Panel5.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel5.Location = New System.Drawing.Point(3, 19)
        Me.Panel5.Name = "Panel5"
        Me.Panel5.Size = New System.Drawing.Size(758, 102)
        Me.Panel5.TabIndex = 2
        '
        'EditConfig_11
        '
        Me.EditConfig_11.CName = "延时值"
        Me.EditConfig_11.CNTScale = CType(1, Long)
        Me.EditConfig_11.CNumIncrement = 1
        Me.EditConfig_11.CNumMax = 3600
        Me.EditConfig_11.CNumMin = 0
        Me.EditConfig_11.CNumPoint = 0
        Me.EditConfig_11.CNumRightMove = 30
        Me.EditConfig_11.CRange = "(0-3600)s"
        Me.EditConfig_11.CRangeRightMove = 30
        Me.EditConfig_11.CTrackMax = 3600
        Me.EditConfig_11.CTrackMin = 0
        Me.EditConfig_11.CUnit = "s"
        Me.EditConfig_11.CValue = CType(0, Long)
        Me.EditConfig_11.CView = "CView"
        Me.EditConfig_11.CViewStyle = SmartGen.EditConfig_.CVType.HexView
        Me.EditConfig_11.Font = New System.Drawing.Font("宋体", 9.0!)
        Me.EditConfig_11.Location = New System.Drawing.Point(19, 68)
        Me.EditConfig_11.Margin = New System.Windows.Forms.Padding(0)
        Me.EditConfig_11.Name = "EditConfig_11"
        Me.EditConfig_11.Size = New System.Drawing.Size(724, 29)
        Me.EditConfig_11.TabIndex = 2
        '
        'EditConfig_9
        '
        Me.EditConfig_9.CName = "返回值"
        Me.EditConfig_9.CNTScale = CType(10, Long)
        Me.EditConfig_9.CNumIncrement = 0.1R
        Me.EditConfig_9.CNumMax = 200.0R
        Me.EditConfig_9.CNumMin = 0
        Me.EditConfig_9.CNumPoint = 1
        Me.EditConfig_9.CNumRightMove = 30
        Me.EditConfig_9.CRange = "(0-200)%"
        Me.EditConfig_9.CRangeRightMove = 30
        Me.EditConfig_9.CTrackMax = 2000
        Me.EditConfig_9.CTrackMin = 0
        Me.EditConfig_9.CUnit = "%"
        Me.EditConfig_9.CValue = CType(0, Long)
        Me.EditConfig_9.CView = "CView"
        Me.EditConfig_9.CViewStyle = SmartGen.EditConfig_.CVType.NumStr
        Me.EditConfig_9.Font = New System.Drawing.Font("宋体", 9.0!)
        Me.EditConfig_9.Location = New System.Drawing.Point(19, 39)
        Me.EditConfig_9.Margin = New System.Windows.Forms.Padding(0)
        Me.EditConfig_9.Name = "EditConfig_9"
        Me.EditConfig_9.Size = New System.Drawing.Size(724, 29)
        Me.EditConfig_9.TabIndex = 1
        '
        'EditConfig_10
        '
        Me.EditConfig_10.CName = "设置值"
        Me.EditConfig_10.CNTScale = CType(10, Long)
        Me.EditConfig_10.CNumIncrement = 0.1R
        Me.EditConfig_10.CNumMax = 200.0R
        Me.EditConfig_10.CNumMin = 0
        Me.EditConfig_10.CNumPoint = 1
        Me.EditConfig_10.CNumRightMove = 30
        Me.EditConfig_10.CRange = "(0-200)%"
        Me.EditConfig_10.CRangeRightMove = 30
        Me.EditConfig_10.CTrackMax = 2000
        Me.EditConfig_10.CTrackMin = 0
        Me.EditConfig_10.CUnit = "%"
        Me.EditConfig_10.CValue = CType(0, Long)
        Me.EditConfig_10.CView = "CView"
        Me.EditConfig_10.CViewStyle = SmartGen.EditConfig_.CVType.NumStr
        Me.EditConfig_10.Font = New System.Drawing.Font("宋体", 9.0!)
        Me.EditConfig_10.Location = New System.Drawing.Point(19, 10)
        Me.EditConfig_10.Margin = New System.Windows.Forms.Padding(0)
        Me.EditConfig_10.Name = "EditConfig_10"
        Me.EditConfig_10.Size = New System.Drawing.Size(724, 29)
        Me.EditConfig_10.TabIndex = 0
        '
        'CheckBox3
        '
        Me.CheckBox3.AutoSize = True
        Me.CheckBox3.Checked = True
        Me.CheckBox3.CheckState = System.Windows.Forms.CheckState.Checked
        Me.CheckBox3.Location = New System.Drawing.Point(6, 1)
        Me.CheckBox3.Name = "CheckBox3"
        Me.CheckBox3.Size = New System.Drawing.Size(86, 18)
        Me.CheckBox3.TabIndex = 1
        Me.CheckBox3.Text = "超速警告"
        Me.CheckBox3.UseVisualStyleBackColor = True
        '
        'EditConfig_8
        '
        Me.EditConfig_8.CName = "额定转速"
        Me.EditConfig_8.CNTScale = CType(1, Long)
        Me.EditConfig_8.CNumIncrement = 1
        Me.EditConfig_8.CNumMax = 6000
        Me.EditConfig_8.CNumMin = 0
        Me.EditConfig_8.CNumPoint = 0
        Me.EditConfig_8.CNumRightMove = 30
        Me.EditConfig_8.CRange = "(0-6000)RPM"
        Me.EditConfig_8.CRangeRightMove = 30
        Me.EditConfig_8.CTrackMax = 6000
        Me.EditConfig_8.CTrackMin = 0
        Me.EditConfig_8.CUnit = "RPM"
        Me.EditConfig_8.CValue = CType(0, Long)
        Me.EditConfig_8.CView = "CView"
        Me.EditConfig_8.CViewStyle = SmartGen.EditConfig_.CVType.NumStr
        Me.EditConfig_8.Font = New System.Drawing.Font("宋体", 9.0!)
        Me.EditConfig_8.Location = New System.Drawing.Point(24, 70)
        Me.EditConfig_8.Margin = New System.Windows.Forms.Padding(0)
        Me.EditConfig_8.Name = "EditConfig_8"
        Me.EditConfig_8.Size = New System.Drawing.Size(728, 29)
        Me.EditConfig_8.TabIndex = 37
        '
        'EditConfig_7
        '
        Me.EditConfig_7.CName = "启动成功转速"
        Me.EditConfig_7.CNTScale = CType(1, Long)
        Me.EditConfig_7.CNumIncrement = 1
        Me.EditConfig_7.CNumMax = 1000
        Me.EditConfig_7.CNumMin = 0
        Me.EditConfig_7.CNumPoint = 0
        Me.EditConfig_7.CNumRightMove = 30
        Me.EditConfig_7.CRange = "(0-1000)RPM"
        Me.EditConfig_7.CRangeRightMove = 30
        Me.EditConfig_7.CTrackMax = 1000
        Me.EditConfig_7.CTrackMin = 0
        Me.EditConfig_7.CUnit = "RPM"
        Me.EditConfig_7.CValue = CType(0, Long)
        Me.EditConfig_7.CView = "CView"
        Me.EditConfig_7.CViewStyle = SmartGen.EditConfig_.CVType.NumStr
        Me.EditConfig_7.Font = New System.Drawing.Font("宋体", 9.0!)
        Me.EditConfig_7.Location = New System.Drawing.Point(24, 42)
        Me.EditConfig_7.Margin = New System.Windows.Forms.Padding(0)
        Me.EditConfig_7.Name = "EditConfig_7"
        Me.EditConfig_7.Size = New System.Drawing.Size(728, 29)
        Me.EditConfig_7.TabIndex = 36
        '
        'ComboBox1
        '
        Me.ComboBox1.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBox1.Font = New System.Drawing.Font("宋体", 10.5!)
        Me.ComboBox1.FormattingEnabled = True
        Me.ComboBox1.Location = New System.Drawing.Point(505, 0)
        Me.ComboBox1.Name = "ComboBox1"
        Me.ComboBox1.Size = New System.Drawing.Size(185, 22)
        Me.ComboBox1.TabIndex = 34
        Me.ComboBox1.Visible = False
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("宋体", 10.5!)
        Me.Label1.ForeColor = System.Drawing.Color.Black
        Me.Label1.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label1.Location = New System.Drawing.Point(398, 3)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(77, 14)
        Me.Label1.TabIndex = 33
        Me.Label1.Text = "发动机类型"
        Me.Label1.Visible = False
        '
        'Frm_ACVolt
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.AutoScroll = True
        Me.ClientSize = New System.Drawing.Size(849, 1061)
        Me.Controls.Add(Me.Panel1)
        Me.Name = "Frm_ACVolt"
        Me.Text = "Frm_ACVolt"
        Me.Panel1.ResumeLayout(False)
        Me.Panel1.PerformLayout()
        Me.GroupBox9.ResumeLayout(False)
        Me.Panel10.ResumeLayout(False)
        Me.GroupBox11.ResumeLayout(False)
        Me.GroupBox11.PerformLayout()
        Me.Panel12.ResumeLayout(False)
        Me.GroupBox10.ResumeLayout(False)
        Me.GroupBox10.PerformLayout()
        Me.Panel11.ResumeLayout(False)
        Me.GroupBox5.ResumeLayout(False)
        Me.Panel6.ResumeLayout(False)
        Me.GroupBox6.ResumeLayout(False)
        Me.GroupBox6.PerformLayout()
        Me.Panel7.ResumeLayout(False)
        Me.GroupBox2.ResumeLayout(False)
        Me.GroupBox2.PerformLayout()
        Me.Panel3.ResumeLayout(False)
        Me.GroupBox3.ResumeLayout(False)
        Me.GroupBox3.PerformLayout()
        Me.Panel4.ResumeLayout(False)
        Me.GroupBox1.ResumeLayout(False)
        Me.Panel2.ResumeLayout(False)
        Me.GroupBox13.ResumeLayout(False)
        Me.GroupBox13.PerformLayout()
        Me.Panel14.ResumeLayout(False)
        Me.GroupBox12.ResumeLayout(False)
        Me.GroupBox12.PerformLayout()
        Me.Panel13.ResumeLayout(False)
        Me.GroupBox8.ResumeLayout(False)
        Me.GroupBox8.PerformLayout()
        Me.Panel9.ResumeLayout(False)
        Me.GroupBox7.ResumeLayout(False)
        Me.GroupBox7.PerformLayout()
        Me.Panel8.ResumeLayout(False)
        Me.GroupBox4.ResumeLayout(False)
        Me.GroupBox4.PerformLayout()
        Me.Panel5.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents Panel2 As System.Windows.Forms.Panel
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents EditConfig_6 As SmartGen.EditConfig_
    Friend WithEvents EditConfig_7 As SmartGen.EditConfig_
    Friend WithEvents EditConfig_8 As SmartGen.EditConfig_
    Friend WithEvents GroupBox4 As System.Windows.Forms.GroupBox
    Friend WithEvents Panel5 As System.Windows.Forms.Panel
    Friend WithEvents EditConfig_9 As SmartGen.EditConfig_
    Friend WithEvents EditConfig_10 As SmartGen.EditConfig_
    Friend WithEvents CheckBox3 As System.Windows.Forms.CheckBox
    Friend WithEvents EditConfig_11 As SmartGen.EditConfig_
    Friend WithEvents GroupBox5 As System.Windows.Forms.GroupBox
    Friend WithEvents Panel6 As System.Windows.Forms.Panel
    Friend WithEvents EditConfig_1 As SmartGen.EditConfig_
    Friend WithEvents GroupBox2 As System.Windows.Forms.GroupBox
    Friend WithEvents Panel3 As System.Windows.Forms.Panel
    Friend WithEvents EditConfig_12 As SmartGen.EditConfig_
    Friend WithEvents EditConfig_3 As SmartGen.EditConfig_
    Friend WithEvents EditConfig_2 As SmartGen.EditConfig_
    Friend WithEvents CheckBox1 As System.Windows.Forms.CheckBox
    Friend WithEvents GroupBox3 As System.Windows.Forms.GroupBox
    Friend WithEvents Panel4 As System.Windows.Forms.Panel
    Friend WithEvents EditConfig_13 As SmartGen.EditConfig_
    Friend WithEvents EditConfig_5 As SmartGen.EditConfig_
    Friend WithEvents EditConfig_4 As SmartGen.EditConfig_
    Friend WithEvents CheckBox2 As System.Windows.Forms.CheckBox
    Friend WithEvents EditConfig_14 As SmartGen.EditConfig_
    Friend WithEvents EditConfig_15 As SmartGen.EditConfig_
    Friend WithEvents ComboBox1 As System.Windows.Forms.ComboBox
    Friend WithEvents GroupBox6 As System.Windows.Forms.GroupBox
    Friend WithEvents Panel7 As System.Windows.Forms.Panel
    Friend WithEvents EditConfig_16 As SmartGen.EditConfig_
    Friend WithEvents EditConfig_17 As SmartGen.EditConfig_
    Friend WithEvents EditConfig_18 As SmartGen.EditConfig_
    Friend WithEvents CheckBox4 As System.Windows.Forms.CheckBox
    Friend WithEvents EditConfig_19 As SmartGen.EditConfig_
    Friend WithEvents GroupBox7 As System.Windows.Forms.GroupBox
    Friend WithEvents Panel8 As System.Windows.Forms.Panel
    Friend WithEvents EditConfig_20 As SmartGen.EditConfig_
    Friend WithEvents EditConfig_22 As SmartGen.EditConfig_
    Friend WithEvents CheckBox5 As System.Windows.Forms.CheckBox
    Friend WithEvents GroupBox8 As System.Windows.Forms.GroupBox
    Friend WithEvents Panel9 As System.Windows.Forms.Panel
    Friend WithEvents EditConfig_21 As SmartGen.EditConfig_
    Friend WithEvents EditConfig_23 As SmartGen.EditConfig_
    Friend WithEvents EditConfig_24 As SmartGen.EditConfig_
    Friend WithEvents CheckBox6 As System.Windows.Forms.CheckBox
    Friend WithEvents GroupBox9 As System.Windows.Forms.GroupBox
    Friend WithEvents Panel10 As System.Windows.Forms.Panel
    Friend WithEvents EditConfig_25 As SmartGen.EditConfig_
    Friend WithEvents EditConfig_26 As SmartGen.EditConfig_
    Friend WithEvents GroupBox10 As System.Windows.Forms.GroupBox
    Friend WithEvents Panel11 As System.Windows.Forms.Panel
    Friend WithEvents EditConfig_27 As SmartGen.EditConfig_
    Friend WithEvents EditConfig_28 As SmartGen.EditConfig_
    Friend WithEvents EditConfig_29 As SmartGen.EditConfig_
    Friend WithEvents CheckBox7 As System.Windows.Forms.CheckBox
    Friend WithEvents GroupBox11 As System.Windows.Forms.GroupBox
    Friend WithEvents Panel12 As System.Windows.Forms.Panel
    Friend WithEvents EditConfig_30 As SmartGen.EditConfig_
    Friend WithEvents EditConfig_32 As SmartGen.EditConfig_
    Friend WithEvents CheckBox8 As System.Windows.Forms.CheckBox
    Friend WithEvents GroupBox13 As System.Windows.Forms.GroupBox
    Friend WithEvents Panel14 As System.Windows.Forms.Panel
    Friend WithEvents EditConfig_31 As SmartGen.EditConfig_
    Friend WithEvents CheckBox10 As System.Windows.Forms.CheckBox
    Friend WithEvents GroupBox12 As System.Windows.Forms.GroupBox
    Friend WithEvents Panel13 As System.Windows.Forms.Panel
    Friend WithEvents CheckBox9 As System.Windows.Forms.CheckBox
    Friend WithEvents EditConfig_33 As SmartGen.EditConfig_
    Friend WithEvents EditConfig_34 As SmartGen.EditConfig_
End Class
