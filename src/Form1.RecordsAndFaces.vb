' Edits fixed-size officer records in a working copy of a game data file and shows each record's
' portrait. Selecting a row in ListBox1 sets SelectedRecord and reads that 757-byte record field
' by field into text boxes, combos, check boxes and the shared arrays Relations, CloseOfficers,
' DislikedOfficers and DDD. tmpSaveData writes the same positions back, and the save menu then
' copies tmpData over the opened file after keeping a .bak copy. Empty markers differ between disk
' and form (-1 or 255 on disk, 1000 or 128 in memory), so both directions convert them. Portraits
' come from the base face file or from add-on .fce archives, whose index tables give each image's
' position and size. Every routine here uses file number 1, so one must close it before anything
' it triggers opens it again.
Imports System.Text

Partial Public Class Form1
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Writes the form into record SelectedRecord of tmpData at the same 1-based positions the
    ''' loading handler reads, record n starting at 91 + 757 * n. For record 2 the surname goes to
    ''' 1605 and the given name to 1610. After the save, the arrays keep the file's values until a
    ''' record is loaded again.
    ''' </summary>
    Public Sub tmpSaveData()
        Dim i As Byte
        For i = 0 To 6
            If Relations(i) = 1000 Then Relations(i) = -1
        Next i

        For i = 0 To 4
            If CloseOfficers(i) = 1000 Then CloseOfficers(i) = -1
        Next i

        For i = 0 To 4
            If DislikedOfficers(i) = 1000 Then DislikedOfficers(i) = -1
        Next i

        ' DDD(0) is left out because it holds Combo16's index, not a Combo9 index with 128 as its
        ' empty choice.
        For i = 1 To 7
            If DDD(i) = 128 Then DDD(i) = 255
        Next i
        If DDD(10) = 128 Then DDD(10) = 255

        ' Opened outside the Try, so Finally only runs for a file that was actually opened.
        FileOpen(1, tmpData, OpenMode.Binary)
        Try
            ' A is a Byte, but 757 * A is computed as Integer. Record 255 starts at 91 + 193035 =
            ' 193126.
            Dim A As Byte = SelectedRecord

            FilePut(1, My.Resources.Empty, 91 + 757 * A) ' 下面幾行為清掉相對應的空格
            ' Only the encoded bytes are written. The clearing write above supplies the zero bytes
            ' after a shorter name, and 讀取文字 stops at the first zero.
            FilePut(1, Encoding.GetEncoding(GameLanguage).GetBytes(Text1.Text), 91 + 757 * A) '姓
            FilePut(1, Encoding.GetEncoding(GameLanguage).GetBytes(Text2.Text), 96 + 757 * A) '名
            FilePut(1, Encoding.GetEncoding(GameLanguage).GetBytes(Text3.Text), 101 + 757 * A) '字
            ' Readings always use code page 932, whatever GameLanguage is. The reader takes 25
            ' bytes for this field and 13 for the next.
            FilePut(1, Encoding.GetEncoding(932).GetBytes(TextR1.Text), 106 + 757 * A) '姓假名
            FilePut(1, Encoding.GetEncoding(932).GetBytes(TextR2.Text), 131 + 757 * A) '名假名
            ' CShort and CByte throw on empty or non-numeric text, leaving the record partly written;
            ' Finally still closes file 1.
            FilePut(1, CShort(Text9.Text), 144 + 757 * A) '頭像號碼
            ' SelectedIndex is an Integer, so FilePut writes four bytes. The writes go in
            ' ascending position, so each following field overwrites the upper bytes, and
            ' reordering these lines would spill values into neighbouring fields.
            FilePut(1, Combo26.SelectedIndex, 146 + 757 * A)

            FilePut(1, CShort(Text10.Text), 147 + 757 * A) '父親
            FilePut(1, CShort(Text11.Text), 149 + 757 * A) '母親
            FilePut(1, CShort(Text12.Text), 151 + 757 * A) '配偶
            FilePut(1, Combo35.SelectedIndex, 153 + 757 * A)
            FilePut(1, CShort(Text15.Text), 154 + 757 * A)

            FilePut(1, Relations(0), 156 + 757 * A) '史實1
            FilePut(1, Relations(1), 158 + 757 * A) '史實2
            FilePut(1, CByte(Text17.Text), 160 + 757 * A)
            FilePut(1, Relations(2), 161 + 757 * A)

            ' Text16 is written as a Short at 165 but read back as one byte. Its second byte at
            ' 166 is overwritten by CloseOfficers(0).
            FilePut(1, CShort(Text16.Text), 165 + 757 * A)
            FilePut(1, CloseOfficers(0), 166 + 757 * A)
            FilePut(1, CloseOfficers(1), 168 + 757 * A)
            FilePut(1, CloseOfficers(2), 170 + 757 * A)
            FilePut(1, CloseOfficers(3), 172 + 757 * A)
            FilePut(1, CloseOfficers(4), 174 + 757 * A)

            FilePut(1, DislikedOfficers(0), 176 + 757 * A)
            FilePut(1, DislikedOfficers(1), 178 + 757 * A)
            FilePut(1, DislikedOfficers(2), 180 + 757 * A)
            FilePut(1, DislikedOfficers(3), 182 + 757 * A)
            FilePut(1, DislikedOfficers(4), 184 + 757 * A)

            FilePut(1, CByte(8), 191 + 757 * A) '預設0C,11登錄為08
            FilePut(1, Relations(6), 193 + 757 * A)
            FilePut(1, Combo25.SelectedIndex, 198 + 757 * A)
            FilePut(1, Combo24.SelectedIndex, 199 + 757 * A)
            FilePut(1, Combo23.SelectedIndex, 200 + 757 * A)
            FilePut(1, Combo22.SelectedIndex, 201 + 757 * A)
            FilePut(1, Combo21.SelectedIndex, 202 + 757 * A)
            FilePut(1, Combo20.SelectedIndex, 203 + 757 * A)

            FilePut(1, CByte(Text4.Text), 204 + 757 * A) '兵科適正
            FilePut(1, CByte(Text5.Text), 205 + 757 * A) '兵科適正
            FilePut(1, CByte(Text6.Text), 206 + 757 * A) '兵科適正
            FilePut(1, CByte(Text7.Text), 207 + 757 * A) '兵科適正
            FilePut(1, CByte(Text8.Text), 208 + 757 * A) '兵科適正
            FilePut(1, Combo48.SelectedIndex, 209 + 757 * A)
            FilePut(1, Combo49.SelectedIndex, 210 + 757 * A)
            FilePut(1, Combo50.SelectedIndex, 211 + 757 * A)
            FilePut(1, Combo51.SelectedIndex, 212 + 757 * A)
            FilePut(1, Combo52.SelectedIndex, 213 + 757 * A)

            ' The literal 255 is an Integer too, so it also takes four bytes, trimmed by the next
            ' write.
            If Combo36.SelectedIndex = 12 Then FilePut(1, 255, 214 + 757 * A) Else FilePut(1, Combo36.SelectedIndex, 214 + 757 * A)
            If Combo1.SelectedIndex = 100 Then FilePut(1, 255, 215 + 757 * A) Else FilePut(1, Combo1.SelectedIndex, 215 + 757 * A)

            FilePut(1, Combo2.SelectedIndex, 216 + 757 * A)
            FilePut(1, Combo3.SelectedIndex, 217 + 757 * A)
            FilePut(1, Combo4.SelectedIndex, 218 + 757 * A)
            FilePut(1, Combo5.SelectedIndex, 219 + 757 * A)
            FilePut(1, Combo6.SelectedIndex, 220 + 757 * A)
            FilePut(1, Combo18.SelectedIndex, 221 + 757 * A)
            FilePut(1, Combo19.SelectedIndex, 222 + 757 * A)
            FilePut(1, Combo17.SelectedIndex, 223 + 757 * A)
            FilePut(1, Combo7.SelectedIndex, 224 + 757 * A)
            FilePut(1, Combo8.SelectedIndex, 225 + 757 * A)

            ' DDD(0) to DDD(7) fill 226 to 233 and DDD(10) goes to 234. DDD(8) and DDD(9) are not
            ' part of the record.
            FilePut(1, DDD(0), 226 + 757 * A)
            FilePut(1, DDD(1), 227 + 757 * A)
            FilePut(1, DDD(2), 228 + 757 * A)
            FilePut(1, DDD(3), 229 + 757 * A)
            FilePut(1, DDD(4), 230 + 757 * A)
            FilePut(1, DDD(5), 231 + 757 * A)
            FilePut(1, DDD(6), 232 + 757 * A)
            FilePut(1, DDD(7), 233 + 757 * A)
            FilePut(1, DDD(10), 234 + 757 * A)

            ' Index 6 of both combos is stored as 255. Combo27's four bytes reach 240, and 238 and
            ' 239 are then replaced by the next two writes.
            If Combo28.SelectedIndex = 6 Then FilePut(1, 255, 236 + 757 * A) Else FilePut(1, Combo28.SelectedIndex, 236 + 757 * A)
            If Combo27.SelectedIndex = 6 Then FilePut(1, 255, 237 + 757 * A) Else FilePut(1, Combo27.SelectedIndex, 237 + 757 * A)

            FilePut(1, CByte(Text13.Text), 238 + 757 * A)
            ' Check1 to Check5 map to bits 3 to 7 of byte 239; Check1 and Check3 alone give 8 + 32
            ' = 40. The low three bits are always written as zero.
            Dim DebateSkills As Byte
            If Check1.Checked = True Then DebateSkills = DebateSkills + 8
            If Check2.Checked = True Then DebateSkills = DebateSkills + 16
            If Check3.Checked = True Then DebateSkills = DebateSkills + 32
            If Check4.Checked = True Then DebateSkills = DebateSkills + 64
            If Check5.Checked = True Then DebateSkills = DebateSkills + 128
            FilePut(1, DebateSkills, 239 + 757 * A)

            ' The profile area runs 583 bytes, from 243 to 825, matching the read length, and
            ' Relations(3) to Relations(5) follow at 826.
            FilePut(1, Encoding.GetEncoding(GameLanguage).GetBytes(Text14.Text), 243 + 757 * A) 'Profile

            FilePut(1, Relations(3), 826 + 757 * A) '史實3
            FilePut(1, Relations(4), 828 + 757 * A) '史實4
            FilePut(1, Relations(5), 830 + 757 * A) '史實5
        Finally
            FileClose(1)
        End Try
    End Sub

    ''' <summary>
    ''' Reads record SelectedRecord of tmpData into the form, position by position as tmpSaveData
    ''' writes it.
    ''' </summary>
    Private Sub ListBox1_SelectedIndexChanged(ByVal sender As Object, ByVal e As EventArgs) Handles ListBox1.SelectedIndexChanged
        ' -1 means no row is selected, so nothing is loaded and SelectedRecord keeps its value.
        If ListBox1.SelectedIndex < 0 Then Exit Sub
        ' SelectedRecord also places every read below and every write in tmpSaveData, so it must
        ' be set before file 1 is read.
        SelectedRecord = CByte(ListBox1.SelectedIndex)
        Dim i As Byte

        ' File 1 stays open through all the helper calls, which read from it without opening it.
        FileOpen(1, tmpData, OpenMode.Binary)
        Text1.Text = 讀取文字(91, 5, GameLanguage) '姓
        Text2.Text = 讀取文字(96, 5, GameLanguage) '名
        Text3.Text = 讀取文字(101, 5, GameLanguage) '字
        TextR1.Text = 讀取文字(106, 25, 932) '姓假名
        TextR2.Text = 讀取文字(131, 13, 932) '名假名
        Text9.Text = 讀取數值(144) '頭像號碼
        Combo26.SelectedIndex = 讀取位元組(146)
        Text10.Text = 讀取數值(147) '父親
        Text11.Text = 讀取數值(149) '母親
        Text12.Text = 讀取數值(151) '配偶
        Combo35.SelectedIndex = 讀取位元組(153)
        Text15.Text = 讀取數值(154)
        Relations(0) = 讀取數值(156) '史實1
        Relations(1) = 讀取數值(158) '史實2
        Text17.Text = 讀取位元組(160)
        Relations(2) = 讀取數值(161)
        Text16.Text = 讀取位元組(165)
        ' Both lists are five Shorts, two bytes apart: entry i is at 166 + 2i and 176 + 2i, so the
        ' last disliked entry is at 184.
        For i = 0 To 4
            CloseOfficers(i) = 讀取數值(166 + 2 * i)
            DislikedOfficers(i) = 讀取數值(176 + 2 * i)
        Next i
        Relations(6) = 讀取數值(193)
        Combo25.SelectedIndex = 讀取位元組(198)
        Combo24.SelectedIndex = 讀取位元組(199)
        Combo23.SelectedIndex = 讀取位元組(200)
        Combo22.SelectedIndex = 讀取位元組(201)
        Combo21.SelectedIndex = 讀取位元組(202)
        Combo20.SelectedIndex = 讀取位元組(203)
        Text4.Text = 讀取位元組(204) '兵科適正
        Text5.Text = 讀取位元組(205)
        Text6.Text = 讀取位元組(206)
        Text7.Text = 讀取位元組(207)
        Text8.Text = 讀取位元組(208)
        Combo48.SelectedIndex = 讀取位元組(209)
        Combo49.SelectedIndex = 讀取位元組(210)
        Combo50.SelectedIndex = 讀取位元組(211)
        Combo51.SelectedIndex = 讀取位元組(212)
        Combo52.SelectedIndex = 讀取位元組(213)
        ' 255 is stored for the last item of these combos, their empty choice.
        If 讀取位元組(214) = 255 Then Combo36.SelectedIndex = 12 Else Combo36.SelectedIndex = 讀取位元組(214)
        If 讀取位元組(215) = 255 Then Combo1.SelectedIndex = 100 Else Combo1.SelectedIndex = 讀取位元組(215)
        Combo2.SelectedIndex = 讀取位元組(216)
        Combo3.SelectedIndex = 讀取位元組(217)
        Combo4.SelectedIndex = 讀取位元組(218)
        Combo5.SelectedIndex = 讀取位元組(219)
        Combo6.SelectedIndex = 讀取位元組(220)
        Combo18.SelectedIndex = 讀取位元組(221)
        Combo19.SelectedIndex = 讀取位元組(222)
        Combo17.SelectedIndex = 讀取位元組(223)
        Combo7.SelectedIndex = 讀取位元組(224)
        Combo8.SelectedIndex = 讀取位元組(225)
        For i = 0 To 7
            DDD(i) = 讀取位元組(226 + i)
        Next i
        DDD(10) = 讀取位元組(234)
        If 讀取位元組(236) = 255 Then Combo28.SelectedIndex = 6 Else Combo28.SelectedIndex = 讀取位元組(236)
        If 讀取位元組(237) = 255 Then Combo27.SelectedIndex = 6 Else Combo27.SelectedIndex = 讀取位元組(237)
        Text13.Text = 讀取位元組(238)
        ' A stored 40 checks Check1 and Check3 only. The low three bits do not affect any check
        ' box.
        Dim DebateSkills As Byte = 讀取位元組(239)
        Check1.Checked = (DebateSkills And 8) <> 0
        Check2.Checked = (DebateSkills And 16) <> 0
        Check3.Checked = (DebateSkills And 32) <> 0
        Check4.Checked = (DebateSkills And 64) <> 0
        Check5.Checked = (DebateSkills And 128) <> 0
        Text14.Text = 讀取文字(243, 583, GameLanguage) 'Profile
        Relations(3) = 讀取數值(826) '史實3
        Relations(4) = 讀取數值(828) '史實4
        Relations(5) = 讀取數值(830) '史實5
        ' Closed before the portrait display below, which opens file number 1 itself.
        FileClose(1)

        ' The empty markers that tmpSaveData stores, -1 and 255, are 1000 and 128 in the form.
        For i = 0 To 6
            If Relations(i) = -1 Then Relations(i) = 1000
        Next i
        For i = 0 To 4
            If CloseOfficers(i) = -1 Then CloseOfficers(i) = 1000
            If DislikedOfficers(i) = -1 Then DislikedOfficers(i) = 1000
        Next i
        For i = 1 To 7
            If DDD(i) = 255 Then DDD(i) = 128
        Next i
        If DDD(10) = 255 Then DDD(10) = 128

        ' Each value picks a name from Combo30's items, so 1000, the form's empty value, must be a
        ' valid index there. An out-of-range stored value throws here.
        LabelA.Text = Combo30.Items(Relations(0))
        LabelB.Text = Combo30.Items(Relations(1))
        LabelC.Text = Combo30.Items(Relations(2))
        LabelD.Text = Combo30.Items(Relations(3))
        LabelE.Text = Combo30.Items(Relations(4))
        LabelF.Text = Combo30.Items(Relations(5))
        LabelG.Text = Combo30.Items(Relations(6))
        LabelRB1.Text = Combo30.Items(CloseOfficers(0))
        LabelRB2.Text = Combo30.Items(CloseOfficers(1))
        LabelRB3.Text = Combo30.Items(CloseOfficers(2))
        LabelRB4.Text = Combo30.Items(CloseOfficers(3))
        LabelRB5.Text = Combo30.Items(CloseOfficers(4))
        LabelRH1.Text = Combo30.Items(DislikedOfficers(0))
        LabelRH2.Text = Combo30.Items(DislikedOfficers(1))
        LabelRH3.Text = Combo30.Items(DislikedOfficers(2))
        LabelRH4.Text = Combo30.Items(DislikedOfficers(3))
        LabelRH5.Text = Combo30.Items(DislikedOfficers(4))
        ' DDD(1) to DDD(7) and DDD(10) index Combo9 the same way, with 128 as the empty value.
        L3D1.Text = Combo9.Items(DDD(1))
        L3D2.Text = Combo9.Items(DDD(2))
        L3D3.Text = Combo9.Items(DDD(3))
        L3D4.Text = Combo9.Items(DDD(4))
        L3D5.Text = Combo9.Items(DDD(5))
        L3D6.Text = Combo9.Items(DDD(6))
        L3D7.Text = Combo9.Items(DDD(7))
        L3D8.Text = Combo9.Items(DDD(10))
        ' When the index changes, Combo16's handler writes the same value back into DDD(0).
        Combo16.SelectedIndex = DDD(0) '骨架
        ' Val turns non-numeric text into 0. Aptitudes 10, 20, 30, 40 and 50 show 150.
        Label46.Text = Val(Text4.Text) + Val(Text5.Text) + Val(Text6.Text) + Val(Text7.Text) + Val(Text8.Text)
        ' The shared editors are hidden again, as Form1_Load leaves them.
        Combo30.Visible = False
        Combo9.Visible = False

        ' Portraits from 2200 on are in the add-on archives.
        If Text9.Text < 2200 Then
            頭像編號 = Text9.Text
            ' The text is passed as a number. BMPShow fills PictureBox1, PictureBox2 and ComboBox5
            ' from the base face file.
            BMPShow(Text9.Text)
        Else
            ' 頭像編號 is set on this path only when a matching archive is found, through PicAdd's
            ' change handler.
            AddonPicShow()
        End If
    End Sub

    ''' <summary>
    ''' Reads text at a 1-based position of record SelectedRecord in file 1, up to the first zero
    ''' byte.
    ''' </summary>
    Private Function 讀取文字(ByVal 位置 As Integer, ByVal 長度 As Integer, ByVal 字碼頁 As Integer) As String
        ' Reads the whole fixed-length field, then decodes only the bytes before the first zero. A
        ' 5-byte field with no zero is decoded in full. File 1 must already be open on tmpData.
        Dim B(長度 - 1) As Byte
        FileGet(1, B, 位置 + 757 * SelectedRecord)
        Dim N As Integer = Array.IndexOf(B, CByte(0))
        If N < 0 Then N = 長度
        Return Encoding.GetEncoding(字碼頁).GetString(B, 0, N)
    End Function

    ''' <summary>
    ''' FileGet fills the function's own return value, a two-byte Short, from the record-relative
    ''' position.
    ''' </summary>
    Private Function 讀取數值(ByVal 位置 As Integer) As Short
        FileGet(1, 讀取數值, 位置 + 757 * SelectedRecord)
    End Function

    ''' <summary>
    ''' Same as 讀取數值 but for one byte.
    ''' </summary>
    Private Function 讀取位元組(ByVal 位置 As Integer) As Byte
        FileGet(1, 讀取位元組, 位置 + 757 * SelectedRecord)
    End Function

    Private Sub Combo16_SelectedIndexChanged(ByVal sender As Object, ByVal e As EventArgs) Handles Combo16.SelectedIndexChanged
        ' Keeps DDD(0) matching the chosen item, so tmpSaveData can write it to 226 without
        ' reading the combo.
        DDD(0) = Combo16.SelectedIndex
    End Sub

    ''' <summary>
    ''' A right-click picks the record under the pointer, so the context menu acts on it.
    ''' </summary>
    Private Sub ListBox1_MouseDown(ByVal sender As Object, ByVal e As MouseEventArgs) Handles ListBox1.MouseDown
        ' IndexFromPoint returns -1 below the last row, which clears the selection, so loading and
        ' deleting both stop at their -1 checks.
        If e.Button = Windows.Forms.MouseButtons.Right Then ListBox1.SelectedIndex = ListBox1.IndexFromPoint(e.Location)
    End Sub

    Private Sub 刪除新武將ToolStripMenuItem_Click(ByVal sender As Object, ByVal e As EventArgs) Handles 刪除新武將ToolStripMenuItem.Click
        ' With no row selected there is nothing to delete.
        If ListBox1.SelectedIndex < 0 Then Exit Sub
        FileOpen(1, tmpData, OpenMode.Binary)
        ' The record is blanked by the same resource write tmpSaveData uses before filling a
        ' record.
        DeletedRecord = CByte(ListBox1.SelectedIndex)

        FilePut(1, My.Resources.Empty, 91 + 757 * DeletedRecord) '初始化data

        FileClose(1)
        ' The row stays selected while its text changes, so the reload below shows the blanked
        ' record.
        ListBox1.Items(DeletedRecord) = "(No Data)"
        ' Mono does not raise SelectedIndexChanged when the selected item's text changes, as Windows does.
        ListBox1_SelectedIndexChanged(ListBox1, EventArgs.Empty)
    End Sub

    Private Sub 儲存登錄武將ToolStripMenuItem_Click(ByVal sender As Object, ByVal e As EventArgs) Handles 儲存登錄武將ToolStripMenuItem.Click
        ' The form is written into tmpData first, so the copy that follows includes the record
        ' being edited.
        tmpSaveData()
        Dim bakfile As String
        bakfile = OpenFile1.FileName & ".bak"
        ' The opened file is copied to a .bak beside it before tmpData replaces it.
        FileCopy(OpenFile1.FileName, bakfile)
        FileCopy(tmpData, OpenFile1.FileName)
    End Sub

    Private Sub Option1_CheckedChanged(ByVal sender As Object, ByVal e As EventArgs) Handles Option1.CheckedChanged
        ' Each option enables only its own portrait list. PicAdd is enabled only by AddonPicShow.
        PicNormal.Enabled = True
        PicOld.Enabled = False
        PicNew.Enabled = False
        PicAdd.Enabled = False
    End Sub

    Private Sub Option2_CheckedChanged(ByVal sender As Object, ByVal e As EventArgs) Handles Option2.CheckedChanged
        PicNormal.Enabled = False
        PicOld.Enabled = True
        PicNew.Enabled = False
        PicAdd.Enabled = False
    End Sub

    Private Sub Option3_CheckedChanged(ByVal sender As Object, ByVal e As EventArgs) Handles Option3.CheckedChanged
        PicOld.Enabled = False
        PicNormal.Enabled = False
        PicNew.Enabled = True
        PicAdd.Enabled = False
    End Sub

    Private Sub PicNormal_SelectedIndexChanged(ByVal sender As Object, ByVal e As EventArgs) Handles PicNormal.SelectedIndexChanged
        ' PicNormal indices are portrait numbers directly. PicOld adds 1000 and PicNew 2000, so
        ' PicOld item 5 is portrait 1005.
        BMPShow(PicNormal.SelectedIndex)
        頭像編號 = PicNormal.SelectedIndex
    End Sub

    Private Sub PicOld_SelectedIndexChanged(ByVal sender As Object, ByVal e As EventArgs) Handles PicOld.SelectedIndexChanged
        BMPShow(PicOld.SelectedIndex + 1000)
        頭像編號 = PicOld.SelectedIndex + 1000
    End Sub

    Private Sub PicNew_SelectedIndexChanged(ByVal sender As Object, ByVal e As EventArgs) Handles PicNew.SelectedIndexChanged
        BMPShow(PicNew.SelectedIndex + 2000)
        頭像編號 = PicNew.SelectedIndex + 2000
    End Sub

    Private Sub PicAdd_SelectedIndexChanged(ByVal sender As Object, ByVal e As EventArgs) Handles PicAdd.SelectedIndexChanged
        ' FceAddonPath is the archive AddonPicShow last matched. PicAdd holds that archive's
        ' portrait numbers, so SelectedIndex is the picture's index inside it.
        If System.IO.File.Exists(FceAddonPath) Then
            FileOpen(1, FceAddonPath, OpenMode.Binary)
            Dim TotalPicNum As Integer

            ' The picture count is a four-byte Integer at position 13. PicTypeOrder is one byte of
            ' this picture's four-byte entry in the table that starts after position 20.
            FileGet(1, TotalPicNum, 13)
            Dim PicTypeOrder As Byte
            FileGet(1, PicTypeOrder, 20 + PicAdd.SelectedIndex * 4 + 3)

            Dim PosBigIndex, BigSize As Integer
            Dim PosSmallIndex, SmallSize As Integer
            ' Big-image entries are 8 bytes each, an Integer position then an Integer size,
            ' starting just after that table. Small-image entries begin 8 * TotalPicNum further
            ' on, with a 16-byte step. With 100 pictures and index 3, the big entry is at 445 and
            ' the small one at 1269.
            PosBigIndex = 20 + 4 * TotalPicNum + 1 + PicAdd.SelectedIndex * 4 * 2
            PosSmallIndex = 20 + 4 * TotalPicNum + 1 + (TotalPicNum + 2 * PicAdd.SelectedIndex) * 4 * 2

            FileGet(1, BigSize, PosBigIndex + 4)
            FileGet(1, SmallSize, PosSmallIndex + 4)

            ' A zero big size marks an empty slot, so both boxes are cleared and the small entry
            ' is not read.
            If BigSize = 0 Then
                PictureBox1.Image = Nothing
                PictureBox2.Image = Nothing
                FileClose(1)
            Else
                Dim BigFilePos As Integer
                Dim BigData() As Byte

                Dim SmallFilePos As Integer
                Dim SmallData() As Byte
                '舊服之大圖
                FileGet(1, BigFilePos, PosBigIndex + 0)
                ' Stored positions are 0-based, hence the + 1 for FileGet. The first 24 bytes of
                ' the stored image are skipped, and the remaining BigSize - 24 are read.
                ReDim BigData(BigSize - 24 - 1)
                FileGet(1, BigData, BigFilePos + 24 + 1)
                ' The pixel bytes are appended to a bitmap header from resources, and the joined
                ' stream is decoded as one image.
                Dim bigHeader As New System.IO.MemoryStream(My.Resources.San11BMPL)
                Dim bigPixels As New System.IO.MemoryStream(BigData)
                Dim bigBitmap As New System.IO.MemoryStream
                bigHeader.WriteTo(bigBitmap)
                bigPixels.WriteTo(bigBitmap)
                PictureBox2.Image = Image.FromStream(bigBitmap)

                '舊服之小圖
                FileGet(1, SmallFilePos, PosSmallIndex + 0)
                ReDim SmallData(SmallSize - 24 - 1)
                FileGet(1, SmallData, SmallFilePos + 24 + 1)
                Dim smallHeader As New System.IO.MemoryStream(My.Resources.San11BMPS)
                Dim smallPixels As New System.IO.MemoryStream(SmallData)
                Dim smallBitmap As New System.IO.MemoryStream
                smallHeader.WriteTo(smallBitmap)
                smallPixels.WriteTo(smallBitmap)
                PictureBox1.Image = Image.FromStream(smallBitmap)

                FileClose(1)
            End If
            頭像編號 = CShort(PicAdd.SelectedItem.ToString())


            ' This raises ComboBox5's change event, which reloads PictureBox3 through Super, but
            ' only when the index actually changes.
            ComboBox5.SelectedIndex = PicTypeOrder
        Else
            PictureBox1.Image = Nothing
            PictureBox2.Image = Nothing
            PictureBox3.Image = Nothing
            ' A missing archive clears all three picture boxes before the error box.
            MsgBox("圖檔讀取錯誤", MsgBoxStyle.Critical)
        End If
    End Sub

    ''' <summary>
    ''' Loads 1024 * 1024 pixel bytes for the picture type chosen in ComboBox5 from Res. The base
    ''' position depends on PK, and blocks are 1048600 bytes apart. With PK = 1 and index 2, the
    ''' read starts at 123308201 + 2097200 = 125405401.
    ''' </summary>
    Public Sub Super()
        Dim PixelData() As Byte
        ReDim PixelData(1024 * 1024 - 1)
        If PK = 1 Then
            FileOpen(1, Res, OpenMode.Binary)
            FileGet(1, PixelData, 123308201 + 1048600 * ComboBox5.SelectedIndex)

        Else
            FileOpen(1, Res, OpenMode.Binary)
            FileGet(1, PixelData, 107481217 + 1048600 * ComboBox5.SelectedIndex)
        End If


        ' As with the face images, the pixels follow a bitmap header from resources.
        Dim superHeader As New System.IO.MemoryStream(My.Resources.San11Super)
        Dim superPixels As New System.IO.MemoryStream(PixelData)
        Dim superBitmap As New System.IO.MemoryStream

        superHeader.WriteTo(superBitmap)
        superPixels.WriteTo(superBitmap)
        PictureBox3.Image = Image.FromStream(superBitmap)
        FileClose(1)
    End Sub

    ''' <summary>
    ''' Shows portrait PicIndex from the base face file under Path, with the same table layout as
    ''' the add-on archives and PicIndex used directly as the picture's index. It sets ComboBox5 but
    ''' not 頭像編號; callers do that.
    ''' </summary>
    Public Sub BMPShow(ByVal PicIndex As Integer)
        Dim FCEPath As String
        FCEPath = Path & "\Media\face\san11face00.fce"
        If System.IO.File.Exists(FCEPath) Then
            FileOpen(1, FCEPath, OpenMode.Binary)
            Dim TotalPicNum, BigSize, SmallSize, PosBigIndex, PosSmallIndex As Integer
            FileGet(1, TotalPicNum, 13)
            Dim PicTypeOrder As Byte
            FileGet(1, PicTypeOrder, 20 + PicIndex * 4 + 3)
            PosBigIndex = 20 + 4 * TotalPicNum + 1 + PicIndex * 4 * 2
            PosSmallIndex = 20 + 4 * TotalPicNum + 1 + (TotalPicNum + 2 * PicIndex) * 4 * 2
            FileGet(1, BigSize, PosBigIndex + 4)
            FileGet(1, SmallSize, PosSmallIndex + 4)
            If BigSize = 0 Then
                PictureBox1.Image = Nothing
                PictureBox2.Image = Nothing
                FileClose(1)
            Else
                Dim BigFilePos, SmallFilePos As Integer
                Dim BigData() As Byte
                Dim SmallData() As Byte
                '舊服之大圖
                FileGet(1, BigFilePos, PosBigIndex + 0)
                ReDim BigData(BigSize - 24 - 1)
                FileGet(1, BigData, BigFilePos + 24 + 1)
                Dim bigHeader As New System.IO.MemoryStream(My.Resources.San11BMPL)
                Dim bigPixels As New System.IO.MemoryStream(BigData)
                Dim bigBitmap As New System.IO.MemoryStream
                bigHeader.WriteTo(bigBitmap)
                bigPixels.WriteTo(bigBitmap)
                PictureBox2.Image = Image.FromStream(bigBitmap)

                '舊服之小圖
                FileGet(1, SmallFilePos, PosSmallIndex + 0)
                ReDim SmallData(SmallSize - 24 - 1)
                FileGet(1, SmallData, SmallFilePos + 24 + 1)
                Dim smallHeader As New System.IO.MemoryStream(My.Resources.San11BMPS)
                Dim smallPixels As New System.IO.MemoryStream(SmallData)
                Dim smallBitmap As New System.IO.MemoryStream
                smallHeader.WriteTo(smallBitmap)
                smallPixels.WriteTo(smallBitmap)
                PictureBox1.Image = Image.FromStream(smallBitmap)
                FileClose(1)
            End If

            ' ComboBox5 is set only when the file exists. If its index is unchanged, PictureBox3
            ' keeps its previous image.
            ComboBox5.SelectedIndex = PicTypeOrder
        Else
            PictureBox1.Image = Nothing
            PictureBox2.Image = Nothing
            PictureBox3.Image = Nothing
            MsgBox("圖檔讀取錯誤", MsgBoxStyle.Critical)
        End If
    End Sub

    ''' <summary>
    ''' Finds the add-on archive whose number range holds Text9's portrait number and shows that
    ''' picture. Each archive stores its first number at position 9 and its count at 13, so base
    ''' 2200 with 50 pictures covers 2200 to 2249, and 2210 is index 10.
    ''' </summary>
    Public Sub AddonPicShow()
        Dim found As String = ""
        Dim PicIndex As Integer
        ' A missing add-on folder holds no faces.
        If Not My.Computer.FileSystem.DirectoryExists(FceAddonDir) Then Exit Sub
        ' Every .fce file in the folder tree is checked. When several contain the number, the last
        ' one found is kept.
        For Each fceName As String In My.Computer.FileSystem.GetFiles(FceAddonDir, FileIO.SearchOption.SearchAllSubDirectories, "*.fce")
            Dim fName = My.Computer.FileSystem.GetName(fceName)
            If System.IO.File.Exists(fceName) Then
                FileOpen(1, fceName, OpenMode.Binary)
                Dim baseNum, TotalPicNum As Integer
                FileGet(1, baseNum, 9)
                FileGet(1, TotalPicNum, 13)
                For i As Integer = 0 To TotalPicNum - 1
                    ' Text9.Text is converted to a number for this comparison.
                    If Text9.Text = (baseNum + i) Then
                        found = "Y"
                        FceAddonPath = fceName
                        PicIndex = i
                        PicAdd.Items.Clear()
                        For j As Integer = 0 To TotalPicNum - 1
                            PicAdd.Items.Add(baseNum + j)
                        Next j
                        AddonList.Text = fName
                        ' File 1 is closed before PicAdd.SelectedIndex is set, because that raises
                        ' PicAdd_SelectedIndexChanged, which opens the archive as file 1.
                        FileClose(1)
                        ' Unchecking the options can run their handlers, which enable other lists,
                        ' so the Enabled flags are set after them.
                        Option1.Checked = False
                        Option2.Checked = False
                        Option3.Checked = False
                        PicOld.Enabled = False
                        PicNormal.Enabled = False
                        PicNew.Enabled = False
                        PicAdd.Enabled = True
                        PicAdd.SelectedIndex = PicIndex
                    End If
                Next i
                ' The boxes are cleared after every archive, including a matched one, which is why
                ' the found branch below draws the picture again.
                PictureBox1.Image = Nothing
                PictureBox2.Image = Nothing
                PictureBox3.Image = Nothing

                FileClose(1)
            End If
        Next

        ' With no match, the picture boxes stay as the loop left them and 頭像編號 is unchanged.
        If found = "Y" Then
            FileOpen(1, FceAddonPath, OpenMode.Binary)
            Dim TotalPicNum As Integer

            FileGet(1, TotalPicNum, 13)
            Dim PicTypeOrder As Byte
            FileGet(1, PicTypeOrder, 20 + PicIndex * 4 + 3)

            Dim PosBigIndex, BigSize As Integer
            Dim PosSmallIndex, SmallSize As Integer
            PosBigIndex = 20 + 4 * TotalPicNum + 1 + PicIndex * 4 * 2
            PosSmallIndex = 20 + 4 * TotalPicNum + 1 + (TotalPicNum + 2 * PicIndex) * 4 * 2

            FileGet(1, BigSize, PosBigIndex + 4)
            FileGet(1, SmallSize, PosSmallIndex + 4)

            If BigSize = 0 Then
                PictureBox1.Image = Nothing
                PictureBox2.Image = Nothing
                FileClose(1)
            Else
                Dim BigFilePos As Integer
                Dim BigData() As Byte

                Dim SmallFilePos As Integer
                Dim SmallData() As Byte
                '舊服之大圖
                FileGet(1, BigFilePos, PosBigIndex + 0)
                ReDim BigData(BigSize - 24 - 1)
                FileGet(1, BigData, BigFilePos + 24 + 1)
                Dim bigHeader As New System.IO.MemoryStream(My.Resources.San11BMPL)
                Dim bigPixels As New System.IO.MemoryStream(BigData)
                Dim bigBitmap As New System.IO.MemoryStream
                bigHeader.WriteTo(bigBitmap)
                bigPixels.WriteTo(bigBitmap)
                PictureBox2.Image = Image.FromStream(bigBitmap)

                '舊服之小圖
                FileGet(1, SmallFilePos, PosSmallIndex + 0)
                ReDim SmallData(SmallSize - 24 - 1)
                FileGet(1, SmallData, SmallFilePos + 24 + 1)
                Dim smallHeader As New System.IO.MemoryStream(My.Resources.San11BMPS)
                Dim smallPixels As New System.IO.MemoryStream(SmallData)
                Dim smallBitmap As New System.IO.MemoryStream
                smallHeader.WriteTo(smallBitmap)
                smallPixels.WriteTo(smallBitmap)
                PictureBox1.Image = Image.FromStream(smallBitmap)



                FileClose(1)
            End If
            ComboBox5.SelectedIndex = PicTypeOrder
            ' Called directly because setting ComboBox5 to its current index raises no change
            ' event, and the loop cleared PictureBox3.
            Super()
        End If

    End Sub


    Private Sub ComboBox5_SelectedIndexChanged(ByVal sender As Object, ByVal e As EventArgs) Handles ComboBox5.SelectedIndexChanged
        ' Any change of picture type, whether by the user or by the portrait routines, reloads
        ' PictureBox3.
        Super()
    End Sub

End Class
