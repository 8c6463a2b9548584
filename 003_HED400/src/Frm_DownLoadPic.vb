' Lets the user pick a start-up screen picture, preview it, save it as BMP or clear it, and on OK
' turns it into 480x272 pixel data for the controller. The shared Define_HED300.isLoadPicture flag
' and SmartGen.Common.userPagePic carry the accepted picture between openings of the form. Load
' redisplays that picture, Button9 clears both, and Button4 sets both after filling PicData and
' ListPicDataStr, then raises ComCmd.WritePicture. Linguister sets the captions and the file
' filter from Language before the form is shown.
Imports SmartGen.Common
Imports HED400.ParaSet_HED300.info_Text
Imports Common_HED300.Common_HED300
Imports Define_HED300
Imports Define_HED300.Information
Public Class Frm_DownLoadPic
    Dim isLoad As Boolean = False

    ''' <summary>
    ''' When True, RGB2Gray swaps its output so gray levels above the threshold become 0 and the
    ''' rest become 255; when False, levels above the threshold become 255.
    ''' </summary>
    Dim BlankorWhite As Boolean = False
    Private Sub Frm_DownLoadPic_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Linguister()
        ' A picture accepted earlier through OK is shown again from shared state; otherwise the
        ' form and the shared picture state are reset to empty, the same as Button9 does.
        If Define_HED300.isLoadPicture Then
            Me.PictureBox1.Image = SmartGen.Common.userPagePic
        Else
            PictureBox1.Image = Nothing
            Button2.Enabled = False
            Label1.Text = ""
            SmartGen.Common.userPagePic = Nothing
            Define_HED300.isLoadPicture = False
        End If


        isLoad = True
    End Sub
    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click

        ' Any failure from the dialog or from decoding the file shows a message. Label1 is set
        ' before decoding, so a bad file leaves its name shown beside the previous picture.
        Try
            If Me.OpenFileDialog1.ShowDialog() = DialogResult.OK Then
                Label1.Text = OpenFileDialog1.FileName
                PictureBox1.Image = New Bitmap(OpenFileDialog1.FileName)
                Button2.Enabled = True
            End If
        Catch ex As Exception
            MsgBox(Info(打开文件时出错, 0UI), MsgBoxStyle.Exclamation, Info(提示, 0UI))
            Exit Sub
        End Try
    End Sub

    '''''''''''''''
    '''             24位转256色灰阶
    ''' <param name="srcBitmap"></param>
    ''' <param name="value">阈值</param>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Public Function RGB2Gray(ByVal srcBitmap As Bitmap, ByVal value As Integer, ByVal BorW As Boolean) As Bitmap
        '定义目标位图大小
        Dim rect As Rectangle = New Rectangle(0, 0, 480, 272)
        '将目标位图加载到位图数据
        Dim srcBmData As System.Drawing.Imaging.BitmapData = srcBitmap.LockBits(rect, System.Drawing.Imaging.ImageLockMode.ReadWrite, System.Drawing.Imaging.PixelFormat.Format24bppRgb)
        '创建256色位图
        Dim dstBitmap As New Bitmap(480, 272, System.Drawing.Imaging.PixelFormat.Format8bppIndexed)
        '将256色位图设置为灰色
        Dim palette As System.Drawing.Imaging.ColorPalette = dstBitmap.Palette
        ' Palette index equals gray level, so writing byte n into the 8-bit data shows gray
        ' (n,n,n).
        For i As Integer = 0 To 255
            palette.Entries(i) = Color.FromArgb(i, i, i)
        Next
        dstBitmap.Palette = palette
        '将256色位图加载到位图数据中
        Dim dstBmData As System.Drawing.Imaging.BitmapData = dstBitmap.LockBits(rect, _
         System.Drawing.Imaging.ImageLockMode.ReadWrite, System.Drawing.Imaging.PixelFormat.Format8bppIndexed)
        Dim srcStart As IntPtr = srcBmData.Scan0
        Dim dstStart As IntPtr = dstBmData.Scan0
        '获取源位图和目标位图的数据长度
        Dim srcLengthTmp As Integer = srcBmData.Stride * 272
        '声明源位图数组
        Dim srcData(srcLengthTmp) As Byte
        Dim dstLengthTmp As Integer = dstBmData.Stride * 272
        '声明目标位图数组
        Dim dstData(dstLengthTmp) As Byte
        '将像素值拷回数组
        System.Runtime.InteropServices.Marshal.Copy(srcStart, srcData, 0, srcLengthTmp)
        System.Runtime.InteropServices.Marshal.Copy(dstStart, dstData, 0, dstLengthTmp)
        Dim R, G, B, Bit8 As Integer
        ' Each source pixel takes 3 bytes and each target pixel 1 byte. At width 480 the strides
        ' are 1440 and 480, both multiples of 4, so rows have no padding and i*3 and i address the
        ' same pixel. srcBitmap must be at least 480x272, or LockBits throws.
        For i As Integer = 0 To 480 * 272 - 1
            R = srcData(i * 3)
            G = srcData(i * 3 + 1)
            B = srcData(i * 3 + 2)
            ' The / operator gives a Double, which is rounded when stored in an Integer, e.g.
            ' 10+20+31=61, 61/3=20.33, stored as 20.
            Bit8 = (R + G + B) / 3
            dstData(i) = Bit8
        Next
        ' Reduces to pure black and white: with value 128, a gray of 200 becomes 255 and a gray of
        ' 100 becomes 0, and the result is reversed when BlankorWhite is True.
        For i As Integer = 0 To dstData.Length - 1
            If dstData(i) > value Then
                If Not BlankorWhite Then
                    dstData(i) = 255
                Else
                    dstData(i) = 0
                End If
            Else
                If Not BlankorWhite Then
                    dstData(i) = 0
                Else
                    dstData(i) = 255
                End If
            End If
        Next
        '将计算后的数组
        System.Runtime.InteropServices.Marshal.Copy(dstData, 0, dstStart, dstLengthTmp)
        '将位图解锁
        srcBitmap.UnlockBits(srcBmData)
        '将目标位图解锁
        dstBitmap.UnlockBits(dstBmData)
        '返回值为灰度化后的位图
        Return dstBitmap
    End Function
    '24bit转16bit
    Public Function RGB888ToRGB565(ByVal r As Integer, ByVal g As Integer, ByVal b As Integer) As UInt16
        Dim RGB565 As Integer = 0
        ' Keeps the top 5, 6 and 5 bits of r, g and b at bits 11-15, 5-10 and 0-4. For example,
        ' r=255, g=128, b=64 gives 31<<11 + 32<<5 + 8 = 63488+1024+8 = 64520.
        RGB565 = (r >> 3 << 11) + (g >> 2 << 5) + (b >> 3)
        Return CType(RGB565, UInt16)
    End Function
    Private Sub Button4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button4.Click
        If Not (PictureBox1.Image Is Nothing) Then
            ' The image is stretched to exactly 480x272, ignoring aspect ratio, and cloned as
            ' 16-bit RGB565, so GetPixel returns colors already reduced to 5/6/5 bits.
            Dim bmp As Bitmap = New Bitmap(PictureBox1.Image, 480, 272)
            Dim bmpclone As Bitmap
            Dim r As Rectangle = New Rectangle(0, 0, 480, 272)
            bmpclone = bmp.Clone(r, System.Drawing.Imaging.PixelFormat.Format16bppRgb565)
            Dim c As Color
            For it As Integer = 0 To 271
                For jt As Integer = 0 To 479
                    c = bmpclone.GetPixel(jt, it)
                    ' PicData is indexed (row, column), that is (y, x).
                    PicData(it, jt) = RGB888ToRGB565(c.R, c.G, c.B)
                Next
            Next

            Dim temdataclr As Color
            userPagePic = PictureBox1.Image
            Define_HED300.isLoadPicture = True

            ' Rebuilt on each OK as 130560 entries (480x272) in row order, each holding R<<16 +
            ' G<<8 + B. For example, R=248, G=128, B=64 gives 16252928+32768+64 = 16285760.
            ListPicDataStr.Clear()
            For ii As Integer = 0 To 271
                For jj As Integer = 0 To 479
                    temdataclr = bmpclone.GetPixel(jj, ii)
                    ListPicDataStr.Add((CType((CInt(temdataclr.R) << 16), UInteger)) + CType((CInt(temdataclr.G) << 8), UInteger) + temdataclr.B)
                Next
            Next
            ' The picture goes to the controller with the next configuration write.
            ComCmd.WritePicture = True
        End If
        ' OK is returned even when no picture is loaded, and the shared picture state is then left
        ' as it was.
        Me.DialogResult = DialogResult.OK
        Me.Close()
    End Sub

    Private Sub Button5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button5.Click
        Me.Close()
    End Sub

    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        'Save BMP file
        If PictureBox1.Image Is Nothing Then Exit Sub
        Dim saveFileDialog1 As New SaveFileDialog()
        saveFileDialog1.Filter = "bmp files (*.bmp)|"
        saveFileDialog1.RestoreDirectory = True
        If saveFileDialog1.ShowDialog() = DialogResult.OK Then
            ' ".bmp" is appended to the chosen name, so "logo" is saved as "logo.bmp". The
            ' previewed image is saved at its own size, not as the 480x272 conversion.
            PictureBox1.Image.Save(saveFileDialog1.FileName + ".bmp", System.Drawing.Imaging.ImageFormat.Bmp)
        End If
    End Sub


    Public Sub Linguister()
        ' Only Simplified and Traditional Chinese are matched; every other Language gets English
        ' text.
        If Language = SmartGen.Common._Language.SimpChinese Then
            OpenFileDialog1.Filter = "图像文件(*.BMP;*.JPG;*.GIF;*.PNG;*.ICO;*.JPEG)|*.BMP;*.JPG; *.GIF;*.PNG;*.ICO;*.JPEG|所有文件(*.*)|*.*"
            Me.Text = "开机界面图片"
            Button1.Text = "选择图片"
            Button9.Text = "清空图片"
            Button2.Text = "保存液晶图片"
            Button4.Text = "确定"
            Button5.Text = "取消"

        ElseIf Language = SmartGen.Common._Language.TradChinese Then
            OpenFileDialog1.Filter = "圖像文件(*.BMP;*.JPG;*.GIF;*.PNG;*.ICO;*.JPEG)|*.BMP;*.JPG; *.GIF;*.PNG;*.ICO;*.JPEG|所有文件(*.*)|*.*"
            Me.Text = "開機界面圖片"
            Button1.Text = "選擇圖片"
            Button9.Text = "清空圖片"
            Button2.Text = "保存液晶圖片"
            Button4.Text = "確定"
            Button5.Text = "取消"
        Else
            OpenFileDialog1.Filter = "Picture(*.BMP;*.JPG;*.GIF;*.PNG;*.ICO;*.JPEG)|*.BMP;*.JPG; *.GIF;*.PNG;*.ICO;*.JPEG|All File(*.*)|*.*"
            Me.Text = "Set Start Interface Picture"
            Button1.Text = "Select Picture"
            Button9.Text = "Clear Picture"
            Button2.Text = "Save Picture"
            Button4.Text = "Ok"
            Button5.Text = "Cancel"
        End If

    End Sub
    ''' <summary>
    ''' Clears the preview and the shared picture state; PicData and ListPicDataStr are not touched
    ''' here.
    ''' </summary>
    Private Sub Button9_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button9.Click
        PictureBox1.Image = Nothing
        Button2.Enabled = False
        Label1.Text = ""
        SmartGen.Common.userPagePic = Nothing
        Define_HED300.isLoadPicture = False
    End Sub


End Class
