Imports System.IO

Partial Public Class Form1
    Inherits System.Windows.Forms.Form

    Public WithEvents Text9 As System.Windows.Forms.TextBox
    Public WithEvents Combo1 As System.Windows.Forms.ComboBox

    Private Sub 替換爆擊圖ToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles 替換爆擊圖ToolStripMenuItem.Click
        Dim FCEPath As String
        ' With no critical-hit image picked there is nothing to write.
        If ComboBox5.SelectedIndex < 0 Then Exit Sub
        ' Text9 is compared as a number: values 0 to 2199 are written to the base face file, and
        ' 2200 or more to the addon file.
        If Text9.Text > -1 Then
            If Text9.Text < 2200 Then
                FCEPath = Path & "\Media\face\san11face00.fce"
                FileOpen(1, FCEPath, OpenMode.Binary)
                ' The value written is ComboBox5's index as one byte. For Text9 = 5, the position
                ' is 20 + 5 * 4 + 3 = 43.
                FilePut(1, CByte(Me.ComboBox5.SelectedIndex), 20 + CType(Me.Text9.Text, Short) * 4 + 3)
                FileClose(1)
            Else
                ' In the addon file the record number comes from PicAdd's selection, not from
                ' Text9. With no face picked there, nothing is written.
                If PicAdd.SelectedIndex < 0 Then Exit Sub
                FileOpen(1, FceAddonPath, OpenMode.Binary)
                FilePut(1, CByte(Me.ComboBox5.SelectedIndex), 20 + PicAdd.SelectedIndex * 4 + 3)
                FileClose(1)
            End If
        End If
    End Sub

    ''' <summary>
    ''' Rebuilds the tail of Combo30 from index 850. The 151 RemoveAt calls at that same index drop
    ''' the 150 numbered entries and the closing 無, so Combo30 must already hold at least 1001
    ''' items.
    ''' </summary>
    Public Sub Combo30_Update()
        Dim J As Short
        Combo30.BeginUpdate()
        For J = 0 To 150
            Combo30.Items.RemoveAt(850)
        Next
        For J = 0 To 149
            ' Each label pairs a number with ListBox1's text at the same offset. For example, J =
            ' 0 gives "850 " followed by ListBox1's first item.
            Combo30.Items.Add((850 + J) & " " & ListBox1.Items(J))
        Next
        ' Re-adds the 無 entry removed above, so it stays last.
        Combo30.Items.Add("無")
        Combo30.EndUpdate()
    End Sub

    Public Sub Search_Pic()
        List1.Items.Clear()
        ' SearchPicIndex parallels List1 row by row and maps each row to a portrait number.
        SearchPicIndex.Clear()
        Dim I As Integer
        For I = 0 To PicNormal.Items.Count - 1
            ' InStr returns the 1-based match position, and any nonzero value counts as true. So
            ' any row containing TextBox1's text as a substring is added.
            If InStr(PicNormal.Items.Item(I), TextBox1.Text) Then
                List1.Items.Add(PicNormal.Items.Item(I))
                SearchPicIndex.Add(I)
            End If
        Next
        For I = 0 To PicOld.Items.Count - 1
            If InStr(PicOld.Items.Item(I), TextBox1.Text) Then
                List1.Items.Add(PicOld.Items.Item(I))
                ' Rows from PicOld are numbered from 1000, so PicOld row 3 maps to portrait 1003.
                SearchPicIndex.Add(I + 1000)
            End If
        Next
    End Sub

    Private Sub Command1_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Command1.Click
        Search_Pic()
    End Sub

    Private Sub TextBox1_TextChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles TextBox1.TextChanged
        ' An empty box equals Nothing in VB string comparison, so the search button stays disabled
        ' until some text is typed.
        If TextBox1.Text = Nothing Then
            Command1.Enabled = False
        Else
            Command1.Enabled = True
        End If
    End Sub

    Private Sub List1_SelectedIndexChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles List1.SelectedIndexChanged
        If List1.SelectedIndex < 0 Then Exit Sub
        ' The chosen portrait is shown and its number kept, so a later click on PictureBox2 can
        ' copy it into Text9.
        BMPShow(SearchPicIndex(List1.SelectedIndex))
        頭像編號 = SearchPicIndex(List1.SelectedIndex)
    End Sub

    Private Sub PictureBox2_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles PictureBox2.Click
        Text9.Text = 頭像編號
    End Sub

    Private Sub Combo1_SelectedIndexChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Combo1.SelectedIndexChanged
        ' ListBox2 is read at Combo1's index, so the two lists must stay in the same order.
        ToolTip1.SetToolTip(Combo1, ListBox2.Items(Combo1.SelectedIndex))
    End Sub

    Private Sub R3DA_CheckedChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles R3DA.CheckedChanged
        ' Combo9 is moved over L3DA and preset to the value held in DDD(10).
        If R3DA.Checked = True Then
            Combo9.Left = L3DA.Left
            Combo9.Top = L3DA.Top
            Combo9.SelectedIndex = DDD(10)
            Combo9.Visible = True
        End If
    End Sub

    Private Sub Form1_FormClosing(sender As Object, e As FormClosingEventArgs) Handles Me.FormClosing
        ' Deletes the temporary data file as the form closes.
        If File.Exists(tmpData) Then Kill(tmpData)
    End Sub

    Private Sub MadEditToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MadEditToolStripMenuItem.Click
        ' Starts the bundled editor from the application folder without waiting for it to exit.
        Shell(AppPath & "\MadEdit-0.2.7\MadEdit.exe", AppWinStyle.NormalFocus)
    End Sub
    Private Sub 使用說明ToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles 使用說明ToolStripMenuItem.Click
        ' Opens the readme in Notepad.
        Shell("Notepad " & AppPath & "\ReadMe.txt", AppWinStyle.NormalFocus)
    End Sub
End Class
