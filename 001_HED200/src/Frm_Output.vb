' Binds the output-port settings to the shared BigConfig_2000.ConfigList. On load, the form fills
' each combo list, collects two check boxes, sets the captions for the current language, then
' copies list values into the controls. WriteValue copies the controls back on closing, and also
' when the form is re-enabled with ReadValueFlag false; with the flag true, re-enabling reloads
' from the list instead. ReadValue and WriteValue pair each control with the same entry from 0 to
' 12, and entry 2 packs the two check boxes as bits, so the two methods must change together.
Imports SmartGen

Public Class Frm_Output
    '定义发生链接的CheckBox数组（变量）
    Private chks() As CheckBox

    ''' <summary>
    ''' Disabling the form moves no data; only the change back to enabled does, in the direction
    ''' ReadValueFlag picks.
    ''' </summary>
    Private Sub Frm_Output_EnabledChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.EnabledChanged
        If Me.Enabled Then
            If ReadValueFlag Then ReadValue() Else WriteValue()
        End If
    End Sub
    '窗体关闭时 应该写数据
    Private Sub Frm_Output_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        ' Writes unconditionally, so whatever the controls show at close replaces entries 0 to 12,
        ' even values the user never touched.
        WriteValue()
    End Sub
    '初始化软件选择
    Private Sub Frm_Output_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        '开关量输出口1
        AddComboItem(ComboBox1, OutputAV_C, OutputAV_TW, OutputAV_E)
        '开关量输出口2
        AddComboItem(ComboBox2, Output_C, Output_TW, Output_E)

        '开关量输出口3
        AddComboItem(ComboBox3, Output_C, Output_TW, Output_E)

        '自定义组合输出配置内容
        AddComboItem(cboOutput1, Output_C, Output_TW, Output_E) '输出口1
        AddComboItem(cboOutput2, Output_C, Output_TW, Output_E) '输出口2
        AddComboItem(cboOutput3, Output_C, Output_TW, Output_E) '输出口3
        AddComboItem(ComboBox4, OutputAndAV_C, OutputAndAV_TW, OutputAndAV_E)   '配置条件
        AddComboItem(cboAV1, OutputAndAV_C, OutputAndAV_TW, OutputAndAV_E)  '有效时间1
        AddComboItem(cboAV2, OutputAndAV_C, OutputAndAV_TW, OutputAndAV_E)  '有效时间2
        AddComboItem(cboAV3, OutputAndAV_C, OutputAndAV_TW, OutputAndAV_E)  '有效时间3

        ' Array order is bit order: chks(0) is bit 0 of entry 2 and chks(1) is bit 1. CheckBox3 to
        ' CheckBox16 are not in the array, so their states are never loaded or stored.
        chks = New CheckBox() {CheckBox1, CheckBox2}

        Linguister()
        ' Must run after the AddComboItem calls: an empty list refuses its stored index.
        ReadValue()
    End Sub

    '读数据 默认
    Private Sub ReadValue()
        Dim i As Byte
        Dim ushortTemp As UShort

        ' A stored index outside a list's range is reported for that list alone; the other
        ' controls in this block still load.
        Try
            '自定义时间段配置内容
            SetComboIndex(ComboBox1, BigConfig_2000.ConfigList(0).IndataValue)  '开关量输入口1索引
            SetComboIndex(ComboBox2, BigConfig_2000.ConfigList(1).IndataValue)  '开关量输入口2索引
            SetComboIndex(ComboBox3, BigConfig_2000.ConfigList(6).IndataValue)  '开关量输入口3索引

            SetComboIndex(ComboBox4, BigConfig_2000.ConfigList(5).IndataValue)  '配置条件索引
            EditConfig_1.CValue = BigConfig_2000.ConfigList(3).IndataValue   '延时输出时间
            EditConfig_2.CValue = BigConfig_2000.ConfigList(4).IndataValue  '输出时间
            '有效时间段复选框  初始化
            ushortTemp = BigConfig_2000.ConfigList(2).IndataValue
            '循环初始化 所有 CheckBox
            For i = 0 To 1
                ' Bit i of entry 2 sets chks(i): a stored 2 (binary 10) leaves CheckBox1 clear and
                ' checks CheckBox2. And 15 keeps the shift count within 0 to 15.
                chks(i).Checked = CBool((ushortTemp >> (i And 15)) And 1)
            Next

            '自定义组合输出配置
            SetComboIndex(cboOutput1, BigConfig_2000.ConfigList(8).IndataValue)        ' 输出口1索引
            SetComboIndex(cboOutput2, BigConfig_2000.ConfigList(10).IndataValue)        ' 输出口2索引
            SetComboIndex(cboOutput3, BigConfig_2000.ConfigList(12).IndataValue)        ' 输出口3索引

            SetComboIndex(cboAV1, BigConfig_2000.ConfigList(7).IndataValue)        '有效时间1索引
            SetComboIndex(cboAV2, BigConfig_2000.ConfigList(9).IndataValue)        ' 有效时间2索引
            SetComboIndex(cboAV3, BigConfig_2000.ConfigList(11).IndataValue)        '有效时间3索引
        Catch ex As Exception
            MsgBox(ex.Message & vbCr & "Error:" & Me.Name & ".ReadValue", MsgBoxStyle.Critical)
        End Try
    End Sub

    '写数据 默认
    Private Sub WriteValue()
        ' Signed because the Step -1 loop below finishes by taking the counter to -1, which a Byte
        ' cannot hold.
        Dim i As SByte
        '使用按位操作符 OR AND SHIFT 
        Dim ushortTemp As UShort
        '自定义时间段配置内容
        BigConfig_2000.ConfigList(0).IndataValue = ComboBox1.SelectedIndex     '开关量输入口1索引
        BigConfig_2000.ConfigList(1).IndataValue = ComboBox2.SelectedIndex     '开关量输入口2索引
        BigConfig_2000.ConfigList(6).IndataValue = ComboBox3.SelectedIndex     '开关量输入口3索引

        BigConfig_2000.ConfigList(5).IndataValue = ComboBox4.SelectedIndex    '配置条件 
        BigConfig_2000.ConfigList(3).IndataValue = EditConfig_1.CValue    '延时输出时间
        BigConfig_2000.ConfigList(4).IndataValue = EditConfig_2.CValue    '输出时间 

        '有效时间段复选框 写数据
        For i = 1 To 0 Step -1
            ' Starting from 0, each pass doubles the total and adds one box, highest bit first.
            ' With only CheckBox1 checked: i=1 gives 0*2+0=0, then i=0 gives 0*2+1=1. This is the
            ' inverse of the shifts in ReadValue.
            ushortTemp = ushortTemp * 2 + IIf(chks(i).Checked, 1, 0)
        Next
        ' The value is rebuilt from the two boxes alone, so bits 2 to 15 of entry 2 always come
        ' back as 0, whatever they held when read.
        BigConfig_2000.ConfigList(2).IndataValue = ushortTemp

        '自定义组合输出配置
        BigConfig_2000.ConfigList(8).IndataValue = cboOutput1.SelectedIndex     '输出口1索引
        BigConfig_2000.ConfigList(10).IndataValue = cboOutput2.SelectedIndex       ' 输出口2索引
        BigConfig_2000.ConfigList(12).IndataValue = cboOutput3.SelectedIndex       ' 输出口3索引

        BigConfig_2000.ConfigList(7).IndataValue = cboAV1.SelectedIndex       '有效时间1索引
        BigConfig_2000.ConfigList(9).IndataValue = cboAV2.SelectedIndex       ' 有效时间2索引
        BigConfig_2000.ConfigList(11).IndataValue = cboAV3.SelectedIndex         ' 有效时间3索引
    End Sub

    '语言切换
    Private Sub Linguister()
        ' Any language other than the two Chinese settings falls through to the English captions.
        If Common.Language = Common._Language.SimpChinese Then
            GroupBox1.Text = "输出口设置"

            GroupBox2.Text = "输出口"
            GroupBox3.Text = "自定义时间段配置内容"

            GroupBox5.Text = "有效时间段"

            EditConfig_1.CName = "延时输出时间"
            EditConfig_2.CName = "输出时间"

            ' Only CheckBox1 and CheckBox2 are tied to stored bits; the captions set for the other
            ' fourteen boxes label controls whose state this form never saves.
            CheckBox1.Text = "1 待机"
            CheckBox2.Text = "2 正常运行"
            CheckBox3.Text = "3 燃油输出"
            CheckBox4.Text = "4 起动"
            CheckBox5.Text = "5 起动间隔"
            CheckBox6.Text = "6 安全延时"
            CheckBox7.Text = "7 开机怠速"
            CheckBox8.Text = "8 高速暖机"
            CheckBox9.Text = "09 准备带载"
            CheckBox10.Text = "10 正常运行"
            CheckBox11.Text = "11 高速散热"
            CheckBox12.Text = "12 停机怠速"
            CheckBox13.Text = "13 得电停机"
            CheckBox14.Text = "14 等待停稳"
            CheckBox15.Text = "15 停机失败"
            CheckBox16.Text = "16 停稳后"

            GroupBox7.Text = "自定义组合输出配置内容"

        ElseIf Common.Language = Common._Language.TradChinese Then    '台湾
            GroupBox1.Text = "输出口设置"

            GroupBox2.Text = "输出口"
            GroupBox3.Text = "自定义时间段配置内容"

            GroupBox5.Text = "有效时间段"

            EditConfig_1.CName = "延时输出时间"
            EditConfig_2.CName = "输出时间"

            CheckBox1.Text = "1 待机"
            CheckBox2.Text = "2 正常运行"
            CheckBox3.Text = "3 燃油输出"
            CheckBox4.Text = "4 起动"
            CheckBox5.Text = "5 起动间隔"
            CheckBox6.Text = "6 安全延时"
            CheckBox7.Text = "7 开机怠速"
            CheckBox8.Text = "8 高速暖机"
            CheckBox9.Text = "09 准备带载"
            CheckBox10.Text = "10 正常运行"
            CheckBox11.Text = "11 高速散热"
            CheckBox12.Text = "12 停机怠速"
            CheckBox13.Text = "13 得电停机"
            CheckBox14.Text = "14 等待停稳"
            CheckBox15.Text = "15 停机失败"
            CheckBox16.Text = "16 停稳后"

            GroupBox7.Text = "自定义组合输出配置内容"
        Else
            ' English captions set the same controls as the Chinese branches, so a control added
            ' to one branch must be added to all three or it keeps its designer text.
            GroupBox1.Text = "Output Set"

            GroupBox2.Text = "Output"
            GroupBox3.Text = "Custom Period"

            GroupBox5.Text = "Active Period"

            EditConfig_1.CName = "Delay"
            EditConfig_2.CName = "Duration"

            CheckBox1.Text = "1 At Rest"
            CheckBox2.Text = "2 Normal Running"
            CheckBox3.Text = "3 Fuel On"
            CheckBox4.Text = "4 Cranking"
            CheckBox5.Text = "5 Crank Rest"
            CheckBox6.Text = "6 Safety On"
            CheckBox7.Text = "7 Start Idle"
            CheckBox8.Text = "8 Warming Up"
            CheckBox9.Text = "09 Waiting For Load"
            CheckBox10.Text = "10 Normal Runing"
            CheckBox11.Text = "11 Cooling Time"
            CheckBox12.Text = "12 Stop Idle"
            CheckBox13.Text = "13 Energise to Stop"
            CheckBox14.Text = "14 Wait Stop Time"
            CheckBox15.Text = "15 Failed to Stop"
            CheckBox16.Text = "16 After Stop"
            GroupBox7.Text = "Custom Combined"
        End If

    End Sub
End Class
