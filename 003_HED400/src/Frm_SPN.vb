Imports System.Math
Imports SmartGen.DM3_20113500.Class_3500

Partial Public Class Frm_SPN
    Inherits System.Windows.Forms.Form

#Region " 发布设置 "

    ''' <summary>
    ''' 写设置值。
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub WriteValue()
        ' Saves the ten rows shown on screen into the entries picked by Define_HED300.SensorIndex.
        ' Page p covers entries 10 * (p - 1) + 1 to 10 * p. The same thirty boxes serve every
        ' page, so SensorIndex has to name the page whose values are on screen when this runs.
        ' Otherwise the boxes are written over the entries of a different page. A SensorIndex
        ' outside 1 to 5 matches no case, so nothing is written.
        Select Case Define_HED300.SensorIndex
            ' The five cases differ only in entry numbers, ConfigList indices, string slot numbers
            ' and Config_string property names. The boxes, the Val conversion and the prompt check
            ' are the same in each case. A change to how any row is read has to be repeated in all
            ' five cases, or pages will save the same box in different ways.
            Case 1
                ' Each fault code is split across two ConfigList slots, high word first here. Val
                ' reads only the leading number in the text, and gives 0 when there is none, so
                ' both words are then 0. For example, 100000 gives a high word of 1 (100000 >> 16)
                ' and a low word of 34464 (100000 - 65536).
                Define_HED300.BigConfig_3500.ConfigList(1).IndataValue = Val(TextBox1.Text) >> 16
                ' Only the low word is masked to 0 to 65535. The high word keeps every bit above
                ' bit 15. A code of 4294967296 or more therefore gives a high word above 65535
                ' (4294967296 >> 16 = 65536). Because the shift keeps the sign, a negative code
                ' gives a negative high word.
                Define_HED300.BigConfig_3500.ConfigList(0).IndataValue = Val(TextBox1.Text) And 65535
                ' If the box still holds exactly the prompt text returned by Common_HED300.Info
                ' for 输入显示内容, an empty string is stored, so the prompt is never kept as a fault
                ' text. The match is exact: any change to the prompt is kept as entered text. The
                ' other-language line below uses the same rule.
                Define_HED300.Config_string.SPN1中文字符串 = IIf(TextBox8.Text = Common_HED300.Info(ParaSet_HED300.info_Text.输入显示内容, 0), "", TextBox8.Text)
                ' Info is called again for each text box, so each case makes twenty Info calls,
                ' and the result is used only in the equality test. IIf returns Object, so the
                ' chosen value is converted back to String when it is stored in Config_string.
                Define_HED300.Config_string.SPN1其他字符串 = IIf(TextBox2.Text = Common_HED300.Info(ParaSet_HED300.info_Text.输入显示内容, 0), "", TextBox2.Text)

                ' Entries are 32 slots apart. Entry n keeps its low word at (n - 1) * 32 and its
                ' high word one slot above. For example, entry 2 uses 32 and 33, and entry 50 uses
                ' 1568 and 1569. Any row added or moved has to keep this stride and the
                ' low-before-high order.
                Define_HED300.BigConfig_3500.ConfigList(33).IndataValue = Val(TextBox5.Text) >> 16
                ' Before the shift or the mask, the Double from Val is converted to Long, and a
                ' value ending in exactly .5 goes to the nearest even whole number. For example,
                ' "2.5" stores low word 2 and "3.5" stores 4. "70000.4" becomes 70000, which
                ' splits into high word 1 and low word 4464 (70000 - 65536).
                Define_HED300.BigConfig_3500.ConfigList(32).IndataValue = Val(TextBox5.Text) And 65535
                ' A box cleared to empty text does not match the prompt, so the empty text itself
                ' is stored. Clearing a box and leaving the prompt in it both end as an empty
                ' stored string.
                Define_HED300.Config_string.SPN2中文字符串 = IIf(TextBox4.Text = Common_HED300.Info(ParaSet_HED300.info_Text.输入显示内容, 0), "", TextBox4.Text)
                ' The texts go only to Config_string. This method puts no text into ConfigList, so
                ' an entry's pair of ConfigList slots holds only its numeric code.
                Define_HED300.Config_string.SPN2其他字符串 = IIf(TextBox3.Text = Common_HED300.Info(ParaSet_HED300.info_Text.输入显示内容, 0), "", TextBox3.Text)

                ' Box numbers follow no single pattern. For code, Chinese text and other text, the
                ' first three rows use boxes (1, 8, 2), (5, 4, 3) and (9, 7, 6). From the fourth
                ' row on, row k uses 3k, 3k - 1 and 3k - 2. A swapped box saves one row's value
                ' under another entry, so check the triple when editing any row.
                Define_HED300.BigConfig_3500.ConfigList(65).IndataValue = Val(TextBox9.Text) >> 16
                ' Val skips spaces anywhere in the text, so "1 000" reads as 1000 and is stored as
                ' high word 0 and low word 1000. A comma does not count as a digit for Val, so
                ' "1,000" reads as 1.
                Define_HED300.BigConfig_3500.ConfigList(64).IndataValue = Val(TextBox9.Text) And 65535
                Define_HED300.Config_string.SPN3中文字符串 = IIf(TextBox7.Text = Common_HED300.Info(ParaSet_HED300.info_Text.输入显示内容, 0), "", TextBox7.Text)
                Define_HED300.Config_string.SPN3其他字符串 = IIf(TextBox6.Text = Common_HED300.Info(ParaSet_HED300.info_Text.输入显示内容, 0), "", TextBox6.Text)

                ' Row 4 is the first row on the 3k rule. With k = 4, the code comes from TextBox12
                ' and the texts from TextBox11 and TextBox10, and the entry's low word sits at 3 *
                ' 32 = 96.
                Define_HED300.BigConfig_3500.ConfigList(97).IndataValue = Val(TextBox12.Text) >> 16
                Define_HED300.BigConfig_3500.ConfigList(96).IndataValue = Val(TextBox12.Text) And 65535
                Define_HED300.Config_string.SPN4中文字符串 = IIf(TextBox11.Text = Common_HED300.Info(ParaSet_HED300.info_Text.输入显示内容, 0), "", TextBox11.Text)
                Define_HED300.Config_string.SPN4其他字符串 = IIf(TextBox10.Text = Common_HED300.Info(ParaSet_HED300.info_Text.输入显示内容, 0), "", TextBox10.Text)

                ' Val also reads the &H prefix, so "&H10" is stored as high word 0 and low word
                ' 16. A code typed that way is saved as its numeric value, not as the text typed.
                Define_HED300.BigConfig_3500.ConfigList(129).IndataValue = Val(TextBox15.Text) >> 16
                Define_HED300.BigConfig_3500.ConfigList(128).IndataValue = Val(TextBox15.Text) And 65535
                Define_HED300.Config_string.SPN5中文字符串 = IIf(TextBox14.Text = Common_HED300.Info(ParaSet_HED300.info_Text.输入显示内容, 0), "", TextBox14.Text)
                Define_HED300.Config_string.SPN5其他字符串 = IIf(TextBox13.Text = Common_HED300.Info(ParaSet_HED300.info_Text.输入显示内容, 0), "", TextBox13.Text)

                ' With k = 6 the boxes are 18, 17 and 16, and the low word sits at 5 * 32 = 160.
                ' The high word is at the low index plus one, never at the next entry's base.
                Define_HED300.BigConfig_3500.ConfigList(161).IndataValue = Val(TextBox18.Text) >> 16
                Define_HED300.BigConfig_3500.ConfigList(160).IndataValue = Val(TextBox18.Text) And 65535
                Define_HED300.Config_string.SPN6中文字符串 = IIf(TextBox17.Text = Common_HED300.Info(ParaSet_HED300.info_Text.输入显示内容, 0), "", TextBox17.Text)
                Define_HED300.Config_string.SPN6其他字符串 = IIf(TextBox16.Text = Common_HED300.Info(ParaSet_HED300.info_Text.输入显示内容, 0), "", TextBox16.Text)

                ' Val reads exponent notation, so "2E5" becomes 200000. That gives high word 3
                ' (200000 >> 16) and low word 3392 (200000 - 196608), the same as typing the full
                ' number.
                Define_HED300.BigConfig_3500.ConfigList(193).IndataValue = Val(TextBox21.Text) >> 16
                Define_HED300.BigConfig_3500.ConfigList(192).IndataValue = Val(TextBox21.Text) And 65535
                Define_HED300.Config_string.SPN7中文字符串 = IIf(TextBox20.Text = Common_HED300.Info(ParaSet_HED300.info_Text.输入显示内容, 0), "", TextBox20.Text)
                Define_HED300.Config_string.SPN7其他字符串 = IIf(TextBox19.Text = Common_HED300.Info(ParaSet_HED300.info_Text.输入显示内容, 0), "", TextBox19.Text)

                ' The split changes at 65535. That code gives high word 0 and low word 65535,
                ' while 65536 gives high word 1 and low word 0.
                Define_HED300.BigConfig_3500.ConfigList(225).IndataValue = Val(TextBox24.Text) >> 16
                Define_HED300.BigConfig_3500.ConfigList(224).IndataValue = Val(TextBox24.Text) And 65535
                Define_HED300.Config_string.SPN8中文字符串 = IIf(TextBox23.Text = Common_HED300.Info(ParaSet_HED300.info_Text.输入显示内容, 0), "", TextBox23.Text)
                Define_HED300.Config_string.SPN8其他字符串 = IIf(TextBox22.Text = Common_HED300.Info(ParaSet_HED300.info_Text.输入显示内容, 0), "", TextBox22.Text)

                ' A negative code is masked to a positive low word. For example, -1 gives low word
                ' 65535 and high word -1, and -65536 gives low word 0 and high word -1.
                Define_HED300.BigConfig_3500.ConfigList(257).IndataValue = Val(TextBox27.Text) >> 16
                Define_HED300.BigConfig_3500.ConfigList(256).IndataValue = Val(TextBox27.Text) And 65535
                Define_HED300.Config_string.SPN9中文字符串 = IIf(TextBox26.Text = Common_HED300.Info(ParaSet_HED300.info_Text.输入显示内容, 0), "", TextBox26.Text)
                Define_HED300.Config_string.SPN9其他字符串 = IIf(TextBox25.Text = Common_HED300.Info(ParaSet_HED300.info_Text.输入显示内容, 0), "", TextBox25.Text)

                ' Row 10 ends the page. With k = 10 the boxes are 30, 29 and 28, and the low word
                ' sits at 9 * 32 = 288, so 289 is the highest ConfigList index this case writes.
                Define_HED300.BigConfig_3500.ConfigList(289).IndataValue = Val(TextBox30.Text) >> 16
                Define_HED300.BigConfig_3500.ConfigList(288).IndataValue = Val(TextBox30.Text) And 65535
                Define_HED300.Config_string.SPN10中文字符串 = IIf(TextBox29.Text = Common_HED300.Info(ParaSet_HED300.info_Text.输入显示内容, 0), "", TextBox29.Text)
                Define_HED300.Config_string.SPN10其他字符串 = IIf(TextBox28.Text = Common_HED300.Info(ParaSet_HED300.info_Text.输入显示内容, 0), "", TextBox28.Text)

                ' String slots are numbered two per entry across all five pages. Entry n uses slot
                ' 2n - 1 for its Chinese box and slot 2n for its other-language box, so page 1
                ' covers slots 1 to 20. The order of the calls follows that numbering, not the box
                ' numbers. WriteStrValue is given the box itself, not the string chosen by the
                ' checks above.
                WriteStrValue(TextBox8, 1)
                WriteStrValue(TextBox2, 2)
                WriteStrValue(TextBox4, 3)
                WriteStrValue(TextBox3, 4)
                WriteStrValue(TextBox7, 5)
                WriteStrValue(TextBox6, 6)
                WriteStrValue(TextBox11, 7)
                WriteStrValue(TextBox10, 8)
                WriteStrValue(TextBox14, 9)
                WriteStrValue(TextBox13, 10)
                WriteStrValue(TextBox17, 11)
                WriteStrValue(TextBox16, 12)
                WriteStrValue(TextBox20, 13)
                WriteStrValue(TextBox19, 14)
                WriteStrValue(TextBox23, 15)
                WriteStrValue(TextBox22, 16)
                WriteStrValue(TextBox26, 17)
                WriteStrValue(TextBox25, 18)
                WriteStrValue(TextBox29, 19)
                ' Each of the twenty text boxes is passed exactly once per case, always with its
                ' Chinese partner just before it. The ten code boxes, TextBox1 and the other
                ' multiples of three plus TextBox5 and TextBox9, are never passed to
                ' WriteStrValue.
                WriteStrValue(TextBox28, 20)
            ' Case 2 repeats Case 1 row for row. Every ConfigList index is raised by 320 (ten
            ' entries times 32) and every string slot by 20, so entry 11 reads TextBox1, TextBox8
            ' and TextBox2 just as entry 1 does.
            Case 2
                ' Page 2 holds entries 11 to 20. Its first low word sits at (11 - 1) * 32 = 320,
                ' and each later row adds 32.
                Define_HED300.BigConfig_3500.ConfigList(321).IndataValue = Val(TextBox1.Text) >> 16
                Define_HED300.BigConfig_3500.ConfigList(320).IndataValue = Val(TextBox1.Text) And 65535
                Define_HED300.Config_string.SPN11中文字符串 = IIf(TextBox8.Text = Common_HED300.Info(ParaSet_HED300.info_Text.输入显示内容, 0), "", TextBox8.Text)
                Define_HED300.Config_string.SPN11其他字符串 = IIf(TextBox2.Text = Common_HED300.Info(ParaSet_HED300.info_Text.输入显示内容, 0), "", TextBox2.Text)

                Define_HED300.BigConfig_3500.ConfigList(353).IndataValue = Val(TextBox5.Text) >> 16
                ' Entry 12 keeps its low word at 11 * 32 = 352. The row stores whatever the box
                ' holds, so a box left empty writes 0 into both words and replaces the value the
                ' entry held before.
                Define_HED300.BigConfig_3500.ConfigList(352).IndataValue = Val(TextBox5.Text) And 65535
                Define_HED300.Config_string.SPN12中文字符串 = IIf(TextBox4.Text = Common_HED300.Info(ParaSet_HED300.info_Text.输入显示内容, 0), "", TextBox4.Text)
                Define_HED300.Config_string.SPN12其他字符串 = IIf(TextBox3.Text = Common_HED300.Info(ParaSet_HED300.info_Text.输入显示内容, 0), "", TextBox3.Text)

                Define_HED300.BigConfig_3500.ConfigList(385).IndataValue = Val(TextBox9.Text) >> 16
                ' Entry 13 uses 12 * 32 = 384 and 385. Between two entries' pairs lie 30 slots,
                ' here 386 to 415, that this method never writes.
                Define_HED300.BigConfig_3500.ConfigList(384).IndataValue = Val(TextBox9.Text) And 65535
                Define_HED300.Config_string.SPN13中文字符串 = IIf(TextBox7.Text = Common_HED300.Info(ParaSet_HED300.info_Text.输入显示内容, 0), "", TextBox7.Text)
                Define_HED300.Config_string.SPN13其他字符串 = IIf(TextBox6.Text = Common_HED300.Info(ParaSet_HED300.info_Text.输入显示内容, 0), "", TextBox6.Text)

                Define_HED300.BigConfig_3500.ConfigList(417).IndataValue = Val(TextBox12.Text) >> 16
                Define_HED300.BigConfig_3500.ConfigList(416).IndataValue = Val(TextBox12.Text) And 65535
                Define_HED300.Config_string.SPN14中文字符串 = IIf(TextBox11.Text = Common_HED300.Info(ParaSet_HED300.info_Text.输入显示内容, 0), "", TextBox11.Text)
                Define_HED300.Config_string.SPN14其他字符串 = IIf(TextBox10.Text = Common_HED300.Info(ParaSet_HED300.info_Text.输入显示内容, 0), "", TextBox10.Text)

                Define_HED300.BigConfig_3500.ConfigList(449).IndataValue = Val(TextBox15.Text) >> 16
                Define_HED300.BigConfig_3500.ConfigList(448).IndataValue = Val(TextBox15.Text) And 65535
                Define_HED300.Config_string.SPN15中文字符串 = IIf(TextBox14.Text = Common_HED300.Info(ParaSet_HED300.info_Text.输入显示内容, 0), "", TextBox14.Text)
                Define_HED300.Config_string.SPN15其他字符串 = IIf(TextBox13.Text = Common_HED300.Info(ParaSet_HED300.info_Text.输入显示内容, 0), "", TextBox13.Text)

                Define_HED300.BigConfig_3500.ConfigList(481).IndataValue = Val(TextBox18.Text) >> 16
                ' Entry 16 sits at 15 * 32 = 480. A code typed with trailing letters, such as
                ' "520x", keeps only 520, which fits in the low word, so the high word is 0.
                Define_HED300.BigConfig_3500.ConfigList(480).IndataValue = Val(TextBox18.Text) And 65535
                Define_HED300.Config_string.SPN16中文字符串 = IIf(TextBox17.Text = Common_HED300.Info(ParaSet_HED300.info_Text.输入显示内容, 0), "", TextBox17.Text)
                Define_HED300.Config_string.SPN16其他字符串 = IIf(TextBox16.Text = Common_HED300.Info(ParaSet_HED300.info_Text.输入显示内容, 0), "", TextBox16.Text)

                Define_HED300.BigConfig_3500.ConfigList(513).IndataValue = Val(TextBox21.Text) >> 16
                ' Entry 17 sits at 16 * 32 = 512. A small negative fraction such as "-0.5" rounds
                ' to the even value 0 before the split, so both words are stored as 0 and not as a
                ' negative high word.
                Define_HED300.BigConfig_3500.ConfigList(512).IndataValue = Val(TextBox21.Text) And 65535
                Define_HED300.Config_string.SPN17中文字符串 = IIf(TextBox20.Text = Common_HED300.Info(ParaSet_HED300.info_Text.输入显示内容, 0), "", TextBox20.Text)
                Define_HED300.Config_string.SPN17其他字符串 = IIf(TextBox19.Text = Common_HED300.Info(ParaSet_HED300.info_Text.输入显示内容, 0), "", TextBox19.Text)

                Define_HED300.BigConfig_3500.ConfigList(545).IndataValue = Val(TextBox24.Text) >> 16
                ' Entry 18 sits at 17 * 32 = 544. A fraction above .5 rounds up before the split,
                ' so "65535.6" becomes 65536 and is stored as high word 1 and low word 0.
                Define_HED300.BigConfig_3500.ConfigList(544).IndataValue = Val(TextBox24.Text) And 65535
                Define_HED300.Config_string.SPN18中文字符串 = IIf(TextBox23.Text = Common_HED300.Info(ParaSet_HED300.info_Text.输入显示内容, 0), "", TextBox23.Text)
                Define_HED300.Config_string.SPN18其他字符串 = IIf(TextBox22.Text = Common_HED300.Info(ParaSet_HED300.info_Text.输入显示内容, 0), "", TextBox22.Text)

                Define_HED300.BigConfig_3500.ConfigList(577).IndataValue = Val(TextBox27.Text) >> 16
                Define_HED300.BigConfig_3500.ConfigList(576).IndataValue = Val(TextBox27.Text) And 65535
                Define_HED300.Config_string.SPN19中文字符串 = IIf(TextBox26.Text = Common_HED300.Info(ParaSet_HED300.info_Text.输入显示内容, 0), "", TextBox26.Text)
                Define_HED300.Config_string.SPN19其他字符串 = IIf(TextBox25.Text = Common_HED300.Info(ParaSet_HED300.info_Text.输入显示内容, 0), "", TextBox25.Text)

                Define_HED300.BigConfig_3500.ConfigList(609).IndataValue = Val(TextBox30.Text) >> 16
                ' Entry 20 closes page 2 with its low word at 19 * 32 = 608 and its high word at
                ' 609. The next page starts at 640, so slots 610 to 639 are not touched here.
                Define_HED300.BigConfig_3500.ConfigList(608).IndataValue = Val(TextBox30.Text) And 65535
                Define_HED300.Config_string.SPN20中文字符串 = IIf(TextBox29.Text = Common_HED300.Info(ParaSet_HED300.info_Text.输入显示内容, 0), "", TextBox29.Text)
                Define_HED300.Config_string.SPN20其他字符串 = IIf(TextBox28.Text = Common_HED300.Info(ParaSet_HED300.info_Text.输入显示内容, 0), "", TextBox28.Text)

                ' Entries 11 to 20 use string slots 21 to 40, starting at 2 * 11 - 1 = 21.
                WriteStrValue(TextBox8, 21)
                WriteStrValue(TextBox2, 22)
                WriteStrValue(TextBox4, 23)
                WriteStrValue(TextBox3, 24)
                WriteStrValue(TextBox7, 25)
                WriteStrValue(TextBox6, 26)
                WriteStrValue(TextBox11, 27)
                WriteStrValue(TextBox10, 28)
                WriteStrValue(TextBox14, 29)
                WriteStrValue(TextBox13, 30)
                WriteStrValue(TextBox17, 31)
                WriteStrValue(TextBox16, 32)
                WriteStrValue(TextBox20, 33)
                WriteStrValue(TextBox19, 34)
                WriteStrValue(TextBox23, 35)
                WriteStrValue(TextBox22, 36)
                WriteStrValue(TextBox26, 37)
                WriteStrValue(TextBox25, 38)
                WriteStrValue(TextBox29, 39)
                ' Slot 40 = 2 * 20 ends page 2, and page 3 begins at slot 41, so the slot ranges
                ' of the pages never overlap.
                WriteStrValue(TextBox28, 40)
            ' Case 3 shifts Case 1 by 640 ConfigList slots (twenty entries times 32) and by 40
            ' string slots. Apart from those numbers and the property names, its rows match Case
            ' 1.
            Case 3
                ' Page 3 holds entries 21 to 30. Its first low word sits at 20 * 32 = 640.
                Define_HED300.BigConfig_3500.ConfigList(641).IndataValue = Val(TextBox1.Text) >> 16
                Define_HED300.BigConfig_3500.ConfigList(640).IndataValue = Val(TextBox1.Text) And 65535
                Define_HED300.Config_string.SPN21中文字符串 = IIf(TextBox8.Text = Common_HED300.Info(ParaSet_HED300.info_Text.输入显示内容, 0), "", TextBox8.Text)
                Define_HED300.Config_string.SPN21其他字符串 = IIf(TextBox2.Text = Common_HED300.Info(ParaSet_HED300.info_Text.输入显示内容, 0), "", TextBox2.Text)

                Define_HED300.BigConfig_3500.ConfigList(673).IndataValue = Val(TextBox5.Text) >> 16
                ' Each row stands alone. For entry 22, at 21 * 32 = 672, an empty code box still
                ' lets its texts be stored, and a prompt left in its text boxes still lets its
                ' code be stored.
                Define_HED300.BigConfig_3500.ConfigList(672).IndataValue = Val(TextBox5.Text) And 65535
                Define_HED300.Config_string.SPN22中文字符串 = IIf(TextBox4.Text = Common_HED300.Info(ParaSet_HED300.info_Text.输入显示内容, 0), "", TextBox4.Text)
                Define_HED300.Config_string.SPN22其他字符串 = IIf(TextBox3.Text = Common_HED300.Info(ParaSet_HED300.info_Text.输入显示内容, 0), "", TextBox3.Text)

                Define_HED300.BigConfig_3500.ConfigList(705).IndataValue = Val(TextBox9.Text) >> 16
                Define_HED300.BigConfig_3500.ConfigList(704).IndataValue = Val(TextBox9.Text) And 65535
                Define_HED300.Config_string.SPN23中文字符串 = IIf(TextBox7.Text = Common_HED300.Info(ParaSet_HED300.info_Text.输入显示内容, 0), "", TextBox7.Text)
                Define_HED300.Config_string.SPN23其他字符串 = IIf(TextBox6.Text = Common_HED300.Info(ParaSet_HED300.info_Text.输入显示内容, 0), "", TextBox6.Text)

                Define_HED300.BigConfig_3500.ConfigList(737).IndataValue = Val(TextBox12.Text) >> 16
                ' Entry 24 sits at 23 * 32 = 736. Val stops at a second decimal point, so "1.2.3"
                ' reads as 1.2 and is stored as low word 1 after rounding.
                Define_HED300.BigConfig_3500.ConfigList(736).IndataValue = Val(TextBox12.Text) And 65535
                Define_HED300.Config_string.SPN24中文字符串 = IIf(TextBox11.Text = Common_HED300.Info(ParaSet_HED300.info_Text.输入显示内容, 0), "", TextBox11.Text)
                Define_HED300.Config_string.SPN24其他字符串 = IIf(TextBox10.Text = Common_HED300.Info(ParaSet_HED300.info_Text.输入显示内容, 0), "", TextBox10.Text)

                Define_HED300.BigConfig_3500.ConfigList(769).IndataValue = Val(TextBox15.Text) >> 16
                Define_HED300.BigConfig_3500.ConfigList(768).IndataValue = Val(TextBox15.Text) And 65535
                Define_HED300.Config_string.SPN25中文字符串 = IIf(TextBox14.Text = Common_HED300.Info(ParaSet_HED300.info_Text.输入显示内容, 0), "", TextBox14.Text)
                Define_HED300.Config_string.SPN25其他字符串 = IIf(TextBox13.Text = Common_HED300.Info(ParaSet_HED300.info_Text.输入显示内容, 0), "", TextBox13.Text)

                Define_HED300.BigConfig_3500.ConfigList(801).IndataValue = Val(TextBox18.Text) >> 16
                Define_HED300.BigConfig_3500.ConfigList(800).IndataValue = Val(TextBox18.Text) And 65535
                Define_HED300.Config_string.SPN26中文字符串 = IIf(TextBox17.Text = Common_HED300.Info(ParaSet_HED300.info_Text.输入显示内容, 0), "", TextBox17.Text)
                Define_HED300.Config_string.SPN26其他字符串 = IIf(TextBox16.Text = Common_HED300.Info(ParaSet_HED300.info_Text.输入显示内容, 0), "", TextBox16.Text)

                Define_HED300.BigConfig_3500.ConfigList(833).IndataValue = Val(TextBox21.Text) >> 16
                Define_HED300.BigConfig_3500.ConfigList(832).IndataValue = Val(TextBox21.Text) And 65535
                Define_HED300.Config_string.SPN27中文字符串 = IIf(TextBox20.Text = Common_HED300.Info(ParaSet_HED300.info_Text.输入显示内容, 0), "", TextBox20.Text)
                Define_HED300.Config_string.SPN27其他字符串 = IIf(TextBox19.Text = Common_HED300.Info(ParaSet_HED300.info_Text.输入显示内容, 0), "", TextBox19.Text)

                Define_HED300.BigConfig_3500.ConfigList(865).IndataValue = Val(TextBox24.Text) >> 16
                Define_HED300.BigConfig_3500.ConfigList(864).IndataValue = Val(TextBox24.Text) And 65535
                Define_HED300.Config_string.SPN28中文字符串 = IIf(TextBox23.Text = Common_HED300.Info(ParaSet_HED300.info_Text.输入显示内容, 0), "", TextBox23.Text)
                Define_HED300.Config_string.SPN28其他字符串 = IIf(TextBox22.Text = Common_HED300.Info(ParaSet_HED300.info_Text.输入显示内容, 0), "", TextBox22.Text)

                Define_HED300.BigConfig_3500.ConfigList(897).IndataValue = Val(TextBox27.Text) >> 16
                Define_HED300.BigConfig_3500.ConfigList(896).IndataValue = Val(TextBox27.Text) And 65535
                Define_HED300.Config_string.SPN29中文字符串 = IIf(TextBox26.Text = Common_HED300.Info(ParaSet_HED300.info_Text.输入显示内容, 0), "", TextBox26.Text)
                Define_HED300.Config_string.SPN29其他字符串 = IIf(TextBox25.Text = Common_HED300.Info(ParaSet_HED300.info_Text.输入显示内容, 0), "", TextBox25.Text)

                Define_HED300.BigConfig_3500.ConfigList(929).IndataValue = Val(TextBox30.Text) >> 16
                ' Entry 30 ends page 3 at 29 * 32 = 928 for its low word and 929 for its high
                ' word.
                Define_HED300.BigConfig_3500.ConfigList(928).IndataValue = Val(TextBox30.Text) And 65535
                Define_HED300.Config_string.SPN30中文字符串 = IIf(TextBox29.Text = Common_HED300.Info(ParaSet_HED300.info_Text.输入显示内容, 0), "", TextBox29.Text)
                Define_HED300.Config_string.SPN30其他字符串 = IIf(TextBox28.Text = Common_HED300.Info(ParaSet_HED300.info_Text.输入显示内容, 0), "", TextBox28.Text)

                ' Entries 21 to 30 use string slots 41 to 60.
                WriteStrValue(TextBox8, 41)
                WriteStrValue(TextBox2, 42)
                WriteStrValue(TextBox4, 43)
                WriteStrValue(TextBox3, 44)
                WriteStrValue(TextBox7, 45)
                WriteStrValue(TextBox6, 46)
                WriteStrValue(TextBox11, 47)
                WriteStrValue(TextBox10, 48)
                WriteStrValue(TextBox14, 49)
                WriteStrValue(TextBox13, 50)
                WriteStrValue(TextBox17, 51)
                WriteStrValue(TextBox16, 52)
                WriteStrValue(TextBox20, 53)
                WriteStrValue(TextBox19, 54)
                WriteStrValue(TextBox23, 55)
                WriteStrValue(TextBox22, 56)
                WriteStrValue(TextBox26, 57)
                WriteStrValue(TextBox25, 58)
                WriteStrValue(TextBox29, 59)
                ' Slot 60 = 2 * 30 closes page 3. Entry 30's Chinese box TextBox29 took slot 59
                ' just before.
                WriteStrValue(TextBox28, 60)
            ' Case 4 shifts Case 1 by 960 ConfigList slots and 60 string slots, so entry 31 starts
            ' at index 960 and slot 61.
            Case 4
                ' Page 4 holds entries 31 to 40. Its first low word sits at 30 * 32 = 960.
                Define_HED300.BigConfig_3500.ConfigList(961).IndataValue = Val(TextBox1.Text) >> 16
                Define_HED300.BigConfig_3500.ConfigList(960).IndataValue = Val(TextBox1.Text) And 65535
                Define_HED300.Config_string.SPN31中文字符串 = IIf(TextBox8.Text = Common_HED300.Info(ParaSet_HED300.info_Text.输入显示内容, 0), "", TextBox8.Text)
                Define_HED300.Config_string.SPN31其他字符串 = IIf(TextBox2.Text = Common_HED300.Info(ParaSet_HED300.info_Text.输入显示内容, 0), "", TextBox2.Text)

                Define_HED300.BigConfig_3500.ConfigList(993).IndataValue = Val(TextBox5.Text) >> 16
                Define_HED300.BigConfig_3500.ConfigList(992).IndataValue = Val(TextBox5.Text) And 65535
                Define_HED300.Config_string.SPN32中文字符串 = IIf(TextBox4.Text = Common_HED300.Info(ParaSet_HED300.info_Text.输入显示内容, 0), "", TextBox4.Text)
                Define_HED300.Config_string.SPN32其他字符串 = IIf(TextBox3.Text = Common_HED300.Info(ParaSet_HED300.info_Text.输入显示内容, 0), "", TextBox3.Text)

                Define_HED300.BigConfig_3500.ConfigList(1025).IndataValue = Val(TextBox9.Text) >> 16
                ' Entry 33 sits at 32 * 32 = 1024, so its pair is 1024 and 1025.
                Define_HED300.BigConfig_3500.ConfigList(1024).IndataValue = Val(TextBox9.Text) And 65535
                Define_HED300.Config_string.SPN33中文字符串 = IIf(TextBox7.Text = Common_HED300.Info(ParaSet_HED300.info_Text.输入显示内容, 0), "", TextBox7.Text)
                Define_HED300.Config_string.SPN33其他字符串 = IIf(TextBox6.Text = Common_HED300.Info(ParaSet_HED300.info_Text.输入显示内容, 0), "", TextBox6.Text)

                Define_HED300.BigConfig_3500.ConfigList(1057).IndataValue = Val(TextBox12.Text) >> 16
                Define_HED300.BigConfig_3500.ConfigList(1056).IndataValue = Val(TextBox12.Text) And 65535
                Define_HED300.Config_string.SPN34中文字符串 = IIf(TextBox11.Text = Common_HED300.Info(ParaSet_HED300.info_Text.输入显示内容, 0), "", TextBox11.Text)
                Define_HED300.Config_string.SPN34其他字符串 = IIf(TextBox10.Text = Common_HED300.Info(ParaSet_HED300.info_Text.输入显示内容, 0), "", TextBox10.Text)

                Define_HED300.BigConfig_3500.ConfigList(1089).IndataValue = Val(TextBox15.Text) >> 16
                Define_HED300.BigConfig_3500.ConfigList(1088).IndataValue = Val(TextBox15.Text) And 65535
                Define_HED300.Config_string.SPN35中文字符串 = IIf(TextBox14.Text = Common_HED300.Info(ParaSet_HED300.info_Text.输入显示内容, 0), "", TextBox14.Text)
                Define_HED300.Config_string.SPN35其他字符串 = IIf(TextBox13.Text = Common_HED300.Info(ParaSet_HED300.info_Text.输入显示内容, 0), "", TextBox13.Text)

                Define_HED300.BigConfig_3500.ConfigList(1121).IndataValue = Val(TextBox18.Text) >> 16
                Define_HED300.BigConfig_3500.ConfigList(1120).IndataValue = Val(TextBox18.Text) And 65535
                Define_HED300.Config_string.SPN36中文字符串 = IIf(TextBox17.Text = Common_HED300.Info(ParaSet_HED300.info_Text.输入显示内容, 0), "", TextBox17.Text)
                Define_HED300.Config_string.SPN36其他字符串 = IIf(TextBox16.Text = Common_HED300.Info(ParaSet_HED300.info_Text.输入显示内容, 0), "", TextBox16.Text)

                Define_HED300.BigConfig_3500.ConfigList(1153).IndataValue = Val(TextBox21.Text) >> 16
                Define_HED300.BigConfig_3500.ConfigList(1152).IndataValue = Val(TextBox21.Text) And 65535
                Define_HED300.Config_string.SPN37中文字符串 = IIf(TextBox20.Text = Common_HED300.Info(ParaSet_HED300.info_Text.输入显示内容, 0), "", TextBox20.Text)
                Define_HED300.Config_string.SPN37其他字符串 = IIf(TextBox19.Text = Common_HED300.Info(ParaSet_HED300.info_Text.输入显示内容, 0), "", TextBox19.Text)

                Define_HED300.BigConfig_3500.ConfigList(1185).IndataValue = Val(TextBox24.Text) >> 16
                Define_HED300.BigConfig_3500.ConfigList(1184).IndataValue = Val(TextBox24.Text) And 65535
                Define_HED300.Config_string.SPN38中文字符串 = IIf(TextBox23.Text = Common_HED300.Info(ParaSet_HED300.info_Text.输入显示内容, 0), "", TextBox23.Text)
                Define_HED300.Config_string.SPN38其他字符串 = IIf(TextBox22.Text = Common_HED300.Info(ParaSet_HED300.info_Text.输入显示内容, 0), "", TextBox22.Text)

                Define_HED300.BigConfig_3500.ConfigList(1217).IndataValue = Val(TextBox27.Text) >> 16
                Define_HED300.BigConfig_3500.ConfigList(1216).IndataValue = Val(TextBox27.Text) And 65535
                Define_HED300.Config_string.SPN39中文字符串 = IIf(TextBox26.Text = Common_HED300.Info(ParaSet_HED300.info_Text.输入显示内容, 0), "", TextBox26.Text)
                Define_HED300.Config_string.SPN39其他字符串 = IIf(TextBox25.Text = Common_HED300.Info(ParaSet_HED300.info_Text.输入显示内容, 0), "", TextBox25.Text)

                Define_HED300.BigConfig_3500.ConfigList(1249).IndataValue = Val(TextBox30.Text) >> 16
                ' Entry 40 ends page 4 with its low word at 39 * 32 = 1248 and its high word at
                ' 1249.
                Define_HED300.BigConfig_3500.ConfigList(1248).IndataValue = Val(TextBox30.Text) And 65535
                Define_HED300.Config_string.SPN40中文字符串 = IIf(TextBox29.Text = Common_HED300.Info(ParaSet_HED300.info_Text.输入显示内容, 0), "", TextBox29.Text)
                Define_HED300.Config_string.SPN40其他字符串 = IIf(TextBox28.Text = Common_HED300.Info(ParaSet_HED300.info_Text.输入显示内容, 0), "", TextBox28.Text)

                ' Entries 31 to 40 use string slots 61 to 80.
                WriteStrValue(TextBox8, 61)
                WriteStrValue(TextBox2, 62)
                WriteStrValue(TextBox4, 63)
                WriteStrValue(TextBox3, 64)
                WriteStrValue(TextBox7, 65)
                WriteStrValue(TextBox6, 66)
                WriteStrValue(TextBox11, 67)
                WriteStrValue(TextBox10, 68)
                WriteStrValue(TextBox14, 69)
                WriteStrValue(TextBox13, 70)
                WriteStrValue(TextBox17, 71)
                WriteStrValue(TextBox16, 72)
                WriteStrValue(TextBox20, 73)
                WriteStrValue(TextBox19, 74)
                WriteStrValue(TextBox23, 75)
                WriteStrValue(TextBox22, 76)
                WriteStrValue(TextBox26, 77)
                WriteStrValue(TextBox25, 78)
                WriteStrValue(TextBox29, 79)
                ' Slot 80 = 2 * 40 closes page 4, and TextBox28 is the other-language box of its
                ' last row.
                WriteStrValue(TextBox28, 80)
            ' Case 5 shifts Case 1 by 1280 ConfigList slots and 80 string slots, and it is the
            ' last page this method knows.
            Case 5
                ' Page 5 holds entries 41 to 50. Its first low word sits at 40 * 32 = 1280, and
                ' the last entry's high word is at 1569, the highest ConfigList index written
                ' here.
                Define_HED300.BigConfig_3500.ConfigList(1281).IndataValue = Val(TextBox1.Text) >> 16
                Define_HED300.BigConfig_3500.ConfigList(1280).IndataValue = Val(TextBox1.Text) And 65535
                Define_HED300.Config_string.SPN41中文字符串 = IIf(TextBox8.Text = Common_HED300.Info(ParaSet_HED300.info_Text.输入显示内容, 0), "", TextBox8.Text)
                Define_HED300.Config_string.SPN41其他字符串 = IIf(TextBox2.Text = Common_HED300.Info(ParaSet_HED300.info_Text.输入显示内容, 0), "", TextBox2.Text)

                Define_HED300.BigConfig_3500.ConfigList(1313).IndataValue = Val(TextBox5.Text) >> 16
                Define_HED300.BigConfig_3500.ConfigList(1312).IndataValue = Val(TextBox5.Text) And 65535
                Define_HED300.Config_string.SPN42中文字符串 = IIf(TextBox4.Text = Common_HED300.Info(ParaSet_HED300.info_Text.输入显示内容, 0), "", TextBox4.Text)
                Define_HED300.Config_string.SPN42其他字符串 = IIf(TextBox3.Text = Common_HED300.Info(ParaSet_HED300.info_Text.输入显示内容, 0), "", TextBox3.Text)

                Define_HED300.BigConfig_3500.ConfigList(1345).IndataValue = Val(TextBox9.Text) >> 16
                ' Entry 43 keeps its low word at 42 * 32 = 1344 and its high word at 1345,
                ' following the same stride as page 1's entry 3 at 64 and 65.
                Define_HED300.BigConfig_3500.ConfigList(1344).IndataValue = Val(TextBox9.Text) And 65535
                Define_HED300.Config_string.SPN43中文字符串 = IIf(TextBox7.Text = Common_HED300.Info(ParaSet_HED300.info_Text.输入显示内容, 0), "", TextBox7.Text)
                Define_HED300.Config_string.SPN43其他字符串 = IIf(TextBox6.Text = Common_HED300.Info(ParaSet_HED300.info_Text.输入显示内容, 0), "", TextBox6.Text)

                Define_HED300.BigConfig_3500.ConfigList(1377).IndataValue = Val(TextBox12.Text) >> 16
                Define_HED300.BigConfig_3500.ConfigList(1376).IndataValue = Val(TextBox12.Text) And 65535
                Define_HED300.Config_string.SPN44中文字符串 = IIf(TextBox11.Text = Common_HED300.Info(ParaSet_HED300.info_Text.输入显示内容, 0), "", TextBox11.Text)
                Define_HED300.Config_string.SPN44其他字符串 = IIf(TextBox10.Text = Common_HED300.Info(ParaSet_HED300.info_Text.输入显示内容, 0), "", TextBox10.Text)

                Define_HED300.BigConfig_3500.ConfigList(1409).IndataValue = Val(TextBox15.Text) >> 16
                Define_HED300.BigConfig_3500.ConfigList(1408).IndataValue = Val(TextBox15.Text) And 65535
                Define_HED300.Config_string.SPN45中文字符串 = IIf(TextBox14.Text = Common_HED300.Info(ParaSet_HED300.info_Text.输入显示内容, 0), "", TextBox14.Text)
                Define_HED300.Config_string.SPN45其他字符串 = IIf(TextBox13.Text = Common_HED300.Info(ParaSet_HED300.info_Text.输入显示内容, 0), "", TextBox13.Text)

                Define_HED300.BigConfig_3500.ConfigList(1441).IndataValue = Val(TextBox18.Text) >> 16
                Define_HED300.BigConfig_3500.ConfigList(1440).IndataValue = Val(TextBox18.Text) And 65535
                Define_HED300.Config_string.SPN46中文字符串 = IIf(TextBox17.Text = Common_HED300.Info(ParaSet_HED300.info_Text.输入显示内容, 0), "", TextBox17.Text)
                Define_HED300.Config_string.SPN46其他字符串 = IIf(TextBox16.Text = Common_HED300.Info(ParaSet_HED300.info_Text.输入显示内容, 0), "", TextBox16.Text)

                Define_HED300.BigConfig_3500.ConfigList(1473).IndataValue = Val(TextBox21.Text) >> 16
                Define_HED300.BigConfig_3500.ConfigList(1472).IndataValue = Val(TextBox21.Text) And 65535
                Define_HED300.Config_string.SPN47中文字符串 = IIf(TextBox20.Text = Common_HED300.Info(ParaSet_HED300.info_Text.输入显示内容, 0), "", TextBox20.Text)
                Define_HED300.Config_string.SPN47其他字符串 = IIf(TextBox19.Text = Common_HED300.Info(ParaSet_HED300.info_Text.输入显示内容, 0), "", TextBox19.Text)

                Define_HED300.BigConfig_3500.ConfigList(1505).IndataValue = Val(TextBox24.Text) >> 16
                Define_HED300.BigConfig_3500.ConfigList(1504).IndataValue = Val(TextBox24.Text) And 65535
                Define_HED300.Config_string.SPN48中文字符串 = IIf(TextBox23.Text = Common_HED300.Info(ParaSet_HED300.info_Text.输入显示内容, 0), "", TextBox23.Text)
                Define_HED300.Config_string.SPN48其他字符串 = IIf(TextBox22.Text = Common_HED300.Info(ParaSet_HED300.info_Text.输入显示内容, 0), "", TextBox22.Text)

                Define_HED300.BigConfig_3500.ConfigList(1537).IndataValue = Val(TextBox27.Text) >> 16
                Define_HED300.BigConfig_3500.ConfigList(1536).IndataValue = Val(TextBox27.Text) And 65535
                Define_HED300.Config_string.SPN49中文字符串 = IIf(TextBox26.Text = Common_HED300.Info(ParaSet_HED300.info_Text.输入显示内容, 0), "", TextBox26.Text)
                Define_HED300.Config_string.SPN49其他字符串 = IIf(TextBox25.Text = Common_HED300.Info(ParaSet_HED300.info_Text.输入显示内容, 0), "", TextBox25.Text)

                Define_HED300.BigConfig_3500.ConfigList(1569).IndataValue = Val(TextBox30.Text) >> 16
                ' Entry 50 uses 49 * 32 = 1568 for its low word. Reading its code from TextBox30
                ' follows the 3k rule for k = 10, the same as the last row of every page.
                Define_HED300.BigConfig_3500.ConfigList(1568).IndataValue = Val(TextBox30.Text) And 65535
                Define_HED300.Config_string.SPN50中文字符串 = IIf(TextBox29.Text = Common_HED300.Info(ParaSet_HED300.info_Text.输入显示内容, 0), "", TextBox29.Text)
                Define_HED300.Config_string.SPN50其他字符串 = IIf(TextBox28.Text = Common_HED300.Info(ParaSet_HED300.info_Text.输入显示内容, 0), "", TextBox28.Text)

                ' Entries 41 to 50 use string slots 81 to 100, the highest slot numbers this form
                ' writes.
                WriteStrValue(TextBox8, 81)
                WriteStrValue(TextBox2, 82)
                WriteStrValue(TextBox4, 83)
                WriteStrValue(TextBox3, 84)
                WriteStrValue(TextBox7, 85)
                WriteStrValue(TextBox6, 86)
                WriteStrValue(TextBox11, 87)
                WriteStrValue(TextBox10, 88)
                WriteStrValue(TextBox14, 89)
                WriteStrValue(TextBox13, 90)
                WriteStrValue(TextBox17, 91)
                WriteStrValue(TextBox16, 92)
                WriteStrValue(TextBox20, 93)
                WriteStrValue(TextBox19, 94)
                WriteStrValue(TextBox23, 95)
                WriteStrValue(TextBox22, 96)
                WriteStrValue(TextBox26, 97)
                WriteStrValue(TextBox25, 98)
                WriteStrValue(TextBox29, 99)
                ' Slot 100 = 2 * 50 is the last call. Nothing is written after the Select ends, so
                ' entries belonging to the other four pages are not written by this call at all.
                WriteStrValue(TextBox28, 100)
        End Select
    End Sub
#End Region

End Class
