Partial Class Frm_GensState
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Frm_GensState))
        Me.Panel1 = New System.Windows.Forms.Panel
        Me.GroupBox6 = New System.Windows.Forms.GroupBox
        Me.Label11 = New System.Windows.Forms.Label
        Me.PictureBox7 = New System.Windows.Forms.PictureBox
        Me.Label10 = New System.Windows.Forms.Label
        Me.PictureBox6 = New System.Windows.Forms.PictureBox
        Me.Label9 = New System.Windows.Forms.Label
        Me.PictureBox5 = New System.Windows.Forms.PictureBox
        Me.Label7 = New System.Windows.Forms.Label
        Me.PictureBox4 = New System.Windows.Forms.PictureBox
        Me.LblC_Start = New System.Windows.Forms.Label
        Me.Pic_Start = New System.Windows.Forms.PictureBox
        Me.GroupBox17 = New System.Windows.Forms.GroupBox
        Me.PictureBox3 = New System.Windows.Forms.PictureBox
        Me.Label3 = New System.Windows.Forms.Label
        Me.PictureBox2 = New System.Windows.Forms.PictureBox
        Me.PictureBox1 = New System.Windows.Forms.PictureBox
        Me.Label56 = New System.Windows.Forms.Label
        Me.Label66 = New System.Windows.Forms.Label
        Me.GroupBox4 = New System.Windows.Forms.GroupBox
        Me.LblC_102 = New System.Windows.Forms.Label
        Me.LblV_102 = New System.Windows.Forms.Label
        Me.LblC_101 = New System.Windows.Forms.Label
        Me.LblV_101 = New System.Windows.Forms.Label
        Me.LblV_7 = New System.Windows.Forms.Label
        Me.Label6 = New System.Windows.Forms.Label
        Me.Label2 = New System.Windows.Forms.Label
        Me.LblV_3 = New System.Windows.Forms.Label
        Me.Label4 = New System.Windows.Forms.Label
        Me.LblV_5 = New System.Windows.Forms.Label
        Me.GroupBox5 = New System.Windows.Forms.GroupBox
        Me.LblC_52 = New System.Windows.Forms.Label
        Me.LblV_53 = New System.Windows.Forms.Label
        Me.LblC_51 = New System.Windows.Forms.Label
        Me.LblV_52 = New System.Windows.Forms.Label
        Me.LblV_51 = New System.Windows.Forms.Label
        Me.GroupBox12 = New System.Windows.Forms.GroupBox
        Me.LblV_1210 = New System.Windows.Forms.Label
        Me.LblC_1210 = New System.Windows.Forms.Label
        Me.LblV_1209 = New System.Windows.Forms.Label
        Me.LblC_1209 = New System.Windows.Forms.Label
        Me.LblV_1208 = New System.Windows.Forms.Label
        Me.LblC_1208 = New System.Windows.Forms.Label
        Me.LblV_1207 = New System.Windows.Forms.Label
        Me.LblC_1207 = New System.Windows.Forms.Label
        Me.LblV_1206 = New System.Windows.Forms.Label
        Me.LblC_1206 = New System.Windows.Forms.Label
        Me.LblC_1203 = New System.Windows.Forms.Label
        Me.LblV_1205 = New System.Windows.Forms.Label
        Me.LblV_1204 = New System.Windows.Forms.Label
        Me.LblV_1201 = New System.Windows.Forms.Label
        Me.LblC_1202 = New System.Windows.Forms.Label
        Me.LblC_1205 = New System.Windows.Forms.Label
        Me.LblC_1204 = New System.Windows.Forms.Label
        Me.LblC_1201 = New System.Windows.Forms.Label
        Me.LblV_1202 = New System.Windows.Forms.Label
        Me.LblV_1203 = New System.Windows.Forms.Label
        Me.Label1 = New System.Windows.Forms.Label
        Me.GroupBox15 = New System.Windows.Forms.GroupBox
        Me.Lbl_Alarm4 = New System.Windows.Forms.Label
        Me.LblC_12 = New System.Windows.Forms.Label
        Me.GroupBox10 = New System.Windows.Forms.GroupBox
        Me.ListBox4 = New System.Windows.Forms.ListBox
        Me.LblV_12 = New System.Windows.Forms.Label
        Me.GroupBox3 = New System.Windows.Forms.GroupBox
        Me.LblV_1632 = New System.Windows.Forms.Label
        Me.LblC_1632 = New System.Windows.Forms.Label
        Me.LblV_1630 = New System.Windows.Forms.Label
        Me.LblV_1631 = New System.Windows.Forms.Label
        Me.LblV_1629 = New System.Windows.Forms.Label
        Me.LblC_1631 = New System.Windows.Forms.Label
        Me.LblC_1630 = New System.Windows.Forms.Label
        Me.LblC_1629 = New System.Windows.Forms.Label
        Me.LblV_1628 = New System.Windows.Forms.Label
        Me.LblV_1626 = New System.Windows.Forms.Label
        Me.LblV_1624 = New System.Windows.Forms.Label
        Me.LblV_1622 = New System.Windows.Forms.Label
        Me.LblV_1620 = New System.Windows.Forms.Label
        Me.LblV_1618 = New System.Windows.Forms.Label
        Me.LblV_1616 = New System.Windows.Forms.Label
        Me.LblV_1614 = New System.Windows.Forms.Label
        Me.LblV_1612 = New System.Windows.Forms.Label
        Me.LblV_1610 = New System.Windows.Forms.Label
        Me.LblV_1608 = New System.Windows.Forms.Label
        Me.LblV_1606 = New System.Windows.Forms.Label
        Me.LblV_1605 = New System.Windows.Forms.Label
        Me.LblV_1604 = New System.Windows.Forms.Label
        Me.LblV_1603 = New System.Windows.Forms.Label
        Me.LblV_1602 = New System.Windows.Forms.Label
        Me.LblV_1601 = New System.Windows.Forms.Label
        Me.LblV_1627 = New System.Windows.Forms.Label
        Me.LblV_1625 = New System.Windows.Forms.Label
        Me.LblV_1623 = New System.Windows.Forms.Label
        Me.LblV_1621 = New System.Windows.Forms.Label
        Me.LblV_1619 = New System.Windows.Forms.Label
        Me.LblV_1617 = New System.Windows.Forms.Label
        Me.LblV_1615 = New System.Windows.Forms.Label
        Me.LblV_1613 = New System.Windows.Forms.Label
        Me.LblV_1611 = New System.Windows.Forms.Label
        Me.LblV_1609 = New System.Windows.Forms.Label
        Me.LblV_1607 = New System.Windows.Forms.Label
        Me.LblC_1628 = New System.Windows.Forms.Label
        Me.LblC_1626 = New System.Windows.Forms.Label
        Me.LblC_1624 = New System.Windows.Forms.Label
        Me.LblC_1622 = New System.Windows.Forms.Label
        Me.LblC_1620 = New System.Windows.Forms.Label
        Me.LblC_1618 = New System.Windows.Forms.Label
        Me.LblC_1627 = New System.Windows.Forms.Label
        Me.LblC_1625 = New System.Windows.Forms.Label
        Me.LblC_1623 = New System.Windows.Forms.Label
        Me.LblC_1621 = New System.Windows.Forms.Label
        Me.LblC_1619 = New System.Windows.Forms.Label
        Me.LblC_1617 = New System.Windows.Forms.Label
        Me.LblC_1616 = New System.Windows.Forms.Label
        Me.LblC_1614 = New System.Windows.Forms.Label
        Me.LblC_1612 = New System.Windows.Forms.Label
        Me.LblC_1610 = New System.Windows.Forms.Label
        Me.LblC_1608 = New System.Windows.Forms.Label
        Me.LblC_1615 = New System.Windows.Forms.Label
        Me.LblC_1613 = New System.Windows.Forms.Label
        Me.LblC_1611 = New System.Windows.Forms.Label
        Me.LblC_1609 = New System.Windows.Forms.Label
        Me.LblC_1607 = New System.Windows.Forms.Label
        Me.LblC_1606 = New System.Windows.Forms.Label
        Me.LblC_1605 = New System.Windows.Forms.Label
        Me.LblC_1604 = New System.Windows.Forms.Label
        Me.LblC_1603 = New System.Windows.Forms.Label
        Me.LblC_1602 = New System.Windows.Forms.Label
        Me.LblC_1601 = New System.Windows.Forms.Label
        Me.Label12 = New System.Windows.Forms.Label
        Me.Label13 = New System.Windows.Forms.Label
        Me.LblV_1524 = New System.Windows.Forms.Label
        Me.LblC_1524 = New System.Windows.Forms.Label
        Me.LblV_1523 = New System.Windows.Forms.Label
        Me.LblC_1523 = New System.Windows.Forms.Label
        Me.LblV_1522 = New System.Windows.Forms.Label
        Me.LblC_1522 = New System.Windows.Forms.Label
        Me.LblV_1520 = New System.Windows.Forms.Label
        Me.LblC_1520 = New System.Windows.Forms.Label
        Me.LblV_1519 = New System.Windows.Forms.Label
        Me.LblC_1519 = New System.Windows.Forms.Label
        Me.LblV_1518 = New System.Windows.Forms.Label
        Me.LblC_1518 = New System.Windows.Forms.Label
        Me.LblV_1516 = New System.Windows.Forms.Label
        Me.LblC_1516 = New System.Windows.Forms.Label
        Me.LblV_1515 = New System.Windows.Forms.Label
        Me.LblC_1515 = New System.Windows.Forms.Label
        Me.LblV_1514 = New System.Windows.Forms.Label
        Me.LblC_1514 = New System.Windows.Forms.Label
        Me.LblV_1513 = New System.Windows.Forms.Label
        Me.LblC_1513 = New System.Windows.Forms.Label
        Me.LblV_1512 = New System.Windows.Forms.Label
        Me.LblC_1512 = New System.Windows.Forms.Label
        Me.LblV_1511 = New System.Windows.Forms.Label
        Me.LblC_1511 = New System.Windows.Forms.Label
        Me.LblV_1510 = New System.Windows.Forms.Label
        Me.LblC_1510 = New System.Windows.Forms.Label
        Me.LblV_1509 = New System.Windows.Forms.Label
        Me.LblC_1509 = New System.Windows.Forms.Label
        Me.LblV_1508 = New System.Windows.Forms.Label
        Me.LblC_1508 = New System.Windows.Forms.Label
        Me.LblV_1507 = New System.Windows.Forms.Label
        Me.LblC_1507 = New System.Windows.Forms.Label
        Me.LblV_1506 = New System.Windows.Forms.Label
        Me.LblC_1506 = New System.Windows.Forms.Label
        Me.LblV_1505 = New System.Windows.Forms.Label
        Me.LblC_1505 = New System.Windows.Forms.Label
        Me.LblV_1504 = New System.Windows.Forms.Label
        Me.LblC_1504 = New System.Windows.Forms.Label
        Me.LblV_1503 = New System.Windows.Forms.Label
        Me.LblC_1503 = New System.Windows.Forms.Label
        Me.LblV_1501 = New System.Windows.Forms.Label
        Me.LblC_1501 = New System.Windows.Forms.Label
        Me.LblV_1338 = New System.Windows.Forms.Label
        Me.LblC_1338 = New System.Windows.Forms.Label
        Me.LblV_1326 = New System.Windows.Forms.Label
        Me.LblC_1326 = New System.Windows.Forms.Label
        Me.LblV_1320 = New System.Windows.Forms.Label
        Me.LblC_1320 = New System.Windows.Forms.Label
        Me.LblV_1313 = New System.Windows.Forms.Label
        Me.LblV_1310 = New System.Windows.Forms.Label
        Me.LblC_1313 = New System.Windows.Forms.Label
        Me.LblC_1310 = New System.Windows.Forms.Label
        Me.LblV_1308 = New System.Windows.Forms.Label
        Me.LblV_1307 = New System.Windows.Forms.Label
        Me.LblV_1306 = New System.Windows.Forms.Label
        Me.LblV_1305 = New System.Windows.Forms.Label
        Me.LblV_1304 = New System.Windows.Forms.Label
        Me.LblV_1303 = New System.Windows.Forms.Label
        Me.LblV_1302 = New System.Windows.Forms.Label
        Me.LblV_1301 = New System.Windows.Forms.Label
        Me.LblC_1308 = New System.Windows.Forms.Label
        Me.LblC_1307 = New System.Windows.Forms.Label
        Me.LblC_1306 = New System.Windows.Forms.Label
        Me.LblC_1305 = New System.Windows.Forms.Label
        Me.LblC_1304 = New System.Windows.Forms.Label
        Me.LblC_1303 = New System.Windows.Forms.Label
        Me.LblC_1302 = New System.Windows.Forms.Label
        Me.LblC_1301 = New System.Windows.Forms.Label
        Me.GroupBox2 = New System.Windows.Forms.GroupBox
        Me.LblV_27 = New System.Windows.Forms.Label
        Me.LblC_27 = New System.Windows.Forms.Label
        Me.LblV_26 = New System.Windows.Forms.Label
        Me.LblC_26 = New System.Windows.Forms.Label
        Me.LblV_25 = New System.Windows.Forms.Label
        Me.LblC_25 = New System.Windows.Forms.Label
        Me.LblV_24 = New System.Windows.Forms.Label
        Me.LblC_24 = New System.Windows.Forms.Label
        Me.LblC_22 = New System.Windows.Forms.Label
        Me.LblV_23 = New System.Windows.Forms.Label
        Me.LblV_22 = New System.Windows.Forms.Label
        Me.LblC_23 = New System.Windows.Forms.Label
        Me.GroupBox1 = New System.Windows.Forms.GroupBox
        Me.LblV_15 = New System.Windows.Forms.Label
        Me.Label8 = New System.Windows.Forms.Label
        Me.LblV_14 = New System.Windows.Forms.Label
        Me.Label5 = New System.Windows.Forms.Label
        Me.LblV_13 = New System.Windows.Forms.Label
        Me.LblV_11 = New System.Windows.Forms.Label
        Me.LblC_13 = New System.Windows.Forms.Label
        Me.LblC_11 = New System.Windows.Forms.Label
        Me.LblC_1502 = New System.Windows.Forms.Label
        Me.LblV_1502 = New System.Windows.Forms.Label
        Me.Timer1 = New System.Windows.Forms.Timer(Me.components)
        Me.ToolTip1 = New System.Windows.Forms.ToolTip(Me.components)
        Me.Panel1.SuspendLayout()
        Me.GroupBox6.SuspendLayout()
        CType(Me.PictureBox7, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox6, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Pic_Start, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox17.SuspendLayout()
        CType(Me.PictureBox3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox4.SuspendLayout()
        Me.GroupBox5.SuspendLayout()
        Me.GroupBox12.SuspendLayout()
        Me.GroupBox15.SuspendLayout()
        Me.GroupBox3.SuspendLayout()
        Me.GroupBox2.SuspendLayout()
        Me.GroupBox1.SuspendLayout()
        Me.SuspendLayout()
        '
        'Panel1
        '
        Me.Panel1.Controls.Add(Me.GroupBox6)
        Me.Panel1.Controls.Add(Me.GroupBox17)
        Me.Panel1.Controls.Add(Me.GroupBox4)
        Me.Panel1.Controls.Add(Me.GroupBox5)
        Me.Panel1.Controls.Add(Me.GroupBox12)
        Me.Panel1.Controls.Add(Me.Label1)
        Me.Panel1.Controls.Add(Me.GroupBox15)
        Me.Panel1.Controls.Add(Me.GroupBox3)
        Me.Panel1.Controls.Add(Me.GroupBox2)
        Me.Panel1.Controls.Add(Me.GroupBox1)
        resources.ApplyResources(Me.Panel1, "Panel1")
        Me.Panel1.Name = "Panel1"
        '
        'GroupBox6
        '
        Me.GroupBox6.Controls.Add(Me.Label11)
        Me.GroupBox6.Controls.Add(Me.PictureBox7)
        Me.GroupBox6.Controls.Add(Me.Label10)
        Me.GroupBox6.Controls.Add(Me.PictureBox6)
        Me.GroupBox6.Controls.Add(Me.Label9)
        Me.GroupBox6.Controls.Add(Me.PictureBox5)
        Me.GroupBox6.Controls.Add(Me.Label7)
        Me.GroupBox6.Controls.Add(Me.PictureBox4)
        Me.GroupBox6.Controls.Add(Me.LblC_Start)
        Me.GroupBox6.Controls.Add(Me.Pic_Start)
        resources.ApplyResources(Me.GroupBox6, "GroupBox6")
        Me.GroupBox6.ForeColor = System.Drawing.Color.Blue
        Me.GroupBox6.Name = "GroupBox6"
        Me.GroupBox6.TabStop = False
        '
        'Label11
        '
        resources.ApplyResources(Me.Label11, "Label11")
        Me.Label11.ForeColor = System.Drawing.Color.Black
        Me.Label11.Name = "Label11"
        '
        'PictureBox7
        '
        Me.PictureBox7.BackColor = System.Drawing.Color.Transparent
        resources.ApplyResources(Me.PictureBox7, "PictureBox7")
        Me.PictureBox7.Cursor = System.Windows.Forms.Cursors.Default
        Me.PictureBox7.Image = My.Resources.Resources.Green_Ulight
        Me.PictureBox7.Name = "PictureBox7"
        Me.PictureBox7.TabStop = False
        '
        'Label10
        '
        resources.ApplyResources(Me.Label10, "Label10")
        Me.Label10.ForeColor = System.Drawing.Color.Black
        Me.Label10.Name = "Label10"
        '
        'PictureBox6
        '
        Me.PictureBox6.BackColor = System.Drawing.Color.Transparent
        resources.ApplyResources(Me.PictureBox6, "PictureBox6")
        Me.PictureBox6.Cursor = System.Windows.Forms.Cursors.Default
        Me.PictureBox6.Image = My.Resources.Resources.Green_Ulight
        Me.PictureBox6.Name = "PictureBox6"
        Me.PictureBox6.TabStop = False
        '
        'Label9
        '
        resources.ApplyResources(Me.Label9, "Label9")
        Me.Label9.ForeColor = System.Drawing.Color.Black
        Me.Label9.Name = "Label9"
        '
        'PictureBox5
        '
        Me.PictureBox5.BackColor = System.Drawing.Color.Transparent
        resources.ApplyResources(Me.PictureBox5, "PictureBox5")
        Me.PictureBox5.Cursor = System.Windows.Forms.Cursors.Default
        Me.PictureBox5.Image = My.Resources.Resources.Green_Ulight
        Me.PictureBox5.Name = "PictureBox5"
        Me.PictureBox5.TabStop = False
        '
        'Label7
        '
        resources.ApplyResources(Me.Label7, "Label7")
        Me.Label7.ForeColor = System.Drawing.Color.Black
        Me.Label7.Name = "Label7"
        '
        'PictureBox4
        '
        Me.PictureBox4.BackColor = System.Drawing.Color.Transparent
        resources.ApplyResources(Me.PictureBox4, "PictureBox4")
        Me.PictureBox4.Cursor = System.Windows.Forms.Cursors.Default
        Me.PictureBox4.Image = My.Resources.Resources.Green_Ulight
        Me.PictureBox4.Name = "PictureBox4"
        Me.PictureBox4.TabStop = False
        '
        'LblC_Start
        '
        resources.ApplyResources(Me.LblC_Start, "LblC_Start")
        Me.LblC_Start.ForeColor = System.Drawing.Color.Black
        Me.LblC_Start.Name = "LblC_Start"
        '
        'Pic_Start
        '
        Me.Pic_Start.BackColor = System.Drawing.Color.Transparent
        resources.ApplyResources(Me.Pic_Start, "Pic_Start")
        Me.Pic_Start.Cursor = System.Windows.Forms.Cursors.Default
        Me.Pic_Start.Image = My.Resources.Resources.Green_Ulight
        Me.Pic_Start.Name = "Pic_Start"
        Me.Pic_Start.TabStop = False
        '
        'GroupBox17
        '
        Me.GroupBox17.Controls.Add(Me.PictureBox3)
        Me.GroupBox17.Controls.Add(Me.Label3)
        Me.GroupBox17.Controls.Add(Me.PictureBox2)
        Me.GroupBox17.Controls.Add(Me.PictureBox1)
        Me.GroupBox17.Controls.Add(Me.Label56)
        Me.GroupBox17.Controls.Add(Me.Label66)
        resources.ApplyResources(Me.GroupBox17, "GroupBox17")
        Me.GroupBox17.ForeColor = System.Drawing.Color.Blue
        Me.GroupBox17.Name = "GroupBox17"
        Me.GroupBox17.TabStop = False
        '
        'PictureBox3
        '
        Me.PictureBox3.BackColor = System.Drawing.Color.Transparent
        resources.ApplyResources(Me.PictureBox3, "PictureBox3")
        Me.PictureBox3.Cursor = System.Windows.Forms.Cursors.Default
        Me.PictureBox3.Image = My.Resources.Resources.开关_断
        Me.PictureBox3.Name = "PictureBox3"
        Me.PictureBox3.TabStop = False
        '
        'Label3
        '
        resources.ApplyResources(Me.Label3, "Label3")
        Me.Label3.ForeColor = System.Drawing.Color.Black
        Me.Label3.Name = "Label3"
        '
        'PictureBox2
        '
        Me.PictureBox2.BackColor = System.Drawing.Color.Transparent
        resources.ApplyResources(Me.PictureBox2, "PictureBox2")
        Me.PictureBox2.Cursor = System.Windows.Forms.Cursors.Default
        Me.PictureBox2.Image = My.Resources.Resources.开关_断
        Me.PictureBox2.Name = "PictureBox2"
        Me.PictureBox2.TabStop = False
        '
        'PictureBox1
        '
        Me.PictureBox1.BackColor = System.Drawing.Color.Transparent
        resources.ApplyResources(Me.PictureBox1, "PictureBox1")
        Me.PictureBox1.Cursor = System.Windows.Forms.Cursors.Default
        Me.PictureBox1.Image = My.Resources.Resources.开关_断
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.TabStop = False
        '
        'Label56
        '
        resources.ApplyResources(Me.Label56, "Label56")
        Me.Label56.ForeColor = System.Drawing.Color.Black
        Me.Label56.Name = "Label56"
        '
        'Label66
        '
        resources.ApplyResources(Me.Label66, "Label66")
        Me.Label66.ForeColor = System.Drawing.Color.Black
        Me.Label66.Name = "Label66"
        '
        'GroupBox4
        '
        Me.GroupBox4.Controls.Add(Me.LblC_102)
        Me.GroupBox4.Controls.Add(Me.LblV_102)
        Me.GroupBox4.Controls.Add(Me.LblC_101)
        Me.GroupBox4.Controls.Add(Me.LblV_101)
        Me.GroupBox4.Controls.Add(Me.LblV_7)
        Me.GroupBox4.Controls.Add(Me.Label6)
        Me.GroupBox4.Controls.Add(Me.Label2)
        Me.GroupBox4.Controls.Add(Me.LblV_3)
        Me.GroupBox4.Controls.Add(Me.Label4)
        Me.GroupBox4.Controls.Add(Me.LblV_5)
        resources.ApplyResources(Me.GroupBox4, "GroupBox4")
        Me.GroupBox4.ForeColor = System.Drawing.Color.Blue
        Me.GroupBox4.Name = "GroupBox4"
        Me.GroupBox4.TabStop = False
        '
        'LblC_102
        '
        resources.ApplyResources(Me.LblC_102, "LblC_102")
        Me.LblC_102.ForeColor = System.Drawing.Color.Black
        Me.LblC_102.Name = "LblC_102"
        '
        'LblV_102
        '
        resources.ApplyResources(Me.LblV_102, "LblV_102")
        Me.LblV_102.ForeColor = System.Drawing.Color.Sienna
        Me.LblV_102.Name = "LblV_102"
        '
        'LblC_101
        '
        resources.ApplyResources(Me.LblC_101, "LblC_101")
        Me.LblC_101.ForeColor = System.Drawing.Color.Black
        Me.LblC_101.Name = "LblC_101"
        '
        'LblV_101
        '
        resources.ApplyResources(Me.LblV_101, "LblV_101")
        Me.LblV_101.ForeColor = System.Drawing.Color.Sienna
        Me.LblV_101.Name = "LblV_101"
        '
        'LblV_7
        '
        resources.ApplyResources(Me.LblV_7, "LblV_7")
        Me.LblV_7.ForeColor = System.Drawing.Color.Sienna
        Me.LblV_7.Name = "LblV_7"
        '
        'Label6
        '
        resources.ApplyResources(Me.Label6, "Label6")
        Me.Label6.ForeColor = System.Drawing.Color.Black
        Me.Label6.Name = "Label6"
        '
        'Label2
        '
        resources.ApplyResources(Me.Label2, "Label2")
        Me.Label2.ForeColor = System.Drawing.Color.Black
        Me.Label2.Name = "Label2"
        '
        'LblV_3
        '
        resources.ApplyResources(Me.LblV_3, "LblV_3")
        Me.LblV_3.ForeColor = System.Drawing.Color.Sienna
        Me.LblV_3.Name = "LblV_3"
        '
        'Label4
        '
        resources.ApplyResources(Me.Label4, "Label4")
        Me.Label4.ForeColor = System.Drawing.Color.Black
        Me.Label4.Name = "Label4"
        '
        'LblV_5
        '
        resources.ApplyResources(Me.LblV_5, "LblV_5")
        Me.LblV_5.ForeColor = System.Drawing.Color.Sienna
        Me.LblV_5.Name = "LblV_5"
        '
        'GroupBox5
        '
        Me.GroupBox5.Controls.Add(Me.LblC_52)
        Me.GroupBox5.Controls.Add(Me.LblV_53)
        Me.GroupBox5.Controls.Add(Me.LblC_51)
        Me.GroupBox5.Controls.Add(Me.LblV_52)
        Me.GroupBox5.Controls.Add(Me.LblV_51)
        resources.ApplyResources(Me.GroupBox5, "GroupBox5")
        Me.GroupBox5.ForeColor = System.Drawing.Color.Blue
        Me.GroupBox5.Name = "GroupBox5"
        Me.GroupBox5.TabStop = False
        '
        'LblC_52
        '
        resources.ApplyResources(Me.LblC_52, "LblC_52")
        Me.LblC_52.ForeColor = System.Drawing.Color.Black
        Me.LblC_52.Name = "LblC_52"
        '
        'LblV_53
        '
        resources.ApplyResources(Me.LblV_53, "LblV_53")
        Me.LblV_53.ForeColor = System.Drawing.Color.Sienna
        Me.LblV_53.Name = "LblV_53"
        '
        'LblC_51
        '
        resources.ApplyResources(Me.LblC_51, "LblC_51")
        Me.LblC_51.ForeColor = System.Drawing.Color.Black
        Me.LblC_51.Name = "LblC_51"
        '
        'LblV_52
        '
        resources.ApplyResources(Me.LblV_52, "LblV_52")
        Me.LblV_52.ForeColor = System.Drawing.Color.Sienna
        Me.LblV_52.Name = "LblV_52"
        '
        'LblV_51
        '
        resources.ApplyResources(Me.LblV_51, "LblV_51")
        Me.LblV_51.ForeColor = System.Drawing.Color.Sienna
        Me.LblV_51.Name = "LblV_51"
        '
        'GroupBox12
        '
        Me.GroupBox12.Controls.Add(Me.LblV_1210)
        Me.GroupBox12.Controls.Add(Me.LblC_1210)
        Me.GroupBox12.Controls.Add(Me.LblV_1209)
        Me.GroupBox12.Controls.Add(Me.LblC_1209)
        Me.GroupBox12.Controls.Add(Me.LblV_1208)
        Me.GroupBox12.Controls.Add(Me.LblC_1208)
        Me.GroupBox12.Controls.Add(Me.LblV_1207)
        Me.GroupBox12.Controls.Add(Me.LblC_1207)
        Me.GroupBox12.Controls.Add(Me.LblV_1206)
        Me.GroupBox12.Controls.Add(Me.LblC_1206)
        Me.GroupBox12.Controls.Add(Me.LblC_1203)
        Me.GroupBox12.Controls.Add(Me.LblV_1205)
        Me.GroupBox12.Controls.Add(Me.LblV_1204)
        Me.GroupBox12.Controls.Add(Me.LblV_1201)
        Me.GroupBox12.Controls.Add(Me.LblC_1202)
        Me.GroupBox12.Controls.Add(Me.LblC_1205)
        Me.GroupBox12.Controls.Add(Me.LblC_1204)
        Me.GroupBox12.Controls.Add(Me.LblC_1201)
        Me.GroupBox12.Controls.Add(Me.LblV_1202)
        Me.GroupBox12.Controls.Add(Me.LblV_1203)
        resources.ApplyResources(Me.GroupBox12, "GroupBox12")
        Me.GroupBox12.ForeColor = System.Drawing.Color.Blue
        Me.GroupBox12.Name = "GroupBox12"
        Me.GroupBox12.TabStop = False
        '
        'LblV_1210
        '
        resources.ApplyResources(Me.LblV_1210, "LblV_1210")
        Me.LblV_1210.ForeColor = System.Drawing.Color.Sienna
        Me.LblV_1210.Name = "LblV_1210"
        '
        'LblC_1210
        '
        resources.ApplyResources(Me.LblC_1210, "LblC_1210")
        Me.LblC_1210.ForeColor = System.Drawing.Color.Black
        Me.LblC_1210.Name = "LblC_1210"
        '
        'LblV_1209
        '
        resources.ApplyResources(Me.LblV_1209, "LblV_1209")
        Me.LblV_1209.ForeColor = System.Drawing.Color.Sienna
        Me.LblV_1209.Name = "LblV_1209"
        '
        'LblC_1209
        '
        resources.ApplyResources(Me.LblC_1209, "LblC_1209")
        Me.LblC_1209.ForeColor = System.Drawing.Color.Black
        Me.LblC_1209.Name = "LblC_1209"
        '
        'LblV_1208
        '
        resources.ApplyResources(Me.LblV_1208, "LblV_1208")
        Me.LblV_1208.ForeColor = System.Drawing.Color.Sienna
        Me.LblV_1208.Name = "LblV_1208"
        '
        'LblC_1208
        '
        resources.ApplyResources(Me.LblC_1208, "LblC_1208")
        Me.LblC_1208.ForeColor = System.Drawing.Color.Black
        Me.LblC_1208.Name = "LblC_1208"
        '
        'LblV_1207
        '
        resources.ApplyResources(Me.LblV_1207, "LblV_1207")
        Me.LblV_1207.ForeColor = System.Drawing.Color.Sienna
        Me.LblV_1207.Name = "LblV_1207"
        '
        'LblC_1207
        '
        resources.ApplyResources(Me.LblC_1207, "LblC_1207")
        Me.LblC_1207.ForeColor = System.Drawing.Color.Black
        Me.LblC_1207.Name = "LblC_1207"
        '
        'LblV_1206
        '
        resources.ApplyResources(Me.LblV_1206, "LblV_1206")
        Me.LblV_1206.ForeColor = System.Drawing.Color.Sienna
        Me.LblV_1206.Name = "LblV_1206"
        '
        'LblC_1206
        '
        resources.ApplyResources(Me.LblC_1206, "LblC_1206")
        Me.LblC_1206.ForeColor = System.Drawing.Color.Black
        Me.LblC_1206.Name = "LblC_1206"
        '
        'LblC_1203
        '
        resources.ApplyResources(Me.LblC_1203, "LblC_1203")
        Me.LblC_1203.ForeColor = System.Drawing.Color.Black
        Me.LblC_1203.Name = "LblC_1203"
        '
        'LblV_1205
        '
        resources.ApplyResources(Me.LblV_1205, "LblV_1205")
        Me.LblV_1205.ForeColor = System.Drawing.Color.Sienna
        Me.LblV_1205.Name = "LblV_1205"
        '
        'LblV_1204
        '
        resources.ApplyResources(Me.LblV_1204, "LblV_1204")
        Me.LblV_1204.ForeColor = System.Drawing.Color.Sienna
        Me.LblV_1204.Name = "LblV_1204"
        '
        'LblV_1201
        '
        resources.ApplyResources(Me.LblV_1201, "LblV_1201")
        Me.LblV_1201.ForeColor = System.Drawing.Color.Sienna
        Me.LblV_1201.Name = "LblV_1201"
        '
        'LblC_1202
        '
        resources.ApplyResources(Me.LblC_1202, "LblC_1202")
        Me.LblC_1202.ForeColor = System.Drawing.Color.Black
        Me.LblC_1202.Name = "LblC_1202"
        '
        'LblC_1205
        '
        resources.ApplyResources(Me.LblC_1205, "LblC_1205")
        Me.LblC_1205.ForeColor = System.Drawing.Color.Black
        Me.LblC_1205.Name = "LblC_1205"
        '
        'LblC_1204
        '
        resources.ApplyResources(Me.LblC_1204, "LblC_1204")
        Me.LblC_1204.ForeColor = System.Drawing.Color.Black
        Me.LblC_1204.Name = "LblC_1204"
        '
        'LblC_1201
        '
        resources.ApplyResources(Me.LblC_1201, "LblC_1201")
        Me.LblC_1201.ForeColor = System.Drawing.Color.Black
        Me.LblC_1201.Name = "LblC_1201"
        '
        'LblV_1202
        '
        resources.ApplyResources(Me.LblV_1202, "LblV_1202")
        Me.LblV_1202.ForeColor = System.Drawing.Color.Sienna
        Me.LblV_1202.Name = "LblV_1202"
        '
        'LblV_1203
        '
        resources.ApplyResources(Me.LblV_1203, "LblV_1203")
        Me.LblV_1203.ForeColor = System.Drawing.Color.Sienna
        Me.LblV_1203.Name = "LblV_1203"
        '
        'Label1
        '
        resources.ApplyResources(Me.Label1, "Label1")
        Me.Label1.Name = "Label1"
        '
        'GroupBox15
        '
        Me.GroupBox15.Controls.Add(Me.Lbl_Alarm4)
        Me.GroupBox15.Controls.Add(Me.LblC_12)
        Me.GroupBox15.Controls.Add(Me.GroupBox10)
        Me.GroupBox15.Controls.Add(Me.ListBox4)
        Me.GroupBox15.Controls.Add(Me.LblV_12)
        resources.ApplyResources(Me.GroupBox15, "GroupBox15")
        Me.GroupBox15.ForeColor = System.Drawing.Color.Blue
        Me.GroupBox15.Name = "GroupBox15"
        Me.GroupBox15.TabStop = False
        '
        'Lbl_Alarm4
        '
        Me.Lbl_Alarm4.BackColor = System.Drawing.Color.Yellow
        Me.Lbl_Alarm4.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        resources.ApplyResources(Me.Lbl_Alarm4, "Lbl_Alarm4")
        Me.Lbl_Alarm4.ForeColor = System.Drawing.Color.Black
        Me.Lbl_Alarm4.Name = "Lbl_Alarm4"
        '
        'LblC_12
        '
        resources.ApplyResources(Me.LblC_12, "LblC_12")
        Me.LblC_12.ForeColor = System.Drawing.Color.Black
        Me.LblC_12.Name = "LblC_12"
        '
        'GroupBox10
        '
        resources.ApplyResources(Me.GroupBox10, "GroupBox10")
        Me.GroupBox10.ForeColor = System.Drawing.Color.Blue
        Me.GroupBox10.Name = "GroupBox10"
        Me.GroupBox10.TabStop = False
        '
        'ListBox4
        '
        resources.ApplyResources(Me.ListBox4, "ListBox4")
        Me.ListBox4.FormattingEnabled = True
        Me.ListBox4.Name = "ListBox4"
        '
        'LblV_12
        '
        resources.ApplyResources(Me.LblV_12, "LblV_12")
        Me.LblV_12.ForeColor = System.Drawing.Color.Sienna
        Me.LblV_12.Name = "LblV_12"
        '
        'GroupBox3
        '
        Me.GroupBox3.Controls.Add(Me.LblV_1632)
        Me.GroupBox3.Controls.Add(Me.LblC_1632)
        Me.GroupBox3.Controls.Add(Me.LblV_1630)
        Me.GroupBox3.Controls.Add(Me.LblV_1631)
        Me.GroupBox3.Controls.Add(Me.LblV_1629)
        Me.GroupBox3.Controls.Add(Me.LblC_1631)
        Me.GroupBox3.Controls.Add(Me.LblC_1630)
        Me.GroupBox3.Controls.Add(Me.LblC_1629)
        Me.GroupBox3.Controls.Add(Me.LblV_1628)
        Me.GroupBox3.Controls.Add(Me.LblV_1626)
        Me.GroupBox3.Controls.Add(Me.LblV_1624)
        Me.GroupBox3.Controls.Add(Me.LblV_1622)
        Me.GroupBox3.Controls.Add(Me.LblV_1620)
        Me.GroupBox3.Controls.Add(Me.LblV_1618)
        Me.GroupBox3.Controls.Add(Me.LblV_1616)
        Me.GroupBox3.Controls.Add(Me.LblV_1614)
        Me.GroupBox3.Controls.Add(Me.LblV_1612)
        Me.GroupBox3.Controls.Add(Me.LblV_1610)
        Me.GroupBox3.Controls.Add(Me.LblV_1608)
        Me.GroupBox3.Controls.Add(Me.LblV_1606)
        Me.GroupBox3.Controls.Add(Me.LblV_1605)
        Me.GroupBox3.Controls.Add(Me.LblV_1604)
        Me.GroupBox3.Controls.Add(Me.LblV_1603)
        Me.GroupBox3.Controls.Add(Me.LblV_1602)
        Me.GroupBox3.Controls.Add(Me.LblV_1601)
        Me.GroupBox3.Controls.Add(Me.LblV_1627)
        Me.GroupBox3.Controls.Add(Me.LblV_1625)
        Me.GroupBox3.Controls.Add(Me.LblV_1623)
        Me.GroupBox3.Controls.Add(Me.LblV_1621)
        Me.GroupBox3.Controls.Add(Me.LblV_1619)
        Me.GroupBox3.Controls.Add(Me.LblV_1617)
        Me.GroupBox3.Controls.Add(Me.LblV_1615)
        Me.GroupBox3.Controls.Add(Me.LblV_1613)
        Me.GroupBox3.Controls.Add(Me.LblV_1611)
        Me.GroupBox3.Controls.Add(Me.LblV_1609)
        Me.GroupBox3.Controls.Add(Me.LblV_1607)
        Me.GroupBox3.Controls.Add(Me.LblC_1628)
        Me.GroupBox3.Controls.Add(Me.LblC_1626)
        Me.GroupBox3.Controls.Add(Me.LblC_1624)
        Me.GroupBox3.Controls.Add(Me.LblC_1622)
        Me.GroupBox3.Controls.Add(Me.LblC_1620)
        Me.GroupBox3.Controls.Add(Me.LblC_1618)
        Me.GroupBox3.Controls.Add(Me.LblC_1627)
        Me.GroupBox3.Controls.Add(Me.LblC_1625)
        Me.GroupBox3.Controls.Add(Me.LblC_1623)
        Me.GroupBox3.Controls.Add(Me.LblC_1621)
        Me.GroupBox3.Controls.Add(Me.LblC_1619)
        Me.GroupBox3.Controls.Add(Me.LblC_1617)
        Me.GroupBox3.Controls.Add(Me.LblC_1616)
        Me.GroupBox3.Controls.Add(Me.LblC_1614)
        Me.GroupBox3.Controls.Add(Me.LblC_1612)
        Me.GroupBox3.Controls.Add(Me.LblC_1610)
        Me.GroupBox3.Controls.Add(Me.LblC_1608)
        Me.GroupBox3.Controls.Add(Me.LblC_1615)
        Me.GroupBox3.Controls.Add(Me.LblC_1613)
        Me.GroupBox3.Controls.Add(Me.LblC_1611)
        Me.GroupBox3.Controls.Add(Me.LblC_1609)
        Me.GroupBox3.Controls.Add(Me.LblC_1607)
        Me.GroupBox3.Controls.Add(Me.LblC_1606)
        Me.GroupBox3.Controls.Add(Me.LblC_1605)
        Me.GroupBox3.Controls.Add(Me.LblC_1604)
        Me.GroupBox3.Controls.Add(Me.LblC_1603)
        Me.GroupBox3.Controls.Add(Me.LblC_1602)
        Me.GroupBox3.Controls.Add(Me.LblC_1601)
        Me.GroupBox3.Controls.Add(Me.Label12)
        Me.GroupBox3.Controls.Add(Me.Label13)
        Me.GroupBox3.Controls.Add(Me.LblV_1524)
        Me.GroupBox3.Controls.Add(Me.LblC_1524)
        Me.GroupBox3.Controls.Add(Me.LblV_1523)
        Me.GroupBox3.Controls.Add(Me.LblC_1523)
        Me.GroupBox3.Controls.Add(Me.LblV_1522)
        Me.GroupBox3.Controls.Add(Me.LblC_1522)
        Me.GroupBox3.Controls.Add(Me.LblV_1520)
        Me.GroupBox3.Controls.Add(Me.LblC_1520)
        Me.GroupBox3.Controls.Add(Me.LblV_1519)
        Me.GroupBox3.Controls.Add(Me.LblC_1519)
        Me.GroupBox3.Controls.Add(Me.LblV_1518)
        Me.GroupBox3.Controls.Add(Me.LblC_1518)
        Me.GroupBox3.Controls.Add(Me.LblV_1516)
        Me.GroupBox3.Controls.Add(Me.LblC_1516)
        Me.GroupBox3.Controls.Add(Me.LblV_1515)
        Me.GroupBox3.Controls.Add(Me.LblC_1515)
        Me.GroupBox3.Controls.Add(Me.LblV_1514)
        Me.GroupBox3.Controls.Add(Me.LblC_1514)
        Me.GroupBox3.Controls.Add(Me.LblV_1513)
        Me.GroupBox3.Controls.Add(Me.LblC_1513)
        Me.GroupBox3.Controls.Add(Me.LblV_1512)
        Me.GroupBox3.Controls.Add(Me.LblC_1512)
        Me.GroupBox3.Controls.Add(Me.LblV_1511)
        Me.GroupBox3.Controls.Add(Me.LblC_1511)
        Me.GroupBox3.Controls.Add(Me.LblV_1510)
        Me.GroupBox3.Controls.Add(Me.LblC_1510)
        Me.GroupBox3.Controls.Add(Me.LblV_1509)
        Me.GroupBox3.Controls.Add(Me.LblC_1509)
        Me.GroupBox3.Controls.Add(Me.LblV_1508)
        Me.GroupBox3.Controls.Add(Me.LblC_1508)
        Me.GroupBox3.Controls.Add(Me.LblV_1507)
        Me.GroupBox3.Controls.Add(Me.LblC_1507)
        Me.GroupBox3.Controls.Add(Me.LblV_1506)
        Me.GroupBox3.Controls.Add(Me.LblC_1506)
        Me.GroupBox3.Controls.Add(Me.LblV_1505)
        Me.GroupBox3.Controls.Add(Me.LblC_1505)
        Me.GroupBox3.Controls.Add(Me.LblV_1504)
        Me.GroupBox3.Controls.Add(Me.LblC_1504)
        Me.GroupBox3.Controls.Add(Me.LblV_1503)
        Me.GroupBox3.Controls.Add(Me.LblC_1503)
        Me.GroupBox3.Controls.Add(Me.LblV_1501)
        Me.GroupBox3.Controls.Add(Me.LblC_1501)
        Me.GroupBox3.Controls.Add(Me.LblV_1338)
        Me.GroupBox3.Controls.Add(Me.LblC_1338)
        Me.GroupBox3.Controls.Add(Me.LblV_1326)
        Me.GroupBox3.Controls.Add(Me.LblC_1326)
        Me.GroupBox3.Controls.Add(Me.LblV_1320)
        Me.GroupBox3.Controls.Add(Me.LblC_1320)
        Me.GroupBox3.Controls.Add(Me.LblV_1313)
        Me.GroupBox3.Controls.Add(Me.LblV_1310)
        Me.GroupBox3.Controls.Add(Me.LblC_1313)
        Me.GroupBox3.Controls.Add(Me.LblC_1310)
        Me.GroupBox3.Controls.Add(Me.LblV_1308)
        Me.GroupBox3.Controls.Add(Me.LblV_1307)
        Me.GroupBox3.Controls.Add(Me.LblV_1306)
        Me.GroupBox3.Controls.Add(Me.LblV_1305)
        Me.GroupBox3.Controls.Add(Me.LblV_1304)
        Me.GroupBox3.Controls.Add(Me.LblV_1303)
        Me.GroupBox3.Controls.Add(Me.LblV_1302)
        Me.GroupBox3.Controls.Add(Me.LblV_1301)
        Me.GroupBox3.Controls.Add(Me.LblC_1308)
        Me.GroupBox3.Controls.Add(Me.LblC_1307)
        Me.GroupBox3.Controls.Add(Me.LblC_1306)
        Me.GroupBox3.Controls.Add(Me.LblC_1305)
        Me.GroupBox3.Controls.Add(Me.LblC_1304)
        Me.GroupBox3.Controls.Add(Me.LblC_1303)
        Me.GroupBox3.Controls.Add(Me.LblC_1302)
        Me.GroupBox3.Controls.Add(Me.LblC_1301)
        resources.ApplyResources(Me.GroupBox3, "GroupBox3")
        Me.GroupBox3.ForeColor = System.Drawing.Color.Blue
        Me.GroupBox3.Name = "GroupBox3"
        Me.GroupBox3.TabStop = False
        '
        'LblV_1632
        '
        resources.ApplyResources(Me.LblV_1632, "LblV_1632")
        Me.LblV_1632.ForeColor = System.Drawing.Color.Sienna
        Me.LblV_1632.Name = "LblV_1632"
        '
        'LblC_1632
        '
        resources.ApplyResources(Me.LblC_1632, "LblC_1632")
        Me.LblC_1632.ForeColor = System.Drawing.Color.Black
        Me.LblC_1632.Name = "LblC_1632"
        '
        'LblV_1630
        '
        resources.ApplyResources(Me.LblV_1630, "LblV_1630")
        Me.LblV_1630.ForeColor = System.Drawing.Color.Sienna
        Me.LblV_1630.Name = "LblV_1630"
        '
        'LblV_1631
        '
        resources.ApplyResources(Me.LblV_1631, "LblV_1631")
        Me.LblV_1631.ForeColor = System.Drawing.Color.Sienna
        Me.LblV_1631.Name = "LblV_1631"
        '
        'LblV_1629
        '
        resources.ApplyResources(Me.LblV_1629, "LblV_1629")
        Me.LblV_1629.ForeColor = System.Drawing.Color.Sienna
        Me.LblV_1629.Name = "LblV_1629"
        '
        'LblC_1631
        '
        resources.ApplyResources(Me.LblC_1631, "LblC_1631")
        Me.LblC_1631.ForeColor = System.Drawing.Color.Black
        Me.LblC_1631.Name = "LblC_1631"
        '
        'LblC_1630
        '
        resources.ApplyResources(Me.LblC_1630, "LblC_1630")
        Me.LblC_1630.ForeColor = System.Drawing.Color.Black
        Me.LblC_1630.Name = "LblC_1630"
        '
        'LblC_1629
        '
        resources.ApplyResources(Me.LblC_1629, "LblC_1629")
        Me.LblC_1629.ForeColor = System.Drawing.Color.Black
        Me.LblC_1629.Name = "LblC_1629"
        '
        'LblV_1628
        '
        resources.ApplyResources(Me.LblV_1628, "LblV_1628")
        Me.LblV_1628.ForeColor = System.Drawing.Color.Sienna
        Me.LblV_1628.Name = "LblV_1628"
        '
        'LblV_1626
        '
        resources.ApplyResources(Me.LblV_1626, "LblV_1626")
        Me.LblV_1626.ForeColor = System.Drawing.Color.Sienna
        Me.LblV_1626.Name = "LblV_1626"
        '
        'LblV_1624
        '
        resources.ApplyResources(Me.LblV_1624, "LblV_1624")
        Me.LblV_1624.ForeColor = System.Drawing.Color.Sienna
        Me.LblV_1624.Name = "LblV_1624"
        '
        'LblV_1622
        '
        resources.ApplyResources(Me.LblV_1622, "LblV_1622")
        Me.LblV_1622.ForeColor = System.Drawing.Color.Sienna
        Me.LblV_1622.Name = "LblV_1622"
        '
        'LblV_1620
        '
        resources.ApplyResources(Me.LblV_1620, "LblV_1620")
        Me.LblV_1620.ForeColor = System.Drawing.Color.Sienna
        Me.LblV_1620.Name = "LblV_1620"
        '
        'LblV_1618
        '
        resources.ApplyResources(Me.LblV_1618, "LblV_1618")
        Me.LblV_1618.ForeColor = System.Drawing.Color.Sienna
        Me.LblV_1618.Name = "LblV_1618"
        '
        'LblV_1616
        '
        resources.ApplyResources(Me.LblV_1616, "LblV_1616")
        Me.LblV_1616.ForeColor = System.Drawing.Color.Sienna
        Me.LblV_1616.Name = "LblV_1616"
        '
        'LblV_1614
        '
        resources.ApplyResources(Me.LblV_1614, "LblV_1614")
        Me.LblV_1614.ForeColor = System.Drawing.Color.Sienna
        Me.LblV_1614.Name = "LblV_1614"
        '
        'LblV_1612
        '
        resources.ApplyResources(Me.LblV_1612, "LblV_1612")
        Me.LblV_1612.ForeColor = System.Drawing.Color.Sienna
        Me.LblV_1612.Name = "LblV_1612"
        '
        'LblV_1610
        '
        resources.ApplyResources(Me.LblV_1610, "LblV_1610")
        Me.LblV_1610.ForeColor = System.Drawing.Color.Sienna
        Me.LblV_1610.Name = "LblV_1610"
        '
        'LblV_1608
        '
        resources.ApplyResources(Me.LblV_1608, "LblV_1608")
        Me.LblV_1608.ForeColor = System.Drawing.Color.Sienna
        Me.LblV_1608.Name = "LblV_1608"
        '
        'LblV_1606
        '
        resources.ApplyResources(Me.LblV_1606, "LblV_1606")
        Me.LblV_1606.ForeColor = System.Drawing.Color.Sienna
        Me.LblV_1606.Name = "LblV_1606"
        '
        'LblV_1605
        '
        resources.ApplyResources(Me.LblV_1605, "LblV_1605")
        Me.LblV_1605.ForeColor = System.Drawing.Color.Sienna
        Me.LblV_1605.Name = "LblV_1605"
        '
        'LblV_1604
        '
        resources.ApplyResources(Me.LblV_1604, "LblV_1604")
        Me.LblV_1604.ForeColor = System.Drawing.Color.Sienna
        Me.LblV_1604.Name = "LblV_1604"
        '
        'LblV_1603
        '
        resources.ApplyResources(Me.LblV_1603, "LblV_1603")
        Me.LblV_1603.ForeColor = System.Drawing.Color.Sienna
        Me.LblV_1603.Name = "LblV_1603"
        '
        'LblV_1602
        '
        resources.ApplyResources(Me.LblV_1602, "LblV_1602")
        Me.LblV_1602.ForeColor = System.Drawing.Color.Sienna
        Me.LblV_1602.Name = "LblV_1602"
        '
        'LblV_1601
        '
        resources.ApplyResources(Me.LblV_1601, "LblV_1601")
        Me.LblV_1601.ForeColor = System.Drawing.Color.Sienna
        Me.LblV_1601.Name = "LblV_1601"
        '
        'LblV_1627
        '
        resources.ApplyResources(Me.LblV_1627, "LblV_1627")
        Me.LblV_1627.ForeColor = System.Drawing.Color.Sienna
        Me.LblV_1627.Name = "LblV_1627"
        '
        'LblV_1625
        '
        resources.ApplyResources(Me.LblV_1625, "LblV_1625")
        Me.LblV_1625.ForeColor = System.Drawing.Color.Sienna
        Me.LblV_1625.Name = "LblV_1625"
        '
        'LblV_1623
        '
        resources.ApplyResources(Me.LblV_1623, "LblV_1623")
        Me.LblV_1623.ForeColor = System.Drawing.Color.Sienna
        Me.LblV_1623.Name = "LblV_1623"
        '
        'LblV_1621
        '
        resources.ApplyResources(Me.LblV_1621, "LblV_1621")
        Me.LblV_1621.ForeColor = System.Drawing.Color.Sienna
        Me.LblV_1621.Name = "LblV_1621"
        '
        'LblV_1619
        '
        resources.ApplyResources(Me.LblV_1619, "LblV_1619")
        Me.LblV_1619.ForeColor = System.Drawing.Color.Sienna
        Me.LblV_1619.Name = "LblV_1619"
        '
        'LblV_1617
        '
        resources.ApplyResources(Me.LblV_1617, "LblV_1617")
        Me.LblV_1617.ForeColor = System.Drawing.Color.Sienna
        Me.LblV_1617.Name = "LblV_1617"
        '
        'LblV_1615
        '
        resources.ApplyResources(Me.LblV_1615, "LblV_1615")
        Me.LblV_1615.ForeColor = System.Drawing.Color.Sienna
        Me.LblV_1615.Name = "LblV_1615"
        '
        'LblV_1613
        '
        resources.ApplyResources(Me.LblV_1613, "LblV_1613")
        Me.LblV_1613.ForeColor = System.Drawing.Color.Sienna
        Me.LblV_1613.Name = "LblV_1613"
        '
        'LblV_1611
        '
        resources.ApplyResources(Me.LblV_1611, "LblV_1611")
        Me.LblV_1611.ForeColor = System.Drawing.Color.Sienna
        Me.LblV_1611.Name = "LblV_1611"
        '
        'LblV_1609
        '
        resources.ApplyResources(Me.LblV_1609, "LblV_1609")
        Me.LblV_1609.ForeColor = System.Drawing.Color.Sienna
        Me.LblV_1609.Name = "LblV_1609"
        '
        'LblV_1607
        '
        resources.ApplyResources(Me.LblV_1607, "LblV_1607")
        Me.LblV_1607.ForeColor = System.Drawing.Color.Sienna
        Me.LblV_1607.Name = "LblV_1607"
        '
        'LblC_1628
        '
        resources.ApplyResources(Me.LblC_1628, "LblC_1628")
        Me.LblC_1628.ForeColor = System.Drawing.Color.Black
        Me.LblC_1628.Name = "LblC_1628"
        '
        'LblC_1626
        '
        resources.ApplyResources(Me.LblC_1626, "LblC_1626")
        Me.LblC_1626.ForeColor = System.Drawing.Color.Black
        Me.LblC_1626.Name = "LblC_1626"
        '
        'LblC_1624
        '
        resources.ApplyResources(Me.LblC_1624, "LblC_1624")
        Me.LblC_1624.ForeColor = System.Drawing.Color.Black
        Me.LblC_1624.Name = "LblC_1624"
        '
        'LblC_1622
        '
        resources.ApplyResources(Me.LblC_1622, "LblC_1622")
        Me.LblC_1622.ForeColor = System.Drawing.Color.Black
        Me.LblC_1622.Name = "LblC_1622"
        '
        'LblC_1620
        '
        resources.ApplyResources(Me.LblC_1620, "LblC_1620")
        Me.LblC_1620.ForeColor = System.Drawing.Color.Black
        Me.LblC_1620.Name = "LblC_1620"
        '
        'LblC_1618
        '
        resources.ApplyResources(Me.LblC_1618, "LblC_1618")
        Me.LblC_1618.ForeColor = System.Drawing.Color.Black
        Me.LblC_1618.Name = "LblC_1618"
        '
        'LblC_1627
        '
        resources.ApplyResources(Me.LblC_1627, "LblC_1627")
        Me.LblC_1627.ForeColor = System.Drawing.Color.Black
        Me.LblC_1627.Name = "LblC_1627"
        '
        'LblC_1625
        '
        resources.ApplyResources(Me.LblC_1625, "LblC_1625")
        Me.LblC_1625.ForeColor = System.Drawing.Color.Black
        Me.LblC_1625.Name = "LblC_1625"
        '
        'LblC_1623
        '
        resources.ApplyResources(Me.LblC_1623, "LblC_1623")
        Me.LblC_1623.ForeColor = System.Drawing.Color.Black
        Me.LblC_1623.Name = "LblC_1623"
        '
        'LblC_1621
        '
        resources.ApplyResources(Me.LblC_1621, "LblC_1621")
        Me.LblC_1621.ForeColor = System.Drawing.Color.Black
        Me.LblC_1621.Name = "LblC_1621"
        '
        'LblC_1619
        '
        resources.ApplyResources(Me.LblC_1619, "LblC_1619")
        Me.LblC_1619.ForeColor = System.Drawing.Color.Black
        Me.LblC_1619.Name = "LblC_1619"
        '
        'LblC_1617
        '
        resources.ApplyResources(Me.LblC_1617, "LblC_1617")
        Me.LblC_1617.ForeColor = System.Drawing.Color.Black
        Me.LblC_1617.Name = "LblC_1617"
        '
        'LblC_1616
        '
        resources.ApplyResources(Me.LblC_1616, "LblC_1616")
        Me.LblC_1616.ForeColor = System.Drawing.Color.Black
        Me.LblC_1616.Name = "LblC_1616"
        '
        'LblC_1614
        '
        resources.ApplyResources(Me.LblC_1614, "LblC_1614")
        Me.LblC_1614.ForeColor = System.Drawing.Color.Black
        Me.LblC_1614.Name = "LblC_1614"
        '
        'LblC_1612
        '
        resources.ApplyResources(Me.LblC_1612, "LblC_1612")
        Me.LblC_1612.ForeColor = System.Drawing.Color.Black
        Me.LblC_1612.Name = "LblC_1612"
        '
        'LblC_1610
        '
        resources.ApplyResources(Me.LblC_1610, "LblC_1610")
        Me.LblC_1610.ForeColor = System.Drawing.Color.Black
        Me.LblC_1610.Name = "LblC_1610"
        '
        'LblC_1608
        '
        resources.ApplyResources(Me.LblC_1608, "LblC_1608")
        Me.LblC_1608.ForeColor = System.Drawing.Color.Black
        Me.LblC_1608.Name = "LblC_1608"
        '
        'LblC_1615
        '
        resources.ApplyResources(Me.LblC_1615, "LblC_1615")
        Me.LblC_1615.ForeColor = System.Drawing.Color.Black
        Me.LblC_1615.Name = "LblC_1615"
        '
        'LblC_1613
        '
        resources.ApplyResources(Me.LblC_1613, "LblC_1613")
        Me.LblC_1613.ForeColor = System.Drawing.Color.Black
        Me.LblC_1613.Name = "LblC_1613"
        '
        'LblC_1611
        '
        resources.ApplyResources(Me.LblC_1611, "LblC_1611")
        Me.LblC_1611.ForeColor = System.Drawing.Color.Black
        Me.LblC_1611.Name = "LblC_1611"
        '
        'LblC_1609
        '
        resources.ApplyResources(Me.LblC_1609, "LblC_1609")
        Me.LblC_1609.ForeColor = System.Drawing.Color.Black
        Me.LblC_1609.Name = "LblC_1609"
        '
        'LblC_1607
        '
        resources.ApplyResources(Me.LblC_1607, "LblC_1607")
        Me.LblC_1607.ForeColor = System.Drawing.Color.Black
        Me.LblC_1607.Name = "LblC_1607"
        '
        'LblC_1606
        '
        resources.ApplyResources(Me.LblC_1606, "LblC_1606")
        Me.LblC_1606.ForeColor = System.Drawing.Color.Black
        Me.LblC_1606.Name = "LblC_1606"
        '
        'LblC_1605
        '
        resources.ApplyResources(Me.LblC_1605, "LblC_1605")
        Me.LblC_1605.ForeColor = System.Drawing.Color.Black
        Me.LblC_1605.Name = "LblC_1605"
        '
        'LblC_1604
        '
        resources.ApplyResources(Me.LblC_1604, "LblC_1604")
        Me.LblC_1604.ForeColor = System.Drawing.Color.Black
        Me.LblC_1604.Name = "LblC_1604"
        '
        'LblC_1603
        '
        resources.ApplyResources(Me.LblC_1603, "LblC_1603")
        Me.LblC_1603.ForeColor = System.Drawing.Color.Black
        Me.LblC_1603.Name = "LblC_1603"
        '
        'LblC_1602
        '
        resources.ApplyResources(Me.LblC_1602, "LblC_1602")
        Me.LblC_1602.ForeColor = System.Drawing.Color.Black
        Me.LblC_1602.Name = "LblC_1602"
        '
        'LblC_1601
        '
        resources.ApplyResources(Me.LblC_1601, "LblC_1601")
        Me.LblC_1601.ForeColor = System.Drawing.Color.Black
        Me.LblC_1601.Name = "LblC_1601"
        '
        'Label12
        '
        resources.ApplyResources(Me.Label12, "Label12")
        Me.Label12.ForeColor = System.Drawing.Color.Sienna
        Me.Label12.Name = "Label12"
        '
        'Label13
        '
        resources.ApplyResources(Me.Label13, "Label13")
        Me.Label13.ForeColor = System.Drawing.Color.Black
        Me.Label13.Name = "Label13"
        '
        'LblV_1524
        '
        resources.ApplyResources(Me.LblV_1524, "LblV_1524")
        Me.LblV_1524.ForeColor = System.Drawing.Color.Sienna
        Me.LblV_1524.Name = "LblV_1524"
        '
        'LblC_1524
        '
        resources.ApplyResources(Me.LblC_1524, "LblC_1524")
        Me.LblC_1524.ForeColor = System.Drawing.Color.Black
        Me.LblC_1524.Name = "LblC_1524"
        '
        'LblV_1523
        '
        resources.ApplyResources(Me.LblV_1523, "LblV_1523")
        Me.LblV_1523.ForeColor = System.Drawing.Color.Sienna
        Me.LblV_1523.Name = "LblV_1523"
        '
        'LblC_1523
        '
        resources.ApplyResources(Me.LblC_1523, "LblC_1523")
        Me.LblC_1523.ForeColor = System.Drawing.Color.Black
        Me.LblC_1523.Name = "LblC_1523"
        '
        'LblV_1522
        '
        resources.ApplyResources(Me.LblV_1522, "LblV_1522")
        Me.LblV_1522.ForeColor = System.Drawing.Color.Sienna
        Me.LblV_1522.Name = "LblV_1522"
        '
        'LblC_1522
        '
        resources.ApplyResources(Me.LblC_1522, "LblC_1522")
        Me.LblC_1522.ForeColor = System.Drawing.Color.Black
        Me.LblC_1522.Name = "LblC_1522"
        '
        'LblV_1520
        '
        resources.ApplyResources(Me.LblV_1520, "LblV_1520")
        Me.LblV_1520.ForeColor = System.Drawing.Color.Sienna
        Me.LblV_1520.Name = "LblV_1520"
        '
        'LblC_1520
        '
        resources.ApplyResources(Me.LblC_1520, "LblC_1520")
        Me.LblC_1520.ForeColor = System.Drawing.Color.Black
        Me.LblC_1520.Name = "LblC_1520"
        '
        'LblV_1519
        '
        resources.ApplyResources(Me.LblV_1519, "LblV_1519")
        Me.LblV_1519.ForeColor = System.Drawing.Color.Sienna
        Me.LblV_1519.Name = "LblV_1519"
        '
        'LblC_1519
        '
        resources.ApplyResources(Me.LblC_1519, "LblC_1519")
        Me.LblC_1519.ForeColor = System.Drawing.Color.Black
        Me.LblC_1519.Name = "LblC_1519"
        '
        'LblV_1518
        '
        resources.ApplyResources(Me.LblV_1518, "LblV_1518")
        Me.LblV_1518.ForeColor = System.Drawing.Color.Sienna
        Me.LblV_1518.Name = "LblV_1518"
        '
        'LblC_1518
        '
        resources.ApplyResources(Me.LblC_1518, "LblC_1518")
        Me.LblC_1518.ForeColor = System.Drawing.Color.Black
        Me.LblC_1518.Name = "LblC_1518"
        '
        'LblV_1516
        '
        resources.ApplyResources(Me.LblV_1516, "LblV_1516")
        Me.LblV_1516.ForeColor = System.Drawing.Color.Sienna
        Me.LblV_1516.Name = "LblV_1516"
        '
        'LblC_1516
        '
        resources.ApplyResources(Me.LblC_1516, "LblC_1516")
        Me.LblC_1516.ForeColor = System.Drawing.Color.Black
        Me.LblC_1516.Name = "LblC_1516"
        '
        'LblV_1515
        '
        resources.ApplyResources(Me.LblV_1515, "LblV_1515")
        Me.LblV_1515.ForeColor = System.Drawing.Color.Sienna
        Me.LblV_1515.Name = "LblV_1515"
        '
        'LblC_1515
        '
        resources.ApplyResources(Me.LblC_1515, "LblC_1515")
        Me.LblC_1515.ForeColor = System.Drawing.Color.Black
        Me.LblC_1515.Name = "LblC_1515"
        '
        'LblV_1514
        '
        resources.ApplyResources(Me.LblV_1514, "LblV_1514")
        Me.LblV_1514.ForeColor = System.Drawing.Color.Sienna
        Me.LblV_1514.Name = "LblV_1514"
        '
        'LblC_1514
        '
        resources.ApplyResources(Me.LblC_1514, "LblC_1514")
        Me.LblC_1514.ForeColor = System.Drawing.Color.Black
        Me.LblC_1514.Name = "LblC_1514"
        '
        'LblV_1513
        '
        resources.ApplyResources(Me.LblV_1513, "LblV_1513")
        Me.LblV_1513.ForeColor = System.Drawing.Color.Sienna
        Me.LblV_1513.Name = "LblV_1513"
        '
        'LblC_1513
        '
        resources.ApplyResources(Me.LblC_1513, "LblC_1513")
        Me.LblC_1513.ForeColor = System.Drawing.Color.Black
        Me.LblC_1513.Name = "LblC_1513"
        '
        'LblV_1512
        '
        resources.ApplyResources(Me.LblV_1512, "LblV_1512")
        Me.LblV_1512.ForeColor = System.Drawing.Color.Sienna
        Me.LblV_1512.Name = "LblV_1512"
        '
        'LblC_1512
        '
        resources.ApplyResources(Me.LblC_1512, "LblC_1512")
        Me.LblC_1512.ForeColor = System.Drawing.Color.Black
        Me.LblC_1512.Name = "LblC_1512"
        '
        'LblV_1511
        '
        resources.ApplyResources(Me.LblV_1511, "LblV_1511")
        Me.LblV_1511.ForeColor = System.Drawing.Color.Sienna
        Me.LblV_1511.Name = "LblV_1511"
        '
        'LblC_1511
        '
        resources.ApplyResources(Me.LblC_1511, "LblC_1511")
        Me.LblC_1511.ForeColor = System.Drawing.Color.Black
        Me.LblC_1511.Name = "LblC_1511"
        '
        'LblV_1510
        '
        resources.ApplyResources(Me.LblV_1510, "LblV_1510")
        Me.LblV_1510.ForeColor = System.Drawing.Color.Sienna
        Me.LblV_1510.Name = "LblV_1510"
        '
        'LblC_1510
        '
        resources.ApplyResources(Me.LblC_1510, "LblC_1510")
        Me.LblC_1510.ForeColor = System.Drawing.Color.Black
        Me.LblC_1510.Name = "LblC_1510"
        '
        'LblV_1509
        '
        resources.ApplyResources(Me.LblV_1509, "LblV_1509")
        Me.LblV_1509.ForeColor = System.Drawing.Color.Sienna
        Me.LblV_1509.Name = "LblV_1509"
        '
        'LblC_1509
        '
        resources.ApplyResources(Me.LblC_1509, "LblC_1509")
        Me.LblC_1509.ForeColor = System.Drawing.Color.Black
        Me.LblC_1509.Name = "LblC_1509"
        '
        'LblV_1508
        '
        resources.ApplyResources(Me.LblV_1508, "LblV_1508")
        Me.LblV_1508.ForeColor = System.Drawing.Color.Sienna
        Me.LblV_1508.Name = "LblV_1508"
        '
        'LblC_1508
        '
        resources.ApplyResources(Me.LblC_1508, "LblC_1508")
        Me.LblC_1508.ForeColor = System.Drawing.Color.Black
        Me.LblC_1508.Name = "LblC_1508"
        '
        'LblV_1507
        '
        resources.ApplyResources(Me.LblV_1507, "LblV_1507")
        Me.LblV_1507.ForeColor = System.Drawing.Color.Sienna
        Me.LblV_1507.Name = "LblV_1507"
        '
        'LblC_1507
        '
        resources.ApplyResources(Me.LblC_1507, "LblC_1507")
        Me.LblC_1507.ForeColor = System.Drawing.Color.Black
        Me.LblC_1507.Name = "LblC_1507"
        '
        'LblV_1506
        '
        resources.ApplyResources(Me.LblV_1506, "LblV_1506")
        Me.LblV_1506.ForeColor = System.Drawing.Color.Sienna
        Me.LblV_1506.Name = "LblV_1506"
        '
        'LblC_1506
        '
        resources.ApplyResources(Me.LblC_1506, "LblC_1506")
        Me.LblC_1506.ForeColor = System.Drawing.Color.Black
        Me.LblC_1506.Name = "LblC_1506"
        '
        'LblV_1505
        '
        resources.ApplyResources(Me.LblV_1505, "LblV_1505")
        Me.LblV_1505.ForeColor = System.Drawing.Color.Sienna
        Me.LblV_1505.Name = "LblV_1505"
        '
        'LblC_1505
        '
        resources.ApplyResources(Me.LblC_1505, "LblC_1505")
        Me.LblC_1505.ForeColor = System.Drawing.Color.Black
        Me.LblC_1505.Name = "LblC_1505"
        '
        'LblV_1504
        '
        resources.ApplyResources(Me.LblV_1504, "LblV_1504")
        Me.LblV_1504.ForeColor = System.Drawing.Color.Sienna
        Me.LblV_1504.Name = "LblV_1504"
        '
        'LblC_1504
        '
        resources.ApplyResources(Me.LblC_1504, "LblC_1504")
        Me.LblC_1504.ForeColor = System.Drawing.Color.Black
        Me.LblC_1504.Name = "LblC_1504"
        '
        'LblV_1503
        '
        resources.ApplyResources(Me.LblV_1503, "LblV_1503")
        Me.LblV_1503.ForeColor = System.Drawing.Color.Sienna
        Me.LblV_1503.Name = "LblV_1503"
        '
        'LblC_1503
        '
        resources.ApplyResources(Me.LblC_1503, "LblC_1503")
        Me.LblC_1503.ForeColor = System.Drawing.Color.Black
        Me.LblC_1503.Name = "LblC_1503"
        '
        'LblV_1501
        '
        resources.ApplyResources(Me.LblV_1501, "LblV_1501")
        Me.LblV_1501.ForeColor = System.Drawing.Color.Sienna
        Me.LblV_1501.Name = "LblV_1501"
        '
        'LblC_1501
        '
        resources.ApplyResources(Me.LblC_1501, "LblC_1501")
        Me.LblC_1501.ForeColor = System.Drawing.Color.Black
        Me.LblC_1501.Name = "LblC_1501"
        '
        'LblV_1338
        '
        resources.ApplyResources(Me.LblV_1338, "LblV_1338")
        Me.LblV_1338.ForeColor = System.Drawing.Color.Sienna
        Me.LblV_1338.Name = "LblV_1338"
        '
        'LblC_1338
        '
        resources.ApplyResources(Me.LblC_1338, "LblC_1338")
        Me.LblC_1338.ForeColor = System.Drawing.Color.Black
        Me.LblC_1338.Name = "LblC_1338"
        '
        'LblV_1326
        '
        resources.ApplyResources(Me.LblV_1326, "LblV_1326")
        Me.LblV_1326.ForeColor = System.Drawing.Color.Sienna
        Me.LblV_1326.Name = "LblV_1326"
        '
        'LblC_1326
        '
        resources.ApplyResources(Me.LblC_1326, "LblC_1326")
        Me.LblC_1326.ForeColor = System.Drawing.Color.Black
        Me.LblC_1326.Name = "LblC_1326"
        '
        'LblV_1320
        '
        resources.ApplyResources(Me.LblV_1320, "LblV_1320")
        Me.LblV_1320.ForeColor = System.Drawing.Color.Sienna
        Me.LblV_1320.Name = "LblV_1320"
        '
        'LblC_1320
        '
        resources.ApplyResources(Me.LblC_1320, "LblC_1320")
        Me.LblC_1320.ForeColor = System.Drawing.Color.Black
        Me.LblC_1320.Name = "LblC_1320"
        '
        'LblV_1313
        '
        resources.ApplyResources(Me.LblV_1313, "LblV_1313")
        Me.LblV_1313.ForeColor = System.Drawing.Color.Sienna
        Me.LblV_1313.Name = "LblV_1313"
        '
        'LblV_1310
        '
        resources.ApplyResources(Me.LblV_1310, "LblV_1310")
        Me.LblV_1310.ForeColor = System.Drawing.Color.Sienna
        Me.LblV_1310.Name = "LblV_1310"
        '
        'LblC_1313
        '
        resources.ApplyResources(Me.LblC_1313, "LblC_1313")
        Me.LblC_1313.ForeColor = System.Drawing.Color.Black
        Me.LblC_1313.Name = "LblC_1313"
        '
        'LblC_1310
        '
        resources.ApplyResources(Me.LblC_1310, "LblC_1310")
        Me.LblC_1310.ForeColor = System.Drawing.Color.Black
        Me.LblC_1310.Name = "LblC_1310"
        '
        'LblV_1308
        '
        resources.ApplyResources(Me.LblV_1308, "LblV_1308")
        Me.LblV_1308.ForeColor = System.Drawing.Color.Sienna
        Me.LblV_1308.Name = "LblV_1308"
        '
        'LblV_1307
        '
        resources.ApplyResources(Me.LblV_1307, "LblV_1307")
        Me.LblV_1307.ForeColor = System.Drawing.Color.Sienna
        Me.LblV_1307.Name = "LblV_1307"
        '
        'LblV_1306
        '
        resources.ApplyResources(Me.LblV_1306, "LblV_1306")
        Me.LblV_1306.ForeColor = System.Drawing.Color.Sienna
        Me.LblV_1306.Name = "LblV_1306"
        '
        'LblV_1305
        '
        resources.ApplyResources(Me.LblV_1305, "LblV_1305")
        Me.LblV_1305.ForeColor = System.Drawing.Color.Sienna
        Me.LblV_1305.Name = "LblV_1305"
        '
        'LblV_1304
        '
        resources.ApplyResources(Me.LblV_1304, "LblV_1304")
        Me.LblV_1304.ForeColor = System.Drawing.Color.Sienna
        Me.LblV_1304.Name = "LblV_1304"
        '
        'LblV_1303
        '
        resources.ApplyResources(Me.LblV_1303, "LblV_1303")
        Me.LblV_1303.ForeColor = System.Drawing.Color.Sienna
        Me.LblV_1303.Name = "LblV_1303"
        '
        'LblV_1302
        '
        resources.ApplyResources(Me.LblV_1302, "LblV_1302")
        Me.LblV_1302.ForeColor = System.Drawing.Color.Sienna
        Me.LblV_1302.Name = "LblV_1302"
        '
        'LblV_1301
        '
        resources.ApplyResources(Me.LblV_1301, "LblV_1301")
        Me.LblV_1301.ForeColor = System.Drawing.Color.Sienna
        Me.LblV_1301.Name = "LblV_1301"
        '
        'LblC_1308
        '
        resources.ApplyResources(Me.LblC_1308, "LblC_1308")
        Me.LblC_1308.ForeColor = System.Drawing.Color.Black
        Me.LblC_1308.Name = "LblC_1308"
        '
        'LblC_1307
        '
        resources.ApplyResources(Me.LblC_1307, "LblC_1307")
        Me.LblC_1307.ForeColor = System.Drawing.Color.Black
        Me.LblC_1307.Name = "LblC_1307"
        '
        'LblC_1306
        '
        resources.ApplyResources(Me.LblC_1306, "LblC_1306")
        Me.LblC_1306.ForeColor = System.Drawing.Color.Black
        Me.LblC_1306.Name = "LblC_1306"
        '
        'LblC_1305
        '
        resources.ApplyResources(Me.LblC_1305, "LblC_1305")
        Me.LblC_1305.ForeColor = System.Drawing.Color.Black
        Me.LblC_1305.Name = "LblC_1305"
        '
        'LblC_1304
        '
        resources.ApplyResources(Me.LblC_1304, "LblC_1304")
        Me.LblC_1304.ForeColor = System.Drawing.Color.Black
        Me.LblC_1304.Name = "LblC_1304"
        '
        'LblC_1303
        '
        resources.ApplyResources(Me.LblC_1303, "LblC_1303")
        Me.LblC_1303.ForeColor = System.Drawing.Color.Black
        Me.LblC_1303.Name = "LblC_1303"
        '
        'LblC_1302
        '
        resources.ApplyResources(Me.LblC_1302, "LblC_1302")
        Me.LblC_1302.ForeColor = System.Drawing.Color.Black
        Me.LblC_1302.Name = "LblC_1302"
        '
        'LblC_1301
        '
        resources.ApplyResources(Me.LblC_1301, "LblC_1301")
        Me.LblC_1301.ForeColor = System.Drawing.Color.Black
        Me.LblC_1301.Name = "LblC_1301"
        '
        'GroupBox2
        '
        Me.GroupBox2.Controls.Add(Me.LblV_27)
        Me.GroupBox2.Controls.Add(Me.LblC_27)
        Me.GroupBox2.Controls.Add(Me.LblV_26)
        Me.GroupBox2.Controls.Add(Me.LblC_26)
        Me.GroupBox2.Controls.Add(Me.LblV_25)
        Me.GroupBox2.Controls.Add(Me.LblC_25)
        Me.GroupBox2.Controls.Add(Me.LblV_24)
        Me.GroupBox2.Controls.Add(Me.LblC_24)
        Me.GroupBox2.Controls.Add(Me.LblC_22)
        Me.GroupBox2.Controls.Add(Me.LblV_23)
        Me.GroupBox2.Controls.Add(Me.LblV_22)
        Me.GroupBox2.Controls.Add(Me.LblC_23)
        resources.ApplyResources(Me.GroupBox2, "GroupBox2")
        Me.GroupBox2.ForeColor = System.Drawing.Color.Blue
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.TabStop = False
        '
        'LblV_27
        '
        resources.ApplyResources(Me.LblV_27, "LblV_27")
        Me.LblV_27.ForeColor = System.Drawing.Color.Sienna
        Me.LblV_27.Name = "LblV_27"
        '
        'LblC_27
        '
        resources.ApplyResources(Me.LblC_27, "LblC_27")
        Me.LblC_27.ForeColor = System.Drawing.Color.Black
        Me.LblC_27.Name = "LblC_27"
        '
        'LblV_26
        '
        resources.ApplyResources(Me.LblV_26, "LblV_26")
        Me.LblV_26.ForeColor = System.Drawing.Color.Sienna
        Me.LblV_26.Name = "LblV_26"
        '
        'LblC_26
        '
        resources.ApplyResources(Me.LblC_26, "LblC_26")
        Me.LblC_26.ForeColor = System.Drawing.Color.Black
        Me.LblC_26.Name = "LblC_26"
        '
        'LblV_25
        '
        resources.ApplyResources(Me.LblV_25, "LblV_25")
        Me.LblV_25.ForeColor = System.Drawing.Color.Sienna
        Me.LblV_25.Name = "LblV_25"
        '
        'LblC_25
        '
        resources.ApplyResources(Me.LblC_25, "LblC_25")
        Me.LblC_25.ForeColor = System.Drawing.Color.Black
        Me.LblC_25.Name = "LblC_25"
        '
        'LblV_24
        '
        resources.ApplyResources(Me.LblV_24, "LblV_24")
        Me.LblV_24.ForeColor = System.Drawing.Color.Sienna
        Me.LblV_24.Name = "LblV_24"
        '
        'LblC_24
        '
        resources.ApplyResources(Me.LblC_24, "LblC_24")
        Me.LblC_24.ForeColor = System.Drawing.Color.Black
        Me.LblC_24.Name = "LblC_24"
        '
        'LblC_22
        '
        resources.ApplyResources(Me.LblC_22, "LblC_22")
        Me.LblC_22.ForeColor = System.Drawing.Color.Black
        Me.LblC_22.Name = "LblC_22"
        '
        'LblV_23
        '
        resources.ApplyResources(Me.LblV_23, "LblV_23")
        Me.LblV_23.ForeColor = System.Drawing.Color.Sienna
        Me.LblV_23.Name = "LblV_23"
        '
        'LblV_22
        '
        resources.ApplyResources(Me.LblV_22, "LblV_22")
        Me.LblV_22.ForeColor = System.Drawing.Color.Sienna
        Me.LblV_22.Name = "LblV_22"
        '
        'LblC_23
        '
        resources.ApplyResources(Me.LblC_23, "LblC_23")
        Me.LblC_23.ForeColor = System.Drawing.Color.Black
        Me.LblC_23.Name = "LblC_23"
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.LblV_15)
        Me.GroupBox1.Controls.Add(Me.Label8)
        Me.GroupBox1.Controls.Add(Me.LblV_14)
        Me.GroupBox1.Controls.Add(Me.Label5)
        Me.GroupBox1.Controls.Add(Me.LblV_13)
        Me.GroupBox1.Controls.Add(Me.LblV_11)
        Me.GroupBox1.Controls.Add(Me.LblC_13)
        Me.GroupBox1.Controls.Add(Me.LblC_11)
        Me.GroupBox1.Controls.Add(Me.LblC_1502)
        Me.GroupBox1.Controls.Add(Me.LblV_1502)
        resources.ApplyResources(Me.GroupBox1, "GroupBox1")
        Me.GroupBox1.ForeColor = System.Drawing.Color.Blue
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.TabStop = False
        '
        'LblV_15
        '
        resources.ApplyResources(Me.LblV_15, "LblV_15")
        Me.LblV_15.ForeColor = System.Drawing.Color.Sienna
        Me.LblV_15.Name = "LblV_15"
        '
        'Label8
        '
        resources.ApplyResources(Me.Label8, "Label8")
        Me.Label8.ForeColor = System.Drawing.Color.Black
        Me.Label8.Name = "Label8"
        '
        'LblV_14
        '
        resources.ApplyResources(Me.LblV_14, "LblV_14")
        Me.LblV_14.ForeColor = System.Drawing.Color.Sienna
        Me.LblV_14.Name = "LblV_14"
        '
        'Label5
        '
        resources.ApplyResources(Me.Label5, "Label5")
        Me.Label5.ForeColor = System.Drawing.Color.Black
        Me.Label5.Name = "Label5"
        '
        'LblV_13
        '
        resources.ApplyResources(Me.LblV_13, "LblV_13")
        Me.LblV_13.ForeColor = System.Drawing.Color.Sienna
        Me.LblV_13.Name = "LblV_13"
        '
        'LblV_11
        '
        resources.ApplyResources(Me.LblV_11, "LblV_11")
        Me.LblV_11.ForeColor = System.Drawing.Color.Sienna
        Me.LblV_11.Name = "LblV_11"
        '
        'LblC_13
        '
        resources.ApplyResources(Me.LblC_13, "LblC_13")
        Me.LblC_13.ForeColor = System.Drawing.Color.Black
        Me.LblC_13.Name = "LblC_13"
        '
        'LblC_11
        '
        resources.ApplyResources(Me.LblC_11, "LblC_11")
        Me.LblC_11.ForeColor = System.Drawing.Color.Black
        Me.LblC_11.Name = "LblC_11"
        '
        'LblC_1502
        '
        resources.ApplyResources(Me.LblC_1502, "LblC_1502")
        Me.LblC_1502.ForeColor = System.Drawing.Color.Black
        Me.LblC_1502.Name = "LblC_1502"
        '
        'LblV_1502
        '
        resources.ApplyResources(Me.LblV_1502, "LblV_1502")
        Me.LblV_1502.ForeColor = System.Drawing.Color.Sienna
        Me.LblV_1502.Name = "LblV_1502"
        '
        'Timer1
        '
        Me.Timer1.Interval = 500
        '
        'Frm_GensState
        '
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.None
        resources.ApplyResources(Me, "$this")
        Me.Controls.Add(Me.Panel1)
        Me.Name = "Frm_GensState"
        Me.Panel1.ResumeLayout(False)
        Me.Panel1.PerformLayout()
        Me.GroupBox6.ResumeLayout(False)
        Me.GroupBox6.PerformLayout()
        CType(Me.PictureBox7, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox6, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Pic_Start, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox17.ResumeLayout(False)
        Me.GroupBox17.PerformLayout()
        CType(Me.PictureBox3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox4.ResumeLayout(False)
        Me.GroupBox5.ResumeLayout(False)
        Me.GroupBox5.PerformLayout()
        Me.GroupBox12.ResumeLayout(False)
        Me.GroupBox12.PerformLayout()
        Me.GroupBox15.ResumeLayout(False)
        Me.GroupBox15.PerformLayout()
        Me.GroupBox3.ResumeLayout(False)
        Me.GroupBox3.PerformLayout()
        Me.GroupBox2.ResumeLayout(False)
        Me.GroupBox2.PerformLayout()
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        Me.ResumeLayout(False)

    End Sub
End Class
