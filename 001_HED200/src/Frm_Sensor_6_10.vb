''' <summary>
''' The page of programmable sensor 1 or 2, of the coolant sensor (Frm_Level) or of the oil
''' pressure sensor (Frm_Press); SensorIndex 0, 1, 2 or 3, set before the page is created:
''' its 38 entries of block 1300 from offset 38 * SensorIndex, its six shutdown entries from
''' offset 152 + 6 * SensorIndex and its alarm range at 176 + SensorIndex. The name text goes
''' through Config_string.
''' </summary>
Public Class Frm_Sensor_6_10

    ''' <summary>
    ''' SensorIndex as it was when the page loaded.
    ''' </summary>
    Private Index As Integer

    ''' <summary>
    ''' On each enable, ReadValueFlag chooses between loading the controls from BigConfig_1300 and
    ''' Config_string, or storing them there; disabling does nothing.
    ''' </summary>
    Private Sub Frm_Sensor_6_10_EnabledChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.EnabledChanged
        If Me.Enabled Then
            If Define_HED200.ReadValueFlag Then
                ReadValue()
            Else
                WriteValue()
            End If
        End If
    End Sub

    ''' <summary>
    ''' Stores the controls on close, including the name text into Config_string.
    ''' </summary>
    Private Sub Frm_Sensor_6_10_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        WriteValue()
    End Sub

    Private Sub Frm_Sensor_6_10_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' Every offset below uses Index. Changing SensorIndex after this page has loaded therefore
        ' does not move the page to another sensor.
        Index = Define_HED200.SensorIndex
        ' Sensor 2 differs from sensor 1 only in the digital input its type list names.
        If Index = 0 Then
            ' Index 0 gets SensorType, 2 gets SensorType1 and 3 gets SensorType2; Index 1, or any
            ' other value, falls through to SensorTypeA.
            Common_HED200.AddComboItem(ComboBox1, ParaSet_HED200.SensorType_C, ParaSet_HED200.SensorType_TW, ParaSet_HED200.SensorType_E)
        ElseIf Index = 2 Then
            Common_HED200.AddComboItem(ComboBox1, ParaSet_HED200.SensorType1_C, ParaSet_HED200.SensorType1_TW, ParaSet_HED200.SensorType1_E)
        ElseIf Index = 3 Then
            Common_HED200.AddComboItem(ComboBox1, ParaSet_HED200.SensorType2_C, ParaSet_HED200.SensorType2_TW, ParaSet_HED200.SensorType2_E)
        Else
            Common_HED200.AddComboItem(ComboBox1, ParaSet_HED200.SensorTypeA_C, ParaSet_HED200.SensorTypeA_TW, ParaSet_HED200.SensorTypeA_E)
        End If
        ' The action and alarm range lists are the same for all four sensors. ComboBox2 and
        ' ComboBox4 are not filled here; ComboBox1_SelectedIndexChanged fills them.
        Common_HED200.AddComboItem(ComboBox3, ParaSet_HED200.SensorAction_C, ParaSet_HED200.SensorAction_TW, ParaSet_HED200.SensorAction_E)
        Common_HED200.AddComboItem(ComboBox5, ParaSet_HED200.SensorRanage_C, ParaSet_HED200.SensorRanage_TW, ParaSet_HED200.SensorRanage_E)
        Linguister()
        ' Inside ReadValue, ComboBox1 is set first, because changing its selection is what fills
        ' the curve and unit lists that the next two calls select in.
        ReadValue()
    End Sub

    ''' <summary>
    ''' One Try covers every entry, so a failure at one entry shows a single message and leaves that
    ''' control and all later ones unchanged.
    ''' </summary>
    Private Sub ReadValue()
        Try
            ' Per-sensor entries sit 38 apart: for the coolant sensor (Index 2) each key is the
            ' sensor 1 key plus 76, and for oil pressure (Index 3) it is plus 114.
            SetComboIndex(ComboBox1, Define_HED200.BigConfig_1300.ConfigList(38 * Index + Config_1300.传感器1类型).IndataValue)
            SetComboIndex(ComboBox2, Define_HED200.BigConfig_1300.ConfigList(38 * Index + Config_1300.传感器1曲线类型).IndataValue)
            SetComboIndex(ComboBox3, Define_HED200.BigConfig_1300.ConfigList(38 * Index + Config_1300.传感器1开路动作).IndataValue)
            SetComboIndex(ComboBox4, Define_HED200.BigConfig_1300.ConfigList(38 * Index + Config_1300.传感器1显示单位).IndataValue)
            ' Only a stored 1 ticks the box; 0, 2 or any other value leaves it clear. WriteValue
            ' then stores 0, so a value other than 0 or 1 does not survive a read and write.
            CheckBox1.Checked = IIf(Define_HED200.BigConfig_1300.ConfigList(38 * Index + Config_1300.传感器1上限警告使能).IndataValue = 1, True, False)
            EditConfig_1.CValue = Define_HED200.BigConfig_1300.ConfigList(38 * Index + Config_1300.传感器1上限警告设置值).IndataValue
            EditConfig_2.CValue = Define_HED200.BigConfig_1300.ConfigList(38 * Index + Config_1300.传感器1上限警告返回值).IndataValue
            EditConfig_3.CValue = Define_HED200.BigConfig_1300.ConfigList(38 * Index + Config_1300.传感器1上限警告延时值).IndataValue
            CheckBox2.Checked = IIf(Define_HED200.BigConfig_1300.ConfigList(38 * Index + Config_1300.传感器1下限警告使能).IndataValue = 1, True, False)
            EditConfig_4.CValue = Define_HED200.BigConfig_1300.ConfigList(38 * Index + Config_1300.传感器1下限警告设置值).IndataValue
            EditConfig_5.CValue = Define_HED200.BigConfig_1300.ConfigList(38 * Index + Config_1300.传感器1下限警告返回值).IndataValue
            EditConfig_6.CValue = Define_HED200.BigConfig_1300.ConfigList(38 * Index + Config_1300.传感器1下限警告延时值).IndataValue
            ' The eight curve points use EditConfig_11 to 18 for the X resistances and
            ' EditConfig_19 to 26 for the Y values; EditConfig_7 to 10 belong to the shutdown
            ' entries further down.
            EditConfig_11.CValue = Define_HED200.BigConfig_1300.ConfigList(38 * Index + Config_1300.传感器1第1个点X电阻).IndataValue
            EditConfig_12.CValue = Define_HED200.BigConfig_1300.ConfigList(38 * Index + Config_1300.传感器1第2个点X电阻).IndataValue
            EditConfig_13.CValue = Define_HED200.BigConfig_1300.ConfigList(38 * Index + Config_1300.传感器1第3个点X电阻).IndataValue
            EditConfig_14.CValue = Define_HED200.BigConfig_1300.ConfigList(38 * Index + Config_1300.传感器1第4个点X电阻).IndataValue
            EditConfig_15.CValue = Define_HED200.BigConfig_1300.ConfigList(38 * Index + Config_1300.传感器1第5个点X电阻).IndataValue
            EditConfig_16.CValue = Define_HED200.BigConfig_1300.ConfigList(38 * Index + Config_1300.传感器1第6个点X电阻).IndataValue
            EditConfig_17.CValue = Define_HED200.BigConfig_1300.ConfigList(38 * Index + Config_1300.传感器1第7个点X电阻).IndataValue
            EditConfig_18.CValue = Define_HED200.BigConfig_1300.ConfigList(38 * Index + Config_1300.传感器1第8个点X电阻).IndataValue
            EditConfig_19.CValue = Define_HED200.BigConfig_1300.ConfigList(38 * Index + Config_1300.传感器1第1个点Y值).IndataValue
            EditConfig_20.CValue = Define_HED200.BigConfig_1300.ConfigList(38 * Index + Config_1300.传感器1第2个点Y值).IndataValue
            EditConfig_21.CValue = Define_HED200.BigConfig_1300.ConfigList(38 * Index + Config_1300.传感器1第3个点Y值).IndataValue
            EditConfig_22.CValue = Define_HED200.BigConfig_1300.ConfigList(38 * Index + Config_1300.传感器1第4个点Y值).IndataValue
            EditConfig_23.CValue = Define_HED200.BigConfig_1300.ConfigList(38 * Index + Config_1300.传感器1第5个点Y值).IndataValue
            EditConfig_24.CValue = Define_HED200.BigConfig_1300.ConfigList(38 * Index + Config_1300.传感器1第6个点Y值).IndataValue
            EditConfig_25.CValue = Define_HED200.BigConfig_1300.ConfigList(38 * Index + Config_1300.传感器1第7个点Y值).IndataValue
            EditConfig_26.CValue = Define_HED200.BigConfig_1300.ConfigList(38 * Index + Config_1300.传感器1第8个点Y值).IndataValue
            ' Shutdown entries use a stride of 6, not 38: the oil pressure sensor (Index 3) reads
            ' the sensor 1 shutdown keys plus 18.
            CheckBox3.Checked = IIf(Define_HED200.BigConfig_1300.ConfigList(6 * Index + Config_1300.传感器1高停机使能).IndataValue = 1, True, False)
            EditConfig_7.CValue = Define_HED200.BigConfig_1300.ConfigList(6 * Index + Config_1300.传感器1高停机设置).IndataValue
            EditConfig_8.CValue = Define_HED200.BigConfig_1300.ConfigList(6 * Index + Config_1300.传感器1高停机延时).IndataValue
            CheckBox4.Checked = IIf(Define_HED200.BigConfig_1300.ConfigList(6 * Index + Config_1300.传感器1低停机使能).IndataValue = 1, True, False)
            EditConfig_9.CValue = Define_HED200.BigConfig_1300.ConfigList(6 * Index + Config_1300.传感器1低停机设置).IndataValue
            EditConfig_10.CValue = Define_HED200.BigConfig_1300.ConfigList(6 * Index + Config_1300.传感器1低停机延时).IndataValue
            ' There is one alarm range entry per sensor, so the offset is Index itself: the
            ' coolant sensor reads 可编程传感器1报警范围 plus 2.
            SetComboIndex(ComboBox5, Define_HED200.BigConfig_1300.ConfigList(Index + Config_1300.可编程传感器1报警范围).IndataValue)
            ' Choose is 1-based, hence Index + 1, and Index 0 gives the sensor 1 text. For an
            ' Index outside 0 to 3, Choose returns Nothing, which leaves the box empty.
            TextBox1.Text = Choose(Index + 1, Define_HED200.Config_string.传感器1字符串, Define_HED200.Config_string.传感器2字符串, Define_HED200.Config_string.传感器3字符串, Define_HED200.Config_string.传感器4字符串)
        Catch ex As Exception
            MsgBox(ex.Message & vbCr & "Error:" & Me.Name & ".ReadValue", MsgBoxStyle.Critical)
        End Try
    End Sub

    Private Sub WriteValue()
        ' Writes the same keys with the same offsets as ReadValue. A list with no selection gives
        ' SelectedIndex -1, which CType to UShort rejects with an OverflowException, so every list
        ' needs a selection first.
        Define_HED200.BigConfig_1300.ConfigList(38 * Index + Config_1300.传感器1类型).IndataValue = CType(ComboBox1.SelectedIndex, UShort)
        Define_HED200.BigConfig_1300.ConfigList(38 * Index + Config_1300.传感器1曲线类型).IndataValue = CType(ComboBox2.SelectedIndex, UShort)
        Define_HED200.BigConfig_1300.ConfigList(38 * Index + Config_1300.传感器1开路动作).IndataValue = CType(ComboBox3.SelectedIndex, UShort)
        Define_HED200.BigConfig_1300.ConfigList(38 * Index + Config_1300.传感器1显示单位).IndataValue = CType(ComboBox4.SelectedIndex, UShort)
        ' A ticked box is stored as 1 and a clear box as 0, the values ReadValue tests for.
        Define_HED200.BigConfig_1300.ConfigList(38 * Index + Config_1300.传感器1上限警告使能).IndataValue = CType(IIf(CheckBox1.Checked = True, 1, 0), UShort)
        Define_HED200.BigConfig_1300.ConfigList(38 * Index + Config_1300.传感器1上限警告设置值).IndataValue = CType(EditConfig_1.CValue, UShort)
        Define_HED200.BigConfig_1300.ConfigList(38 * Index + Config_1300.传感器1上限警告返回值).IndataValue = CType(EditConfig_2.CValue, UShort)
        Define_HED200.BigConfig_1300.ConfigList(38 * Index + Config_1300.传感器1上限警告延时值).IndataValue = CType(EditConfig_3.CValue, UShort)
        Define_HED200.BigConfig_1300.ConfigList(38 * Index + Config_1300.传感器1下限警告使能).IndataValue = CType(IIf(CheckBox2.Checked = True, 1, 0), UShort)
        Define_HED200.BigConfig_1300.ConfigList(38 * Index + Config_1300.传感器1下限警告设置值).IndataValue = CType(EditConfig_4.CValue, UShort)
        Define_HED200.BigConfig_1300.ConfigList(38 * Index + Config_1300.传感器1下限警告返回值).IndataValue = CType(EditConfig_5.CValue, UShort)
        Define_HED200.BigConfig_1300.ConfigList(38 * Index + Config_1300.传感器1下限警告延时值).IndataValue = CType(EditConfig_6.CValue, UShort)
        Define_HED200.BigConfig_1300.ConfigList(38 * Index + Config_1300.传感器1第1个点X电阻).IndataValue = CType(EditConfig_11.CValue, UShort)
        Define_HED200.BigConfig_1300.ConfigList(38 * Index + Config_1300.传感器1第2个点X电阻).IndataValue = CType(EditConfig_12.CValue, UShort)
        Define_HED200.BigConfig_1300.ConfigList(38 * Index + Config_1300.传感器1第3个点X电阻).IndataValue = CType(EditConfig_13.CValue, UShort)
        Define_HED200.BigConfig_1300.ConfigList(38 * Index + Config_1300.传感器1第4个点X电阻).IndataValue = CType(EditConfig_14.CValue, UShort)
        Define_HED200.BigConfig_1300.ConfigList(38 * Index + Config_1300.传感器1第5个点X电阻).IndataValue = CType(EditConfig_15.CValue, UShort)
        Define_HED200.BigConfig_1300.ConfigList(38 * Index + Config_1300.传感器1第6个点X电阻).IndataValue = CType(EditConfig_16.CValue, UShort)
        Define_HED200.BigConfig_1300.ConfigList(38 * Index + Config_1300.传感器1第7个点X电阻).IndataValue = CType(EditConfig_17.CValue, UShort)
        Define_HED200.BigConfig_1300.ConfigList(38 * Index + Config_1300.传感器1第8个点X电阻).IndataValue = CType(EditConfig_18.CValue, UShort)
        Define_HED200.BigConfig_1300.ConfigList(38 * Index + Config_1300.传感器1第1个点Y值).IndataValue = CType(EditConfig_19.CValue, UShort)
        Define_HED200.BigConfig_1300.ConfigList(38 * Index + Config_1300.传感器1第2个点Y值).IndataValue = CType(EditConfig_20.CValue, UShort)
        Define_HED200.BigConfig_1300.ConfigList(38 * Index + Config_1300.传感器1第3个点Y值).IndataValue = CType(EditConfig_21.CValue, UShort)
        Define_HED200.BigConfig_1300.ConfigList(38 * Index + Config_1300.传感器1第4个点Y值).IndataValue = CType(EditConfig_22.CValue, UShort)
        Define_HED200.BigConfig_1300.ConfigList(38 * Index + Config_1300.传感器1第5个点Y值).IndataValue = CType(EditConfig_23.CValue, UShort)
        Define_HED200.BigConfig_1300.ConfigList(38 * Index + Config_1300.传感器1第6个点Y值).IndataValue = CType(EditConfig_24.CValue, UShort)
        Define_HED200.BigConfig_1300.ConfigList(38 * Index + Config_1300.传感器1第7个点Y值).IndataValue = CType(EditConfig_25.CValue, UShort)
        Define_HED200.BigConfig_1300.ConfigList(38 * Index + Config_1300.传感器1第8个点Y值).IndataValue = CType(EditConfig_26.CValue, UShort)
        ' The shutdown entries keep the stride of 6 here too: Index 1 writes the sensor 1 shutdown
        ' keys plus 6.
        Define_HED200.BigConfig_1300.ConfigList(6 * Index + Config_1300.传感器1高停机使能).IndataValue = CType(IIf(CheckBox3.Checked = True, 1, 0), UShort)
        Define_HED200.BigConfig_1300.ConfigList(6 * Index + Config_1300.传感器1高停机设置).IndataValue = CType(EditConfig_7.CValue, UShort)
        Define_HED200.BigConfig_1300.ConfigList(6 * Index + Config_1300.传感器1高停机延时).IndataValue = CType(EditConfig_8.CValue, UShort)
        Define_HED200.BigConfig_1300.ConfigList(6 * Index + Config_1300.传感器1低停机使能).IndataValue = CType(IIf(CheckBox4.Checked = True, 1, 0), UShort)
        Define_HED200.BigConfig_1300.ConfigList(6 * Index + Config_1300.传感器1低停机设置).IndataValue = CType(EditConfig_9.CValue, UShort)
        Define_HED200.BigConfig_1300.ConfigList(6 * Index + Config_1300.传感器1低停机延时).IndataValue = CType(EditConfig_10.CValue, UShort)
        Define_HED200.BigConfig_1300.ConfigList(Index + Config_1300.可编程传感器1报警范围).IndataValue = CType(ComboBox5.SelectedIndex, UShort)
        ' The name goes only into Config_string here; it reaches the registers of block 1300 when
        ' Set_Config_string_Position runs before a write. An Index of 3 or more takes the Else
        ' branch and writes the fourth text.
        If Index = 0 Then
            Define_HED200.Config_string.传感器1字符串 = TextBox1.Text
        ElseIf Index = 1 Then
            Define_HED200.Config_string.传感器2字符串 = TextBox1.Text
        ElseIf Index = 2 Then
            Define_HED200.Config_string.传感器3字符串 = TextBox1.Text
        Else
            Define_HED200.Config_string.传感器4字符串 = TextBox1.Text
        End If
    End Sub

    Private Sub Linguister()
        If Common.Language = Common._Language.简体中文 Or Common.Language = Common._Language.繁體中文 Then
            ' The title is the only caption that depends on Index, with 2 and 3 naming the coolant
            ' and oil pressure sensors. Choose returns Nothing for an Index outside 0 to 3.
            GroupBox1.Text = Choose(Index + 1, "可编程传感器1", "可编程传感器2", "冷却液温度传感器", "发动机油压传感器")
            Label1.Text = "传感器类型"
            Label2.Text = "曲线类型"
            Label3.Text = "开路动作"
            Label4.Text = "显示单位"
            Label5.Text = "报警范围"
            Label6.Text = "传感器名称"
            CheckBox1.Text = "上限警告"
            CheckBox2.Text = "下限警告"
            CheckBox3.Text = "高停机"
            CheckBox4.Text = "低停机"
            GroupBox6.Text = "自定义曲线"
            ' Several fields share one caption: four take the set value caption, two the return
            ' caption and four the delay caption. A wording change must therefore be made on each
            ' of them.
            EditConfig_1.CName = "设置值"
            EditConfig_4.CName = "设置值"
            EditConfig_7.CName = "设置值"
            EditConfig_9.CName = "设置值"
            EditConfig_2.CName = "返回值"
            EditConfig_5.CName = "返回值"
            EditConfig_3.CName = "延时值"
            EditConfig_6.CName = "延时值"
            EditConfig_8.CName = "延时值"
            EditConfig_10.CName = "延时值"
            EditConfig_11.CName = "第1点X"
            EditConfig_12.CName = "第2点X"
            EditConfig_13.CName = "第3点X"
            EditConfig_14.CName = "第4点X"
            EditConfig_15.CName = "第5点X"
            EditConfig_16.CName = "第6点X"
            EditConfig_17.CName = "第7点X"
            EditConfig_18.CName = "第8点X"
            EditConfig_19.CName = "第1点Y"
            EditConfig_20.CName = "第2点Y"
            EditConfig_21.CName = "第3点Y"
            EditConfig_22.CName = "第4点Y"
            EditConfig_23.CName = "第5点Y"
            EditConfig_24.CName = "第6点Y"
            EditConfig_25.CName = "第7点Y"
            EditConfig_26.CName = "第8点Y"
        Else
            ' The English branch sets the same controls as the Chinese one. A control captioned in
            ' one branch must be captioned in the other, or it keeps its previous text in that
            ' language.
            GroupBox1.Text = Choose(Index + 1, "Flexible Sensor 1", "Flexible Sensor 2", "Coolant Temp Sensor", "Gen Oil Pressure Sensor")
            Label1.Text = "Sensor Type"
            Label2.Text = "Curve Type"
            Label3.Text = "Open Circuit Action"
            Label4.Text = "Display Unit"
            Label5.Text = "Alarm Range"
            Label6.Text = "Sensor Name"
            CheckBox1.Text = "High Warn"
            CheckBox2.Text = "Low Warn"
            CheckBox3.Text = "High Shutdown"
            CheckBox4.Text = "Low Shutdown"
            GroupBox6.Text = "Custom Curve"
            EditConfig_1.CName = "Set Val"
            EditConfig_4.CName = "Set Val"
            EditConfig_7.CName = "Set Val"
            EditConfig_9.CName = "Set Val"
            EditConfig_2.CName = "Return"
            EditConfig_5.CName = "Return"
            EditConfig_3.CName = "Delay"
            EditConfig_6.CName = "Delay"
            EditConfig_8.CName = "Delay"
            EditConfig_10.CName = "Delay"
            EditConfig_11.CName = "Point 1 X"
            EditConfig_12.CName = "Point 2 X"
            EditConfig_13.CName = "Point 3 X"
            EditConfig_14.CName = "Point 4 X"
            EditConfig_15.CName = "Point 5 X"
            EditConfig_16.CName = "Point 6 X"
            EditConfig_17.CName = "Point 7 X"
            EditConfig_18.CName = "Point 8 X"
            EditConfig_19.CName = "Point 1 Y"
            EditConfig_20.CName = "Point 2 Y"
            EditConfig_21.CName = "Point 3 Y"
            EditConfig_22.CName = "Point 4 Y"
            EditConfig_23.CName = "Point 5 Y"
            EditConfig_24.CName = "Point 6 Y"
            EditConfig_25.CName = "Point 7 Y"
            EditConfig_26.CName = "Point 8 Y"
        End If
    End Sub

    ''' <summary>
    ''' The curve and unit lists follow the sensor type: pressure, level (also fuel level), or
    ''' temperature for the rest. The coolant sensor keeps the temperature lists and the oil pressure
    ''' sensor the pressure lists. A kept index that the new list has not got becomes 0.
    ''' </summary>
    Private Sub ComboBox1_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ComboBox1.SelectedIndexChanged
        ' The current curve and unit positions are saved before the refill below, so they can be
        ' reapplied to the new lists.
        Dim Curve As Integer = ComboBox2.SelectedIndex
        Dim Unit As Integer = ComboBox4.SelectedIndex
        ' The Choose picks the case key. For sensors 1 and 2 it is the selected type, so sensor 1
        ' with type 5 takes the level lists, and no selection (-1) falls to Case Else. For Index 2
        ' and 3 the key is fixed, so the type chosen there never changes these lists.
        Select Case Choose(Index + 1, ComboBox1.SelectedIndex, ComboBox1.SelectedIndex, 0, 2)
            Case 2
                Common_HED200.AddComboItem(ComboBox2, ParaSet_HED200.PressureCureTypeRIU_C, ParaSet_HED200.PressureCureTypeRIU_TW, ParaSet_HED200.PressureCureTypeRIU_E)
                Common_HED200.AddComboItem(ComboBox4, ParaSet_HED200.PressureUnit_C, ParaSet_HED200.PressureUnit_TW, ParaSet_HED200.PressureUnit_E)
            Case 3, 5
                Common_HED200.AddComboItem(ComboBox2, ParaSet_HED200.LevelCureTypeRIU_C, ParaSet_HED200.LevelCureTypeRIU_TW, ParaSet_HED200.LevelCureTypeRIU_E)
                Common_HED200.AddComboItem(ComboBox4, ParaSet_HED200.LevelUnit_C, ParaSet_HED200.LevelUnit_TW, ParaSet_HED200.LevelUnit_E)
            Case Else
                Common_HED200.AddComboItem(ComboBox2, ParaSet_HED200.TemperatureCureTypeRIU_C, ParaSet_HED200.TemperatureCureTypeRIU_TW, ParaSet_HED200.TemperatureCureTypeRIU_E)
                Common_HED200.AddComboItem(ComboBox4, ParaSet_HED200.TempUnit_C, ParaSet_HED200.TempUnit_TW, ParaSet_HED200.TempUnit_E)
        End Select
        ' A saved position of -1, from a list with no selection, is below Count and so is kept,
        ' which leaves the list without a selection. A saved curve 4 on a new list of 3 items is
        ' out of range and becomes 0.
        ComboBox2.SelectedIndex = IIf(Curve < ComboBox2.Items.Count, Curve, 0)
        ComboBox4.SelectedIndex = IIf(Unit < ComboBox4.Items.Count, Unit, 0)
    End Sub

    ''' <summary>
    ''' Each tick box enables the values of its alarm; they are written back either way.
    ''' </summary>
    Private Sub CheckBox1_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBox1.CheckedChanged
        ' CheckedChanged fires only when Checked actually changes. A box that ReadValue loads with
        ' the value it already had leaves its panel's Enabled state as it was.
        Panel2.Enabled = CheckBox1.Checked
    End Sub

    Private Sub CheckBox2_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBox2.CheckedChanged
        Panel3.Enabled = CheckBox2.Checked
    End Sub

    Private Sub CheckBox3_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBox3.CheckedChanged
        Panel4.Enabled = CheckBox3.Checked
    End Sub

    Private Sub CheckBox4_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBox4.CheckedChanged
        Panel5.Enabled = CheckBox4.Checked
    End Sub

    ''' <summary>
    ''' The name takes ten words, so at most 20 bytes.
    ''' </summary>
    Private Sub TextBox1_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextBox1.TextChanged
        ' The 20-byte limit matches the 10 registers that Set_Config_string_Position passes to
        ' stringToConfig for each sensor name.
        Common_HED200.ChkTxtMaxByte(sender, 20)
    End Sub

End Class
