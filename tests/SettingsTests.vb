''' <summary>J1-J4: the start and the 設定 menu, through Config.ini beside the program.</summary>
Public Class SettingsTests

    <Fact>
    Public Sub StartFollowsConfigIni()
        Dim game As String = NewGame(New Dictionary(Of Integer, Byte) From {{432, 7}})
        ' Language 932 selects the 日文版 edition, and "0" leaves PK off.
        WriteConfig("932", "0", game)
        Using f As Form1 = OpenForm()
            Assert.True(f.日文版ToolStripMenuItem.Checked)
            Assert.False(f.中文版ToolStripMenuItem.Checked)
            Assert.False(f.PK版ToolStripMenuItem.Checked)
            Assert.Equal(5, f.SSTab1.TabPages.Count)
            ' The 932 edition's add-on folder does not exist: the records load, and an add-on face is not found.
            Load(f, NewMakeData(NewFolder()))
            Assert.Equal(0, f.AddonList.DropDownItems.Count)
            f.ListBox1.SelectedIndex = 2
            ' Record 2's face number is still shown even though no add-on archive can supply its
            ' image.
            Assert.Equal("2201", f.Text9.Text)
            ' Path is the game folder: the face and, without PK, san11res.bin's critical-hit image.
            f.Option1.Checked = True
            f.PicNormal.SelectedIndex = 432
            Assert.Equal(FaceColour(432, False), Centre(f.PictureBox2.Image))
            ' Without PK the expected red is one more than crit * 3: 7 * 3 + 1 = 22.
            Assert.Equal(7 * 3 + 1, Centre(f.PictureBox3.Image).R)
        End Using
    End Sub

    <Fact>
    Public Sub GameFolderIsWrittenAndReadBack()
        WriteConfig("950", "1", "")
        Dim game As String = NewFolder()
        Using f As Form1 = OpenForm()
            ' Answer fills in the folder dialog's choice before the menu opens the dialog.
            Answer(Sub(d) f.SeeFolder1.SelectedPath = game)
            f.遊戲安裝位置ToolStripMenuItem.PerformClick()
        End Using
        ' The chosen folder is written as a Path line ending in a bare line feed, and the existing
        ' Language value is kept.
        Assert.Contains("Path=" & game & vbLf, ReadConfig())
        Assert.Contains("Language=950", ReadConfig())
    End Sub

    <Fact>
    Public Sub EditionAndPkSurviveARestart()
        WriteConfig("950", "1", "")
        Using f As Form1 = OpenForm()
            f.日文版ToolStripMenuItem.PerformClick()
            ' Each click changes a setting and writes it out at once, so a new form reads it back.
            f.PK版ToolStripMenuItem.PerformClick()
        End Using
        Using f As Form1 = OpenForm()
            Assert.True(f.日文版ToolStripMenuItem.Checked)
            Assert.False(f.中文版ToolStripMenuItem.Checked)
            Assert.False(f.PK版ToolStripMenuItem.Checked)
            f.中文版ToolStripMenuItem.PerformClick()
            ' Clicking PK again turns it on, which shows that the item toggles.
            f.PK版ToolStripMenuItem.PerformClick()
        End Using
        Using f As Form1 = OpenForm()
            Assert.True(f.中文版ToolStripMenuItem.Checked)
            Assert.False(f.日文版ToolStripMenuItem.Checked)
            Assert.True(f.PK版ToolStripMenuItem.Checked)
        End Using
    End Sub

    <Fact>
    Public Sub MissingConfigIniIsCreatedBySettings()
        File.Delete(System.IO.Path.Combine(AppDir, "Config.ini"))
        Using f As Form1 = OpenForm()
            ' Without Config.ini, neither edition is checked at start.
            Assert.False(f.中文版ToolStripMenuItem.Checked)
            Assert.False(f.日文版ToolStripMenuItem.Checked)
            f.中文版ToolStripMenuItem.PerformClick()
        End Using
        ' Only the section header and the Language line are written, with no Path or PK line.
        Assert.Equal("[GameInfo]" & vbLf & "Language=950" & vbLf, ReadConfig())
    End Sub
End Class
