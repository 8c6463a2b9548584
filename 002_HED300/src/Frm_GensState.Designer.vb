Partial Class Frm_GensState
    Inherits System.Windows.Forms.Form

    Private components As System.ComponentModel.IContainer

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Frm_GensState))
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.GroupBox17 = New System.Windows.Forms.GroupBox()
        Me.PictureBox2 = New System.Windows.Forms.PictureBox()
        Me.PictureBox1 = New System.Windows.Forms.PictureBox()
        Me.Label56 = New System.Windows.Forms.Label()
        Me.Label66 = New System.Windows.Forms.Label()
        Me.GroupBox4 = New System.Windows.Forms.GroupBox()
        Me.LblC_102 = New System.Windows.Forms.Label()
        Me.LblV_102 = New System.Windows.Forms.Label()
        Me.LblC_101 = New System.Windows.Forms.Label()
        Me.LblV_101 = New System.Windows.Forms.Label()
        Me.LblV_7 = New System.Windows.Forms.Label()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.LblV_3 = New System.Windows.Forms.Label()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.LblV_5 = New System.Windows.Forms.Label()
        Me.GroupBox5 = New System.Windows.Forms.GroupBox()
        Me.LblV_53 = New System.Windows.Forms.Label()
        Me.LblC_51 = New System.Windows.Forms.Label()
        Me.LblV_51 = New System.Windows.Forms.Label()
        Me.GroupBox12 = New System.Windows.Forms.GroupBox()
        Me.LblC_1203 = New System.Windows.Forms.Label()
        Me.LblV_1205 = New System.Windows.Forms.Label()
        Me.LblV_1204 = New System.Windows.Forms.Label()
        Me.LblV_1201 = New System.Windows.Forms.Label()
        Me.LblC_1202 = New System.Windows.Forms.Label()
        Me.LblC_1205 = New System.Windows.Forms.Label()
        Me.LblC_1204 = New System.Windows.Forms.Label()
        Me.LblC_1201 = New System.Windows.Forms.Label()
        Me.LblV_1202 = New System.Windows.Forms.Label()
        Me.LblV_1203 = New System.Windows.Forms.Label()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.GroupBox15 = New System.Windows.Forms.GroupBox()
        Me.ListBox1 = New System.Windows.Forms.ListBox()
        Me.LblC_52 = New System.Windows.Forms.Label()
        Me.Lbl_Alarm4 = New System.Windows.Forms.Label()
        Me.LblC_12 = New System.Windows.Forms.Label()
        Me.LblV_52 = New System.Windows.Forms.Label()
        Me.GroupBox10 = New System.Windows.Forms.GroupBox()
        Me.ListBox4 = New System.Windows.Forms.ListBox()
        Me.LblV_12 = New System.Windows.Forms.Label()
        Me.Lbl_Alarm1 = New System.Windows.Forms.Label()
        Me.GroupBox3 = New System.Windows.Forms.GroupBox()
        Me.LblV_1340 = New System.Windows.Forms.Label()
        Me.LblV_1338 = New System.Windows.Forms.Label()
        Me.LblV_1336 = New System.Windows.Forms.Label()
        Me.LblV_1339 = New System.Windows.Forms.Label()
        Me.LblV_1337 = New System.Windows.Forms.Label()
        Me.LblV_1335 = New System.Windows.Forms.Label()
        Me.LblC_1340 = New System.Windows.Forms.Label()
        Me.LblC_1338 = New System.Windows.Forms.Label()
        Me.LblC_1336 = New System.Windows.Forms.Label()
        Me.LblC_1339 = New System.Windows.Forms.Label()
        Me.LblC_1337 = New System.Windows.Forms.Label()
        Me.LblC_1335 = New System.Windows.Forms.Label()
        Me.LblV_1334 = New System.Windows.Forms.Label()
        Me.LblC_1334 = New System.Windows.Forms.Label()
        Me.LblV_1332 = New System.Windows.Forms.Label()
        Me.LblV_1330 = New System.Windows.Forms.Label()
        Me.LblV_1328 = New System.Windows.Forms.Label()
        Me.LblV_1333 = New System.Windows.Forms.Label()
        Me.LblV_1331 = New System.Windows.Forms.Label()
        Me.LblV_1329 = New System.Windows.Forms.Label()
        Me.LblV_1327 = New System.Windows.Forms.Label()
        Me.LblC_1332 = New System.Windows.Forms.Label()
        Me.LblC_1330 = New System.Windows.Forms.Label()
        Me.LblC_1328 = New System.Windows.Forms.Label()
        Me.LblC_1333 = New System.Windows.Forms.Label()
        Me.LblC_1331 = New System.Windows.Forms.Label()
        Me.LblC_1329 = New System.Windows.Forms.Label()
        Me.LblC_1327 = New System.Windows.Forms.Label()
        Me.LblV_1326 = New System.Windows.Forms.Label()
        Me.LblV_1325 = New System.Windows.Forms.Label()
        Me.LblC_1326 = New System.Windows.Forms.Label()
        Me.LblC_1325 = New System.Windows.Forms.Label()
        Me.LblV_1324 = New System.Windows.Forms.Label()
        Me.LblV_1323 = New System.Windows.Forms.Label()
        Me.LblC_1324 = New System.Windows.Forms.Label()
        Me.LblC_1323 = New System.Windows.Forms.Label()
        Me.LblV_1322 = New System.Windows.Forms.Label()
        Me.LblV_1321 = New System.Windows.Forms.Label()
        Me.LblV_1320 = New System.Windows.Forms.Label()
        Me.LblV_1319 = New System.Windows.Forms.Label()
        Me.LblV_1318 = New System.Windows.Forms.Label()
        Me.LblV_1317 = New System.Windows.Forms.Label()
        Me.LblC_1322 = New System.Windows.Forms.Label()
        Me.LblC_1321 = New System.Windows.Forms.Label()
        Me.LblC_1320 = New System.Windows.Forms.Label()
        Me.LblC_1319 = New System.Windows.Forms.Label()
        Me.LblC_1318 = New System.Windows.Forms.Label()
        Me.LblC_1317 = New System.Windows.Forms.Label()
        Me.LblV_1316 = New System.Windows.Forms.Label()
        Me.LblV_1315 = New System.Windows.Forms.Label()
        Me.LblV_1314 = New System.Windows.Forms.Label()
        Me.LblV_1313 = New System.Windows.Forms.Label()
        Me.LblV_1312 = New System.Windows.Forms.Label()
        Me.LblV_1311 = New System.Windows.Forms.Label()
        Me.LblV_1310 = New System.Windows.Forms.Label()
        Me.LblV_1309 = New System.Windows.Forms.Label()
        Me.LblC_1316 = New System.Windows.Forms.Label()
        Me.LblC_1315 = New System.Windows.Forms.Label()
        Me.LblC_1314 = New System.Windows.Forms.Label()
        Me.LblC_1313 = New System.Windows.Forms.Label()
        Me.LblC_1312 = New System.Windows.Forms.Label()
        Me.LblC_1311 = New System.Windows.Forms.Label()
        Me.LblC_1310 = New System.Windows.Forms.Label()
        Me.LblC_1309 = New System.Windows.Forms.Label()
        Me.LblV_1308 = New System.Windows.Forms.Label()
        Me.LblV_1307 = New System.Windows.Forms.Label()
        Me.LblV_1306 = New System.Windows.Forms.Label()
        Me.LblV_1305 = New System.Windows.Forms.Label()
        Me.LblV_1304 = New System.Windows.Forms.Label()
        Me.LblV_1303 = New System.Windows.Forms.Label()
        Me.LblV_1302 = New System.Windows.Forms.Label()
        Me.LblV_1301 = New System.Windows.Forms.Label()
        Me.LblC_1308 = New System.Windows.Forms.Label()
        Me.LblC_1307 = New System.Windows.Forms.Label()
        Me.LblC_1306 = New System.Windows.Forms.Label()
        Me.LblC_1305 = New System.Windows.Forms.Label()
        Me.LblC_1304 = New System.Windows.Forms.Label()
        Me.LblC_1303 = New System.Windows.Forms.Label()
        Me.LblC_1302 = New System.Windows.Forms.Label()
        Me.LblC_1301 = New System.Windows.Forms.Label()
        Me.GroupBox2 = New System.Windows.Forms.GroupBox()
        Me.LblC_22 = New System.Windows.Forms.Label()
        Me.LblV_23 = New System.Windows.Forms.Label()
        Me.LblV_22 = New System.Windows.Forms.Label()
        Me.LblC_23 = New System.Windows.Forms.Label()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.LblV_15 = New System.Windows.Forms.Label()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.LblV_14 = New System.Windows.Forms.Label()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.LblV_13 = New System.Windows.Forms.Label()
        Me.LblV_11 = New System.Windows.Forms.Label()
        Me.LblC_13 = New System.Windows.Forms.Label()
        Me.LblC_11 = New System.Windows.Forms.Label()
        Me.Timer1 = New System.Windows.Forms.Timer(Me.components)
        Me.ToolTip1 = New System.Windows.Forms.ToolTip(Me.components)
        Me.Panel1.SuspendLayout()
        Me.GroupBox17.SuspendLayout()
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
        'GroupBox17
        '
        Me.GroupBox17.Controls.Add(Me.PictureBox2)
        Me.GroupBox17.Controls.Add(Me.PictureBox1)
        Me.GroupBox17.Controls.Add(Me.Label56)
        Me.GroupBox17.Controls.Add(Me.Label66)
        resources.ApplyResources(Me.GroupBox17, "GroupBox17")
        Me.GroupBox17.ForeColor = System.Drawing.Color.Blue
        Me.GroupBox17.Name = "GroupBox17"
        Me.GroupBox17.TabStop = False
        '
        'PictureBox2
        '
        Me.PictureBox2.BackColor = System.Drawing.Color.Transparent
        resources.ApplyResources(Me.PictureBox2, "PictureBox2")
        Me.PictureBox2.Cursor = System.Windows.Forms.Cursors.Default
        Me.PictureBox2.Image = My.Resources.开关_断
        Me.PictureBox2.Name = "PictureBox2"
        Me.PictureBox2.TabStop = False
        '
        'PictureBox1
        '
        Me.PictureBox1.BackColor = System.Drawing.Color.Transparent
        resources.ApplyResources(Me.PictureBox1, "PictureBox1")
        Me.PictureBox1.Cursor = System.Windows.Forms.Cursors.Default
        Me.PictureBox1.Image = My.Resources.开关_断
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
        Me.GroupBox5.Controls.Add(Me.LblV_53)
        Me.GroupBox5.Controls.Add(Me.LblC_51)
        Me.GroupBox5.Controls.Add(Me.LblV_51)
        resources.ApplyResources(Me.GroupBox5, "GroupBox5")
        Me.GroupBox5.ForeColor = System.Drawing.Color.Blue
        Me.GroupBox5.Name = "GroupBox5"
        Me.GroupBox5.TabStop = False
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
        'LblV_51
        '
        resources.ApplyResources(Me.LblV_51, "LblV_51")
        Me.LblV_51.ForeColor = System.Drawing.Color.Sienna
        Me.LblV_51.Name = "LblV_51"
        '
        'GroupBox12
        '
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
        Me.GroupBox15.Controls.Add(Me.ListBox1)
        Me.GroupBox15.Controls.Add(Me.LblC_52)
        Me.GroupBox15.Controls.Add(Me.Lbl_Alarm4)
        Me.GroupBox15.Controls.Add(Me.LblC_12)
        Me.GroupBox15.Controls.Add(Me.LblV_52)
        Me.GroupBox15.Controls.Add(Me.GroupBox10)
        Me.GroupBox15.Controls.Add(Me.ListBox4)
        Me.GroupBox15.Controls.Add(Me.LblV_12)
        Me.GroupBox15.Controls.Add(Me.Lbl_Alarm1)
        resources.ApplyResources(Me.GroupBox15, "GroupBox15")
        Me.GroupBox15.ForeColor = System.Drawing.Color.Blue
        Me.GroupBox15.Name = "GroupBox15"
        Me.GroupBox15.TabStop = False
        '
        'ListBox1
        '
        resources.ApplyResources(Me.ListBox1, "ListBox1")
        Me.ListBox1.FormattingEnabled = True
        Me.ListBox1.Name = "ListBox1"
        '
        'LblC_52
        '
        resources.ApplyResources(Me.LblC_52, "LblC_52")
        Me.LblC_52.ForeColor = System.Drawing.Color.Black
        Me.LblC_52.Name = "LblC_52"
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
        'LblV_52
        '
        resources.ApplyResources(Me.LblV_52, "LblV_52")
        Me.LblV_52.ForeColor = System.Drawing.Color.Sienna
        Me.LblV_52.Name = "LblV_52"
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
        'Lbl_Alarm1
        '
        Me.Lbl_Alarm1.BackColor = System.Drawing.Color.Red
        Me.Lbl_Alarm1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        resources.ApplyResources(Me.Lbl_Alarm1, "Lbl_Alarm1")
        Me.Lbl_Alarm1.ForeColor = System.Drawing.Color.White
        Me.Lbl_Alarm1.Name = "Lbl_Alarm1"
        '
        'GroupBox3
        '
        Me.GroupBox3.Controls.Add(Me.LblV_1340)
        Me.GroupBox3.Controls.Add(Me.LblV_1338)
        Me.GroupBox3.Controls.Add(Me.LblV_1336)
        Me.GroupBox3.Controls.Add(Me.LblV_1339)
        Me.GroupBox3.Controls.Add(Me.LblV_1337)
        Me.GroupBox3.Controls.Add(Me.LblV_1335)
        Me.GroupBox3.Controls.Add(Me.LblC_1340)
        Me.GroupBox3.Controls.Add(Me.LblC_1338)
        Me.GroupBox3.Controls.Add(Me.LblC_1336)
        Me.GroupBox3.Controls.Add(Me.LblC_1339)
        Me.GroupBox3.Controls.Add(Me.LblC_1337)
        Me.GroupBox3.Controls.Add(Me.LblC_1335)
        Me.GroupBox3.Controls.Add(Me.LblV_1334)
        Me.GroupBox3.Controls.Add(Me.LblC_1334)
        Me.GroupBox3.Controls.Add(Me.LblV_1332)
        Me.GroupBox3.Controls.Add(Me.LblV_1330)
        Me.GroupBox3.Controls.Add(Me.LblV_1328)
        Me.GroupBox3.Controls.Add(Me.LblV_1333)
        Me.GroupBox3.Controls.Add(Me.LblV_1331)
        Me.GroupBox3.Controls.Add(Me.LblV_1329)
        Me.GroupBox3.Controls.Add(Me.LblV_1327)
        Me.GroupBox3.Controls.Add(Me.LblC_1332)
        Me.GroupBox3.Controls.Add(Me.LblC_1330)
        Me.GroupBox3.Controls.Add(Me.LblC_1328)
        Me.GroupBox3.Controls.Add(Me.LblC_1333)
        Me.GroupBox3.Controls.Add(Me.LblC_1331)
        Me.GroupBox3.Controls.Add(Me.LblC_1329)
        Me.GroupBox3.Controls.Add(Me.LblC_1327)
        Me.GroupBox3.Controls.Add(Me.LblV_1326)
        Me.GroupBox3.Controls.Add(Me.LblV_1325)
        Me.GroupBox3.Controls.Add(Me.LblC_1326)
        Me.GroupBox3.Controls.Add(Me.LblC_1325)
        Me.GroupBox3.Controls.Add(Me.LblV_1324)
        Me.GroupBox3.Controls.Add(Me.LblV_1323)
        Me.GroupBox3.Controls.Add(Me.LblC_1324)
        Me.GroupBox3.Controls.Add(Me.LblC_1323)
        Me.GroupBox3.Controls.Add(Me.LblV_1322)
        Me.GroupBox3.Controls.Add(Me.LblV_1321)
        Me.GroupBox3.Controls.Add(Me.LblV_1320)
        Me.GroupBox3.Controls.Add(Me.LblV_1319)
        Me.GroupBox3.Controls.Add(Me.LblV_1318)
        Me.GroupBox3.Controls.Add(Me.LblV_1317)
        Me.GroupBox3.Controls.Add(Me.LblC_1322)
        Me.GroupBox3.Controls.Add(Me.LblC_1321)
        Me.GroupBox3.Controls.Add(Me.LblC_1320)
        Me.GroupBox3.Controls.Add(Me.LblC_1319)
        Me.GroupBox3.Controls.Add(Me.LblC_1318)
        Me.GroupBox3.Controls.Add(Me.LblC_1317)
        Me.GroupBox3.Controls.Add(Me.LblV_1316)
        Me.GroupBox3.Controls.Add(Me.LblV_1315)
        Me.GroupBox3.Controls.Add(Me.LblV_1314)
        Me.GroupBox3.Controls.Add(Me.LblV_1313)
        Me.GroupBox3.Controls.Add(Me.LblV_1312)
        Me.GroupBox3.Controls.Add(Me.LblV_1311)
        Me.GroupBox3.Controls.Add(Me.LblV_1310)
        Me.GroupBox3.Controls.Add(Me.LblV_1309)
        Me.GroupBox3.Controls.Add(Me.LblC_1316)
        Me.GroupBox3.Controls.Add(Me.LblC_1315)
        Me.GroupBox3.Controls.Add(Me.LblC_1314)
        Me.GroupBox3.Controls.Add(Me.LblC_1313)
        Me.GroupBox3.Controls.Add(Me.LblC_1312)
        Me.GroupBox3.Controls.Add(Me.LblC_1311)
        Me.GroupBox3.Controls.Add(Me.LblC_1310)
        Me.GroupBox3.Controls.Add(Me.LblC_1309)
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
        'LblV_1340
        '
        resources.ApplyResources(Me.LblV_1340, "LblV_1340")
        Me.LblV_1340.ForeColor = System.Drawing.Color.Sienna
        Me.LblV_1340.Name = "LblV_1340"
        '
        'LblV_1338
        '
        resources.ApplyResources(Me.LblV_1338, "LblV_1338")
        Me.LblV_1338.ForeColor = System.Drawing.Color.Sienna
        Me.LblV_1338.Name = "LblV_1338"
        '
        'LblV_1336
        '
        resources.ApplyResources(Me.LblV_1336, "LblV_1336")
        Me.LblV_1336.ForeColor = System.Drawing.Color.Sienna
        Me.LblV_1336.Name = "LblV_1336"
        '
        'LblV_1339
        '
        resources.ApplyResources(Me.LblV_1339, "LblV_1339")
        Me.LblV_1339.ForeColor = System.Drawing.Color.Sienna
        Me.LblV_1339.Name = "LblV_1339"
        '
        'LblV_1337
        '
        resources.ApplyResources(Me.LblV_1337, "LblV_1337")
        Me.LblV_1337.ForeColor = System.Drawing.Color.Sienna
        Me.LblV_1337.Name = "LblV_1337"
        '
        'LblV_1335
        '
        resources.ApplyResources(Me.LblV_1335, "LblV_1335")
        Me.LblV_1335.ForeColor = System.Drawing.Color.Sienna
        Me.LblV_1335.Name = "LblV_1335"
        '
        'LblC_1340
        '
        resources.ApplyResources(Me.LblC_1340, "LblC_1340")
        Me.LblC_1340.ForeColor = System.Drawing.Color.Black
        Me.LblC_1340.Name = "LblC_1340"
        '
        'LblC_1338
        '
        resources.ApplyResources(Me.LblC_1338, "LblC_1338")
        Me.LblC_1338.ForeColor = System.Drawing.Color.Black
        Me.LblC_1338.Name = "LblC_1338"
        '
        'LblC_1336
        '
        resources.ApplyResources(Me.LblC_1336, "LblC_1336")
        Me.LblC_1336.ForeColor = System.Drawing.Color.Black
        Me.LblC_1336.Name = "LblC_1336"
        '
        'LblC_1339
        '
        resources.ApplyResources(Me.LblC_1339, "LblC_1339")
        Me.LblC_1339.ForeColor = System.Drawing.Color.Black
        Me.LblC_1339.Name = "LblC_1339"
        '
        'LblC_1337
        '
        resources.ApplyResources(Me.LblC_1337, "LblC_1337")
        Me.LblC_1337.ForeColor = System.Drawing.Color.Black
        Me.LblC_1337.Name = "LblC_1337"
        '
        'LblC_1335
        '
        resources.ApplyResources(Me.LblC_1335, "LblC_1335")
        Me.LblC_1335.ForeColor = System.Drawing.Color.Black
        Me.LblC_1335.Name = "LblC_1335"
        '
        'LblV_1334
        '
        resources.ApplyResources(Me.LblV_1334, "LblV_1334")
        Me.LblV_1334.ForeColor = System.Drawing.Color.Sienna
        Me.LblV_1334.Name = "LblV_1334"
        '
        'LblC_1334
        '
        resources.ApplyResources(Me.LblC_1334, "LblC_1334")
        Me.LblC_1334.ForeColor = System.Drawing.Color.Black
        Me.LblC_1334.Name = "LblC_1334"
        '
        'LblV_1332
        '
        resources.ApplyResources(Me.LblV_1332, "LblV_1332")
        Me.LblV_1332.ForeColor = System.Drawing.Color.Sienna
        Me.LblV_1332.Name = "LblV_1332"
        '
        'LblV_1330
        '
        resources.ApplyResources(Me.LblV_1330, "LblV_1330")
        Me.LblV_1330.ForeColor = System.Drawing.Color.Sienna
        Me.LblV_1330.Name = "LblV_1330"
        '
        'LblV_1328
        '
        resources.ApplyResources(Me.LblV_1328, "LblV_1328")
        Me.LblV_1328.ForeColor = System.Drawing.Color.Sienna
        Me.LblV_1328.Name = "LblV_1328"
        '
        'LblV_1333
        '
        resources.ApplyResources(Me.LblV_1333, "LblV_1333")
        Me.LblV_1333.ForeColor = System.Drawing.Color.Sienna
        Me.LblV_1333.Name = "LblV_1333"
        '
        'LblV_1331
        '
        resources.ApplyResources(Me.LblV_1331, "LblV_1331")
        Me.LblV_1331.ForeColor = System.Drawing.Color.Sienna
        Me.LblV_1331.Name = "LblV_1331"
        '
        'LblV_1329
        '
        resources.ApplyResources(Me.LblV_1329, "LblV_1329")
        Me.LblV_1329.ForeColor = System.Drawing.Color.Sienna
        Me.LblV_1329.Name = "LblV_1329"
        '
        'LblV_1327
        '
        resources.ApplyResources(Me.LblV_1327, "LblV_1327")
        Me.LblV_1327.ForeColor = System.Drawing.Color.Sienna
        Me.LblV_1327.Name = "LblV_1327"
        '
        'LblC_1332
        '
        resources.ApplyResources(Me.LblC_1332, "LblC_1332")
        Me.LblC_1332.ForeColor = System.Drawing.Color.Black
        Me.LblC_1332.Name = "LblC_1332"
        '
        'LblC_1330
        '
        resources.ApplyResources(Me.LblC_1330, "LblC_1330")
        Me.LblC_1330.ForeColor = System.Drawing.Color.Black
        Me.LblC_1330.Name = "LblC_1330"
        '
        'LblC_1328
        '
        resources.ApplyResources(Me.LblC_1328, "LblC_1328")
        Me.LblC_1328.ForeColor = System.Drawing.Color.Black
        Me.LblC_1328.Name = "LblC_1328"
        '
        'LblC_1333
        '
        resources.ApplyResources(Me.LblC_1333, "LblC_1333")
        Me.LblC_1333.ForeColor = System.Drawing.Color.Black
        Me.LblC_1333.Name = "LblC_1333"
        '
        'LblC_1331
        '
        resources.ApplyResources(Me.LblC_1331, "LblC_1331")
        Me.LblC_1331.ForeColor = System.Drawing.Color.Black
        Me.LblC_1331.Name = "LblC_1331"
        '
        'LblC_1329
        '
        resources.ApplyResources(Me.LblC_1329, "LblC_1329")
        Me.LblC_1329.ForeColor = System.Drawing.Color.Black
        Me.LblC_1329.Name = "LblC_1329"
        '
        'LblC_1327
        '
        resources.ApplyResources(Me.LblC_1327, "LblC_1327")
        Me.LblC_1327.ForeColor = System.Drawing.Color.Black
        Me.LblC_1327.Name = "LblC_1327"
        '
        'LblV_1326
        '
        resources.ApplyResources(Me.LblV_1326, "LblV_1326")
        Me.LblV_1326.ForeColor = System.Drawing.Color.Sienna
        Me.LblV_1326.Name = "LblV_1326"
        '
        'LblV_1325
        '
        resources.ApplyResources(Me.LblV_1325, "LblV_1325")
        Me.LblV_1325.ForeColor = System.Drawing.Color.Sienna
        Me.LblV_1325.Name = "LblV_1325"
        '
        'LblC_1326
        '
        resources.ApplyResources(Me.LblC_1326, "LblC_1326")
        Me.LblC_1326.ForeColor = System.Drawing.Color.Black
        Me.LblC_1326.Name = "LblC_1326"
        '
        'LblC_1325
        '
        resources.ApplyResources(Me.LblC_1325, "LblC_1325")
        Me.LblC_1325.ForeColor = System.Drawing.Color.Black
        Me.LblC_1325.Name = "LblC_1325"
        '
        'LblV_1324
        '
        resources.ApplyResources(Me.LblV_1324, "LblV_1324")
        Me.LblV_1324.ForeColor = System.Drawing.Color.Sienna
        Me.LblV_1324.Name = "LblV_1324"
        '
        'LblV_1323
        '
        resources.ApplyResources(Me.LblV_1323, "LblV_1323")
        Me.LblV_1323.ForeColor = System.Drawing.Color.Sienna
        Me.LblV_1323.Name = "LblV_1323"
        '
        'LblC_1324
        '
        resources.ApplyResources(Me.LblC_1324, "LblC_1324")
        Me.LblC_1324.ForeColor = System.Drawing.Color.Black
        Me.LblC_1324.Name = "LblC_1324"
        '
        'LblC_1323
        '
        resources.ApplyResources(Me.LblC_1323, "LblC_1323")
        Me.LblC_1323.ForeColor = System.Drawing.Color.Black
        Me.LblC_1323.Name = "LblC_1323"
        '
        'LblV_1322
        '
        resources.ApplyResources(Me.LblV_1322, "LblV_1322")
        Me.LblV_1322.ForeColor = System.Drawing.Color.Sienna
        Me.LblV_1322.Name = "LblV_1322"
        '
        'LblV_1321
        '
        resources.ApplyResources(Me.LblV_1321, "LblV_1321")
        Me.LblV_1321.ForeColor = System.Drawing.Color.Sienna
        Me.LblV_1321.Name = "LblV_1321"
        '
        'LblV_1320
        '
        resources.ApplyResources(Me.LblV_1320, "LblV_1320")
        Me.LblV_1320.ForeColor = System.Drawing.Color.Sienna
        Me.LblV_1320.Name = "LblV_1320"
        '
        'LblV_1319
        '
        resources.ApplyResources(Me.LblV_1319, "LblV_1319")
        Me.LblV_1319.ForeColor = System.Drawing.Color.Sienna
        Me.LblV_1319.Name = "LblV_1319"
        '
        'LblV_1318
        '
        resources.ApplyResources(Me.LblV_1318, "LblV_1318")
        Me.LblV_1318.ForeColor = System.Drawing.Color.Sienna
        Me.LblV_1318.Name = "LblV_1318"
        '
        'LblV_1317
        '
        resources.ApplyResources(Me.LblV_1317, "LblV_1317")
        Me.LblV_1317.ForeColor = System.Drawing.Color.Sienna
        Me.LblV_1317.Name = "LblV_1317"
        '
        'LblC_1322
        '
        resources.ApplyResources(Me.LblC_1322, "LblC_1322")
        Me.LblC_1322.ForeColor = System.Drawing.Color.Black
        Me.LblC_1322.Name = "LblC_1322"
        '
        'LblC_1321
        '
        resources.ApplyResources(Me.LblC_1321, "LblC_1321")
        Me.LblC_1321.ForeColor = System.Drawing.Color.Black
        Me.LblC_1321.Name = "LblC_1321"
        '
        'LblC_1320
        '
        resources.ApplyResources(Me.LblC_1320, "LblC_1320")
        Me.LblC_1320.ForeColor = System.Drawing.Color.Black
        Me.LblC_1320.Name = "LblC_1320"
        '
        'LblC_1319
        '
        resources.ApplyResources(Me.LblC_1319, "LblC_1319")
        Me.LblC_1319.ForeColor = System.Drawing.Color.Black
        Me.LblC_1319.Name = "LblC_1319"
        '
        'LblC_1318
        '
        resources.ApplyResources(Me.LblC_1318, "LblC_1318")
        Me.LblC_1318.ForeColor = System.Drawing.Color.Black
        Me.LblC_1318.Name = "LblC_1318"
        '
        'LblC_1317
        '
        resources.ApplyResources(Me.LblC_1317, "LblC_1317")
        Me.LblC_1317.ForeColor = System.Drawing.Color.Black
        Me.LblC_1317.Name = "LblC_1317"
        '
        'LblV_1316
        '
        resources.ApplyResources(Me.LblV_1316, "LblV_1316")
        Me.LblV_1316.ForeColor = System.Drawing.Color.Sienna
        Me.LblV_1316.Name = "LblV_1316"
        '
        'LblV_1315
        '
        resources.ApplyResources(Me.LblV_1315, "LblV_1315")
        Me.LblV_1315.ForeColor = System.Drawing.Color.Sienna
        Me.LblV_1315.Name = "LblV_1315"
        '
        'LblV_1314
        '
        resources.ApplyResources(Me.LblV_1314, "LblV_1314")
        Me.LblV_1314.ForeColor = System.Drawing.Color.Sienna
        Me.LblV_1314.Name = "LblV_1314"
        '
        'LblV_1313
        '
        resources.ApplyResources(Me.LblV_1313, "LblV_1313")
        Me.LblV_1313.ForeColor = System.Drawing.Color.Sienna
        Me.LblV_1313.Name = "LblV_1313"
        '
        'LblV_1312
        '
        resources.ApplyResources(Me.LblV_1312, "LblV_1312")
        Me.LblV_1312.ForeColor = System.Drawing.Color.Sienna
        Me.LblV_1312.Name = "LblV_1312"
        '
        'LblV_1311
        '
        resources.ApplyResources(Me.LblV_1311, "LblV_1311")
        Me.LblV_1311.ForeColor = System.Drawing.Color.Sienna
        Me.LblV_1311.Name = "LblV_1311"
        '
        'LblV_1310
        '
        resources.ApplyResources(Me.LblV_1310, "LblV_1310")
        Me.LblV_1310.ForeColor = System.Drawing.Color.Sienna
        Me.LblV_1310.Name = "LblV_1310"
        '
        'LblV_1309
        '
        resources.ApplyResources(Me.LblV_1309, "LblV_1309")
        Me.LblV_1309.ForeColor = System.Drawing.Color.Sienna
        Me.LblV_1309.Name = "LblV_1309"
        '
        'LblC_1316
        '
        resources.ApplyResources(Me.LblC_1316, "LblC_1316")
        Me.LblC_1316.ForeColor = System.Drawing.Color.Black
        Me.LblC_1316.Name = "LblC_1316"
        '
        'LblC_1315
        '
        resources.ApplyResources(Me.LblC_1315, "LblC_1315")
        Me.LblC_1315.ForeColor = System.Drawing.Color.Black
        Me.LblC_1315.Name = "LblC_1315"
        '
        'LblC_1314
        '
        resources.ApplyResources(Me.LblC_1314, "LblC_1314")
        Me.LblC_1314.ForeColor = System.Drawing.Color.Black
        Me.LblC_1314.Name = "LblC_1314"
        '
        'LblC_1313
        '
        resources.ApplyResources(Me.LblC_1313, "LblC_1313")
        Me.LblC_1313.ForeColor = System.Drawing.Color.Black
        Me.LblC_1313.Name = "LblC_1313"
        '
        'LblC_1312
        '
        resources.ApplyResources(Me.LblC_1312, "LblC_1312")
        Me.LblC_1312.ForeColor = System.Drawing.Color.Black
        Me.LblC_1312.Name = "LblC_1312"
        '
        'LblC_1311
        '
        resources.ApplyResources(Me.LblC_1311, "LblC_1311")
        Me.LblC_1311.ForeColor = System.Drawing.Color.Black
        Me.LblC_1311.Name = "LblC_1311"
        '
        'LblC_1310
        '
        resources.ApplyResources(Me.LblC_1310, "LblC_1310")
        Me.LblC_1310.ForeColor = System.Drawing.Color.Black
        Me.LblC_1310.Name = "LblC_1310"
        '
        'LblC_1309
        '
        resources.ApplyResources(Me.LblC_1309, "LblC_1309")
        Me.LblC_1309.ForeColor = System.Drawing.Color.Black
        Me.LblC_1309.Name = "LblC_1309"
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
        Me.GroupBox2.Controls.Add(Me.LblC_22)
        Me.GroupBox2.Controls.Add(Me.LblV_23)
        Me.GroupBox2.Controls.Add(Me.LblV_22)
        Me.GroupBox2.Controls.Add(Me.LblC_23)
        resources.ApplyResources(Me.GroupBox2, "GroupBox2")
        Me.GroupBox2.ForeColor = System.Drawing.Color.Blue
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.TabStop = False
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
        Me.GroupBox17.ResumeLayout(False)
        Me.GroupBox17.PerformLayout()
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

    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents LblV_15 As System.Windows.Forms.Label
    Friend WithEvents LblV_14 As System.Windows.Forms.Label
    Friend WithEvents LblV_13 As System.Windows.Forms.Label
    Friend WithEvents LblV_11 As System.Windows.Forms.Label
    Friend WithEvents LblC_13 As System.Windows.Forms.Label
    Friend WithEvents LblC_11 As System.Windows.Forms.Label
    Friend WithEvents GroupBox2 As System.Windows.Forms.GroupBox
    Friend WithEvents LblV_23 As System.Windows.Forms.Label
    Friend WithEvents LblV_22 As System.Windows.Forms.Label
    Friend WithEvents LblC_23 As System.Windows.Forms.Label
    Friend WithEvents LblC_22 As System.Windows.Forms.Label
    Friend WithEvents GroupBox3 As System.Windows.Forms.GroupBox
    Friend WithEvents LblV_1340 As System.Windows.Forms.Label
    Friend WithEvents LblV_1338 As System.Windows.Forms.Label
    Friend WithEvents LblV_1336 As System.Windows.Forms.Label
    Friend WithEvents LblV_1339 As System.Windows.Forms.Label
    Friend WithEvents LblV_1337 As System.Windows.Forms.Label
    Friend WithEvents LblV_1335 As System.Windows.Forms.Label
    Friend WithEvents LblC_1340 As System.Windows.Forms.Label
    Friend WithEvents LblC_1338 As System.Windows.Forms.Label
    Friend WithEvents LblC_1336 As System.Windows.Forms.Label
    Friend WithEvents LblC_1339 As System.Windows.Forms.Label
    Friend WithEvents LblC_1337 As System.Windows.Forms.Label
    Friend WithEvents LblC_1335 As System.Windows.Forms.Label
    Friend WithEvents LblV_1334 As System.Windows.Forms.Label
    Friend WithEvents LblC_1334 As System.Windows.Forms.Label
    Friend WithEvents LblV_1332 As System.Windows.Forms.Label
    Friend WithEvents LblV_1330 As System.Windows.Forms.Label
    Friend WithEvents LblV_1328 As System.Windows.Forms.Label
    Friend WithEvents LblV_1333 As System.Windows.Forms.Label
    Friend WithEvents LblV_1331 As System.Windows.Forms.Label
    Friend WithEvents LblV_1329 As System.Windows.Forms.Label
    Friend WithEvents LblV_1327 As System.Windows.Forms.Label
    Friend WithEvents LblC_1332 As System.Windows.Forms.Label
    Friend WithEvents LblC_1330 As System.Windows.Forms.Label
    Friend WithEvents LblC_1328 As System.Windows.Forms.Label
    Friend WithEvents LblC_1333 As System.Windows.Forms.Label
    Friend WithEvents LblC_1331 As System.Windows.Forms.Label
    Friend WithEvents LblC_1329 As System.Windows.Forms.Label
    Friend WithEvents LblC_1327 As System.Windows.Forms.Label
    Friend WithEvents LblV_1326 As System.Windows.Forms.Label
    Friend WithEvents LblV_1325 As System.Windows.Forms.Label
    Friend WithEvents LblC_1326 As System.Windows.Forms.Label
    Friend WithEvents LblC_1325 As System.Windows.Forms.Label
    Friend WithEvents LblV_1324 As System.Windows.Forms.Label
    Friend WithEvents LblV_1323 As System.Windows.Forms.Label
    Friend WithEvents LblC_1324 As System.Windows.Forms.Label
    Friend WithEvents LblC_1323 As System.Windows.Forms.Label
    Friend WithEvents LblV_1322 As System.Windows.Forms.Label
    Friend WithEvents LblV_1321 As System.Windows.Forms.Label
    Friend WithEvents LblV_1320 As System.Windows.Forms.Label
    Friend WithEvents LblV_1319 As System.Windows.Forms.Label
    Friend WithEvents LblV_1318 As System.Windows.Forms.Label
    Friend WithEvents LblV_1317 As System.Windows.Forms.Label
    Friend WithEvents LblC_1322 As System.Windows.Forms.Label
    Friend WithEvents LblC_1321 As System.Windows.Forms.Label
    Friend WithEvents LblC_1320 As System.Windows.Forms.Label
    Friend WithEvents LblC_1319 As System.Windows.Forms.Label
    Friend WithEvents LblC_1318 As System.Windows.Forms.Label
    Friend WithEvents LblC_1317 As System.Windows.Forms.Label
    Friend WithEvents LblV_1316 As System.Windows.Forms.Label
    Friend WithEvents LblV_1315 As System.Windows.Forms.Label
    Friend WithEvents LblV_1314 As System.Windows.Forms.Label
    Friend WithEvents LblV_1313 As System.Windows.Forms.Label
    Friend WithEvents LblV_1312 As System.Windows.Forms.Label
    Friend WithEvents LblV_1311 As System.Windows.Forms.Label
    Friend WithEvents LblV_1310 As System.Windows.Forms.Label
    Friend WithEvents LblV_1309 As System.Windows.Forms.Label
    Friend WithEvents LblC_1316 As System.Windows.Forms.Label
    Friend WithEvents LblC_1315 As System.Windows.Forms.Label
    Friend WithEvents LblC_1314 As System.Windows.Forms.Label
    Friend WithEvents LblC_1313 As System.Windows.Forms.Label
    Friend WithEvents LblC_1312 As System.Windows.Forms.Label
    Friend WithEvents LblC_1311 As System.Windows.Forms.Label
    Friend WithEvents LblC_1310 As System.Windows.Forms.Label
    Friend WithEvents LblC_1309 As System.Windows.Forms.Label
    Friend WithEvents LblV_1308 As System.Windows.Forms.Label
    Friend WithEvents LblV_1307 As System.Windows.Forms.Label
    Friend WithEvents LblV_1306 As System.Windows.Forms.Label
    Friend WithEvents LblV_1305 As System.Windows.Forms.Label
    Friend WithEvents LblV_1304 As System.Windows.Forms.Label
    Friend WithEvents LblV_1303 As System.Windows.Forms.Label
    Friend WithEvents LblV_1302 As System.Windows.Forms.Label
    Friend WithEvents LblV_1301 As System.Windows.Forms.Label
    Friend WithEvents LblC_1308 As System.Windows.Forms.Label
    Friend WithEvents LblC_1307 As System.Windows.Forms.Label
    Friend WithEvents LblC_1306 As System.Windows.Forms.Label
    Friend WithEvents LblC_1305 As System.Windows.Forms.Label
    Friend WithEvents LblC_1304 As System.Windows.Forms.Label
    Friend WithEvents LblC_1303 As System.Windows.Forms.Label
    Friend WithEvents LblC_1302 As System.Windows.Forms.Label
    Friend WithEvents LblC_1301 As System.Windows.Forms.Label
    Friend WithEvents GroupBox4 As System.Windows.Forms.GroupBox
    Friend WithEvents LblV_7 As System.Windows.Forms.Label
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents LblV_3 As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents LblV_5 As System.Windows.Forms.Label
    Friend WithEvents GroupBox5 As System.Windows.Forms.GroupBox
    Friend WithEvents LblV_53 As System.Windows.Forms.Label
    Friend WithEvents LblC_51 As System.Windows.Forms.Label
    Friend WithEvents LblV_51 As System.Windows.Forms.Label
    Friend WithEvents LblC_102 As System.Windows.Forms.Label
    Friend WithEvents LblV_102 As System.Windows.Forms.Label
    Friend WithEvents LblC_101 As System.Windows.Forms.Label
    Friend WithEvents LblV_101 As System.Windows.Forms.Label
    Public WithEvents Timer1 As System.Windows.Forms.Timer
    Public WithEvents ToolTip1 As System.Windows.Forms.ToolTip
    Public WithEvents Panel1 As System.Windows.Forms.Panel
    Public WithEvents GroupBox15 As System.Windows.Forms.GroupBox
    Friend WithEvents LblC_52 As System.Windows.Forms.Label
    Friend WithEvents Lbl_Alarm4 As System.Windows.Forms.Label
    Friend WithEvents LblC_12 As System.Windows.Forms.Label
    Friend WithEvents LblV_52 As System.Windows.Forms.Label
    Public WithEvents GroupBox10 As System.Windows.Forms.GroupBox
    Friend WithEvents LblV_12 As System.Windows.Forms.Label
    Friend WithEvents Lbl_Alarm1 As System.Windows.Forms.Label
    Friend WithEvents GroupBox12 As System.Windows.Forms.GroupBox
    Friend WithEvents LblC_1203 As System.Windows.Forms.Label
    Friend WithEvents LblV_1205 As System.Windows.Forms.Label
    Friend WithEvents LblV_1204 As System.Windows.Forms.Label
    Friend WithEvents LblV_1201 As System.Windows.Forms.Label
    Friend WithEvents LblC_1202 As System.Windows.Forms.Label
    Friend WithEvents LblC_1205 As System.Windows.Forms.Label
    Friend WithEvents LblC_1204 As System.Windows.Forms.Label
    Friend WithEvents LblC_1201 As System.Windows.Forms.Label
    Friend WithEvents LblV_1202 As System.Windows.Forms.Label
    Friend WithEvents LblV_1203 As System.Windows.Forms.Label
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents ListBox1 As System.Windows.Forms.ListBox
    Public WithEvents ListBox4 As System.Windows.Forms.ListBox
    Friend WithEvents GroupBox17 As System.Windows.Forms.GroupBox
    Friend WithEvents Label56 As System.Windows.Forms.Label
    Friend WithEvents PictureBox2 As System.Windows.Forms.PictureBox
    Friend WithEvents Label66 As System.Windows.Forms.Label
    Friend WithEvents PictureBox1 As System.Windows.Forms.PictureBox
End Class
