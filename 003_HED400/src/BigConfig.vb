Imports SmartGen.Common

''' <summary>
''' A block of consecutive configuration registers of the controller, one Config per register.
''' IndataValue is what the pages edit, ModValue what the controller holds.
''' </summary>
Public Class BigConfig
    Public Property Name As String
    Public Property ConfigList As New List(Of Config)

    Public Sub New(ByVal initValues() As UInt16, ByVal address As UInt16, ByVal count As Integer, ByVal name As String)
        Me.Name = name
        For i As Integer = 0 To count - 1
            Dim c As New Config
            c.Name = name & "_" & i
            c.Address = address + i
            c.InitValue = initValues(i)
            c.IndataValue = initValues(i)
            ConfigList.Add(c)
        Next
    End Sub

    ''' <summary>
    ''' Takes IndataValue from the element of the .hgm file named like the block, one child a
    ''' register in order; a file without that element leaves the block as it is.
    ''' </summary>
    Public Sub LoadFrom(ByVal xmlDoc As Xml.XmlDocument)
        Dim i As Integer = 0
        Dim EquipNode As Xml.XmlNode = xmlDoc.SelectSingleNode("//" & Name)
        If EquipNode Is Nothing Then Exit Sub
        For Each EquipChildNode As Xml.XmlNode In EquipNode.ChildNodes
            ' Extra child elements beyond the list are ignored. If there are fewer children, the
            ' remaining entries keep their current values.
            If i >= ConfigList.Count Then Exit For
            ' A child without a Value attribute throws, and the exception reaches LoadFile's
            ' Catch, so the load fails.
            ConfigList(i).IndataValue = Val(EquipChildNode.Attributes("Value").Value)
            i = i + 1
        Next
    End Sub

    ''' <summary>Reads the block into IndataValue (count -1: the whole block).</summary>
    Public Function ReadConfig(Optional ByVal count As Integer = -1) As Boolean
        Return Read(count, False)
    End Function

    ''' <summary>Reads the block into ModValue (count -1: the whole block).</summary>
    Public Function ReadModValue(Optional ByVal count As Integer = -1) As Boolean
        Return Read(count, True)
    End Function

    Private Function Read(ByVal count As Integer, ByVal toModValue As Boolean) As Boolean
        If count < 0 Or count > ConfigList.Count Then count = ConfigList.Count
        If count = 0 Then Return True
        If Not Common_HED300.ReadWriteData(ModAddr, 3, ConfigList(0).Address, count) Then Return False
        For i As Integer = 0 To count - 1
            If toModValue Then
                ConfigList(i).ModValue = Define_HED300.InData(i)
            Else
                ConfigList(i).IndataValue = Define_HED300.InData(i)
            End If
        Next
        Return True
    End Function

    ''' <summary>
    ''' Writes, with function 6, each register whose IndataValue differs from ModValue, and moves
    ''' the progress bar from progressStart over progressSpan.
    ''' </summary>
    Public Function WriteConfig(ByVal progressStart As Integer, ByVal progressSpan As Integer, Optional ByVal count As Integer = -1) As Boolean
        If count < 0 Or count > ConfigList.Count Then count = ConfigList.Count
        For i As Integer = 0 To count - 1
            Dim c As Config = ConfigList(i)
            If c.IndataValue <> c.ModValue Then
                If Not Common_HED300.ReadWriteData(ModAddr, 6, c.Address, c.IndataValue) Then Return False
                c.ModValue = c.IndataValue
            End If
            ProgressBar.Value = Math.Min(100, progressStart + progressSpan * (i + 1) \ count)
        Next
        Return True
    End Function
End Class
