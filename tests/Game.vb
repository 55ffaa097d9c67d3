Imports System.Reflection
Imports System.Text

''' <summary>
''' Makes small game files in the layout Form1 reads, writes the Config.ini beside the program, and
''' drives Form1 as its user does.
''' </summary>
Module Game
    Public ReadOnly AppDir As String = AppDomain.CurrentDomain.BaseDirectory
    Public ReadOnly Big5 As Encoding = Encoding.GetEncoding(950)
    Public ReadOnly ShiftJIS As Encoding = Encoding.GetEncoding(932)
    ''' <summary>The add-on folder of edition 950, as Form1 names it.</summary>
    Public ReadOnly AddonDir As String = System.IO.Path.Combine(Environment.GetFolderPath(Environment.SpecialFolder.Personal), "KOEI", "San11 Tc", "FaceData")
    Public Const PkOffset As Long = 123308200, ResOffset As Long = 107481216, CritStride As Long = 1048600

    Public Sub WriteConfig(language As String, pk As String, gamePath As String)
        File.WriteAllText(System.IO.Path.Combine(AppDir, "Config.ini"), "[GameInfo]" & vbLf & "Language=" & language & vbLf & "PK=" & pk & vbLf & "Path=" & gamePath & vbLf)
    End Sub

    Public Function ReadConfig() As String
        Return File.ReadAllText(System.IO.Path.Combine(AppDir, "Config.ini"))
    End Function

    Public Function OpenForm() As Form1
        Dim f As New Form1
        f.Show()
        Application.DoEvents()
        Return f
    End Function

    ''' <summary>Answers the next dialog: sets what the user would type or pick, then presses its OK button.</summary>
    Public Sub Answer(pick As Action(Of Form))
        Dim t As New Timer With {.Interval = 300}
        AddHandler t.Tick, Sub()
                               t.Stop()
                               Dim d As Form = Application.OpenForms(Application.OpenForms.Count - 1)
                               pick(d)
                               CType(d.AcceptButton, Button).PerformClick()
                           End Sub
        t.Start()
    End Sub

    ''' <summary>檔案 > 載入登錄武將, typing the file's path into the open dialog.</summary>
    Public Sub Load(f As Form1, makeData As String)
        Answer(Sub(d) d.ActiveControl.Text = makeData)
        f.載入登錄武將ToolStripMenuItem.PerformClick()
    End Sub

    ''' <summary>Raises a control's mouse or click event, as the pointer does.</summary>
    Public Sub Raise(c As Control, method As String, e As EventArgs)
        GetType(Control).GetMethod(method, BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(c, {e})
    End Sub

    Public Function Centre(img As Image) As Color
        Dim b As Bitmap = CType(img, Bitmap)
        Return b.GetPixel(b.Width \ 2, b.Height \ 2)
    End Function

    ''' <summary>The colour that face n is drawn in, its small picture darker.</summary>
    Public Function FaceColour(n As Integer, small As Boolean) As Color
        Return Color.FromArgb(255, n Mod 251, If(small, 40, 160), (n \ 7) Mod 256)
    End Function

    Public Function NewFolder() As String
        Dim d As String = System.IO.Path.Combine(System.IO.Path.GetTempPath(), "s11-" & Guid.NewGuid().ToString("N"))
        Directory.CreateDirectory(d)
        Return d
    End Function

    ''' <summary>
    ''' A game folder: Media\face\san11face00.fce holding faces 0-2199 of which the given ones have
    ''' pictures, with their critical-hit index; Media\san11pkres.bin and san11res.bin with
    ''' critical-hit image k's middle row grey k*3 (PK) or k*3+1.
    ''' </summary>
    Public Function NewGame(faces As IDictionary(Of Integer, Byte)) As String
        Dim g As String = NewFolder()
        Directory.CreateDirectory(System.IO.Path.Combine(g, "Media", "face"))
        WriteArchive(System.IO.Path.Combine(g, "Media", "face", "san11face00.fce"), 0, 2200, faces)
        WriteCrits(System.IO.Path.Combine(g, "Media", "san11pkres.bin"), PkOffset, 0)
        WriteCrits(System.IO.Path.Combine(g, "Media", "san11res.bin"), ResOffset, 1)
        Return g
    End Function

    Private Sub WriteCrits(file As String, offset As Long, shade As Integer)
        Using s As New FileStream(file, FileMode.Create)
            For k As Integer = 0 To 61
                ' the middle row only, so that the file stays sparse
                s.Position = offset + CritStride * k + 256 * 2048
                Dim px(2047) As Byte
                For i As Integer = 0 To px.Length - 1
                    px(i) = If(i Mod 4 = 3, CByte(255), CByte(k * 3 + shade))
                Next
                s.Write(px, 0, px.Length)
            Next
            s.SetLength(offset + CritStride * 62)
        End Using
    End Sub

    ''' <summary>
    ''' A face archive: first face number at 8, count at 12, a 4-byte entry a face from 20 whose
    ''' third byte is the critical-hit index, then (position, size) pairs: large face i at pair i,
    ''' small face at pair count + 2i. A picture is a 24-byte header and BGRA pixels.
    ''' </summary>
    Public Sub WriteArchive(file As String, first As Integer, count As Integer, faces As IDictionary(Of Integer, Byte))
        Using s As New FileStream(file, FileMode.Create), w As New BinaryWriter(s)
            w.Write(New Byte(7) {})
            w.Write(first)
            w.Write(count)
            Dim table As Long = 20 + 4 * count
            s.SetLength(table + 24 * count)
            s.Position = table + 24 * count
            For Each face In faces
                Dim i As Integer = face.Key - first
                s.Position = 20 + 4 * i + 2
                w.Write(face.Value)
                WritePicture(w, table + 8 * i, 240, 240, FaceColour(face.Key, False))
                WritePicture(w, table + 8 * (count + 2 * i), 64, 80, FaceColour(face.Key, True))
            Next
        End Using
    End Sub

    Private Sub WritePicture(w As BinaryWriter, pair As Long, width As Integer, height As Integer, c As Color)
        Dim at As Long = w.BaseStream.Length
        w.BaseStream.Position = pair
        w.Write(CInt(at))
        w.Write(24 + width * height * 4)
        w.BaseStream.Position = at
        w.Write(New Byte(23) {})
        For i As Integer = 1 To width * height
            w.Write({c.B, c.G, c.R, CByte(255)})
        Next
    End Sub

    ''' <summary>
    ''' MakeData.s11: a 90-byte header and 150 records of 757 bytes. Record 0 is 張飛 with a field in
    ''' every slot, empty markers among them; record 1 is empty; record 2 is 關羽 with add-on face 2201.
    ''' </summary>
    Public Function NewMakeData(folder As String) As String
        Dim d(90 + 757 * 150 - 1) As Byte
        Text(d, 0, 91, Big5.GetBytes("張"))
        Text(d, 0, 96, Big5.GetBytes("飛"))
        Text(d, 0, 101, Big5.GetBytes("益德"))
        Text(d, 0, 106, ShiftJIS.GetBytes("ちょう"))
        Text(d, 0, 131, ShiftJIS.GetBytes("ひ"))
        Int16(d, 0, 144, 1001)
        Text(d, 0, 146, {1})
        Int16(d, 0, 147, 850)
        Int16(d, 0, 149, 12)
        Int16(d, 0, 151, -1)
        Text(d, 0, 153, {1})
        Int16(d, 0, 154, 30)
        Int16(d, 0, 156, 98)
        Int16(d, 0, 158, -1)
        Text(d, 0, 160, {20})
        Int16(d, 0, 161, 851)
        Text(d, 0, 165, {50})
        Dim pb() As Short = {1, 2, 3, -1, 5}, pc() As Short = {6, -1, 8, 9, 10}
        For i As Integer = 0 To 4
            Int16(d, 0, 166 + 2 * i, pb(i))
            Int16(d, 0, 176 + 2 * i, pc(i))
        Next
        Text(d, 0, 191, {8})
        Int16(d, 0, 193, 7)
        Text(d, 0, 198, {3, 2, 1, 0, 3, 2, 85, 99, 30, 22, 45, 1, 2, 0, 1, 2, 255, 255, 2, 4, 3, 4, 3, 6, 5, 2, 3, 1, 2, 255, 10, 20, 30, 40, 50, 60, 255, 0, 255, 3, 5, 40})
        Text(d, 0, 243, Big5.GetBytes("燕人張飛"))
        Int16(d, 0, 826, 432)
        Int16(d, 0, 828, -1)
        Int16(d, 0, 830, 3)
        Text(d, 2, 91, Big5.GetBytes("關"))
        Text(d, 2, 96, Big5.GetBytes("羽"))
        Int16(d, 2, 144, 2201)
        Text(d, 2, 191, {8})
        Dim file As String = System.IO.Path.Combine(folder, "MakeData.s11")
        System.IO.File.WriteAllBytes(file, d)
        Return file
    End Function

    ''' <summary>Where a 1-based position of a record lies in the file's bytes.</summary>
    Public Function At(record As Integer, position As Integer) As Integer
        Return position - 1 + 757 * record
    End Function

    Private Sub Text(d() As Byte, record As Integer, position As Integer, bytes() As Byte)
        Array.Copy(bytes, 0, d, At(record, position), bytes.Length)
    End Sub

    Private Sub Int16(d() As Byte, record As Integer, position As Integer, value As Short)
        Text(d, record, position, BitConverter.GetBytes(value))
    End Sub

    Public Function Record(file As String, index As Integer) As Byte()
        Dim r(756) As Byte
        Array.Copy(System.IO.File.ReadAllBytes(file), At(index, 91), r, 0, 757)
        Return r
    End Function
End Module
