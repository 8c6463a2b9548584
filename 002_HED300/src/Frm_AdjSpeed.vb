' Edits a group of speed-adjustment settings held in the shared BigConfig_2000.ConfigList, using
' combo boxes, edit controls and check boxes. Load fills the combo items, sets the captions from
' Language, then copies the list into the controls. When the form becomes enabled again,
' ReadValueFlag decides whether the list is reloaded into the controls or the controls are written
' into the list, and closing always writes. ReadValue and WriteValue map the same list indexes to
' the same controls, so a change to one must be mirrored in the other.
Imports SmartGen.Common
Public Class Frm_AdjSpeed

    ''' <summary>
    ''' Disabling the form does nothing here; only the switch back to enabled triggers a read or a
    ''' write.
    ''' </summary>
    Private Sub Frm_Module_EnabledChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.EnabledChanged
        If Me.Enabled Then
            If ReadValueFlag Then
                Call ReadValue()
            Else
                Call WriteValue()
            End If
        End If
    End Sub

    Private Sub Frm_Module_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        ' Closing has no cancel path, so any edit in the controls always reaches the list.
        Call WriteValue()
    End Sub


    Private Sub Frm_Module_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' The combo items must exist before ReadValue sets SelectedIndex. An index past the item
        ' count is reported, and the other fields still load.
        AddComboItem(Me.ComboBox3, Interface_C, Interface_TW, Interface_E)
        AddComboItem(Me.ComboBox1, TDSelect_C, TDSelect_TW, TDSelect_E)
        Call Linguister()
        Call ReadValue()
    End Sub

    Private Sub ReadValue()
        ' An exception that reaches this Try skips every later assignment and shows a critical
        ' message box naming this form.
        Try
            ' The stored number is the combo's item position, so a value of 0 selects the first
            ' item, and WriteValue stores SelectedIndex back the same way.
            SetComboIndex(Me.ComboBox3, BigConfig_2000.ConfigList(0).IndataValue)
            SetComboIndex(Me.ComboBox1, BigConfig_2000.ConfigList(3).IndataValue)
            Me.EditConfig_1.CValue = BigConfig_2000.ConfigList(1).IndataValue
            Me.EditConfig_2.CValue = BigConfig_2000.ConfigList(2).IndataValue
            Me.EditConfig_3.CValue = BigConfig_2000.ConfigList(4).IndataValue
            Me.EditConfig_4.CValue = BigConfig_2000.ConfigList(5).IndataValue
            Me.EditConfig_5.CValue = BigConfig_2000.ConfigList(6).IndataValue
            ' Only exactly 1 checks the box. A stored 2 leaves it unchecked, and WriteValue then
            ' stores 0.
            Me.CheckBox1.Checked = IIf(BigConfig_2000.ConfigList(9).IndataValue = 1, True, False)
            Me.EditConfig_6.CValue = BigConfig_2000.ConfigList(8).IndataValue
            ' Entry 10 and CheckBox2 are synced only when RealTimeData(51) is at least 19 or a
            ' communication error flag is set. For example, 18 with no errors leaves both
            ' untouched, and WriteValue checks the same condition.
            If (RealTimeData(51) >= 19) Or (ComData_Err Or Com_Err) Then
                Me.CheckBox2.Checked = IIf(BigConfig_2000.ConfigList(10).IndataValue = 1, True, False)
            End If
            Me.EditConfig_8.CValue = BigConfig_2000.ConfigList(11).IndataValue
            Me.EditConfig_9.CValue = BigConfig_2000.ConfigList(12).IndataValue
        Catch ex As Exception
            MsgBox(ex.Message + vbCr + "Error:" + Me.Name + ".ReadValue", MsgBoxStyle.Critical)
        End Try
    End Sub


    ''' <summary>
    ''' Unlike ReadValue, this has no Try, so an exception goes to the enable or closing handler
    ''' that called it.
    ''' </summary>
    Private Sub WriteValue()
        ' If no combo item is selected, SelectedIndex is -1 and that number is stored.
        BigConfig_2000.ConfigList(0).IndataValue = Me.ComboBox3.SelectedIndex
        BigConfig_2000.ConfigList(3).IndataValue = Me.ComboBox1.SelectedIndex
        BigConfig_2000.ConfigList(1).IndataValue = Me.EditConfig_1.CValue
        BigConfig_2000.ConfigList(2).IndataValue = Me.EditConfig_2.CValue
        BigConfig_2000.ConfigList(4).IndataValue = Me.EditConfig_3.CValue
        BigConfig_2000.ConfigList(5).IndataValue = Me.EditConfig_4.CValue
        BigConfig_2000.ConfigList(6).IndataValue = Me.EditConfig_5.CValue
        ' Stores only 1 or 0, whatever value was read.
        BigConfig_2000.ConfigList(9).IndataValue = IIf(Me.CheckBox1.Checked = True, 1, 0)
        BigConfig_2000.ConfigList(8).IndataValue = Me.EditConfig_6.CValue
        If (RealTimeData(51) >= 19) Or (ComData_Err Or Com_Err) Then
            BigConfig_2000.ConfigList(10).IndataValue = IIf(Me.CheckBox2.Checked = True, 1, 0)
        End If
        BigConfig_2000.ConfigList(11).IndataValue = Me.EditConfig_8.CValue
        BigConfig_2000.ConfigList(12).IndataValue = Me.EditConfig_9.CValue
    End Sub

    Private Sub Linguister()
        Select Case Language
            Case _Language.CH
                Me.GroupBox7.Text = "调速"
                Me.Label3.Text = "接口类型"
                Me.Label1.Text = "传感器通道选择"

                Me.EditConfig_1.CName = "起始电阻值"
                Me.EditConfig_2.CName = "最大电阻值"
                Me.EditConfig_3.CName = "调速步长"
                Me.EditConfig_4.CName = "升速速率"
                Me.EditConfig_5.CName = "降速速率"

                Me.CheckBox1.Text = "输入口调速持续有效"

                Me.EditConfig_6.CName = "调速上限额速百分比"
                ' EditConfig_7 only gets a caption here. Neither ReadValue nor WriteValue reads or
                ' writes a value for it.
                Me.EditConfig_7.CName = "调速上限值"
                Me.CheckBox2.Text = "通信调速使能"

                Me.EditConfig_8.CName = "手油门怠速电压"
                Me.EditConfig_9.CName = "手油门额速电压"

            ' With EN, the captions keep their designer text. Any language other than CH or EN
            ' falls through to the English captions below.
            Case _Language.EN

            Case Else
                Me.GroupBox7.Text = "Adjust Speed"
                Me.Label3.Text = "Adjust Speed Type"
                Me.Label1.Text = "Sensor Channel"

                Me.EditConfig_1.CName = "Start RES."
                Me.EditConfig_2.CName = "Max RES."
                Me.EditConfig_3.CName = "Adj Speed Step"
                Me.EditConfig_4.CName = "Raise Speed Rate"
                Me.EditConfig_5.CName = "Drop Speed Rate"

                Me.CheckBox1.Text = "Digit Adj. Effective"

                Me.EditConfig_6.CName = "SpeedLimit Percentage"
                Me.EditConfig_7.CName = "Speed Limit Value "

                Me.CheckBox2.Text = "Comm. Adj Spd Enable"

                Me.EditConfig_8.CName = "HandThrottleIdleVolt"
                Me.EditConfig_9.CName = "HandThrottleRateVolt"
        End Select
    End Sub
End Class
