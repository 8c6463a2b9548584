Imports System.Xml
Imports System.Text
Imports SmartGen

''' <summary>
''' The HED400 module: its tree of pages, its .hgm file and its polling cycle.
''' </summary>
Public Class HED400
    Inherits Common
    Sub New(ByVal _Name As String)
        MyBase.New()
        ModName = _Name
        ContrMonitorName = _Name
        ' HED200 hands its own, shorter live arrays to this part: this module takes its own back.
        RealTimeData = New UInt16(143) {} : BitData = New UInt16(49) {} : JZSJData = New UInt16(51) {}
        ' Initial values are applied only when the port is not open, so creating the module while
        ' connected keeps the current values.
        If ComCmd.isOpen = False Then
            InitValue_HED300.SetInitvalue()
        End If
    End Sub

    ''' <summary>The node keys, not the displayed texts, select the page in TreeViewEvents.</summary>
    Public Overloads Overrides Sub LoadTree(ByRef TV As TreeView)
        TV.Nodes.Clear()
        If Language = _Language.English Then
            TV.Nodes.Add("Config", "Module Config")
            With TV.Nodes("Config").Nodes
                .Add("AdjSpeed", "Adjust Speed")
                .Add("Press", "Gen Oil Pressure")
                .Add("SPN", "SPN")
                .Add("Picture", "Start Interface Picture")
            End With
            TV.Nodes.Add("Monitor", "Module Monitoring")
            TV.Nodes("Monitor").Nodes.Add("Engine Status", "Monitor")
            TV.Nodes.Add("Adjust", "Module Calibrate")
            With TV.Nodes("Adjust").Nodes
                .Add("TimeAdjust", "Time & Communication")
                .Add("DataAdjust", "Calibration")
            End With
        Else
            TV.Nodes.Add("Config", "模块配置")
            With TV.Nodes("Config").Nodes
                .Add("AdjSpeed", "调速")
                .Add("Press", "发动机油压")
                .Add("SPN", "SPN")
                .Add("Picture", "开机界面图片")
            End With
            TV.Nodes.Add("Monitor", "模块监控")
            TV.Nodes("Monitor").Nodes.Add("Engine Status", "实时监控")
            TV.Nodes.Add("Adjust", "模块校准")
            With TV.Nodes("Adjust").Nodes
                .Add("TimeAdjust", "时间通信设置")
                .Add("DataAdjust", "校准")
            End With
        End If
        ' Each SPN page shows ten fault codes.
        For i As Integer = 1 To 5
            TV.Nodes("Config").Nodes("SPN").Nodes.Add("SPN" & i, "SPN " & (i * 10 - 9) & "-" & (i * 10))
        Next
        TV.Nodes(0).Expand()
        TV.SelectedNode = TV.Nodes(0)
    End Sub

    Public Overloads Overrides Sub TreeViewEvents(ByVal e As System.Windows.Forms.TreeViewEventArgs)
        ' Only one page is open at a time.
        If Not (fr Is Nothing) Then
            fr.Close()
        End If
        fr = Nothing

        TopLable.Text = e.Node.Text
        Select Case e.Node.Name
            Case "Config", "AdjSpeed"
                fr = New Frm_AdjSpeed
            Case "Press"
                fr = New Frm_Press
            Case "SPN", "SPN1", "SPN2", "SPN3", "SPN4", "SPN5"
                ' The page shows the ten codes that SensorIndex names.
                SensorIndex = Math.Max(1, Val(Mid(e.Node.Name, 4)))
                fr = New Frm_SPN
            Case "Picture"
                fr = New Frm_DownLoadPic
            Case "Monitor", "Engine Status"
                fr = New Frm_GensState
            Case "Adjust", "TimeAdjust"
                fr = New Frm_Calibrate_DateTime
            Case "DataAdjust"
                fr = New Frm_Calibrate_VoltCurrent
        End Select
        If fr Is Nothing Then
            Exit Sub
        End If
        fr.Text = e.Node.Text
        fr.AutoScroll = True
        fr.MdiParent = Frm_MDI
        fr.ControlBox = False
        fr.WindowState = FormWindowState.Maximized
        fr.Show()
    End Sub

    ''' <summary>The blocks of the module, in the order of the file.</summary>
    Private Function Blocks() As BigConfig()
        Return New BigConfig() {BigConfig_1000, BigConfig_1100, BigConfig_1200, BigConfig_1300, BigConfig_1800, BigConfig_2000, BigConfig_2100, BigConfig_3500}
    End Function

    Public Overloads Overrides Function SaveFile(ByVal FileName As String) As Boolean
        ' A name needs at least one character before ".hgm".
        If Len(FileName) < 5 OrElse LCase(Microsoft.VisualBasic.Right(FileName, 4)) <> ".hgm" Then
            Return False
        End If

        ' Disabling and enabling the page writes its controls into the blocks.
        ReadValueFlag = False
        If fr IsNot Nothing Then
            fr.Enabled = False
            fr.Enabled = True
        End If
        Dim setting As New System.Xml.XmlWriterSettings
        setting.Indent = True
        Using xw As System.Xml.XmlWriter = System.Xml.XmlWriter.Create(FileName, setting)
            xw.WriteStartElement("Controller")
            xw.WriteStartElement("Info")
            xw.WriteElementString("Version", System.Windows.Forms.Application.ProductVersion)
            xw.WriteElementString("ConName", ModName)
            xw.WriteElementString("IFWriteContrPassword", IIf(IFWriteContrPassword, 1, 0))
            xw.WriteEndElement()

            xw.WriteStartElement("Config")
            For Each big As BigConfig In Blocks()
                xw.WriteStartElement(big.Name)
                Dim count As Integer = 0
                For Each c In big.ConfigList
                    count += 1
                    ' Element names are positions; LoadBigConfig maps values by child order.
                    xw.WriteStartElement("N" & Format(count, "0000"))
                    xw.WriteAttributeString("Value", c.IndataValue)
                    xw.WriteEndElement()
                Next
                xw.WriteEndElement()
            Next

            ' The start picture, six hex digits (RRGGBB) a pixel.
            xw.WriteStartElement("PicData")
            Dim sb As New StringBuilder
            For Each v As UInt32 In Define_HED300.ListPicDataStr
                sb.Append(Microsoft.VisualBasic.Right("000000" & Hex(v), 6))
            Next
            xw.WriteStartElement("N001")
            xw.WriteAttributeString("Value", sb.ToString)
            xw.WriteEndElement()
            xw.WriteEndElement()

            xw.WriteStartElement("Strs")
            For Each f As System.Reflection.FieldInfo In GetType(_Config_string).GetFields()
                xw.WriteStartElement(f.Name)
                xw.WriteAttributeString("Value", f.GetValue(Config_string))
                xw.WriteEndElement()
            Next
            xw.WriteEndElement()

            xw.WriteEndElement()
            xw.Flush()
        End Using
        Return True
    End Function

    Public Overloads Overrides Function LoadFile(ByVal FileName As String) As Boolean
        Dim doc As New Xml.XmlDocument
        Try
            doc.Load(FileName)
            Dim node As Xml.XmlNode
            ModName = "HED400"
            ReadOrNot = True
            frmMain.Text = ModName & "  V" & System.Windows.Forms.Application.ProductVersion
            node = doc.SelectSingleNode("//IFWriteContrPassword")
            IFWriteContrPassword = IIf(Val(node.InnerText) = 1, True, False)

            ' A block missing from the file keeps its current values.
            For Each big As BigConfig In Blocks()
                big.LoadFrom(doc)
            Next

            ' A file without a full picture leaves the picture unloaded.
            node = doc.SelectSingleNode("//PicData")
            Dim sText As String = ""
            If node IsNot Nothing AndAlso node.ChildNodes.Count > 0 Then
                sText = node.ChildNodes(0).Attributes("Value").Value
            End If
            Define_HED300.isLoadPicture = False
            If sText.Length >= pic_W * pic_H * 6 Then
                Define_HED300.ListPicDataStr.Clear()
                Dim bmp As New Bitmap(pic_W, pic_H)
                For y As Integer = 0 To pic_H - 1
                    For x As Integer = 0 To pic_W - 1
                        Dim v As UInt32 = CUInt("&H" & sText.Substring((y * pic_W + x) * 6, 6))
                        Define_HED300.ListPicDataStr.Add(v)
                        Dim c As Color = Color.FromArgb((v >> 16) And &HFF, (v >> 8) And &HFF, v And &HFF)
                        Define_HED300.PicData(y, x) = Frm_DownLoadPic.RGB888ToRGB565(c.R, c.G, c.B)
                        bmp.SetPixel(x, y, c)
                    Next
                Next
                userPagePic = bmp
                Define_HED300.isLoadPicture = True
            End If

            ' The texts share one Try: the first missing one stops the rest.
            Try
                Dim s As ValueType = Config_string
                For Each f As System.Reflection.FieldInfo In GetType(_Config_string).GetFields()
                    f.SetValue(s, doc.SelectSingleNode("//Strs/" & f.Name).Attributes("Value").Value)
                Next
                Config_string = s
            Catch ex As Exception
            End Try

            ReadValueFlag = True
            If fr IsNot Nothing Then
                fr.Enabled = False
                fr.Enabled = True
            End If
            ReadValueFlag = False
            Return True
        Catch ex As Exception
            Return False
        Finally
            doc = Nothing
        End Try
    End Function

    Public Overloads Overrides Sub Main_Cycle()
        MyBase.Main_Cycle()
        WorkMain_HED300.Main_BigCycle()
    End Sub

    ''' <summary>True when Password is the one ReadModulePassword read from the controller.</summary>
    Public Overrides Function IsControllerPassword(ByVal Password As UInt16) As Boolean
        Return Password = Define_HED300.ContrPassword
    End Function

End Class
