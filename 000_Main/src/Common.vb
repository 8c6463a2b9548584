Imports System.IO.Ports

Namespace SmartGen

    ''' <summary>
    ''' What the controller modules share: the serial line, the command flags of the polling cycle,
    ''' the main window's controls and the members a module overrides. A module inherits it and
    ''' the shell calls the overridden members.
    ''' </summary>
    Public Class Common

        Public Enum _Language
            简体中文 = 0 : 繁體中文 = 1 : English = 2
            繁体中文 = 1 : ch = 0 : hk = 1 : China = 0 : Other = 3
            CNLanguage = 0 : TWLanguage = 1 : ENLanguage = 2 : SimpChinese = 0 : TradChinese = 1
            SimpleChinese = 0 : 中文 = 0 : Chinese = 0 : TW = 1 : EN = 2
            ChineseTraditional = 1 : TraditionalChinese = 1 : ChineseTW = 1 : TotalChinese = 1
            CHN = 0 : CHS = 0 : CHT = 1 : TERM_CHINESE = 0
        End Enum

        Public Enum _AlarmType
            No
            非正常停机
            紧急停机
            告警停机
            Shut
        End Enum

        ''' <summary>The flags the polling cycle acts on; a page or the shell sets them.</summary>
        Public Class Commands
            Public isOpen, RConfig, WConfig, RModeConfig, RLCDDisPlay, ReadUcode As Boolean
            Public ReadEventLog, ClrEventLog, WriteClearFlash, WriteChars, WriteLangString As Boolean
            Public WritePicture, ReadMoreEventLog_Big, ReadMoreEventLog_Small, ClrMoreEventLog As Boolean
            Public ReadJZData, ReadMonitorData As Boolean
            Public RemoteControl As UInt32
            Public WriteJZData As UInt32
        End Class

        Public Shared ComCmd As New Commands
        Public Shared COM As New SerialPort
        Public Shared _BaudRate As Integer = 9600
        Public Shared _StopBits As StopBits = StopBits.One
        Public Shared ModAddr As Byte = 1
        Public Shared YzCode As Byte
        Public Shared USB_Com As Boolean
        Public Shared CRCH, CRCL As Byte
        Public Shared Com_Err, ComData_Err, Com_Hold, Com_Refresh As Boolean
        Public Shared Language As _Language = _Language.English
        Public Shared AlarmType As _AlarmType

        Public Shared ModName, ContrMonitorName As String
        Public Shared ReadOrNot, WriteZKFlag, DeleteOne, isLoadPicture As Boolean
        Public Shared userPagePic As Image
        Public Shared ListPicDataStr As New List(Of UInt32)

        ''' <summary>The logo of the module; the same array as PicDefine.PicData.</summary>
        Public Shared ReadOnly Property PicData As UInt32(,)
            Get
                Return PicDefine.PicData
            End Get
        End Property

        ' The main window's controls and the open page.
        Public Shared frmMain As Form
        Public Shared Frm_MDI As Form
        Public Shared fr As Form
        Public Shared ProgressBar As ProgressBar
        Public Shared BtnCancel As Button
        Public Shared TopLable As Label

        ''' <summary>The module the shell has loaded.</summary>
        Public Shared Current As Common

        Public Overridable Sub LoadTree(ByRef TV As TreeView)
        End Sub

        Public Overridable Sub TreeViewEvents(ByVal e As TreeViewEventArgs)
        End Sub

        Public Overridable Function SaveFile(ByVal FileName As String) As Boolean
            Return False
        End Function

        Public Overridable Function LoadFile(ByVal FileName As String) As Boolean
            Return False
        End Function

        Public Overridable Sub Main_Cycle()
        End Sub

        ''' <summary>True when Password is the one the module read from the controller.</summary>
        Public Overridable Function IsControllerPassword(ByVal Password As UInt16) As Boolean
            Return False
        End Function

        ''' <summary>Adds one byte to the Modbus CRC-16 held in CRCH:CRCL (start FF FF).</summary>
        Public Shared Sub Calc_CRC(ByVal Data As Byte)
            Dim crc As UInt16 = (CUShort(CRCH) << 8) Or CRCL
            crc = crc Xor Data
            For i As Integer = 0 To 7
                If (crc And 1) <> 0 Then
                    crc = (crc >> 1) Xor &HA001US
                Else
                    crc = crc >> 1
                End If
            Next
            CRCH = crc >> 8
            CRCL = crc And &HFF
        End Sub

        Public Shared Function BitByteN(ByVal D As UInt16, ByVal N As Integer) As Boolean
            Return ((D >> N) And 1) = 1
        End Function

        ''' <summary>
        ''' Sets a page's list to its stored index. An index outside the list is reported, and the
        ''' page's other controls still load.
        ''' </summary>
        Public Shared Sub SetComboIndex(ByVal Combo As ComboBox, ByVal Index As Integer)
            Try
                Combo.SelectedIndex = Index
            Catch ex As Exception
                MsgBox(ex.Message & vbCr & "Error:" & Combo.FindForm().Name & ".ReadValue", MsgBoxStyle.Critical)
            End Try
        End Sub

        Public Shared Sub debugPrint(ByVal msg As String, Optional ByVal exceptionFlag As Boolean = False)
            Debug.Print(msg)
        End Sub

        Public Shared Sub debugConnectionPrint(ByVal msg As String, Optional ByVal exceptionFlag As Boolean = False)
            Debug.Print(msg)
        End Sub

    End Class

    ''' <summary>The logo bitmap of the module: 8 pages of 132 columns, a byte a column.</summary>
    Public Class PicDefine
        Public Shared PicData(7, 131) As UInt32
        Public Shared Property userPagePic As Image
            Get
                Return Common.userPagePic
            End Get
            Set(ByVal value As Image)
                Common.userPagePic = value
            End Set
        End Property
    End Class

    Public Class SharedFun
        Public Shared Function BitUshortN(ByVal D As UShort, ByVal N As Byte) As Boolean
            Return Common.BitByteN(D, N)
        End Function
    End Class

End Namespace

Namespace NorleNix
    ''' <summary>The name some pages import for SmartGen.Common.</summary>
    Public Class Common
        Inherits SmartGen.Common
    End Class

    Public Class SharedFun
        Inherits SmartGen.SharedFun
    End Class
End Namespace
