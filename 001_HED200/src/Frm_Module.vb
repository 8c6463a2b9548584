''' <summary>
''' The module settings page: the entries of block 1200 (address, language, passwords, serial line,
''' display). The reserved entries 9, 10 and 12 are neither shown nor written.
''' </summary>
Public Class Frm_Module

    ''' <summary>
    ''' Runs each time the page becomes enabled. The shared ReadValueFlag picks the direction: true
    ''' reloads the controls from BigConfig_1200, false stores the controls into it. The flag must
    ''' therefore hold the wanted direction before the page is enabled, and disabling the page does
    ''' nothing.
    ''' </summary>
    Private Sub Frm_Module_EnabledChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.EnabledChanged
        If Me.Enabled Then
            If Define_HED200.ReadValueFlag Then
                ReadValue()
            Else
                WriteValue()
            End If
        End If
    End Sub

    ''' <summary>
    ''' Closing stores the controls once more, so edits made since the last enable still reach
    ''' BigConfig_1200.
    ''' </summary>
    Private Sub Frm_Module_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        WriteValue()
    End Sub

    ''' <summary>
    ''' The lists are filled before ReadValue, which sets their SelectedIndex.
    ''' </summary>
    Private Sub Frm_Module_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Common_HED200.AddComboItem(ComboBox1, ParaSet_HED200.Language_C, ParaSet_HED200.Language_TW, ParaSet_HED200.Language_E)
        Common_HED200.AddComboItem(ComboBox2, ParaSet_HED200.StopBit_4100_C, ParaSet_HED200.StopBit_4100_TW, ParaSet_HED200.StopBit_4100_E)
        ' The baud rate list gets Bit_C for all three arrays, so it shows the same entries
        ' whichever language is chosen.
        Common_HED200.AddComboItem(ComboBox3, ParaSet_HED200.Bit_C, ParaSet_HED200.Bit_C, ParaSet_HED200.Bit_C)
        Common_HED200.AddComboItem(ComboBox4, ParaSet_HED200.ModuleType_C, ParaSet_HED200.ModuleType_TW, ParaSet_HED200.ModuleType_E)
        ' Linguister only sets captions and ReadValue only sets values, so these two calls do not
        ' depend on each other's order.
        Linguister()
        ReadValue()
    End Sub

    Private Sub ReadValue()
        Try
            ' All entries are read inside one Try. An exception at one entry shows a single
            ' message naming this form and leaves that control and every later one with its
            ' previous content.
            EditConfig_1.CValue = Define_HED200.BigConfig_1200.ConfigList(Config_1200.通信地址).IndataValue
            ' A list entry's stored value is used as a position in the list, and WriteValue stores
            ' SelectedIndex back. The order of the ParaSet_HED200 arrays must therefore match the
            ' values the module uses; for example, a stored language value 1 selects the second
            ' language item.
            SetComboIndex(ComboBox1, Define_HED200.BigConfig_1200.ConfigList(Config_1200.语言选择).IndataValue)
            EditConfig_2.CValue = Define_HED200.BigConfig_1200.ConfigList(Config_1200.进参数配置密码).IndataValue
            SetComboIndex(ComboBox2, Define_HED200.BigConfig_1200.ConfigList(Config_1200.停止位).IndataValue)
            SetComboIndex(ComboBox3, Define_HED200.BigConfig_1200.ConfigList(Config_1200.RS485波特率设置).IndataValue)
            EditConfig_3.CValue = Define_HED200.BigConfig_1200.ConfigList(Config_1200.对比度).IndataValue
            EditConfig_4.CValue = Define_HED200.BigConfig_1200.ConfigList(Config_1200.背光亮度).IndataValue
            EditConfig_5.CValue = Define_HED200.BigConfig_1200.ConfigList(Config_1200.背光时间).IndataValue
            EditConfig_6.CValue = Define_HED200.BigConfig_1200.ConfigList(Config_1200.维护密码).IndataValue
            SetComboIndex(ComboBox4, Define_HED200.BigConfig_1200.ConfigList(Config_1200.本地远端选择).IndataValue)
            EditConfig_7.CValue = Define_HED200.BigConfig_1200.ConfigList(Config_1200.logo和按键背光设置).IndataValue
            EditConfig_8.CValue = Define_HED200.BigConfig_1200.ConfigList(Config_1200.开机界面时长).IndataValue
            EditConfig_9.CValue = Define_HED200.BigConfig_1200.ConfigList(Config_1200.息屏亮度).IndataValue
        Catch ex As Exception
            MsgBox(ex.Message & vbCr & "Error:" & Me.Name & ".ReadValue", MsgBoxStyle.Critical)
        End Try
    End Sub

    Private Sub WriteValue()
        ' CType to UShort raises an OverflowException for values outside 0 to 65535. That includes
        ' a SelectedIndex of -1 from a list with no selection, so every list must have a selection
        ' before this runs.
        Define_HED200.BigConfig_1200.ConfigList(Config_1200.通信地址).IndataValue = CType(EditConfig_1.CValue, UShort)
        ' Each key written here is also read in ReadValue, so a new entry must be added to both
        ' methods to survive a read and write.
        Define_HED200.BigConfig_1200.ConfigList(Config_1200.语言选择).IndataValue = CType(ComboBox1.SelectedIndex, UShort)
        Define_HED200.BigConfig_1200.ConfigList(Config_1200.进参数配置密码).IndataValue = CType(EditConfig_2.CValue, UShort)
        Define_HED200.BigConfig_1200.ConfigList(Config_1200.停止位).IndataValue = CType(ComboBox2.SelectedIndex, UShort)
        Define_HED200.BigConfig_1200.ConfigList(Config_1200.RS485波特率设置).IndataValue = CType(ComboBox3.SelectedIndex, UShort)
        Define_HED200.BigConfig_1200.ConfigList(Config_1200.对比度).IndataValue = CType(EditConfig_3.CValue, UShort)
        Define_HED200.BigConfig_1200.ConfigList(Config_1200.背光亮度).IndataValue = CType(EditConfig_4.CValue, UShort)
        Define_HED200.BigConfig_1200.ConfigList(Config_1200.背光时间).IndataValue = CType(EditConfig_5.CValue, UShort)
        Define_HED200.BigConfig_1200.ConfigList(Config_1200.维护密码).IndataValue = CType(EditConfig_6.CValue, UShort)
        Define_HED200.BigConfig_1200.ConfigList(Config_1200.本地远端选择).IndataValue = CType(ComboBox4.SelectedIndex, UShort)
        Define_HED200.BigConfig_1200.ConfigList(Config_1200.logo和按键背光设置).IndataValue = CType(EditConfig_7.CValue, UShort)
        Define_HED200.BigConfig_1200.ConfigList(Config_1200.开机界面时长).IndataValue = CType(EditConfig_8.CValue, UShort)
        Define_HED200.BigConfig_1200.ConfigList(Config_1200.息屏亮度).IndataValue = CType(EditConfig_9.CValue, UShort)
    End Sub

    Private Sub Linguister()
        ' Both Chinese language settings get the same simplified-Chinese captions; every other
        ' setting gets the English ones.
        If Common.Language = Common._Language.简体中文 Or Common.Language = Common._Language.繁體中文 Then
            GroupBox1.Text = "模块设置"
            EditConfig_1.CName = "通信地址"
            Label1.Text = "语言选择"
            EditConfig_2.CName = "进参数配置密码"
            Label2.Text = "停止位"
            Label3.Text = "RS485波特率"
            EditConfig_3.CName = "对比度"
            EditConfig_4.CName = "背光亮度"
            EditConfig_5.CName = "背光时间"
            EditConfig_6.CName = "维护密码"
            Label4.Text = "本地远端选择"
            EditConfig_7.CName = "logo和按键背光设置"
            EditConfig_8.CName = "开机界面时长"
            EditConfig_9.CName = "息屏亮度"
        Else
            ' EditConfig captions go through CName and plain labels through Text. Both branches
            ' set the same fourteen controls, so a control added to one branch must be added to
            ' the other, or it keeps its previous text in that language.
            GroupBox1.Text = "Module"
            EditConfig_1.CName = "Module Address"
            Label1.Text = "Language"
            EditConfig_2.CName = "Config Password"
            Label2.Text = "Stop Bits"
            Label3.Text = "RS485 Baud Rate"
            EditConfig_3.CName = "Contrast"
            EditConfig_4.CName = "Backlight Brightness"
            EditConfig_5.CName = "Backlight Time"
            EditConfig_6.CName = "Maintenance Password"
            Label4.Text = "Local/Remote"
            EditConfig_7.CName = "Logo and Key Backlight"
            EditConfig_8.CName = "Start Screen Time"
            EditConfig_9.CName = "Screen-off Brightness"
        End If
    End Sub

End Class
