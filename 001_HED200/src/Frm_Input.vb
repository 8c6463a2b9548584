''' <summary>
''' The input settings page: the four inputs of block 1900, 15 entries each (function, active type,
''' active range, action, delay, and the ten words of the display text, which go through Config_string).
''' </summary>
Public Class Frm_Input

    ''' <summary>
    ''' Only the change to enabled does anything; disabling the page does nothing. The shared
    ''' Define_HED200.ReadValueFlag picks the direction. When it is set, the controls are refilled
    ''' from block 1900 and Config_string, so they show values that changed elsewhere. When it is
    ''' clear, the controls are copied into that shared data, so it takes the page's current edits.
    ''' </summary>
    Private Sub Frm_Input_EnabledChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.EnabledChanged
        If Me.Enabled Then
            If Define_HED200.ReadValueFlag Then
                ReadValue()
            Else
                WriteValue()
            End If
        End If
    End Sub

    ''' <summary>
    ''' Copies the controls into the shared data on every close, whatever ReadValueFlag says, so
    ''' edits made since the last enable are kept. WriteValue catches no exceptions, so any error it
    ''' raises comes out in this handler.
    ''' </summary>
    Private Sub Frm_Input_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        WriteValue()
    End Sub

    ''' <summary>
    ''' Each input has four combo boxes in the same order: function, active type, active range and
    ''' action. ComboBox 4N-3 to 4N belong to input N, and the same four item lists repeat for every
    ''' input. AddComboItem receives all three lists, with suffixes _C, _TW and _E, for each box.
    ''' The lists are filled before ReadValue so that SetComboIndex has items to select from, and
    ''' Linguister sets the captions in between.
    ''' </summary>
    Private Sub Frm_Input_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Common_HED200.AddComboItem(ComboBox1, ParaSet_HED200.Input_1_C, ParaSet_HED200.Input_1_TW, ParaSet_HED200.Input_1_E)
        Common_HED200.AddComboItem(ComboBox2, ParaSet_HED200.InputAV_C, ParaSet_HED200.InputAV_TW, ParaSet_HED200.InputAV_E)
        Common_HED200.AddComboItem(ComboBox3, ParaSet_HED200.InputRanage_C, ParaSet_HED200.InputRanage_TW, ParaSet_HED200.InputRanage_E)
        Common_HED200.AddComboItem(ComboBox4, ParaSet_HED200.InputAT_C, ParaSet_HED200.InputAT_TW, ParaSet_HED200.InputAT_E)
        Common_HED200.AddComboItem(ComboBox5, ParaSet_HED200.Input_1_C, ParaSet_HED200.Input_1_TW, ParaSet_HED200.Input_1_E)
        Common_HED200.AddComboItem(ComboBox6, ParaSet_HED200.InputAV_C, ParaSet_HED200.InputAV_TW, ParaSet_HED200.InputAV_E)
        Common_HED200.AddComboItem(ComboBox7, ParaSet_HED200.InputRanage_C, ParaSet_HED200.InputRanage_TW, ParaSet_HED200.InputRanage_E)
        Common_HED200.AddComboItem(ComboBox8, ParaSet_HED200.InputAT_C, ParaSet_HED200.InputAT_TW, ParaSet_HED200.InputAT_E)
        Common_HED200.AddComboItem(ComboBox9, ParaSet_HED200.Input_1_C, ParaSet_HED200.Input_1_TW, ParaSet_HED200.Input_1_E)
        Common_HED200.AddComboItem(ComboBox10, ParaSet_HED200.InputAV_C, ParaSet_HED200.InputAV_TW, ParaSet_HED200.InputAV_E)
        Common_HED200.AddComboItem(ComboBox11, ParaSet_HED200.InputRanage_C, ParaSet_HED200.InputRanage_TW, ParaSet_HED200.InputRanage_E)
        Common_HED200.AddComboItem(ComboBox12, ParaSet_HED200.InputAT_C, ParaSet_HED200.InputAT_TW, ParaSet_HED200.InputAT_E)
        Common_HED200.AddComboItem(ComboBox13, ParaSet_HED200.Input_1_C, ParaSet_HED200.Input_1_TW, ParaSet_HED200.Input_1_E)
        Common_HED200.AddComboItem(ComboBox14, ParaSet_HED200.InputAV_C, ParaSet_HED200.InputAV_TW, ParaSet_HED200.InputAV_E)
        Common_HED200.AddComboItem(ComboBox15, ParaSet_HED200.InputRanage_C, ParaSet_HED200.InputRanage_TW, ParaSet_HED200.InputRanage_E)
        Common_HED200.AddComboItem(ComboBox16, ParaSet_HED200.InputAT_C, ParaSet_HED200.InputAT_TW, ParaSet_HED200.InputAT_E)
        Linguister()
        ReadValue()
    End Sub

    ''' <summary>
    ''' Copies block 1900 and Config_string into the controls. WriteValue stores SelectedIndex, so
    ''' each stored combo number is a zero-based item position: a value of 2 in 输入口1设置 stands for
    ''' the third item of ComboBox1. An exception stops the copy at the control that failed. Every
    ''' later control keeps its old value, and a critical message box shows the error.
    ''' </summary>
    Private Sub ReadValue()
        Try
            ' Each input takes six values in a fixed order: four combo boxes, the delay in
            ' EditConfig_N and the text in TextBox N. Inputs 2 to 4 repeat this pattern with the
            ' next four combo boxes.
            SetComboIndex(ComboBox1, Define_HED200.BigConfig_1900.ConfigList(Config_1900.输入口1设置).IndataValue)
            SetComboIndex(ComboBox2, Define_HED200.BigConfig_1900.ConfigList(Config_1900.输入口1有效类型).IndataValue)
            SetComboIndex(ComboBox3, Define_HED200.BigConfig_1900.ConfigList(Config_1900.输入口1有效范围).IndataValue)
            SetComboIndex(ComboBox4, Define_HED200.BigConfig_1900.ConfigList(Config_1900.输入口1有效动作).IndataValue)
            ' The delay is assigned without conversion here, while WriteValue converts it back to
            ' UShort.
            EditConfig_1.CValue = Define_HED200.BigConfig_1900.ConfigList(Config_1900.输入口1输入延时).IndataValue
            ' The text comes from the string holder Config_string, not from an entry of block
            ' 1900.
            TextBox1.Text = Define_HED200.Config_string.输入口1字符串
            SetComboIndex(ComboBox5, Define_HED200.BigConfig_1900.ConfigList(Config_1900.输入口2设置).IndataValue)
            SetComboIndex(ComboBox6, Define_HED200.BigConfig_1900.ConfigList(Config_1900.输入口2有效类型).IndataValue)
            SetComboIndex(ComboBox7, Define_HED200.BigConfig_1900.ConfigList(Config_1900.输入口2有效范围).IndataValue)
            SetComboIndex(ComboBox8, Define_HED200.BigConfig_1900.ConfigList(Config_1900.输入口2有效动作).IndataValue)
            EditConfig_2.CValue = Define_HED200.BigConfig_1900.ConfigList(Config_1900.输入口2输入延时).IndataValue
            TextBox2.Text = Define_HED200.Config_string.输入口2字符串
            SetComboIndex(ComboBox9, Define_HED200.BigConfig_1900.ConfigList(Config_1900.输入口3设置).IndataValue)
            SetComboIndex(ComboBox10, Define_HED200.BigConfig_1900.ConfigList(Config_1900.输入口3有效类型).IndataValue)
            SetComboIndex(ComboBox11, Define_HED200.BigConfig_1900.ConfigList(Config_1900.输入口3有效范围).IndataValue)
            SetComboIndex(ComboBox12, Define_HED200.BigConfig_1900.ConfigList(Config_1900.输入口3有效动作).IndataValue)
            EditConfig_3.CValue = Define_HED200.BigConfig_1900.ConfigList(Config_1900.输入口3输入延时).IndataValue
            TextBox3.Text = Define_HED200.Config_string.输入口3字符串
            SetComboIndex(ComboBox13, Define_HED200.BigConfig_1900.ConfigList(Config_1900.输入口4设置).IndataValue)
            SetComboIndex(ComboBox14, Define_HED200.BigConfig_1900.ConfigList(Config_1900.输入口4有效类型).IndataValue)
            SetComboIndex(ComboBox15, Define_HED200.BigConfig_1900.ConfigList(Config_1900.输入口4有效范围).IndataValue)
            SetComboIndex(ComboBox16, Define_HED200.BigConfig_1900.ConfigList(Config_1900.输入口4有效动作).IndataValue)
            EditConfig_4.CValue = Define_HED200.BigConfig_1900.ConfigList(Config_1900.输入口4输入延时).IndataValue
            TextBox4.Text = Define_HED200.Config_string.输入口4字符串
        Catch ex As Exception
            ' The message names the form and ReadValue, so this page can be told apart from other
            ' pages that follow the same read pattern.
            MsgBox(ex.Message & vbCr & "Error:" & Me.Name & ".ReadValue", MsgBoxStyle.Critical)
        End Try
    End Sub

    ''' <summary>
    ''' The texts go to Config_string; the write of the configuration puts them into their words.
    ''' </summary>
    Private Sub WriteValue()
        ' Works as the inverse of ReadValue, in the same control order; the selected item's
        ' position becomes the entry's number, so the third item gives 2. Every combo box needs a
        ' selection here. CType of a SelectedIndex of -1 to UShort throws OverflowException, and
        ' this method has no Try. The entries before that point are then already written, and the
        ' exception reaches EnabledChanged or FormClosing.
        Define_HED200.BigConfig_1900.ConfigList(Config_1900.输入口1设置).IndataValue = CType(ComboBox1.SelectedIndex, UShort)
        Define_HED200.BigConfig_1900.ConfigList(Config_1900.输入口1有效类型).IndataValue = CType(ComboBox2.SelectedIndex, UShort)
        Define_HED200.BigConfig_1900.ConfigList(Config_1900.输入口1有效范围).IndataValue = CType(ComboBox3.SelectedIndex, UShort)
        Define_HED200.BigConfig_1900.ConfigList(Config_1900.输入口1有效动作).IndataValue = CType(ComboBox4.SelectedIndex, UShort)
        ' The delay must lie within 0 to 65535 to fit the UShort entry; outside that range CType
        ' throws OverflowException.
        Define_HED200.BigConfig_1900.ConfigList(Config_1900.输入口1输入延时).IndataValue = CType(EditConfig_1.CValue, UShort)
        ' The text is stored as typed; its byte length is held to 20 by the TextChanged handler,
        ' not here.
        Define_HED200.Config_string.输入口1字符串 = TextBox1.Text
        Define_HED200.BigConfig_1900.ConfigList(Config_1900.输入口2设置).IndataValue = CType(ComboBox5.SelectedIndex, UShort)
        Define_HED200.BigConfig_1900.ConfigList(Config_1900.输入口2有效类型).IndataValue = CType(ComboBox6.SelectedIndex, UShort)
        Define_HED200.BigConfig_1900.ConfigList(Config_1900.输入口2有效范围).IndataValue = CType(ComboBox7.SelectedIndex, UShort)
        Define_HED200.BigConfig_1900.ConfigList(Config_1900.输入口2有效动作).IndataValue = CType(ComboBox8.SelectedIndex, UShort)
        Define_HED200.BigConfig_1900.ConfigList(Config_1900.输入口2输入延时).IndataValue = CType(EditConfig_2.CValue, UShort)
        Define_HED200.Config_string.输入口2字符串 = TextBox2.Text
        Define_HED200.BigConfig_1900.ConfigList(Config_1900.输入口3设置).IndataValue = CType(ComboBox9.SelectedIndex, UShort)
        Define_HED200.BigConfig_1900.ConfigList(Config_1900.输入口3有效类型).IndataValue = CType(ComboBox10.SelectedIndex, UShort)
        Define_HED200.BigConfig_1900.ConfigList(Config_1900.输入口3有效范围).IndataValue = CType(ComboBox11.SelectedIndex, UShort)
        Define_HED200.BigConfig_1900.ConfigList(Config_1900.输入口3有效动作).IndataValue = CType(ComboBox12.SelectedIndex, UShort)
        Define_HED200.BigConfig_1900.ConfigList(Config_1900.输入口3输入延时).IndataValue = CType(EditConfig_3.CValue, UShort)
        Define_HED200.Config_string.输入口3字符串 = TextBox3.Text
        Define_HED200.BigConfig_1900.ConfigList(Config_1900.输入口4设置).IndataValue = CType(ComboBox13.SelectedIndex, UShort)
        Define_HED200.BigConfig_1900.ConfigList(Config_1900.输入口4有效类型).IndataValue = CType(ComboBox14.SelectedIndex, UShort)
        Define_HED200.BigConfig_1900.ConfigList(Config_1900.输入口4有效范围).IndataValue = CType(ComboBox15.SelectedIndex, UShort)
        Define_HED200.BigConfig_1900.ConfigList(Config_1900.输入口4有效动作).IndataValue = CType(ComboBox16.SelectedIndex, UShort)
        Define_HED200.BigConfig_1900.ConfigList(Config_1900.输入口4输入延时).IndataValue = CType(EditConfig_4.CValue, UShort)
        Define_HED200.Config_string.输入口4字符串 = TextBox4.Text
    End Sub

    ''' <summary>
    ''' Both Chinese language settings get the same simplified Chinese captions, and any other
    ''' language setting falls through to English. Each delay field is an EditConfig control, so its
    ''' caption goes through CName rather than a label.
    ''' </summary>
    Private Sub Linguister()
        If Common.Language = Common._Language.简体中文 Or Common.Language = Common._Language.繁體中文 Then
            GroupBox1.Text = "输入口1"
            Label1.Text = "功能设置"
            Label2.Text = "有效类型"
            Label3.Text = "有效范围"
            Label4.Text = "有效动作"
            EditConfig_1.CName = "输入延时"
            Label5.Text = "显示字符串"
            GroupBox2.Text = "输入口2"
            Label6.Text = "功能设置"
            Label7.Text = "有效类型"
            Label8.Text = "有效范围"
            Label9.Text = "有效动作"
            EditConfig_2.CName = "输入延时"
            Label10.Text = "显示字符串"
            GroupBox3.Text = "输入口3"
            Label11.Text = "功能设置"
            Label12.Text = "有效类型"
            Label13.Text = "有效范围"
            Label14.Text = "有效动作"
            EditConfig_3.CName = "输入延时"
            Label15.Text = "显示字符串"
            GroupBox4.Text = "输入口4"
            Label16.Text = "功能设置"
            Label17.Text = "有效类型"
            Label18.Text = "有效范围"
            Label19.Text = "有效动作"
            EditConfig_4.CName = "输入延时"
            Label20.Text = "显示字符串"
        Else
            ' The captions repeat for each input: input N uses GroupBox N, Label 5N-4 to 5N, and
            ' EditConfig_N for its delay.
            GroupBox1.Text = "Input 1"
            Label1.Text = "Function"
            Label2.Text = "Active Type"
            Label3.Text = "Active Range"
            Label4.Text = "Action"
            EditConfig_1.CName = "Delay"
            Label5.Text = "Display Text"
            GroupBox2.Text = "Input 2"
            Label6.Text = "Function"
            Label7.Text = "Active Type"
            Label8.Text = "Active Range"
            Label9.Text = "Action"
            EditConfig_2.CName = "Delay"
            Label10.Text = "Display Text"
            GroupBox3.Text = "Input 3"
            Label11.Text = "Function"
            Label12.Text = "Active Type"
            Label13.Text = "Active Range"
            Label14.Text = "Action"
            EditConfig_3.CName = "Delay"
            Label15.Text = "Display Text"
            GroupBox4.Text = "Input 4"
            Label16.Text = "Function"
            Label17.Text = "Active Type"
            Label18.Text = "Active Range"
            Label19.Text = "Action"
            EditConfig_4.CName = "Delay"
            Label20.Text = "Display Text"
        End If
    End Sub

    ''' <summary>
    ''' A text takes ten words, so at most 20 bytes.
    ''' </summary>
    Private Sub TextBox1_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextBox1.TextChanged, TextBox2.TextChanged, TextBox3.TextChanged, TextBox4.TextChanged
        ' One handler serves all four text boxes. The sender is the box that changed, so the same
        ' limit applies to each box without a separate handler.
        Common_HED200.ChkTxtMaxByte(sender, 20)
    End Sub

End Class
