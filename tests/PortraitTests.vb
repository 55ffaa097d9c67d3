''' <summary>
''' J12-J15 and J9's preview: portraits, add-on portraits, critical-hit images and 參照. The tabs
''' are usable once MakeData.s11 is loaded.
''' </summary>
Public Class PortraitTests
    Implements IDisposable
    Private ReadOnly MakeData As String = NewMakeData(NewFolder())
    ''' <summary>
    ''' The archive sits directly in AddonDir; Dispose deletes it and its moved copy so that no
    ''' archive is left behind for other test classes.
    ''' </summary>
    Private ReadOnly Addon As String = System.IO.Path.Combine(AddonDir, "s11test.fce")
    ''' <summary>
    ''' Only AddonArchivesAreListedPickedAndFoundForARecord moves the archive here, to show that a
    ''' lookup still finds an archive one folder down.
    ''' </summary>
    Private ReadOnly InSubfolder As String = System.IO.Path.Combine(AddonDir, "sub", "s11test.fce")
    ''' <summary>
    ''' Path of the game's face archive; ReplacingTheCriticalHitImageWritesTheFaceArchive reads
    ''' bytes from it directly.
    ''' </summary>
    Private ReadOnly Faces As String

    Public Sub New()
        ' Each entry pairs a face number with the critical-hit index that AssertFace expects for
        ' that face: 432 gives 7, 1001 gives 4 and 2000 gives 9.
        Dim game As String = NewGame(New Dictionary(Of Integer, Byte) From {{432, 7}, {1001, 4}, {2000, 9}})
        Faces = System.IO.Path.Combine(game, "Media", "face", "san11face00.fce")
        Directory.CreateDirectory(AddonDir)
        ' Three add-on faces, numbered from 2200, with critical-hit indexes 1, 2 and 3, so the
        ' face at PicAdd index n is 2200 + n.
        WriteArchive(Addon, 2200, 3, New Dictionary(Of Integer, Byte) From {{2200, 1}, {2201, 2}, {2202, 3}})
        ' With the PK setting "1", the expected red of the critical-hit image is exactly crit * 3;
        ' SettingsTests expects one more than that without PK.
        WriteConfig("950", "1", game)
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        File.Delete(Addon)
        File.Delete(InSubfolder)
    End Sub

    Private Sub AssertFace(f As Form1, face As Integer, crit As Integer)
        Assert.Equal(FaceColour(face, False), Centre(f.PictureBox2.Image))
        Assert.Equal(FaceColour(face, True), Centre(f.PictureBox1.Image))
        Assert.Equal(crit, f.ComboBox5.SelectedIndex)
        ' With crit 7 the centre red must be 21, which ties the preview to the combo's index.
        Assert.Equal(crit * 3, CInt(Centre(f.PictureBox3.Image).R))
    End Sub

    <Fact>
    Public Sub EachListShowsItsFaceAndClickingTakesItsNumber()
        Using f As Form1 = OpenForm()
            Load(f, MakeData)
            f.SSTab1.SelectedIndex = 4
            f.Option1.Checked = True
            Assert.True(f.PicNormal.Enabled And Not f.PicOld.Enabled)
            ' In PicNormal the list index is the face number itself.
            f.PicNormal.SelectedIndex = 432
            AssertFace(f, 432, 7)
            Raise(f.PictureBox2, "OnClick", EventArgs.Empty)
            Assert.Equal("432", f.Text9.Text)
            f.Option2.Checked = True
            ' PicOld index 1 shows face 1001, so that list is counted from 1000.
            f.PicOld.SelectedIndex = 1
            AssertFace(f, 1001, 4)
            f.Option3.Checked = True
            ' PicNew index 0 shows face 2000, so that list is counted from 2000.
            f.PicNew.SelectedIndex = 0
            AssertFace(f, 2000, 9)
            Raise(f.PictureBox2, "OnClick", EventArgs.Empty)
            Assert.Equal("2000", f.Text9.Text)
        End Using
    End Sub

    <Fact>
    Public Sub SearchFindsANameInBothListsAndShowsTheHit()
        Using f As Form1 = OpenForm()
            Load(f, MakeData)
            f.SSTab1.SelectedIndex = 4
            ' The search button stays disabled until the box has text.
            Assert.False(f.Command1.Enabled)
            f.TextBox1.Text = "張飛"
            f.Command1.PerformClick()
            ' Each hit is written as "number name", and hits come from both the normal and the old
            ' lists.
            Assert.Equal({"432 張飛", "1001 張飛"}, f.List1.Items.Cast(Of String))
            f.List1.SelectedIndex = 1
            AssertFace(f, 1001, 4)
        End Using
    End Sub

    <Fact>
    Public Sub AddonArchivesAreListedPickedAndFoundForARecord()
        Using f As Form1 = OpenForm()
            Load(f, MakeData)
            f.SSTab1.SelectedIndex = 4
            ' The add-on menu has one entry per archive, labelled with the file name only.
            Dim item As ToolStripItem = f.AddonList.DropDownItems.Cast(Of ToolStripItem).Single(Function(i) i.Text = "s11test.fce")
            item.PerformClick()
            Assert.Equal({2200, 2201, 2202}, f.PicAdd.Items.Cast(Of Integer))
            ' Picking an archive switches the portrait source: PicAdd becomes enabled and
            ' PicNormal disabled.
            Assert.True(f.PicAdd.Enabled And Not f.PicNormal.Enabled)
            f.PicAdd.SelectedIndex = 2
            AssertFace(f, 2202, 3)
            ' record 2's portrait is 2201
            f.ListBox1.SelectedIndex = 2
            Assert.Equal("2201", f.Text9.Text)
            ' The record's face 2201 is mapped back to index 2201 - 2200 = 1 in PicAdd.
            Assert.Equal(1, f.PicAdd.SelectedIndex)
            AssertFace(f, 2201, 2)
            ' and in an archive in a subfolder
            Directory.CreateDirectory(System.IO.Path.GetDirectoryName(InSubfolder))
            File.Move(Addon, InSubfolder)
            ' Selecting another record and then record 2 again makes the face be looked up anew,
            ' now at its new location.
            f.ListBox1.SelectedIndex = 0
            f.ListBox1.SelectedIndex = 2
            AssertFace(f, 2201, 2)
        End Using
    End Sub

    <Fact>
    Public Sub ReplacingTheCriticalHitImageWritesTheFaceArchive()
        Using f As Form1 = OpenForm()
            Load(f, MakeData)
            f.SSTab1.SelectedIndex = 4
            f.Text9.Text = "432"
            ' with no critical-hit image picked, nothing is written
            f.ComboBox5.SelectedIndex = -1
            f.替換爆擊圖ToolStripMenuItem.PerformClick()
            ' The critical-hit index of face n is at byte 20 + n * 4 + 2; for face 432 that is
            ' byte 1750, which still holds the 7 from the constructor.
            Assert.Equal(7, CInt(File.ReadAllBytes(Faces)(20 + 432 * 4 + 2)))
            f.ComboBox5.SelectedIndex = 10
            ' Changing the combo updates the preview before anything is written: 10 * 3 = 30.
            Assert.Equal(30, CInt(Centre(f.PictureBox3.Image).R))
            f.替換爆擊圖ToolStripMenuItem.PerformClick()
            Assert.Equal(10, CInt(File.ReadAllBytes(Faces)(20 + 432 * 4 + 2)))
            ' from 2200 on: the add-on archive picked, at PicAdd's index
            f.AddonList.DropDownItems.Cast(Of ToolStripItem).Single(Function(i) i.Text = "s11test.fce").PerformClick()
            f.Text9.Text = "2201"
            ' with no face picked in the archive, nothing is written
            Dim before() As Byte = File.ReadAllBytes(Addon)
            f.替換爆擊圖ToolStripMenuItem.PerformClick()
            Assert.Equal(before, File.ReadAllBytes(Addon))
            f.PicAdd.SelectedIndex = 1
            f.ComboBox5.SelectedIndex = 11
            f.替換爆擊圖ToolStripMenuItem.PerformClick()
            ' In the add-on archive the slot is counted by PicAdd's index, not by the face number:
            ' index 1 gives byte 20 + 4 + 2 = 26.
            Assert.Equal(11, CInt(File.ReadAllBytes(Addon)(20 + 1 * 4 + 2)))
        End Using
    End Sub

    <Fact>
    Public Sub ThreeDPreviewShowsThePlaceholder()
        Using f As Form1 = OpenForm()
            Load(f, MakeData)
            f.SSTab1.SelectedIndex = 3
            f.R3DA.Checked = True
            f.Combo9.SelectedIndex = 5
            ' Combo9 index 5 shows a fixed 172 by 284 placeholder, while index 128 clears the
            ' image.
            Assert.Equal(New Size(172, 284), f.Image1.Image.Size)
            f.Combo9.SelectedIndex = 128
            Assert.Null(f.Image1.Image)
        End Using
    End Sub
End Class
