''' <summary>J5-J11 and J18: loading MakeData.s11, picking, editing, saving and deleting records.</summary>
Public Class RecordTests
    Private ReadOnly Folder As String = NewFolder()
    Private ReadOnly MakeData As String = NewMakeData(Folder)
    ''' <summary>
    ''' Read before any form opens, so every test can compare the file and its .bak against the
    ''' untouched bytes.
    ''' </summary>
    Private ReadOnly Original() As Byte = File.ReadAllBytes(MakeData)

    Public Sub New()
        Directory.CreateDirectory(AddonDir)
        WriteConfig("950", "1", NewGame(New Dictionary(Of Integer, Byte) From {{1001, 4}}))
    End Sub

    <Fact>
    Public Sub LoadListsTheRecordsAndShowsTheFirstOnEveryTab()
        Using f As Form1 = OpenForm()
            Load(f, MakeData)
            ' All 150 records are listed, including empty ones, which show as "(No Data)".
            Assert.Equal(150, f.ListBox1.Items.Count)
            Assert.Equal({"張飛", "(No Data)", "關羽"}, f.ListBox1.Items.Cast(Of String).Take(3))
            Assert.True(f.SSTab1.Enabled)
            Assert.True(f.儲存登錄武將ToolStripMenuItem.Enabled)
            ' Combo30 lists people by number; record n appears at index 850 + n, so record 0 張飛 is
            ' "850 張飛" and record 2 關羽 is "852 關羽".
            Assert.Equal("850 張飛", f.Combo30.Items(850))
            ' 基本資料
            Assert.Equal({"張", "飛", "益德", "ちょう", "ひ", "1001", "850", "12", "-1", "30", "20", "50", "5", "燕人張飛"},
                         {f.Text1.Text, f.Text2.Text, f.Text3.Text, f.TextR1.Text, f.TextR2.Text, f.Text9.Text, f.Text10.Text, f.Text11.Text, f.Text12.Text, f.Text15.Text, f.Text17.Text, f.Text16.Text, f.Text13.Text, f.Text14.Text})
            Assert.Equal({1, 1, 12}, {f.Combo26.SelectedIndex, f.Combo35.SelectedIndex, f.Combo36.SelectedIndex})
            ' 能力特質
            Assert.Equal({"85", "99", "30", "22", "45", "281"}, {f.Text4.Text, f.Text5.Text, f.Text6.Text, f.Text7.Text, f.Text8.Text, f.Label46.Text})
            Assert.Equal({3, 2, 1, 0, 3, 2, 1, 2, 0, 1, 2, 100, 2, 4, 3, 4, 3, 6, 5, 2, 3, 1},
                         {f.Combo25, f.Combo24, f.Combo23, f.Combo22, f.Combo21, f.Combo20, f.Combo48, f.Combo49, f.Combo50, f.Combo51, f.Combo52, f.Combo1, f.Combo2, f.Combo3, f.Combo4, f.Combo5, f.Combo6, f.Combo18, f.Combo19, f.Combo17, f.Combo7, f.Combo8}.Select(Function(c) c.SelectedIndex))
            Assert.Equal({True, False, True, False, False}, {f.Check1.Checked, f.Check2.Checked, f.Check3.Checked, f.Check4.Checked, f.Check5.Checked})
            ' 人物關係: -1 is the empty slot 無
            Assert.Equal({"098 關羽", "無", "851 (No Data)", "432 張飛", "無", "003 尹賞", "007 于詮"},
                         {f.LabelA.Text, f.LabelB.Text, f.LabelC.Text, f.LabelD.Text, f.LabelE.Text, f.LabelF.Text, f.LabelG.Text})
            Assert.Equal({"無", "005 尹默"}, {f.LabelRB4.Text, f.LabelRB5.Text})
            Assert.Equal({"006 于禁", "無"}, {f.LabelRH1.Text, f.LabelRH2.Text})
            ' 3D模組: 255 is 無
            Assert.Equal(2, f.Combo16.SelectedIndex)
            Assert.Equal({"無", f.Combo9.Items(10), f.Combo9.Items(60), "無"}, {f.L3D1.Text, f.L3D2.Text, f.L3D7.Text, f.L3D8.Text})
            Assert.Equal({6, 3}, {f.Combo28.SelectedIndex, f.Combo27.SelectedIndex})
            ' The shared pickers Combo30 and Combo9 stay hidden until a relation slot or a 3D part
            ' is chosen.
            Assert.False(f.Combo30.Visible Or f.Combo9.Visible)
            ' the portrait
            Assert.Equal(FaceColour(1001, False), Centre(f.PictureBox2.Image))
            Assert.Equal(FaceColour(1001, True), Centre(f.PictureBox1.Image))
        End Using
    End Sub

    <Fact>
    Public Sub SavingUnchangedRecordsKeepsEveryByteAndTheBackup()
        Using f As Form1 = OpenForm()
            Load(f, MakeData)
            f.ListBox1.SelectedIndex = 2
            f.儲存登錄武將ToolStripMenuItem.PerformClick()
            f.ListBox1.SelectedIndex = 0
            f.儲存登錄武將ToolStripMenuItem.PerformClick()
        End Using
        Assert.Equal(Original, File.ReadAllBytes(MakeData))
        ' Saving twice without edits must leave the file byte-identical, and the .bak must hold
        ' the contents from before the first save.
        Assert.Equal(Original, File.ReadAllBytes(MakeData & ".bak"))
    End Sub

    <Fact>
    Public Sub EditsOnEveryTabAreSavedAndComeBack()
        Using f As Form1 = OpenForm()
            Load(f, MakeData)
            f.Text1.Text = "趙"
            f.TextR1.Text = "ちょううん"
            f.Text4.Text = "100"
            f.Combo1.SelectedIndex = 3
            f.Check2.Checked = True
            f.Combo36.SelectedIndex = 4
            ' a relation slot: the shared Combo30 over its label
            f.SSTab1.SelectedIndex = 2
            f.RB2.Checked = True
            Assert.True(f.Combo30.Visible)
            ' Index 1000 in Combo30 stands for the empty slot; it is later saved as -1.
            Assert.Equal(1000, f.Combo30.SelectedIndex)
            f.Combo30.SelectedIndex = 852
            ' Moving to the RB1 slot re-points Combo30 at LabelA, so setting 1000 empties that
            ' slot.
            f.RB1.Checked = True
            f.Combo30.SelectedIndex = 1000
            ' the skeleton and a part
            f.SSTab1.SelectedIndex = 3
            f.Combo16.SelectedIndex = 3
            f.R3D2.Checked = True
            ' Part index 128 is saved as 255, the value the load test reads as 無.
            f.Combo9.SelectedIndex = 128
            ' an empty number stops the save, and the next save still opens the working copy
            f.Text10.Text = ""
            ' CInt("") throws InvalidCastException, so the save stops before MakeData is touched.
            Assert.Throws(Of InvalidCastException)(Sub() f.儲存登錄武將ToolStripMenuItem.PerformClick())
            Assert.Equal(Original, File.ReadAllBytes(MakeData))
            f.Text10.Text = "850"
            f.儲存登錄武將ToolStripMenuItem.PerformClick()

            Dim r() As Byte = Record(MakeData, 0)
            ' The surname field is 5 bytes: two Big5 bytes for 趙, padded with three zero bytes.
            Assert.Equal(Big5.GetBytes("趙").Concat(New Byte(2) {}), r.Take(5))
            ' The reading field starts at byte 15 and takes 10 Shift-JIS bytes, two for each of
            ' the five kana.
            Assert.Equal(ShiftJIS.GetBytes("ちょううん"), r.Skip(15).Take(10))
            ' Offsets are written as a difference with 91, so r(204 - 91) reads byte 113 of the
            ' record, where Text4's 100 is stored; the 56 is the expected value of a flag byte
            ' after Check2 is set.
            Assert.Equal(New Byte() {100, 3, 4, 8 + 16 + 32, 3, 255}, {r(204 - 91), r(215 - 91), r(214 - 91), r(239 - 91), r(226 - 91), r(228 - 91)})
            ' Relation slots are little-endian Int16 values: the emptied RB1 slot becomes -1 and
            ' the RB2 slot becomes 852.
            Assert.Equal({-1S, 852S}, {BitConverter.ToInt16(r, 156 - 91), BitConverter.ToInt16(r, 158 - 91)})
            ' The backup still matches the original after a successful save following a failed
            ' one.
            Assert.Equal(Original, File.ReadAllBytes(MakeData & ".bak"))

            Load(f, MakeData)
            Assert.Equal({"趙", "ちょううん", "100", "無", "852 關羽", "無"}, {f.Text1.Text, f.TextR1.Text, f.Text4.Text, f.LabelA.Text, f.LabelB.Text, f.L3D2.Text})
            Assert.Equal({3, 4, 3}, {f.Combo1.SelectedIndex, f.Combo36.SelectedIndex, f.Combo16.SelectedIndex})
            Assert.True(f.Check2.Checked)
        End Using
    End Sub

    <Fact>
    Public Sub RightClickDeleteEmptiesThatRecord()
        Using f As Form1 = OpenForm()
            Load(f, MakeData)
            Dim item As Rectangle = f.ListBox1.GetItemRectangle(2)
            ' A right-click at the middle of item 2 selects that record before the context menu is
            ' used, as the 關 surname shows.
            Raise(f.ListBox1, "OnMouseDown", New MouseEventArgs(MouseButtons.Right, 1, item.X + 5, item.Y + item.Height \ 2, 0))
            Assert.Equal("關", f.Text1.Text)
            f.刪除新武將ToolStripMenuItem.PerformClick()
            Assert.Equal("(No Data)", f.ListBox1.Items(2))
            Assert.Equal("", f.Text1.Text)
            f.儲存登錄武將ToolStripMenuItem.PerformClick()
        End Using
        Assert.Equal(0, CInt(Record(MakeData, 2)(0)))
        ' Deleting record 2 leaves record 0 as it was before the save.
        Assert.Equal(Record(MakeData & ".bak", 0), Record(MakeData, 0))
    End Sub

    <Fact>
    Public Sub ExitRemovesTheWorkingCopy()
        Dim f As Form1 = OpenForm()
        Load(f, MakeData)
        ' Loading creates a working copy, ~SaveData.tmp, next to the program.
        Assert.True(File.Exists(System.IO.Path.Combine(AppDir, "~SaveData.tmp")))
        f.結束ToolStripMenuItem.PerformClick()
        Assert.True(f.IsDisposed)
        ' Exiting both closes the form and deletes the working copy.
        Assert.False(File.Exists(System.IO.Path.Combine(AppDir, "~SaveData.tmp")))
    End Sub
End Class
