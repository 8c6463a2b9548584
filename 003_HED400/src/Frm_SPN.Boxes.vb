' Loads one page of ten SPN entries into Frm_SPN and manages how their boxes are edited. Each of
' the ten slots has a group box, a numeric box and two name boxes. The numeric box is filled from
' two ConfigList values joined by CU16ToUInt32. The name boxes are filled from Config_string
' fields. tabInit picks the page from Define_HED300.SensorIndex, and Linguister sets the captions
' of the name labels. The numeric boxes share one KeyPress filter. The first and second name boxes
' each share their own LostFocus, MouseClick and TextChanged handlers: these show a grey
' placeholder from Common_HED300.Info when a box is blank, clear it on click, and pass any other
' text to ChkTxtMaxByte with a limit of 20.
Imports NorleNix

Partial Class Frm_SPN
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Fills the ten slots for the page chosen by Define_HED300.SensorIndex. Slot n of page p shows
    ''' SPN 10*(p-1)+n, and base = 32*(SPN-1). The SPN's number is built from ConfigList entry
    ''' base+1 as the high half and entry base as the low half. Its two names come from the matching
    ''' Config_string fields.
    ''' </summary>
    Private Sub tabInit()
        ' Only the values 1 to 5 have a Case. Any other SensorIndex matches nothing, so every
        ' group box and text box keeps whatever text it already had.
        Select Case (Define_HED300.SensorIndex)
            Case 1
                GroupBox1.Text = "SPN 1"
                GroupBox2.Text = "SPN 2"
                GroupBox3.Text = "SPN 3"
                GroupBox4.Text = "SPN 4"
                GroupBox5.Text = "SPN 5"
                GroupBox6.Text = "SPN 6"
                GroupBox7.Text = "SPN 7"
                GroupBox8.Text = "SPN 8"
                GroupBox9.Text = "SPN 9"
                GroupBox10.Text = "SPN 10"

                ' Slot 1 uses TextBox1 for the number, TextBox8 for the first name and TextBox2
                ' for the second name. Later slots use number, first name and second name in
                ' falling order, from TextBox5, 4, 3 through to TextBox30, 29, 28. The handlers
                ' below are wired to these same groups, so moving a box to another role also means
                ' changing its Handles clauses.
                TextBox1.Text = CU16ToUInt32(BigConfig_3500.ConfigList(1).IndataValue, BigConfig_3500.ConfigList(0).IndataValue)
                ' Assigning Text here raises TextChanged, so each loaded name goes through
                ' ChkTxtMaxByte. A name that loads empty stays empty and uncoloured until the box
                ' loses focus or spndDefaultTxt is run on it.
                TextBox8.Text = Config_string.SPN1中文字符串
                TextBox2.Text = Config_string.SPN1其他字符串

                ' Each SPN takes 32 ConfigList entries. SPN 2 starts at 32, so its high word is
                ' entry 33 and its low word is entry 32.
                TextBox5.Text = CU16ToUInt32(BigConfig_3500.ConfigList(33).IndataValue, BigConfig_3500.ConfigList(32).IndataValue)
                TextBox4.Text = Config_string.SPN2中文字符串
                TextBox3.Text = Config_string.SPN2其他字符串

                TextBox9.Text = CU16ToUInt32(BigConfig_3500.ConfigList(65).IndataValue, BigConfig_3500.ConfigList(64).IndataValue)
                TextBox7.Text = Config_string.SPN3中文字符串
                TextBox6.Text = Config_string.SPN3其他字符串

                TextBox12.Text = CU16ToUInt32(BigConfig_3500.ConfigList(97).IndataValue, BigConfig_3500.ConfigList(96).IndataValue)
                TextBox11.Text = Config_string.SPN4中文字符串
                TextBox10.Text = Config_string.SPN4其他字符串

                TextBox15.Text = CU16ToUInt32(BigConfig_3500.ConfigList(129).IndataValue, BigConfig_3500.ConfigList(128).IndataValue)
                TextBox14.Text = Config_string.SPN5中文字符串
                TextBox13.Text = Config_string.SPN5其他字符串

                TextBox18.Text = CU16ToUInt32(BigConfig_3500.ConfigList(161).IndataValue, BigConfig_3500.ConfigList(160).IndataValue)
                TextBox17.Text = Config_string.SPN6中文字符串
                TextBox16.Text = Config_string.SPN6其他字符串


                TextBox21.Text = CU16ToUInt32(BigConfig_3500.ConfigList(193).IndataValue, BigConfig_3500.ConfigList(192).IndataValue)
                TextBox20.Text = Config_string.SPN7中文字符串
                TextBox19.Text = Config_string.SPN7其他字符串

                TextBox24.Text = CU16ToUInt32(BigConfig_3500.ConfigList(225).IndataValue, BigConfig_3500.ConfigList(224).IndataValue)
                TextBox23.Text = Config_string.SPN8中文字符串
                TextBox22.Text = Config_string.SPN8其他字符串

                TextBox27.Text = CU16ToUInt32(BigConfig_3500.ConfigList(257).IndataValue, BigConfig_3500.ConfigList(256).IndataValue)
                TextBox26.Text = Config_string.SPN9中文字符串
                TextBox25.Text = Config_string.SPN9其他字符串

                TextBox30.Text = CU16ToUInt32(BigConfig_3500.ConfigList(289).IndataValue, BigConfig_3500.ConfigList(288).IndataValue)
                TextBox29.Text = Config_string.SPN10中文字符串
                TextBox28.Text = Config_string.SPN10其他字符串


            ' Page 2 starts 320 entries in (10 SPNs times 32). SPN 11 has base 10*32 = 320 and is
            ' read from entries 321 and 320.
            Case 2
                GroupBox1.Text = "SPN 11"
                GroupBox2.Text = "SPN 12"
                GroupBox3.Text = "SPN 13"
                GroupBox4.Text = "SPN 14"
                GroupBox5.Text = "SPN 15"
                GroupBox6.Text = "SPN 16"
                GroupBox7.Text = "SPN 17"
                GroupBox8.Text = "SPN 18"
                GroupBox9.Text = "SPN 19"
                GroupBox10.Text = "SPN 20"


                TextBox1.Text = CU16ToUInt32(BigConfig_3500.ConfigList(321).IndataValue, BigConfig_3500.ConfigList(320).IndataValue)
                TextBox8.Text = Config_string.SPN11中文字符串
                TextBox2.Text = Config_string.SPN11其他字符串

                TextBox5.Text = CU16ToUInt32(BigConfig_3500.ConfigList(353).IndataValue, BigConfig_3500.ConfigList(352).IndataValue)
                TextBox4.Text = Config_string.SPN12中文字符串
                TextBox3.Text = Config_string.SPN12其他字符串

                TextBox9.Text = CU16ToUInt32(BigConfig_3500.ConfigList(385).IndataValue, BigConfig_3500.ConfigList(384).IndataValue)
                TextBox7.Text = Config_string.SPN13中文字符串
                TextBox6.Text = Config_string.SPN13其他字符串

                TextBox12.Text = CU16ToUInt32(BigConfig_3500.ConfigList(417).IndataValue, BigConfig_3500.ConfigList(416).IndataValue)
                TextBox11.Text = Config_string.SPN14中文字符串
                TextBox10.Text = Config_string.SPN14其他字符串

                TextBox15.Text = CU16ToUInt32(BigConfig_3500.ConfigList(449).IndataValue, BigConfig_3500.ConfigList(448).IndataValue)
                TextBox14.Text = Config_string.SPN15中文字符串
                TextBox13.Text = Config_string.SPN15其他字符串

                TextBox18.Text = CU16ToUInt32(BigConfig_3500.ConfigList(481).IndataValue, BigConfig_3500.ConfigList(480).IndataValue)
                TextBox17.Text = Config_string.SPN16中文字符串
                TextBox16.Text = Config_string.SPN16其他字符串


                TextBox21.Text = CU16ToUInt32(BigConfig_3500.ConfigList(513).IndataValue, BigConfig_3500.ConfigList(512).IndataValue)
                TextBox20.Text = Config_string.SPN17中文字符串
                TextBox19.Text = Config_string.SPN17其他字符串

                TextBox24.Text = CU16ToUInt32(BigConfig_3500.ConfigList(545).IndataValue, BigConfig_3500.ConfigList(544).IndataValue)
                TextBox23.Text = Config_string.SPN18中文字符串
                TextBox22.Text = Config_string.SPN18其他字符串

                TextBox27.Text = CU16ToUInt32(BigConfig_3500.ConfigList(577).IndataValue, BigConfig_3500.ConfigList(576).IndataValue)
                TextBox26.Text = Config_string.SPN19中文字符串
                TextBox25.Text = Config_string.SPN19其他字符串

                TextBox30.Text = CU16ToUInt32(BigConfig_3500.ConfigList(609).IndataValue, BigConfig_3500.ConfigList(608).IndataValue)
                TextBox29.Text = Config_string.SPN20中文字符串
                TextBox28.Text = Config_string.SPN20其他字符串


            Case 3
                GroupBox1.Text = "SPN 21"
                GroupBox2.Text = "SPN 22"
                GroupBox3.Text = "SPN 23"
                GroupBox4.Text = "SPN 24"
                GroupBox5.Text = "SPN 25"
                GroupBox6.Text = "SPN 26"
                GroupBox7.Text = "SPN 27"
                GroupBox8.Text = "SPN 28"
                GroupBox9.Text = "SPN 29"
                GroupBox10.Text = "SPN 30"


                TextBox1.Text = CU16ToUInt32(BigConfig_3500.ConfigList(641).IndataValue, BigConfig_3500.ConfigList(640).IndataValue)
                TextBox8.Text = Config_string.SPN21中文字符串
                TextBox2.Text = Config_string.SPN21其他字符串

                TextBox5.Text = CU16ToUInt32(BigConfig_3500.ConfigList(673).IndataValue, BigConfig_3500.ConfigList(672).IndataValue)
                TextBox4.Text = Config_string.SPN22中文字符串
                TextBox3.Text = Config_string.SPN22其他字符串

                TextBox9.Text = CU16ToUInt32(BigConfig_3500.ConfigList(705).IndataValue, BigConfig_3500.ConfigList(704).IndataValue)
                TextBox7.Text = Config_string.SPN23中文字符串
                TextBox6.Text = Config_string.SPN23其他字符串

                TextBox12.Text = CU16ToUInt32(BigConfig_3500.ConfigList(737).IndataValue, BigConfig_3500.ConfigList(736).IndataValue)
                TextBox11.Text = Config_string.SPN24中文字符串
                TextBox10.Text = Config_string.SPN24其他字符串

                TextBox15.Text = CU16ToUInt32(BigConfig_3500.ConfigList(769).IndataValue, BigConfig_3500.ConfigList(768).IndataValue)
                TextBox14.Text = Config_string.SPN25中文字符串
                TextBox13.Text = Config_string.SPN25其他字符串

                TextBox18.Text = CU16ToUInt32(BigConfig_3500.ConfigList(801).IndataValue, BigConfig_3500.ConfigList(800).IndataValue)
                TextBox17.Text = Config_string.SPN26中文字符串
                TextBox16.Text = Config_string.SPN26其他字符串


                TextBox21.Text = CU16ToUInt32(BigConfig_3500.ConfigList(833).IndataValue, BigConfig_3500.ConfigList(832).IndataValue)
                TextBox20.Text = Config_string.SPN27中文字符串
                TextBox19.Text = Config_string.SPN27其他字符串

                TextBox24.Text = CU16ToUInt32(BigConfig_3500.ConfigList(865).IndataValue, BigConfig_3500.ConfigList(864).IndataValue)
                TextBox23.Text = Config_string.SPN28中文字符串
                TextBox22.Text = Config_string.SPN28其他字符串

                TextBox27.Text = CU16ToUInt32(BigConfig_3500.ConfigList(897).IndataValue, BigConfig_3500.ConfigList(896).IndataValue)
                TextBox26.Text = Config_string.SPN29中文字符串
                TextBox25.Text = Config_string.SPN29其他字符串

                TextBox30.Text = CU16ToUInt32(BigConfig_3500.ConfigList(929).IndataValue, BigConfig_3500.ConfigList(928).IndataValue)
                TextBox29.Text = Config_string.SPN30中文字符串
                TextBox28.Text = Config_string.SPN30其他字符串
            ' Page 4 starts at entry 960. For example, SPN 33 has base 32*32 = 1024 and is read
            ' from entries 1025 and 1024.
            Case 4
                GroupBox1.Text = "SPN 31"
                GroupBox2.Text = "SPN 32"
                GroupBox3.Text = "SPN 33"
                GroupBox4.Text = "SPN 34"
                GroupBox5.Text = "SPN 35"
                GroupBox6.Text = "SPN 36"
                GroupBox7.Text = "SPN 37"
                GroupBox8.Text = "SPN 38"
                GroupBox9.Text = "SPN 39"
                GroupBox10.Text = "SPN 40"


                TextBox1.Text = CU16ToUInt32(BigConfig_3500.ConfigList(961).IndataValue, BigConfig_3500.ConfigList(960).IndataValue)
                TextBox8.Text = Config_string.SPN31中文字符串
                TextBox2.Text = Config_string.SPN31其他字符串

                TextBox5.Text = CU16ToUInt32(BigConfig_3500.ConfigList(993).IndataValue, BigConfig_3500.ConfigList(992).IndataValue)
                TextBox4.Text = Config_string.SPN32中文字符串
                TextBox3.Text = Config_string.SPN32其他字符串

                TextBox9.Text = CU16ToUInt32(BigConfig_3500.ConfigList(1025).IndataValue, BigConfig_3500.ConfigList(1024).IndataValue)
                TextBox7.Text = Config_string.SPN33中文字符串
                TextBox6.Text = Config_string.SPN33其他字符串

                TextBox12.Text = CU16ToUInt32(BigConfig_3500.ConfigList(1057).IndataValue, BigConfig_3500.ConfigList(1056).IndataValue)
                TextBox11.Text = Config_string.SPN34中文字符串
                TextBox10.Text = Config_string.SPN34其他字符串

                TextBox15.Text = CU16ToUInt32(BigConfig_3500.ConfigList(1089).IndataValue, BigConfig_3500.ConfigList(1088).IndataValue)
                TextBox14.Text = Config_string.SPN35中文字符串
                TextBox13.Text = Config_string.SPN35其他字符串

                TextBox18.Text = CU16ToUInt32(BigConfig_3500.ConfigList(1121).IndataValue, BigConfig_3500.ConfigList(1120).IndataValue)
                TextBox17.Text = Config_string.SPN36中文字符串
                TextBox16.Text = Config_string.SPN36其他字符串


                TextBox21.Text = CU16ToUInt32(BigConfig_3500.ConfigList(1153).IndataValue, BigConfig_3500.ConfigList(1152).IndataValue)
                TextBox20.Text = Config_string.SPN37中文字符串
                TextBox19.Text = Config_string.SPN37其他字符串

                TextBox24.Text = CU16ToUInt32(BigConfig_3500.ConfigList(1185).IndataValue, BigConfig_3500.ConfigList(1184).IndataValue)
                TextBox23.Text = Config_string.SPN38中文字符串
                TextBox22.Text = Config_string.SPN38其他字符串

                TextBox27.Text = CU16ToUInt32(BigConfig_3500.ConfigList(1217).IndataValue, BigConfig_3500.ConfigList(1216).IndataValue)
                TextBox26.Text = Config_string.SPN39中文字符串
                TextBox25.Text = Config_string.SPN39其他字符串

                TextBox30.Text = CU16ToUInt32(BigConfig_3500.ConfigList(1249).IndataValue, BigConfig_3500.ConfigList(1248).IndataValue)
                TextBox29.Text = Config_string.SPN40中文字符串
                TextBox28.Text = Config_string.SPN40其他字符串
            ' The last page ends with SPN 50, which reads entries 1569 and 1568. ConfigList must
            ' therefore hold at least 1570 entries when SensorIndex is 5.
            Case 5
                GroupBox1.Text = "SPN 41"
                GroupBox2.Text = "SPN 42"
                GroupBox3.Text = "SPN 43"
                GroupBox4.Text = "SPN 44"
                GroupBox5.Text = "SPN 45"
                GroupBox6.Text = "SPN 46"
                GroupBox7.Text = "SPN 47"
                GroupBox8.Text = "SPN 48"
                GroupBox9.Text = "SPN 49"
                GroupBox10.Text = "SPN 50"


                TextBox1.Text = CU16ToUInt32(BigConfig_3500.ConfigList(1281).IndataValue, BigConfig_3500.ConfigList(1280).IndataValue)
                TextBox8.Text = Config_string.SPN41中文字符串
                TextBox2.Text = Config_string.SPN41其他字符串

                TextBox5.Text = CU16ToUInt32(BigConfig_3500.ConfigList(1313).IndataValue, BigConfig_3500.ConfigList(1312).IndataValue)
                TextBox4.Text = Config_string.SPN42中文字符串
                TextBox3.Text = Config_string.SPN42其他字符串

                TextBox9.Text = CU16ToUInt32(BigConfig_3500.ConfigList(1345).IndataValue, BigConfig_3500.ConfigList(1344).IndataValue)
                TextBox7.Text = Config_string.SPN43中文字符串
                TextBox6.Text = Config_string.SPN43其他字符串

                TextBox12.Text = CU16ToUInt32(BigConfig_3500.ConfigList(1377).IndataValue, BigConfig_3500.ConfigList(1376).IndataValue)
                TextBox11.Text = Config_string.SPN44中文字符串
                TextBox10.Text = Config_string.SPN44其他字符串

                TextBox15.Text = CU16ToUInt32(BigConfig_3500.ConfigList(1409).IndataValue, BigConfig_3500.ConfigList(1408).IndataValue)
                TextBox14.Text = Config_string.SPN45中文字符串
                TextBox13.Text = Config_string.SPN45其他字符串

                TextBox18.Text = CU16ToUInt32(BigConfig_3500.ConfigList(1441).IndataValue, BigConfig_3500.ConfigList(1440).IndataValue)
                TextBox17.Text = Config_string.SPN46中文字符串
                TextBox16.Text = Config_string.SPN46其他字符串


                TextBox21.Text = CU16ToUInt32(BigConfig_3500.ConfigList(1473).IndataValue, BigConfig_3500.ConfigList(1472).IndataValue)
                TextBox20.Text = Config_string.SPN47中文字符串
                TextBox19.Text = Config_string.SPN47其他字符串

                TextBox24.Text = CU16ToUInt32(BigConfig_3500.ConfigList(1505).IndataValue, BigConfig_3500.ConfigList(1504).IndataValue)
                TextBox23.Text = Config_string.SPN48中文字符串
                TextBox22.Text = Config_string.SPN48其他字符串

                TextBox27.Text = CU16ToUInt32(BigConfig_3500.ConfigList(1537).IndataValue, BigConfig_3500.ConfigList(1536).IndataValue)
                TextBox26.Text = Config_string.SPN49中文字符串
                TextBox25.Text = Config_string.SPN49其他字符串

                TextBox30.Text = CU16ToUInt32(BigConfig_3500.ConfigList(1569).IndataValue, BigConfig_3500.ConfigList(1568).IndataValue)
                TextBox29.Text = Config_string.SPN50中文字符串
                TextBox28.Text = Config_string.SPN50其他字符串
        End Select
    End Sub

    ''' <summary>
    ''' Sets the captions of the two labels beside each slot's name boxes (the pairs Label2/3, 5/4,
    ''' 8/7 and so on up to 29/28) according to Common.Language. In each pair, the first label sits
    ''' by the first-name box and the second by the second-name box.
    ''' </summary>
    Private Sub Linguister()
        ' Both named languages, Chinese and Other, write the same Chinese captions. Only a
        ' language value other than those two falls through to the English captions.
        If Common.Language = Common._Language.Chinese Then
            Label2.Text = "中文"
            Label3.Text = "其他"

            Label5.Text = "中文"
            Label4.Text = "其他"

            Label8.Text = "中文"
            Label7.Text = "其他"

            Label11.Text = "中文"
            Label10.Text = "其他"

            Label14.Text = "中文"
            Label13.Text = "其他"

            Label17.Text = "中文"
            Label16.Text = "其他"

            Label20.Text = "中文"
            Label19.Text = "其他"

            Label23.Text = "中文"
            Label22.Text = "其他"

            Label26.Text = "中文"
            Label25.Text = "其他"

            Label29.Text = "中文"
            Label28.Text = "其他"

        ElseIf Common.Language = Common._Language.Other Then


            ' These captions are identical to the Chinese branch, so selecting Other does not
            ' change what the labels show.
            Label2.Text = "中文"
            Label3.Text = "其他"

            Label5.Text = "中文"
            Label4.Text = "其他"

            Label8.Text = "中文"
            Label7.Text = "其他"

            Label11.Text = "中文"
            Label10.Text = "其他"

            Label14.Text = "中文"
            Label13.Text = "其他"

            Label17.Text = "中文"
            Label16.Text = "其他"

            Label20.Text = "中文"
            Label19.Text = "其他"

            Label23.Text = "中文"
            Label22.Text = "其他"

            Label26.Text = "中文"
            Label25.Text = "其他"

            Label29.Text = "中文"
            Label28.Text = "其他"

        Else
            ' Any other value of Common.Language gets the English captions "Chinese" and "Other".
            Label2.Text = "Chinese"
            Label3.Text = "Other"

            Label5.Text = "Chinese"
            Label4.Text = "Other"

            Label8.Text = "Chinese"
            Label7.Text = "Other"

            Label11.Text = "Chinese"
            Label10.Text = "Other"

            Label14.Text = "Chinese"
            Label13.Text = "Other"

            Label17.Text = "Chinese"
            Label16.Text = "Other"

            Label20.Text = "Chinese"
            Label19.Text = "Other"

            Label23.Text = "Chinese"
            Label22.Text = "Other"

            Label26.Text = "Chinese"
            Label25.Text = "Other"

            Label29.Text = "Chinese"
            Label28.Text = "Other"
        End If
    End Sub

    Private Sub CheckBox4_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub
    ''' <summary>
    ''' Joins two 16-bit halves into one 32-bit value, with H16 in the upper half and L16 in the
    ''' lower half. For example, H16 = 1 and L16 = 2 give 65536 + 2 = 65538. The largest result is
    ''' 65535*65536 + 65535 = 4294967295, the UInt32 maximum, so it cannot overflow. Because it is
    ''' Shared, it needs no form instance.
    ''' </summary>
    Public Shared Function CU16ToUInt32(ByVal H16 As UInt16, ByVal L16 As UInt16) As UInt32
        ' H16 is widened to UInt32 before the shift because VB masks a UInt16 shift count to 4
        ' bits, so shifting a UInt16 by 16 would shift by 0. After the shift the low 16 bits are
        ' zero, so adding L16 fills them without any carry.
        Return (CUInt(H16) << 16) + L16
    End Function



    ''' <summary>
    ''' Filters keystrokes for the ten numeric boxes, one per slot. Setting Handled drops the
    ''' character before it reaches the box.
    ''' </summary>
    Private Sub TextBox1_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles TextBox1.KeyPress, TextBox30.KeyPress, TextBox27.KeyPress, TextBox24.KeyPress, TextBox21.KeyPress, TextBox18.KeyPress, TextBox15.KeyPress, TextBox12.KeyPress, TextBox9.KeyPress, TextBox5.KeyPress
        ' And binds tighter than Or. A key is rejected when it is neither in charSet nor
        ' backspace, or when it is '%' or an apostrophe, so those two are blocked even if charSet
        ' contains them. And and Or do not short-circuit, so every operand is evaluated.
        If charSet.IndexOf(e.KeyChar) = -1 And e.KeyChar <> vbBack Or e.KeyChar = "%"c Or e.KeyChar = "'"c Then
            e.Handled = True
        End If
    End Sub
    ''' <summary>
    ''' Brings a slot's first and second name boxes into their display state. A box that is empty or
    ''' only spaces gets the placeholder for its position in grey RGB 124,124,124 (Info index 1 for
    ''' the first name, 2 for the second). Any other box is drawn black. The handlers below use the
    ''' same indexes, which is what lets them recognise the placeholder text.
    ''' </summary>
    Private Sub spndDefaultTxt(ByVal box1 As TextBox, ByVal box2 As TextBox)

        If Len(Trim(box1.Text)) = 0 Then
            box1.Text = Common_HED300.Info(ParaSet_HED300.info_Text.输入SPN名称, 1)
            box1.ForeColor = Color.FromArgb(124, 124, 124)
        Else
            box1.ForeColor = Color.Black
        End If

        If Len(Trim(box2.Text)) = 0 Then
            box2.Text = Common_HED300.Info(ParaSet_HED300.info_Text.输入SPN名称, 2)
            box2.ForeColor = Color.FromArgb(124, 124, 124)
        Else
            box2.ForeColor = Color.Black
        End If

    End Sub
    ''' <summary>
    ''' Runs when a first-name box loses focus. If the box is empty or only spaces, it gets the grey
    ''' index-1 placeholder. Non-blank text keeps its current colour, because this handler never
    ''' sets black. Writing the placeholder raises TextChanged, which skips ChkTxtMaxByte because
    ''' the text then equals the placeholder.
    ''' </summary>
    Private Sub TextBox1_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextBox8.LostFocus, TextBox29.LostFocus, TextBox26.LostFocus, TextBox23.LostFocus, TextBox20.LostFocus, TextBox17.LostFocus, TextBox14.LostFocus, TextBox11.LostFocus, TextBox7.LostFocus, TextBox4.LostFocus
        Dim TB As TextBox
        ' sender is assigned to a TextBox without an explicit cast. The Handles clause lists only
        ' TextBoxes, so the conversion always succeeds.
        TB = sender
        If Len(Trim(TB.Text)) = 0 Then
            TB.Text = Common_HED300.Info(ParaSet_HED300.info_Text.输入SPN名称, 1)
            TB.ForeColor = Color.FromArgb(124, 124, 124)
        End If

    End Sub
    ''' <summary>
    ''' Does the same for the second-name boxes, using placeholder index 2, so each column keeps its
    ''' own placeholder text.
    ''' </summary>
    Private Sub TextBox2_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextBox2.LostFocus, TextBox28.LostFocus, TextBox25.LostFocus, TextBox22.LostFocus, TextBox19.LostFocus, TextBox16.LostFocus, TextBox13.LostFocus, TextBox10.LostFocus, TextBox6.LostFocus, TextBox3.LostFocus
        Dim TB As TextBox
        TB = sender
        If Len(Trim(TB.Text)) = 0 Then
            TB.Text = Common_HED300.Info(ParaSet_HED300.info_Text.输入SPN名称, 2)
            TB.ForeColor = Color.FromArgb(124, 124, 124)
        End If

    End Sub
    ''' <summary>
    ''' When a first-name box is clicked while showing the index-1 placeholder, clears it and
    ''' switches the colour to black for typing. The test is an exact text match, so a name typed to
    ''' equal the placeholder is also cleared on click. Clearing raises TextChanged with empty text,
    ''' which then goes to ChkTxtMaxByte.
    ''' </summary>
    Private Sub TextBox1_MouseClick(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles TextBox8.MouseClick, TextBox29.MouseClick, TextBox26.MouseClick, TextBox23.MouseClick, TextBox20.MouseClick, TextBox17.MouseClick, TextBox14.MouseClick, TextBox11.MouseClick, TextBox7.MouseClick, TextBox4.MouseClick
        Dim TB As TextBox
        TB = sender
        If TB.Text = Common_HED300.Info(ParaSet_HED300.info_Text.输入SPN名称, 1) Then
            TB.Text = ""
            TB.ForeColor = Color.Black
        End If
    End Sub
    ''' <summary>
    ''' Does the same for the second-name boxes. It compares against index 2, so a first-name
    ''' placeholder in this column would not be cleared.
    ''' </summary>
    Private Sub TextBox2_MouseClick(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles TextBox2.MouseClick, TextBox28.MouseClick, TextBox25.MouseClick, TextBox22.MouseClick, TextBox19.MouseClick, TextBox16.MouseClick, TextBox13.MouseClick, TextBox10.MouseClick, TextBox6.MouseClick, TextBox3.MouseClick
        Dim TB As TextBox
        TB = sender
        If TB.Text = Common_HED300.Info(ParaSet_HED300.info_Text.输入SPN名称, 2) Then
            TB.Text = ""
            TB.ForeColor = Color.Black
        End If
    End Sub


    ''' <summary>
    ''' Passes every first-name text except the placeholder to ChkTxtMaxByte with 20. The
    ''' placeholder is exempt, so the text written by LostFocus is never checked against that limit.
    ''' Assignments made by tabInit also arrive here.
    ''' </summary>
    Private Sub TextBox1_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox8.TextChanged, TextBox29.TextChanged, TextBox26.TextChanged, TextBox23.TextChanged, TextBox20.TextChanged, TextBox17.TextChanged, TextBox14.TextChanged, TextBox11.TextChanged, TextBox7.TextChanged, TextBox4.TextChanged
        Dim TB As TextBox
        TB = sender
        If TB.Text <> Common_HED300.Info(ParaSet_HED300.info_Text.输入SPN名称, 1) Then
            ChkTxtMaxByte(CType(TB, TextBox), 20)
        End If
    End Sub

    ''' <summary>
    ''' Applies the same limit of 20 to the second-name boxes, exempting only the index-2
    ''' placeholder.
    ''' </summary>
    Private Sub TextBox2_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox2.TextChanged, TextBox28.TextChanged, TextBox25.TextChanged, TextBox22.TextChanged, TextBox19.TextChanged, TextBox16.TextChanged, TextBox13.TextChanged, TextBox10.TextChanged, TextBox6.TextChanged, TextBox3.TextChanged
        Dim TB As TextBox
        TB = sender
        If TB.Text <> Common_HED300.Info(ParaSet_HED300.info_Text.输入SPN名称, 2) Then
            ChkTxtMaxByte(CType(TB, TextBox), 20)
        End If
    End Sub

End Class
