' Builds the captions and live readings shown on the generator status form, choosing between
' Chinese and English text by Common.Language. The GetStr family returns either a caller-supplied
' custom name, optionally followed by a state suffix, or an entry from a lookup table such as
' UseStr_C/UseStr_E, Input_1_C/E, Output_C/E, ConfigSensorStr or WHStr. ReadConfigSensor turns one
' raw real-time value into unit-labelled text according to the sensor and curve settings in
' BigConfig_1300. The Load handler copies label captions into ConfigSensorStr, AlarmLbl and WHStr,
' so the fallbacks in GetStrSensor and GetTrans, and the captions InitView writes, depend on Load
' having run first.
Imports System.Threading
Imports SmartGen

Partial Public Class Frm_GensState
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Any language other than Chinese, ChineseTW included, takes the English branch, so OtherStr
    ''' is the custom text for that case. A non-empty custom string wins over the table, and Type
    ''' picks a suffix: 1 open, 2 high, 3 low, 4 error, 5 maintenance-due in Chinese but "Warn" in
    ''' English; any other Type returns the string unchanged. For example, OtherStr "Speed" with
    ''' Type 2 gives "SpeedHigh", with no separator.
    ''' </summary>
    Private Function GetStr(ByVal _UseStr As UseStr, Optional ByVal Str As String = "", Optional ByVal OtherStr As String = "", Optional ByVal Type As UShort = 0) As String
        If Common.Language = Common._Language.Chinese Then
            If Str.Length > 0 Then
                If Type = 1 Then
                    Return Str + "开路"
                ElseIf Type = 2 Then
                    Return Str + "高"
                ElseIf Type = 3 Then
                    Return Str + "低"
                ElseIf Type = 4 Then
                    Return Str + "错误"
                ElseIf Type = 5 Then
                    Return Str + "维护时间到"
                Else
                    Return Str
                End If
            Else
                ' Reached only when no custom Chinese name was given, so Type is ignored here and
                ' the fixed table entry for _UseStr is returned.
                Return UseStr_C(_UseStr)
            End If
        Else
            If OtherStr.Length > 0 Then
                If Type = 1 Then
                    Return OtherStr + "Open"
                ElseIf Type = 2 Then
                    Return OtherStr + "High"
                ElseIf Type = 3 Then
                    Return OtherStr + "Low"
                ElseIf Type = 4 Then
                    Return OtherStr + "Error"
                ElseIf Type = 5 Then
                    Return OtherStr + "Warn"
                Else
                    Return OtherStr
                End If
            Else
                Return UseStr_E(_UseStr)
            End If
        End If
    End Function

    ''' <summary>
    ''' The custom name is used only when it is non-empty and value equals 1. In every other case
    ''' the caption comes from Input_1_C or Input_1_E, indexed by the IndataValue of
    ''' ConfigList(index) rather than by value itself, so the configured input function picks the
    ''' text.
    ''' </summary>
    Private Function GetStrInput(ByVal value As Integer, ByVal index As Integer, Optional ByVal Str As String = "", Optional ByVal OtherStr As String = "") As String
        If Common.Language = Common._Language.Chinese Then
            If Str.Length > 0 And value = 1 Then
                Return Str
            Else
                Return Input_1_C(BigConfig_1800.ConfigList(index).IndataValue)
            End If
        Else
            If OtherStr.Length > 0 And value = 1 Then
                Return OtherStr
            Else
                Return Input_1_E(BigConfig_1800.ConfigList(index).IndataValue)
            End If
        End If
    End Function

    ''' <summary>
    ''' value is used directly as the index into the output caption table for the current language.
    ''' </summary>
    Private Function GetStrOutput(ByVal value As Integer) As String
        If Common.Language = Common._Language.Chinese Then
            Return Output_C(value)
        Else
            Return Output_E(value)
        End If
    End Function

    ''' <summary>
    ''' Unlike GetStr, no state suffix is added. Both fallbacks read ConfigSensorStr(Type), which
    ''' holds the captions captured in Frm_GensState_Load, so the result follows the label text
    ''' rather than a per-language table.
    ''' </summary>
    Private Function GetStrSensor(Optional ByVal Str As String = "", Optional ByVal OtherStr As String = "", Optional ByVal Type As UShort = 0) As String
        If Common.Language = Common._Language.Chinese Then
            If Str.Length > 0 Then
                Return Str
            Else
                Return ConfigSensorStr(Type)
            End If
        Else
            If OtherStr.Length > 0 Then
                Return OtherStr
            Else
                Return ConfigSensorStr(Type)
            End If
        End If
    End Function


 
    ''' <summary>
    ''' Only the custom string for the current language is checked: in Chinese mode a non-empty
    ''' OtherStr is ignored and WHStr(Type) is returned instead. WHStr is filled from the LblC_1201
    ''' to LblC_1210 captions at load time.
    ''' </summary>
    Private Function GetTrans(Optional ByVal Str As String = "", Optional ByVal OtherStr As String = "", Optional ByVal Type As UShort = 0) As String
        If Common.Language = Common._Language.Chinese Then
            If Str.Length > 0 Then Return Str
        Else
            If OtherStr.Length > 0 Then Return OtherStr
        End If
        Return WHStr(Type)
    End Function

    ''' <summary>
    ''' The three flags are checked in order: temperature, then oil pressure, then fuel level. The
    ''' first flag that is set and has a Type from 1 to 4 returns a fixed full message, so
    ''' temperature wins when several flags are set. A set flag with any other Type, such as 5,
    ''' returns nothing from its Select Case and falls through to the next flag and finally to the
    ''' generic name-plus-suffix logic below.
    ''' </summary>
    Private Function GetStrWithSensor(ByVal _UseStr As UseStr, Optional ByVal Str As String = "", Optional ByVal OtherStr As String = "", Optional ByVal Type As UShort = 0, Optional ByVal tempValue As Boolean = False, Optional ByVal oilValue As Boolean = False,
                                      Optional ByVal pressValue As Boolean = False) As String
        If tempValue Then
            If Common.Language = Common._Language.Chinese Then
                Select Case Type
                    Case 1
                        Return "发动机温度开路警告"
                    Case 2
                        Return "发动机温度高警告"
                    Case 3
                        Return "发动机温度低警告"
                    Case 4
                        Return "发动机温度传感器错误"
                End Select
            Else
                Select Case Type
                    Case 1
                        Return "Water Temp. Open Warn"
                    Case 2
                        Return "Water Temp. High Warn"
                    Case 3
                        Return "Water Temp. Low Warn"
                    Case 4
                        Return "Water Temp. Err Warn"
                End Select
            End If
        End If

        If oilValue Then
            If Common.Language = Common._Language.Chinese Then
                Select Case Type
                    Case 1
                        Return "发动机油压开路警告"
                    Case 2
                        Return "发动机油压高警告"
                    Case 3
                        Return "发动机油压低警告"
                    Case 4
                        Return "发动机油压传感器错误"
                End Select
            Else
                Select Case Type
                    Case 1
                        Return "Oil Pres. Open Warn"
                    Case 2
                        Return "Oil Pres. High Warn"
                    Case 3
                        Return "Oil Pres. Low Warn"
                    Case 4
                        Return "Oil Pres. Err Warn"
                End Select
            End If
        End If

        If pressValue Then
            If Common.Language = Common._Language.Chinese Then
                Select Case Type
                    Case 1
                        Return "燃油位开路警告"
                    Case 2
                        Return "燃油位高警告"
                    Case 3
                        Return "燃油位低警告"
                    Case 4
                        Return "燃油位传感器错误"
                End Select
            Else
                Select Case Type
                    Case 1
                        Return "Fuel Level Open Warn"
                    Case 2
                        Return "Fuel Level High Warn"
                    Case 3
                        Return "Fuel Level Low Warn"
                    Case 4
                        Return "Fuel Level Err Warn"
                End Select
            End If
        End If

        ' Same rules as GetStr: a custom name plus a state suffix, or the UseStr table entry when
        ' no custom name exists for the current language.
        If Common.Language = Common._Language.Chinese Then
            If Str.Length > 0 Then
                If Type = 1 Then
                    Return Str + "开路"
                ElseIf Type = 2 Then
                    Return Str + "高"
                ElseIf Type = 3 Then
                    Return Str + "低"
                ElseIf Type = 4 Then
                    Return Str + "错误"
                ElseIf Type = 5 Then
                    Return Str + "维护时间到"
                Else
                    Return Str
                End If
            Else
                Return UseStr_C(_UseStr)
            End If
        Else
            If OtherStr.Length > 0 Then
                If Type = 1 Then
                    Return OtherStr + "Open"
                ElseIf Type = 2 Then
                    Return OtherStr + "High"
                ElseIf Type = 3 Then
                    Return OtherStr + "Low"
                ElseIf Type = 4 Then
                    Return OtherStr + "Error"
                ElseIf Type = 5 Then
                    Return OtherStr + "Warn"
                Else
                    Return OtherStr
                End If
            Else
                Return UseStr_E(_UseStr)
            End If
        End If
    End Function

    ''' <summary>
    ''' Both labels are greyed out with a dash placeholder when either the sensor type or the curve
    ''' type is set to 0. Otherwise ModValue of SensorType picks the quantity (1 temperature, 2
    ''' pressure, 3 level, 4 flow, 5 length, 6 angle), and for most quantities CurveUnit picks the
    ''' unit. A sensor type outside 1 to 6 enables the labels but leaves LblV.Text as it was.
    ''' </summary>
    Private Sub ReadConfigSensor(ByVal AuxSensorNum As UShort, ByVal SensorType As Config_1300, ByVal CurveType As Config_1300, ByVal CurveUnit As Config_1300, ByVal SensorValue As JianKong, ByVal LblC As Label, ByVal LblV As Label)
        If BigConfig_1300.ConfigList(SensorType).ModValue = 0 Or BigConfig_1300.ConfigList(CurveType).ModValue = 0 Then
            LblC.Enabled = False
            LblV.Enabled = False
            LblV.Text = "- - -"
        Else
            LblC.Enabled = True
            LblV.Enabled = True
            Select Case BigConfig_1300.ConfigList(SensorType).ModValue
                Case 1
                    ' The raw values 32767 and 32766 are not converted. They are shown as "++++"
                    ' and "####" markers in every unit, and this check is repeated in each branch
                    ' below.
                    If RealTimeData(SensorValue) = 32767 Then
                        LblV.Text = "++++℃,++++℉"
                    ElseIf RealTimeData(SensorValue) = 32766 Then
                        LblV.Text = "####℃,####℉"
                    Else
                        ' Fahrenheit is derived as 32 + C × 1.8. For example, a raw 25 shows
                        ' "25℃,77℉" because 32 + 45 = 77.
                        LblV.Text = Cint16(RealTimeData(SensorValue)) & "℃," & Format(32 + Cint16(RealTimeData(SensorValue)) * 1.8, "###") & "℉"
                    End If
                Case 2
                    ' When CurveUnit is 3, the raw value counts tenths of a megapascal, which is
                    ' also bar. For example, raw 15 shows "1.5MPa,15.0bar,217.5psi". Any other
                    ' unit treats the raw value as kPa, so raw 250 shows
                    ' "250kPa,2.50bar,36.25psi".
                    If BigConfig_1300.ConfigList(CurveUnit).ModValue = 3 Then
                        If RealTimeData(SensorValue) = 32767 Then
                            LblV.Text = "++++MPa,++++bar,++++psi"
                        ElseIf RealTimeData(SensorValue) = 32766 Then
                            LblV.Text = "####MPa,####bar,####psi"
                        Else
                            LblV.Text = Format(Cint16(RealTimeData(SensorValue)) / 10, "0.0") & "MPa," & Format(Cint16(RealTimeData(SensorValue)), "0.0") & "bar," & Format(Cint16(RealTimeData(SensorValue)) * 14.5, "0.0") & "psi"
                        End If
                    Else
                        If RealTimeData(SensorValue) = 32767 Then
                            LblV.Text = "++++kPa,++++bar,++++psi"
                        ElseIf RealTimeData(SensorValue) = 32766 Then
                            LblV.Text = "####kPa,####bar,####psi"
                        Else
                            LblV.Text = Cint16(RealTimeData(SensorValue)) & "kPa," & Format(Cint16(RealTimeData(SensorValue)) / 100, "0.00") & "bar," & Format(Cint16(RealTimeData(SensorValue)) * 0.145, "0.00") & "psi"
                        End If
                    End If

                Case 3
                    ' A unit value of 0 means percent; any other unit value shows litres. The raw
                    ' number is shown as is in both cases, with no scaling.
                    If BigConfig_1300.ConfigList(CurveUnit).ModValue = 0 Then
                        If RealTimeData(SensorValue) = 32767 Then
                            LblV.Text = "++++%"
                        ElseIf RealTimeData(SensorValue) = 32766 Then
                            LblV.Text = "####%"
                        Else
                            LblV.Text = Cint16(RealTimeData(SensorValue)) & "%"
                        End If
                    Else


                        If RealTimeData(SensorValue) = 32767 Then
                            LblV.Text = "++++L"
                        ElseIf RealTimeData(SensorValue) = 32766 Then
                            LblV.Text = "####L"
                        Else
                            LblV.Text = Cint16(RealTimeData(SensorValue)) & "L"
                        End If
                    End If
                Case 4
                    ' A unit value of 0 shows L/s and any other unit value shows m³/h, again with
                    ' no scaling of the raw value.
                    If BigConfig_1300.ConfigList(CurveUnit).ModValue = 0 Then
                        If RealTimeData(SensorValue) = 32767 Then
                            LblV.Text = "++++L/s"
                        ElseIf RealTimeData(SensorValue) = 32766 Then
                            LblV.Text = "####L/s"
                        Else
                            LblV.Text = Cint16(RealTimeData(SensorValue)) & "L/s"
                        End If
                    Else


                        If RealTimeData(SensorValue) = 32767 Then
                            LblV.Text = "++++m³/h"
                        ElseIf RealTimeData(SensorValue) = 32766 Then
                            LblV.Text = "####m³/h"
                        Else
                            LblV.Text = Cint16(RealTimeData(SensorValue)) & "m³/h"
                        End If
                    End If
                Case 5
                    ' A unit value of 0 shows mm and any other unit value shows cm, with no
                    ' scaling of the raw value.
                    If BigConfig_1300.ConfigList(CurveUnit).ModValue = 0 Then
                        If RealTimeData(SensorValue) = 32767 Then
                            LblV.Text = "++++mm"
                        ElseIf RealTimeData(SensorValue) = 32766 Then
                            LblV.Text = "####mm"
                        Else
                            LblV.Text = Cint16(RealTimeData(SensorValue)) & "mm"
                        End If
                    Else
                        If RealTimeData(SensorValue) = 32767 Then
                            LblV.Text = "++++cm"
                        ElseIf RealTimeData(SensorValue) = 32766 Then
                            LblV.Text = "####cm"
                        Else
                            LblV.Text = Cint16(RealTimeData(SensorValue)) & "cm"
                        End If
                    End If
                Case 6
                    If RealTimeData(SensorValue) = 32767 Then
                        LblV.Text = "++++°"
                    ElseIf RealTimeData(SensorValue) = 32766 Then
                        LblV.Text = "####°"
                    Else
                        LblV.Text = Cint16(RealTimeData(SensorValue)) & "°"
                    End If
            End Select
        End If
    End Sub

    ''' <summary>
    ''' Resets the display before any data arrives. Every control named LblV… in the listed group
    ''' boxes gets the dash placeholder, and the loop variable is typed Label, so each control in
    ''' these boxes is cast to Label.
    ''' </summary>
    Private Sub InitView()
        Dim lbl As Label
        Dim bVisible As Boolean

        For Each lbl In GroupBox1.Controls
            bVisible = lbl.Name.StartsWith("LblV")
            If bVisible Then lbl.Text = "- - -"
        Next

        For Each lbl In GroupBox2.Controls
            bVisible = lbl.Name.StartsWith("LblV")
            If bVisible Then lbl.Text = "- - -"
        Next
        For Each lbl In GroupBox3.Controls
            bVisible = lbl.Name.StartsWith("LblV")
            If bVisible Then lbl.Text = "- - -"
        Next

        For Each lbl In GroupBox5.Controls
            bVisible = lbl.Name.StartsWith("LblV")
            If bVisible Then lbl.Text = "- - -"
        Next

        For Each lbl In GroupBox3.Controls
            bVisible = lbl.Name.StartsWith("LblV")
            If bVisible Then lbl.Text = "- - -"
        Next

        For Each lbl In GroupBox5.Controls
            bVisible = lbl.Name.StartsWith("LblV")
            If bVisible Then lbl.Text = "- - -"
        Next

        For Each lbl In GroupBox12.Controls
            bVisible = lbl.Name.StartsWith("LblV")
            If bVisible Then lbl.Text = "- - -"
        Next

        ' Placeholder date and time, shown until real clock values are written.
        LblV_101.Text = "XX-XX-XX"
        LblV_102.Text = "XX:XX:XX"

        LblV_5.Text = "- - -"
        LblV_3.Text = "- - -"

        ' Restores the ten captions from WHStr. This relies on Frm_GensState_Load having already
        ' filled WHStr from these same labels.
        LblC_1201.Text = WHStr(0)
        LblC_1202.Text = WHStr(1)
        LblC_1203.Text = WHStr(2)
        LblC_1204.Text = WHStr(3)
        LblC_1205.Text = WHStr(4)
        LblC_1206.Text = WHStr(5)
        LblC_1207.Text = WHStr(6)
        LblC_1208.Text = WHStr(7)
        LblC_1209.Text = WHStr(8)
        LblC_1210.Text = WHStr(9)

        ' The fourth alarm list and its label start hidden. Their caption was saved into
        ' AlarmLbl(3) during Load.
        ListBox4.Visible = False
        Lbl_Alarm4.Visible = False
    End Sub


    ''' <summary>
    ''' Linguister runs before the label texts are read, so the arrays below hold the captions as
    ''' they stand after that call.
    ''' </summary>
    Private Sub Frm_GensState_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Linguister()
        Timer1.Enabled = True


        ' ConfigSensorStr(0) to (5) become the fallback names that GetStrSensor returns for Type 0
        ' to 5.
        ConfigSensorStr(0) = LblC_22.Text
        ConfigSensorStr(1) = LblC_23.Text
        ConfigSensorStr(2) = LblC_24.Text
        ConfigSensorStr(3) = LblC_25.Text
        ConfigSensorStr(4) = LblC_26.Text
        ConfigSensorStr(5) = LblC_27.Text

        AlarmLbl(3) = Lbl_Alarm4.Text

        ' WHStr(0) to (9) back GetTrans and InitView, so any index passed to them must stay within
        ' 0 to 9.
        WHStr(0) = LblC_1201.Text
        WHStr(1) = LblC_1202.Text
        WHStr(2) = LblC_1203.Text
        WHStr(3) = LblC_1204.Text
        WHStr(4) = LblC_1205.Text
        WHStr(5) = LblC_1206.Text
        WHStr(6) = LblC_1207.Text
        WHStr(7) = LblC_1208.Text
        WHStr(8) = LblC_1209.Text
        WHStr(9) = LblC_1210.Text
    End Sub

    ''' <summary>
    ''' Has no Handles clause, so it must be attached with AddHandler to take effect. sender is
    ''' taken to be a PictureBox, and pressing tints it with alpha 100.
    ''' </summary>
    Private Sub PictureBox10_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs)
        Dim pic As PictureBox
        pic = sender
        pic.BackColor = Color.FromArgb(100, 172, 0, 247)

    End Sub

    ''' <summary>
    ''' Unlike the GetStr helpers, this one has a separate ChineseTW text. Any other language falls
    ''' back to the English tip.
    ''' </summary>
    Private Sub SetTip(ByRef pic As PictureBox, ByVal str_C As String, ByVal str_TW As String, ByVal str_E As String)
        If Common.Language = Common._Language.Chinese Then
            ToolTip1.SetToolTip(pic, str_C)
        ElseIf Common.Language = Common._Language.ChineseTW Then
            ToolTip1.SetToolTip(pic, str_TW)
        Else
            ToolTip1.SetToolTip(pic, str_E)
        End If
    End Sub

    ''' <summary>
    ''' Clears the hover or press tint when the pointer leaves the picture.
    ''' </summary>
    Private Sub PictureBox10_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs)
        Dim pic As PictureBox
        pic = sender
        pic.BackColor = Color.Transparent
    End Sub

    ''' <summary>
    ''' Releasing the button sets a lighter tint (alpha 50) than the pressed state, so the picture
    ''' stays highlighted until MouseLeave clears it.
    ''' </summary>
    Private Sub PictureBox10_MouseUp(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs)
        Dim pic As PictureBox
        pic = sender
        pic.BackColor = Color.FromArgb(50, 172, 0, 247)

    End Sub
    ''' <summary>
    ''' Centres Panel1 horizontally when the form is wider than the panel. For example, a 1000-wide
    ''' form and an 800-wide panel give Left = 100. An odd difference gives a half, which is rounded
    ''' when converted to Integer: 1001 gives 100.5, which rounds to 100. A form no wider than the
    ''' panel pins the panel at 10.
    ''' </summary>
    Private Sub Frm_GenStatus_Resize(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Resize
        If Me.Width > Panel1.Width Then
            Panel1.Left = (Me.Width - Panel1.Width) / 2
        Else
            Panel1.Left = 10
        End If

    End Sub

End Class
