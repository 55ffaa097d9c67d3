' Handles the form's menu commands and its in-place editors for officer data. It keeps a few
' settings in the GameInfo section of the INI file at SetPath. On load, and from the menu, the
' language code page, the PK flag and the install path are read from that file and turned into
' Res, a .bin path under the install folder's Media directory, and FceAddonDir, the add-on folder.
' Two shared combo boxes serve as editors: a radio button moves one over its label and loads the
' stored value, and the combo's change handler uses its Top to write the choice back to Relations,
' CloseOfficers, DislikedOfficers or DDD. The load command reads the names in 150 fixed-size slots
' from a copy of a chosen file into ListBox1, then lists the .fce archives whose portrait numbers
' the add-on menu offers.
Partial Public Class Form1
    Inherits System.Windows.Forms.Form

#Region "本地區字串傳遞"
    ''' <summary>
    ''' Looks the key up in section GameInfo of the INI file at SetPath through the Win32
    ''' GetPrivateProfileString call, with an empty default, so a missing key or file gives "". The
    ''' 512-character buffer caps what comes back, and a longer value is cut to 511 characters.
    ''' </summary>
    Public Function 讀取設定(ByVal 項目 As String) As String
        Dim Sect As String = "GameInfo"

        Dim sb As New System.Text.StringBuilder(512)
        GetPrivateProfileString(Sect, 項目, "", sb, sb.Capacity, SetPath)

        讀取設定 = sb.ToString
    End Function
    ''' <summary>
    ''' Writes under the same section and file that 讀取設定 reads, so a write followed by a read
    ''' returns the new value; the handlers below rely on that when they reread a setting right
    ''' after writing it.
    ''' </summary>
    Public Sub 寫入設定(ByVal 項目 As String, ByVal 寫入值 As String)
        Dim Sect As String = "GameInfo"

        Dim sb As New System.Text.StringBuilder(512)
        sb.Append(寫入值)
        WritePrivateProfileString(Sect, 項目, sb, SetPath)
    End Sub

#End Region
    Private Sub Form1_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

        ' A default ANSI code page of 936 switches the form font to SimSun at 9 points; any other
        ' code page keeps the designer font.
        If System.Text.Encoding.Default.CodePage = 936 Then
            Me.Font = New System.Drawing.Font("SimSun", 9, FontStyle.Regular)
        End If
        ' Both shared editors stay hidden until one of the radio buttons places and shows them.
        Combo9.Visible = False
        Combo30.Visible = False

        ' Only 950 and 932 check a menu item and set FceAddonDir. Any other stored value, or none,
        ' leaves both items unchecked and FceAddonDir unchanged. The same code page later decodes
        ' officer names.
        GameLanguage = Val(讀取設定("Language"))
        Select Case GameLanguage
            Case "950"
                中文版ToolStripMenuItem.Checked = True
                FceAddonDir = My.Computer.FileSystem.SpecialDirectories.MyDocuments & "\KOEI\San11 Tc\FaceData\"
            Case "932"
                日文版ToolStripMenuItem.Checked = True
                FceAddonDir = My.Computer.FileSystem.SpecialDirectories.MyDocuments & "\KOEI\San11\FaceData\"
        End Select
        ' Only "1" checks the menu item; any other value, empty included, leaves it unchecked.
        PK = 讀取設定("PK")
        If PK = "1" Then
            PK版ToolStripMenuItem.Checked = True
        Else
            PK版ToolStripMenuItem.Checked = False
        End If
        Path = 讀取設定("Path")
        ' The non-PK file is chosen only for exactly "0", so an empty PK setting gives an
        ' unchecked menu item together with the PK file path.
        If PK = "0" Then
            Res = Path & "\Media\san11res.bin"
        Else
            Res = Path & "\Media\san11pkres.bin"
        End If

    End Sub

    Private Sub 結束ToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles 結束ToolStripMenuItem.Click
        Close()
    End Sub
    Private Sub 遊戲安裝位置ToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles 遊戲安裝位置ToolStripMenuItem.Click
        ' Res is rebuilt only when a folder is chosen, using the PK value already loaded; a
        ' cancelled dialog leaves Res as it was.
        If SeeFolder1.ShowDialog() = Windows.Forms.DialogResult.OK Then
            寫入設定("Path", SeeFolder1.SelectedPath)
            Path = 讀取設定("Path")
            If PK = "0" Then
                Res = Path & "\Media\san11res.bin"
            Else
                Res = Path & "\Media\san11pkres.bin"
            End If
        End If
        ' Path is reloaded from the settings either way, so after the dialog it always matches the
        ' stored value.
        Path = 讀取設定("Path")
    End Sub

    ''' <summary>
    ''' Stores the code page and sets GameLanguage at once, so later name decoding uses it.
    ''' FceAddonDir is pointed at the matching folder, but AddonList is only rebuilt the next time
    ''' 載入登錄武將 runs.
    ''' </summary>
    Private Sub 中文版ToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles 中文版ToolStripMenuItem.Click
        中文版ToolStripMenuItem.Checked = True
        日文版ToolStripMenuItem.Checked = False
        寫入設定("Language", "950")
        GameLanguage = 950
        FceAddonDir = My.Computer.FileSystem.SpecialDirectories.MyDocuments & "\KOEI\San11 Tc\FaceData\"
    End Sub
    ''' <summary>
    ''' Mirror of the handler above for code page 932, with its own add-on folder.
    ''' </summary>
    Private Sub 日文版ToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles 日文版ToolStripMenuItem.Click
        日文版ToolStripMenuItem.Checked = True
        中文版ToolStripMenuItem.Checked = False
        寫入設定("Language", "932")
        GameLanguage = 932
        FceAddonDir = My.Computer.FileSystem.SpecialDirectories.MyDocuments & "\KOEI\San11\FaceData\"
    End Sub
    ''' <summary>
    ''' The item's Checked state when the handler runs decides: unchecked stores "0" and the non-PK
    ''' file, checked stores "1" and the PK file. PK is then reread so it holds exactly what was
    ''' written.
    ''' </summary>
    Private Sub PK版ToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PK版ToolStripMenuItem.Click
        If PK版ToolStripMenuItem.Checked = False Then
            寫入設定("PK", "0")
            Res = Path & "\Media\san11res.bin"
        Else
            寫入設定("PK", "1")
            Res = Path & "\Media\san11pkres.bin"
        End If
        PK = 讀取設定("PK")
    End Sub
    Private Sub 關於本程式ToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles 關於本程式ToolStripMenuItem.Click
        MsgBox("Build 7.9.20.0 By DALSALOR　", MsgBoxStyle.Information)
    End Sub

    ''' <summary>
    ''' One shared Combo30 is moved over whichever label is being edited, and its Top tells which
    ''' slot gets the choice. Each label therefore needs its own Top, since the first matching Case
    ''' wins. Relations has slots 0-6, CloseOfficers and DislikedOfficers have slots 0-4.
    ''' </summary>
    Private Sub Combo30_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Combo30.SelectedIndexChanged
        ' SelectedItem becomes the label's text and SelectedIndex goes to the array, so each
        ' stored number is a position in Combo30's item list. With the combo over LabelC and item
        ' 12 chosen, LabelC shows that item and Relations(2) becomes 12.
        Select Case Combo30.Top
            Case LabelA.Top
                LabelA.Text = Combo30.SelectedItem
                Relations(0) = Combo30.SelectedIndex
            Case LabelB.Top
                LabelB.Text = Combo30.SelectedItem
                Relations(1) = Combo30.SelectedIndex
            Case LabelC.Top
                LabelC.Text = Combo30.SelectedItem
                Relations(2) = Combo30.SelectedIndex
            Case LabelD.Top
                LabelD.Text = Combo30.SelectedItem
                Relations(3) = Combo30.SelectedIndex
            Case LabelE.Top
                LabelE.Text = Combo30.SelectedItem
                Relations(4) = Combo30.SelectedIndex
            Case LabelF.Top
                LabelF.Text = Combo30.SelectedItem
                Relations(5) = Combo30.SelectedIndex
            Case LabelG.Top
                LabelG.Text = Combo30.SelectedItem
                Relations(6) = Combo30.SelectedIndex
            Case LabelRB1.Top
                LabelRB1.Text = Combo30.SelectedItem
                CloseOfficers(0) = Combo30.SelectedIndex
            Case LabelRB2.Top
                LabelRB2.Text = Combo30.SelectedItem
                CloseOfficers(1) = Combo30.SelectedIndex
            Case LabelRB3.Top
                LabelRB3.Text = Combo30.SelectedItem
                CloseOfficers(2) = Combo30.SelectedIndex
            Case LabelRB4.Top
                LabelRB4.Text = Combo30.SelectedItem
                CloseOfficers(3) = Combo30.SelectedIndex
            Case LabelRB5.Top
                LabelRB5.Text = Combo30.SelectedItem
                CloseOfficers(4) = Combo30.SelectedIndex
            Case LabelRH1.Top
                LabelRH1.Text = Combo30.SelectedItem
                DislikedOfficers(0) = Combo30.SelectedIndex
            Case LabelRH2.Top
                LabelRH2.Text = Combo30.SelectedItem
                DislikedOfficers(1) = Combo30.SelectedIndex
            Case LabelRH3.Top
                LabelRH3.Text = Combo30.SelectedItem
                DislikedOfficers(2) = Combo30.SelectedIndex
            Case LabelRH4.Top
                LabelRH4.Text = Combo30.SelectedItem
                DislikedOfficers(3) = Combo30.SelectedIndex
            Case LabelRH5.Top
                LabelRH5.Text = Combo30.SelectedItem
                DislikedOfficers(4) = Combo30.SelectedIndex
        End Select
    End Sub

    ''' <summary>
    ''' Acts only for the button being checked; the event raised for the button being unchecked does
    ''' nothing. Top is set before SelectedIndex because assigning SelectedIndex raises
    ''' Combo30_SelectedIndexChanged, which routes by Top. In the other order, the stored value
    ''' would be written into the previously edited slot.
    ''' </summary>
    Private Sub RB1_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RB1.CheckedChanged
        If RB1.Checked = True Then
            Combo30.Left = LabelA.Left
            Combo30.Top = LabelA.Top
            ' The stored value must be -1 or a valid item index, or the assignment throws. When it
            ' equals the current index no change event fires, and the label keeps its text.
            Combo30.SelectedIndex = Relations(0)
            Combo30.Visible = True
        End If
    End Sub
    Private Sub RB2_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RB2.CheckedChanged
        If RB2.Checked = True Then
            Combo30.Left = LabelB.Left
            Combo30.Top = LabelB.Top
            Combo30.SelectedIndex = Relations(1)
            Combo30.Visible = True
        End If
    End Sub
    Private Sub RB3_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RB3.CheckedChanged
        If RB3.Checked = True Then
            Combo30.Left = LabelC.Left
            Combo30.Top = LabelC.Top
            Combo30.SelectedIndex = Relations(2)
            Combo30.Visible = True
        End If
    End Sub
    Private Sub RB4_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RB4.CheckedChanged
        If RB4.Checked = True Then
            Combo30.Left = LabelD.Left
            Combo30.Top = LabelD.Top
            Combo30.SelectedIndex = Relations(3)
            Combo30.Visible = True
        End If
    End Sub
    Private Sub RB5_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RB5.CheckedChanged
        If RB5.Checked = True Then
            Combo30.Left = LabelE.Left
            Combo30.Top = LabelE.Top
            Combo30.SelectedIndex = Relations(4)
            Combo30.Visible = True
        End If
    End Sub
    Private Sub RB6_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RB6.CheckedChanged
        If RB6.Checked = True Then
            Combo30.Left = LabelF.Left
            Combo30.Top = LabelF.Top
            Combo30.SelectedIndex = Relations(5)
            Combo30.Visible = True
        End If
    End Sub
    Private Sub RB7_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RB7.CheckedChanged
        If RB7.Checked = True Then
            Combo30.Left = LabelG.Left
            Combo30.Top = LabelG.Top
            Combo30.SelectedIndex = Relations(6)
            Combo30.Visible = True
        End If
    End Sub
    ''' <summary>
    ''' RBL1 to RBL5 place the editor the same way over LabelRB1 to LabelRB5, loading CloseOfficers
    ''' 0 to 4.
    ''' </summary>
    Private Sub RBL1_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RBL1.CheckedChanged
        If RBL1.Checked = True Then
            Combo30.Left = LabelRB1.Left
            Combo30.Top = LabelRB1.Top
            Combo30.SelectedIndex = CloseOfficers(0)
            Combo30.Visible = True
        End If
    End Sub
    Private Sub RBL2_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RBL2.CheckedChanged
        If RBL2.Checked = True Then
            Combo30.Left = LabelRB2.Left
            Combo30.Top = LabelRB2.Top
            Combo30.SelectedIndex = CloseOfficers(1)
            Combo30.Visible = True
        End If
    End Sub
    Private Sub RBL3_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RBL3.CheckedChanged
        If RBL3.Checked = True Then
            Combo30.Left = LabelRB3.Left
            Combo30.Top = LabelRB3.Top
            Combo30.SelectedIndex = CloseOfficers(2)
            Combo30.Visible = True
        End If
    End Sub
    Private Sub RBL4_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RBL4.CheckedChanged
        If RBL4.Checked = True Then
            Combo30.Left = LabelRB4.Left
            Combo30.Top = LabelRB4.Top
            Combo30.SelectedIndex = CloseOfficers(3)
            Combo30.Visible = True
        End If
    End Sub
    Private Sub RBL5_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RBL5.CheckedChanged
        If RBL5.Checked = True Then
            Combo30.Left = LabelRB5.Left
            Combo30.Top = LabelRB5.Top
            Combo30.SelectedIndex = CloseOfficers(4)
            Combo30.Visible = True
        End If
    End Sub
    ''' <summary>
    ''' RBH1 to RBH5 place the editor the same way over LabelRH1 to LabelRH5, loading
    ''' DislikedOfficers 0 to 4.
    ''' </summary>
    Private Sub RBH1_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RBH1.CheckedChanged
        If RBH1.Checked = True Then
            Combo30.Left = LabelRH1.Left
            Combo30.Top = LabelRH1.Top
            Combo30.SelectedIndex = DislikedOfficers(0)
            Combo30.Visible = True
        End If
    End Sub
    Private Sub RBH2_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RBH2.CheckedChanged
        If RBH2.Checked = True Then
            Combo30.Left = LabelRH2.Left
            Combo30.Top = LabelRH2.Top
            Combo30.SelectedIndex = DislikedOfficers(1)
            Combo30.Visible = True
        End If
    End Sub
    Private Sub RBH3_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RBH3.CheckedChanged
        If RBH3.Checked = True Then
            Combo30.Left = LabelRH3.Left
            Combo30.Top = LabelRH3.Top
            Combo30.SelectedIndex = DislikedOfficers(2)
            Combo30.Visible = True
        End If
    End Sub
    Private Sub RBH4_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RBH4.CheckedChanged
        If RBH4.Checked = True Then
            Combo30.Left = LabelRH4.Left
            Combo30.Top = LabelRH4.Top
            Combo30.SelectedIndex = DislikedOfficers(3)
            Combo30.Visible = True
        End If
    End Sub
    Private Sub RBH5_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RBH5.CheckedChanged
        If RBH5.Checked = True Then
            Combo30.Left = LabelRH5.Left
            Combo30.Top = LabelRH5.Top
            Combo30.SelectedIndex = DislikedOfficers(4)
            Combo30.Visible = True
        End If
    End Sub
    ''' <summary>
    ''' Works like Combo30's handler, with Combo9 and the L3D labels. DDD slots 1 to 7 follow the
    ''' label numbers and L3D8 maps to DDD(10), so no slot 0, 8 or 9 is written here.
    ''' </summary>
    Private Sub Combo9_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Combo9.SelectedIndexChanged
        Select Case Combo9.Top
            Case L3D1.Top
                L3D1.Text = Combo9.SelectedItem
                DDD(1) = Combo9.SelectedIndex
            Case L3D2.Top
                L3D2.Text = Combo9.SelectedItem
                DDD(2) = Combo9.SelectedIndex
            Case L3D3.Top
                L3D3.Text = Combo9.SelectedItem
                DDD(3) = Combo9.SelectedIndex
            Case L3D4.Top
                L3D4.Text = Combo9.SelectedItem
                DDD(4) = Combo9.SelectedIndex
            Case L3D5.Top
                L3D5.Text = Combo9.SelectedItem
                DDD(5) = Combo9.SelectedIndex
            Case L3D6.Top
                L3D6.Text = Combo9.SelectedItem
                DDD(6) = Combo9.SelectedIndex
            Case L3D7.Top
                L3D7.Text = Combo9.SelectedItem
                DDD(7) = Combo9.SelectedIndex
            Case L3D8.Top
                L3D8.Text = Combo9.SelectedItem
                DDD(10) = Combo9.SelectedIndex
            ' The L3DA position stores nothing in DDD and only updates the preview image.
            Case L3DA.Top
                L3DA.Text = Combo9.SelectedItem
                ' Index 5 loads the file Pic3D & "5.jpg", and indexes from 128 up clear the
                ' preview. Reading the bytes into a MemoryStream first keeps the image from
                ' holding the .jpg open; a missing file makes ReadAllBytes throw.
                If Combo9.SelectedIndex < 128 Then
                    Image1.Image = Image.FromStream(New System.IO.MemoryStream(System.IO.File.ReadAllBytes(Pic3D & Combo9.SelectedIndex & ".jpg")))
                Else
                    Image1.Image = Nothing
                End If
        End Select
    End Sub

    ''' <summary>
    ''' Same order as the RB handlers: Top before SelectedIndex, so Combo9_SelectedIndexChanged
    ''' writes to DDD(1).
    ''' </summary>
    Private Sub R3D1_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles R3D1.CheckedChanged
        If R3D1.Checked = True Then
            Combo9.Left = L3D1.Left
            Combo9.Top = L3D1.Top
            Combo9.SelectedIndex = DDD(1)
            Combo9.Visible = True
        End If
    End Sub
    Private Sub R3D2_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles R3D2.CheckedChanged
        If R3D2.Checked = True Then
            Combo9.Left = L3D2.Left
            Combo9.Top = L3D2.Top
            Combo9.SelectedIndex = DDD(2)
            Combo9.Visible = True
        End If
    End Sub
    Private Sub R3D3_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles R3D3.CheckedChanged
        If R3D3.Checked = True Then
            Combo9.Left = L3D3.Left
            Combo9.Top = L3D3.Top
            Combo9.SelectedIndex = DDD(3)
            Combo9.Visible = True
        End If
    End Sub
    Private Sub R3D4_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles R3D4.CheckedChanged
        If R3D4.Checked = True Then
            Combo9.Left = L3D4.Left
            Combo9.Top = L3D4.Top
            Combo9.SelectedIndex = DDD(4)
            Combo9.Visible = True
        End If
    End Sub
    Private Sub R3D5_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles R3D5.CheckedChanged
        If R3D5.Checked = True Then
            Combo9.Left = L3D5.Left
            Combo9.Top = L3D5.Top
            Combo9.SelectedIndex = DDD(5)
            Combo9.Visible = True
        End If
    End Sub
    Private Sub R3D6_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles R3D6.CheckedChanged
        If R3D6.Checked = True Then
            Combo9.Left = L3D6.Left
            Combo9.Top = L3D6.Top
            Combo9.SelectedIndex = DDD(6)
            Combo9.Visible = True
        End If
    End Sub
    Private Sub R3D7_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles R3D7.CheckedChanged
        If R3D7.Checked = True Then
            Combo9.Left = L3D7.Left
            Combo9.Top = L3D7.Top
            Combo9.SelectedIndex = DDD(7)
            Combo9.Visible = True
        End If

    End Sub
    ''' <summary>
    ''' L3D8's value lives in DDD(10), matching Combo9_SelectedIndexChanged, not in DDD(8).
    ''' </summary>
    Private Sub R3D8_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles R3D8.CheckedChanged
        If R3D8.Checked = True Then
            Combo9.Left = L3D8.Left
            Combo9.Top = L3D8.Top
            Combo9.SelectedIndex = DDD(10)
            Combo9.Visible = True
        End If

    End Sub

    Private Sub 載入登錄武將ToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles 載入登錄武將ToolStripMenuItem.Click
        ' The list is emptied before the dialog opens, so a cancel leaves it empty as well as
        ' disabled.
        ListBox1.Items.Clear()
        ' An upper bound of 3 gives 4-byte arrays, so each FileGet reads four bytes per name part.
        Dim SurnameBytes(3), GivenNameBytes(3) As Byte
        If OpenFile1.ShowDialog = Windows.Forms.DialogResult.OK Then

            ToolStripProgressBar1.Maximum = 150
            ToolStripProgressBar1.Visible = True
            ToolStripProgressBar1.Value = 0

            ' Records are read from the copy at tmpData; the chosen file itself is not opened
            ' here.
            FileCopy(OpenFile1.FileName, tmpData)
            ' File number 1 is also used by AddonList_DropDownItemClicked, so each handler must
            ' close it before the other can open it.
            FileOpen(1, tmpData, OpenMode.Binary)
            Dim sSurname, sGivenName As String
            Dim sName As String
            ' Each of the 150 slots is 757 bytes. FileGet positions are 1-based, so within a slot
            ' the surname starts at byte offset 90 and the given name at 95. For slot 2, the
            ' surname is read at position 91 + 1514 = 1605.
            For i As Integer = 0 To 149
                FileGet(1, SurnameBytes, 91 + 757 * i)
                ' A zero first surname byte marks an empty slot. It still adds "(No Data)", so
                ' each list index equals its slot number.
                If SurnameBytes(0) <> 0 Then
                    FileGet(1, GivenNameBytes, 96 + 757 * i)

                    ' Both parts are decoded with the GameLanguage code page and their null bytes
                    ' dropped, so a part shorter than four bytes keeps only its real characters.
                    sSurname = System.Text.Encoding.GetEncoding(GameLanguage).GetString(SurnameBytes)
                    sGivenName = System.Text.Encoding.GetEncoding(GameLanguage).GetString(GivenNameBytes)
                    sName = sSurname.Replace(vbNullChar, Nothing) & sGivenName.Replace(vbNullChar, Nothing)

                    ListBox1.Items.Add(sName)
                Else
                    ListBox1.Items.Add("(No Data)")
                End If
                ToolStripProgressBar1.Increment(1)
            Next
            ' After 150 increments the value reaches Maximum, which hides the bar.
            If ToolStripProgressBar1.Value = ToolStripProgressBar1.Maximum Then ToolStripProgressBar1.Visible = False
            FileClose(1)

            SSTab1.Enabled = True
            ' Combo30_Update runs before ListBox1.SelectedIndex is set, so it finishes before the
            ' list's selection-change event is raised.
            Combo30_Update()
            ListBox1.SelectedIndex = 0
            ListBox1.Enabled = True
            儲存登錄武將ToolStripMenuItem.Enabled = True
        Else
            ListBox1.Enabled = False
            SSTab1.Enabled = False
            儲存登錄武將ToolStripMenuItem.Enabled = False
        End If

        ' The add-on menu is rebuilt from the current FceAddonDir whether or not a file was
        ' chosen.
        AddonList.DropDownItems.Clear()

        Dim sFile, sAdd As String
        ' A missing add-on folder, or none before an edition is chosen, leaves the list empty.
        If My.Computer.FileSystem.DirectoryExists(FceAddonDir) Then
            ' Only the archives directly in FceAddonDir are listed, as a pick opens
            ' FceAddonDir & name.
            For Each sFile In My.Computer.FileSystem.GetFiles( _
                FceAddonDir, FileIO.SearchOption.SearchTopLevelOnly, "*.fce")
                ' Only the file name is shown; the click handler rebuilds the full path from
                ' FceAddonDir as it stands at click time.
                sAdd = My.Computer.FileSystem.GetName(sFile)
                AddonList.DropDownItems.Add(sAdd)
            Next
        End If
    End Sub
    Private Sub AddonList_DropDownItemClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.ToolStripItemClickedEventArgs) Handles AddonList.DropDownItemClicked
        ' Picking an archive clears the three option buttons and enables only PicAdd of the four
        ' portrait lists.
        Option1.Checked = False
        Option2.Checked = False
        Option3.Checked = False
        PicOld.Enabled = False
        PicNormal.Enabled = False
        PicNew.Enabled = False
        PicAdd.Enabled = True

        AddonList.Text = e.ClickedItem.Text
        ' FceAddonPath keeps the chosen archive's path after this handler returns.
        FceAddonPath = FceAddonDir & e.ClickedItem.Text

        If System.IO.File.Exists(FceAddonPath) Then
            Dim TotalPicNum, baseNum As Integer
            FileOpen(1, FceAddonPath, OpenMode.Binary)
            ' Reads two 32-bit integers at byte offsets 8 and 12: the first portrait number and
            ' the count. With baseNum = 700 and TotalPicNum = 3, the list shows 700, 701, 702. A
            ' count of zero or less leaves the list empty.
            FileGet(1, baseNum, 9)
            FileGet(1, TotalPicNum, 13)

            ' PicAdd is cleared only when the archive exists. For a missing file its previous
            ' items stay, while the three picture boxes are cleared and a message is shown.
            PicAdd.Items.Clear()
            For i As Integer = 0 To TotalPicNum - 1
                PicAdd.Items.Add(baseNum + i)
            Next
            FileClose(1)
        Else
            PictureBox1.Image = Nothing
            PictureBox2.Image = Nothing
            PictureBox3.Image = Nothing
            MsgBox("圖檔讀取錯誤", MsgBoxStyle.Exclamation)
        End If
    End Sub

End Class
