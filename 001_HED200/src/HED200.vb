' Configures and serves one controller model in the configuration tool. The constructor links this
' module's live data arrays into the Define modules of two sibling parts, LoadTree builds the
' localized navigation tree, and TreeViewEvents opens the MDI page that matches the picked node
' key. SaveFile and LoadFile round-trip the settings as an XML file ending in .hgm: the parameter
' blocks in turn, a 132 by 64 one-bit logo packed as six hex digits per column byte, and the
' custom text labels. LoadFile decodes the logo into a bitmap and toggles the open page's Enabled
' so that its EnabledChanged handling runs again over the loaded values. Main_Cycle runs the base
' cycle and then this model's work cycle.
Imports System.Xml
Imports System.Text
Imports SmartGen

Public Class HED200
    Inherits Common
    ''' <summary>
    ''' _Name becomes both the module name and the monitor name. Initial values are written only
    ''' while the communication port is closed; while it is open, the current values are left as
    ''' they are. HED400's copy of the HED300 defaults is initialized too, so the borrowed pages
    ''' start from set values.
    ''' </summary>
    Sub New(ByVal _Name As String)
        MyBase.New()
        ModName = _Name
        ContrMonitorName = _Name
        If ComCmd.isOpen = False Then
            InitValue_HED200.SetInitvalue()
            HED400.InitValue_HED300.SetInitvalue()
        End If
        ' The pages borrowed from 002 and 003 read their own part's Define module: it gets this
        ' module's live arrays and the blocks both declare. 003's blocks HED200 lacks keep 003's
        ' initial values.
        HED300.Define_HED300.RealTimeData = RealTimeData
        HED300.Define_HED300.BitData = BitData
        HED300.Define_HED300.JZSJData = JZSJData
        HED300.Define_HED300.BigConfig_1100 = BigConfig_1100
        HED300.Define_HED300.BigConfig_1200 = BigConfig_1200
        HED300.Define_HED300.BigConfig_1300 = BigConfig_1300
        HED300.Define_HED300.BigConfig_1700 = BigConfig_1700
        HED300.Define_HED300.BigConfig_1900 = BigConfig_1900
        HED300.Define_HED300.BigConfig_2000 = BigConfig_2000
        HED300.Define_HED300.BigConfig_2100 = BigConfig_2100
        HED400.Define_HED300.RealTimeData = RealTimeData
        HED400.Define_HED300.BitData = BitData
        HED400.Define_HED300.JZSJData = JZSJData
        HED400.Define_HED300.BigConfig_1100 = BigConfig_1100
        HED400.Define_HED300.BigConfig_1200 = BigConfig_1200
        HED400.Define_HED300.BigConfig_1300 = BigConfig_1300
        HED400.Define_HED300.BigConfig_1900 = BigConfig_1900
        HED400.Define_HED300.BigConfig_2000 = BigConfig_2000
        HED400.Define_HED300.BigConfig_2100 = BigConfig_2100
    End Sub

    ''' <summary>
    ''' Every node is added under a fixed key that TreeViewEvents switches on, while the visible
    ''' text follows Language. The Chinese and English branches add the sensor children by looking
    ''' up the Sensor key, so the Config children must already exist.
    ''' </summary>
    Public Overloads Overrides Sub LoadTree(ByRef TV As TreeView)
        TV.Nodes.Clear()
        Select Case Language
            Case _Language.ch
                TV.Nodes.Add("Config", "模块配置")
                With TV.Nodes("Config").Nodes
                    .Add("Module", "模块设置")
                    .Add("Engine", "发动机选项")
                    .Add("Input", "输入口设置")
                    .Add("Output", "输出口设置")
                    .Add("Sensor", "传感器设置")
                    .Add("ECU", "主题设置")
                    .Add("Maintance", "维护设置")
                End With

                With TV.Nodes("Config").Nodes("Sensor").Nodes
                    .Add("Sensor1", "可编程传感器1")
                    .Add("Sensor2", "可编程传感器2")
                    .Add("Level", "冷却液温度传感器")
                    .Add("Press", "发动机油压传感器")
                End With

                TV.Nodes.Add("Monitor", "模块监控")
                With TV.Nodes("Monitor").Nodes
                    .Add("Engine Status", "实时监控")
                    .Add("History", "历史记录")
                    .Add("BlackBox", "黑匣子")
                End With

                TV.Nodes.Add("Adjust", "模块校准")
                With TV.Nodes("Adjust").Nodes
                    .Add("TimeAdjust", "时间通信设置")
                    .Add("DataAdjust", "数据校准")
                End With

            Case _Language.hk
                TV.Nodes.Add("Config", "模塊配置")
                With TV.Nodes("Config").Nodes

                    .Add("ACSet", "交流選項")
                    .Add("Switch", "開關設置")
                    .Add("GensSet", "發電機組設置")

                    .Add("Input", "输入口设置")
                    .Add("Output", "输出口设置")
                    .Add("Output", "輸出口設置")
                    .Add("Module", "模塊設置")


                End With

                TV.Nodes.Add("Monitor", "模塊監控")
                With TV.Nodes("Monitor").Nodes
                    .Add("Engine Status", "實時監控")
                    .Add("History", "历史记录")
                    .Add("BlackBox", "黑匣子")
                End With

                TV.Nodes.Add("Adjust", "模塊校準")
                With TV.Nodes("Adjust").Nodes
                    .Add("TimeAdjust", "通信設置")
                    .Add("DataAdjust", "數據校準")
                End With

            Case Else
                TV.Nodes.Add("Config", "Module Config")
                With TV.Nodes("Config").Nodes
                    .Add("Module", "Module")
                    .Add("Engine", "Engine Set")
                    .Add("Sensor", "Sensor Set")
                    .Add("Input", "Input Set")
                    .Add("Output", "Output Set")
                    .Add("ECU", "Theme Set")
                    .Add("Maintance", "Maintenance")

                End With

                With TV.Nodes("Config").Nodes("Sensor").Nodes
                    .Add("Sensor1", "Flexible Sensor 1")
                    .Add("Sensor2", "Flexible Sensor 2")
                    .Add("Level", "Coolant Sensor Set")
                    .Add("Press", "Gen Oil Sensor Set")

                End With


                TV.Nodes.Add("Monitor", "Module Monitoring")
                With TV.Nodes("Monitor").Nodes
                    .Add("Engine Status", "Monitor")
                    .Add("History", "History")
                    .Add("BlackBox", "BlackBox")
                End With

                TV.Nodes.Add("Adjust", "Module Calibrate")
                With TV.Nodes("Adjust").Nodes
                    .Add("TimeAdjust", "Time & Communication")
                    .Add("DataAdjust", "Data Calibrate")
                End With

        End Select
        ' The first root node, Config, is expanded and becomes the selected node.
        TV.Nodes(0).Expand()
        TV.SelectedNode = TV.Nodes(0)
    End Sub

    Public Overloads Overrides Sub TreeViewEvents(ByVal e As System.Windows.Forms.TreeViewEventArgs)
        ' The page open so far is closed before the new one replaces it. Closing a form that was
        ' shown with Show also disposes it.
        If Not (fr Is Nothing) Then
            fr.Close()
        End If
        
        TopLable.Text = e.Node.Text
        ' Each parent key shares a case with its first child, so picking a group opens the same
        ' page as its first entry.
        Select Case e.Node.Name
            Case "Config", "Module"
                fr = New Frm_Module
            Case "Engine"
                fr = New Frm_ACVolt
            Case "Input"
                fr = New Frm_Input
            Case "Output"
                fr = New Frm_Output
            Case "Sensor", "Sensor1"
                ' SensorIndex is set before the page is built. Frm_Sensor_6_10 serves both
                ' flexible sensors, which are told apart by index 0 or 1.
                SensorIndex = 0
                fr = New Frm_Sensor_6_10
            Case "Sensor2"
                SensorIndex = 1
                fr = New Frm_Sensor_6_10
            Case "Level"
                SensorIndex = 2
                fr = New Frm_Level
            Case "Press"
                SensorIndex = 3
                fr = New Frm_Press
            Case "ECU"
                fr = New Frm_UserPage_HGM6100N
            Case "Maintance"
                ' Maintance, History, BlackBox and DataAdjust use the form's default instance
                ' rather than New. Once that instance is closed it is disposed, and Visual Basic's
                ' default instance property returns a fresh one on the next access.
                fr = Frm_Maintenance
            Case "Monitor", "Engine Status"
                fr = New Frm_GensState
            Case "History"
                fr = Frm_Event
            Case "BlackBox"
                fr = Frm_DataAnalysis
            Case "Adjust", "TimeAdjust"
                ' Its run time is whole hours in two monitor words, low word first.
                fr = New Frm_Calibrate_DateTime With {.RunTimeEntry = JianKong.发动机运行小时L, .RunTimeAddr = JianKongAddr + JianKong.发动机运行小时L, .HoursLowHigh = True}
            Case "DataAdjust"
                fr = Frm_Calibrate_VoltCurrent
        End Select
        ' A key with no case leaves fr on the form closed above, which is now disposed, so nothing
        ' is shown. The same test covers the first selection, made before any page exists.
        If fr Is Nothing OrElse fr.IsDisposed Then
            Exit Sub
        End If
        ' Each page takes the node text as its title and fills the MDI parent with no control box,
        ' so the user switches pages by picking another node.
        fr.Text = e.Node.Text
        fr.AutoScroll = True

        fr.AutoSizeMode = Windows.Forms.AutoSizeMode.GrowAndShrink
        fr.MdiParent = Frm_MDI
        fr.ControlBox = False
        fr.WindowState = FormWindowState.Maximized
        fr.Show()
    End Sub

    ''' <summary>
    ''' Returns False without touching the file unless the name has at least five characters and
    ''' ends in .hgm in any letter case. For example, "a.HGM" gives Mid from position 2 for 4
    ''' characters, which is ".HGM" and lowercases to a match.
    ''' </summary>
    Public Overloads Overrides Function SaveFile(ByVal FileName As String) As Boolean
        Dim success As Boolean = False
        Dim count As Integer = 0
        If Len(FileName) < 5 Then
            Return success
        End If
        If LCase(Mid(FileName, Len(FileName) - 3, 4)) <> ".hgm" Then
            Return success
        End If

        ' ReadValueFlag is cleared and the open page's Enabled is toggled, which raises its
        ' EnabledChanged twice before the blocks are written.
        ReadValueFlag = False
        fr.Enabled = False
        fr.Enabled = True
        Dim setting As New System.Xml.XmlWriterSettings
        setting.Indent = True
        ' The Using block closes the writer even if a write throws. Such an exception leaves
        ' success False but is not caught here, so it reaches the caller.
        Using xw As System.Xml.XmlWriter = System.Xml.XmlWriter.Create(FileName, setting)

            xw.WriteStartElement("Controller")    '增加根节点
            xw.WriteStartElement("Info")          '增加根节点下的节点
            xw.WriteElementString("Version", System.Windows.Forms.Application.ProductVersion) 'Version;

            xw.WriteElementString("ConName", ModName)
            ' Stored as 1 or 0; LoadFile treats only 1 as True.
            xw.WriteElementString("IFWriteContrPassword", IIf(IFWriteContrPassword, 1, 0))
            xw.WriteEndElement()

            xw.WriteStartElement("Config")          '增加根节点下的节点
            ' Each block becomes an element named by its Name. It holds one child per entry in
            ' list order, named N0001, N0002 and so on through Format with "0000", with the
            ' entry's IndataValue as the Value attribute; the 12th entry, for example, is written
            ' as N0012.
            xw.WriteStartElement(BigConfig_1100.Name)
            count = 0
            For Each c In BigConfig_1100.ConfigList
                count += 1
                xw.WriteStartElement("N" & Format(count, "0000"))
                xw.WriteAttributeString("Value", c.IndataValue)
                xw.WriteEndElement()
            Next
            xw.WriteEndElement()

            xw.WriteStartElement(BigConfig_1200.Name)
            count = 0
            For Each c In BigConfig_1200.ConfigList
                count += 1
                xw.WriteStartElement("N" & Format(count, "0000"))
                xw.WriteAttributeString("Value", c.IndataValue)
                xw.WriteEndElement()
            Next
            xw.WriteEndElement()

            xw.WriteStartElement(BigConfig_1300.Name)
            count = 0
            For Each c In BigConfig_1300.ConfigList
                count += 1
                xw.WriteStartElement("N" & Format(count, "0000"))
                xw.WriteAttributeString("Value", c.IndataValue)
                xw.WriteEndElement()
            Next
            xw.WriteEndElement()

            xw.WriteStartElement(BigConfig_1700.Name)
            count = 0
            For Each c In BigConfig_1700.ConfigList
                count += 1
                xw.WriteStartElement("N" & Format(count, "0000"))
                xw.WriteAttributeString("Value", c.IndataValue)
                xw.WriteEndElement()
            Next
            xw.WriteEndElement()

            xw.WriteStartElement(BigConfig_2000.Name)
            count = 0
            For Each c In BigConfig_2000.ConfigList
                count += 1
                xw.WriteStartElement("N" & Format(count, "0000"))
                xw.WriteAttributeString("Value", c.IndataValue)
                xw.WriteEndElement()
            Next
            xw.WriteEndElement()


            xw.WriteStartElement(BigConfig_2100.Name)
            count = 0
            For Each c In BigConfig_2100.ConfigList
                count += 1
                xw.WriteStartElement("N" & Format(count, "0000"))
                xw.WriteAttributeString("Value", c.IndataValue)
                xw.WriteEndElement()
            Next
            xw.WriteEndElement()

            ' Block 1900 is written after 2100 and block 2300 comes last; LoadFile reads the
            ' blocks in the same order.
            xw.WriteStartElement(BigConfig_1900.Name)
            count = 0
            For Each c In BigConfig_1900.ConfigList
                count += 1
                xw.WriteStartElement("N" & Format(count, "0000"))
                xw.WriteAttributeString("Value", c.IndataValue)
                xw.WriteEndElement()
            Next
            xw.WriteEndElement()
            xw.WriteStartElement(BigConfig_2300.Name)
            count = 0
            For Each c In BigConfig_2300.ConfigList
                count += 1
                xw.WriteStartElement("N" & Format(count, "0000"))
                xw.WriteAttributeString("Value", c.IndataValue)
                xw.WriteEndElement()
            Next
            xw.WriteEndElement()

            '保存logo
            xw.WriteStartElement("PicData")
            ' Each logo byte in ListPicDataStr is turned into hex, padded with zeros and cut to
            ' its last six digits. So 255 gives "FF", then "000000FF", then "0000FF". All entries
            ' are joined into one Value string on N001.
            Dim sb As New StringBuilder
            Dim sLine As String
            For Each sLine In ListPicDataStr
                sLine = Hex(Val(sLine))
                sLine = "000000" & sLine
                sLine = Microsoft.VisualBasic.Right(sLine, 6)
                sb.Append(sLine)
            Next
            xw.WriteStartElement("N001")
            xw.WriteAttributeString("Value", sb.ToString)
            xw.WriteEndElement()
            xw.WriteEndElement()

            ' The custom texts go under Strs, one element each, with the text as Value; LoadFile
            ' reads them back by these element names.
            xw.WriteStartElement("Strs")          '增加根节点下的节点
            xw.WriteStartElement("Sensor1")
            xw.WriteAttributeString("Value", Config_string.传感器1字符串)
            xw.WriteEndElement()

            xw.WriteStartElement("Sensor2")
            xw.WriteAttributeString("Value", Config_string.传感器2字符串)
            xw.WriteEndElement()

            xw.WriteStartElement("WeiHu1")
            xw.WriteAttributeString("Value", Config_string.维护1标签)
            xw.WriteEndElement()

            xw.WriteStartElement("WeiHu2")
            xw.WriteAttributeString("Value", Config_string.维护2标签)
            xw.WriteEndElement()

            xw.WriteStartElement("WeiHu3")
            xw.WriteAttributeString("Value", Config_string.维护3标签)
            xw.WriteEndElement()

            xw.WriteStartElement("WeiHu4")
            xw.WriteAttributeString("Value", Config_string.维护4标签)
            xw.WriteEndElement()

            xw.WriteStartElement("WeiHu5")
            xw.WriteAttributeString("Value", Config_string.维护5标签)
            xw.WriteEndElement()

            xw.WriteStartElement("Input1")
            xw.WriteAttributeString("Value", Config_string.输入口1字符串)
            xw.WriteEndElement()

            xw.WriteStartElement("Input2")
            xw.WriteAttributeString("Value", Config_string.输入口2字符串)
            xw.WriteEndElement()

            xw.WriteStartElement("Input3")
            xw.WriteAttributeString("Value", Config_string.输入口3字符串)
            xw.WriteEndElement()

            xw.WriteStartElement("Input4")
            xw.WriteAttributeString("Value", Config_string.输入口4字符串)
            xw.WriteEndElement()


            xw.WriteStartElement("Sensor3")
            xw.WriteAttributeString("Value", Config_string.传感器3字符串)
            xw.WriteEndElement()

            xw.WriteStartElement("Sensor4")
            xw.WriteAttributeString("Value", Config_string.传感器4字符串)
            xw.WriteEndElement()

            xw.WriteEndElement()


            xw.WriteEndElement()

            xw.Flush()
            success = True
        End Using
        Return success

    End Function

    ''' <summary>
    ''' Any exception not caught inside makes this return False, such as a file that will not parse
    ''' or a missing IFWriteContrPassword element. Settings read before the failure stay in place.
    ''' </summary>
    Public Overloads Overrides Function LoadFile(ByVal FileName As String) As Boolean
        Dim doc As New Xml.XmlDocument
        Try
            '载入指定位置的xml文件
            doc.Load(FileName)
            Dim node As Xml.XmlNode

            ' The module name is set to HED200 whatever ConName holds, and is shown in the main
            ' window title with the product version.
            node = doc.SelectSingleNode("//ConName")
            ModName = "HED200"
            ReadOrNot = True
            frmMain.Text = ModName & "  V" & System.Windows.Forms.Application.ProductVersion
            node = doc.SelectSingleNode("//IFWriteContrPassword")
            IFWriteContrPassword = IIf(Val(node.InnerText) = 1, True, False)

            ' Each block is filled by its own LoadFrom from the whole document; the string texts
            ' are then derived from the blocks just loaded.
            LoadBigConfig(BigConfig_1100, doc)
            LoadBigConfig(BigConfig_1200, doc)
            LoadBigConfig(BigConfig_1300, doc)

            LoadBigConfig(BigConfig_1700, doc)
            LoadBigConfig(BigConfig_2000, doc)
            LoadBigConfig(BigConfig_2100, doc)
            LoadBigConfig(BigConfig_1900, doc)
            LoadBigConfig(BigConfig_2300, doc)
            LoadStringConfig(doc)

            Dim i As Double
            ListPicDataStr.Clear()
            node = doc.SelectSingleNode("//PicData")
            Dim sText As String = ""
            If node Is Nothing = False Then
                sText = node.ChildNodes(0).Attributes("Value").Value
            End If
            isLoadPicture = False
            ' Only a logo string longer than 5000 characters is decoded. Its 1056 entries (8 pages
            ' of 132 columns) take six hex digits each, 6336 characters in all, so a string of
            ' 5001 to 6335 characters makes Substring throw and LoadFile returns False.
            If sText.Length > 5000 Then
                For i = 0 To 1055
                    ListPicDataStr.Add(CUInt("&H" & sText.Substring(i * 6, 6)))
                Next i
                Dim bmp As Bitmap = New Bitmap(132, 64)
                Dim n As Integer = 0
                ' Entry n lands at page n \ 132 and column n Mod 132, so entry 137 goes to page 1,
                ' column 5.
                For iPageY As Double = 0 To 7      ' 控制Y坐标（共8页）
                    For iPageX = 0 To 131  ' 控制X坐标(每页132列)
                        PicData(iPageY, iPageX) = ListPicDataStr(n)
                        n = n + 1
                    Next
                Next

                Try
                    Dim X As Integer
                    Dim Y As Double
                    Dim Bit As Integer
                    Dim Data As Byte
                    ' Each page byte is one column of eight pixel rows, with bit 0 at the top. For
                    ' example, bit 3 of page 1, column 5 sets pixel (5, 11), black when BitDataN
                    ' reports the bit set and white otherwise.
                    For Y = 0 To 7               '页
                        For X = 0 To 131             '列
                            For Bit = 0 To 7 '行
                                Data = PicData(Y, X)
                                If BitDataN(Data, Bit) = True Then
                                    bmp.SetPixel(X, Y * 8 + Bit, Color.Black)
                                Else
                                    bmp.SetPixel(X, Y * 8 + Bit, Color.White)
                                End If
                            Next
                        Next
                    Next
                    ' The bitmap is stored for both the module and PicDefine. isLoadPicture
                    ' becomes True only once every pixel has been drawn; a failure inside leaves
                    ' it False and the earlier picture in place.
                    userPagePic = bmp
                    PicDefine.userPagePic = bmp
                    isLoadPicture = True

                Catch ex As Exception

                End Try
            End If
            Try

                ' Each text is read in turn, and the first missing element throws. Texts before it
                ' come from the file; the rest keep the values LoadStringConfig derived.
                Config_string.传感器1字符串 = doc.SelectSingleNode("//Sensor1").Attributes("Value").Value

                Config_string.传感器2字符串 = doc.SelectSingleNode("//Sensor2").Attributes("Value").Value

                Config_string.维护1标签 = doc.SelectSingleNode("//WeiHu1").Attributes("Value").Value

                Config_string.维护2标签 = doc.SelectSingleNode("//WeiHu2").Attributes("Value").Value

                Config_string.维护3标签 = doc.SelectSingleNode("//WeiHu3").Attributes("Value").Value

                Config_string.维护4标签 = doc.SelectSingleNode("//WeiHu4").Attributes("Value").Value

                Config_string.维护5标签 = doc.SelectSingleNode("//WeiHu5").Attributes("Value").Value

                Config_string.输入口1字符串 = doc.SelectSingleNode("//Input1").Attributes("Value").Value

                Config_string.输入口2字符串 = doc.SelectSingleNode("//Input2").Attributes("Value").Value

                Config_string.输入口3字符串 = doc.SelectSingleNode("//Input3").Attributes("Value").Value

                Config_string.输入口4字符串 = doc.SelectSingleNode("//Input4").Attributes("Value").Value

                Config_string.传感器3字符串 = doc.SelectSingleNode("//Sensor3").Attributes("Value").Value

                Config_string.传感器4字符串 = doc.SelectSingleNode("//Sensor4").Attributes("Value").Value

            Catch ex As Exception

            End Try

            ' After loading, ReadValueFlag is set and the open page's Enabled is toggled, the same
            ' sequence SaveFile uses with the flag cleared.
            ReadValueFlag = True

           
            fr.Enabled = False
            fr.Enabled = True

            Return True
        Catch ex As Exception
            Return False
        Finally
            doc = Nothing
        End Try
    End Function
    ''' <summary>
    ''' Hands the whole document to the block's own LoadFrom.
    ''' </summary>
    Private Sub LoadBigConfig(ByRef BigCon As BigConfig, ByVal xmlDoc As XmlDocument)
        BigCon.LoadFrom(xmlDoc)
    End Sub

    Private Sub LoadStringConfig(ByVal xmlDoc As XmlDocument)
        ' The texts of the blocks just loaded. The Strs of the file, read after this, replace them.
        RWWords_HED200.Get_Config_string()
    End Sub

    ''' <summary>
    ''' The password is compared only with ContrPassword; a match returns True.
    ''' </summary>
    Public Overloads Overrides Function IsControllerPassword(ByVal Password As UInt16) As Boolean
        Return Password = ContrPassword
    End Function

    ''' <summary>
    ''' On each call, the base cycle runs before this model's work cycle.
    ''' </summary>
    Public Overloads Overrides Sub Main_Cycle()
        MyBase.Main_Cycle()
        WorkMain_HED200.Main_BigCycle()
    End Sub

End Class
