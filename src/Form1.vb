' Declares the field and interop part of a Windows Forms window. It binds two kernel32 functions
' for reading and writing INI-style profile files, holds a few private settings and selection
' fields, and lists the controls the form shows. The class is Partial, so its other parts share
' every field here and reach the controls by these names. Because the controls are Friend
' WithEvents fields, other code in the assembly can use them, and methods in any part can attach
' to their events with Handles clauses.
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class Form1
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' The ANSI alias reads one key from a section into the StringBuilder and copies lpDefault when
    ''' the section or key is missing. nSize must not exceed the builder's capacity. The return
    ''' value is the count of characters copied, not counting the terminating null, so a value cut
    ''' to fit returns nSize minus one. For example, with capacity and nSize 256, a 300-character
    ''' value comes back as its first 255 characters and a return of 255. Passing Nothing as the
    ''' section or key fills the buffer with all section or key names instead.
    ''' </summary>
    Declare Function GetPrivateProfileString Lib "kernel32" Alias "GetPrivateProfileStringA" (ByVal lpApplicationName As String, ByVal lpKeyName As String, ByVal lpDefault As String, ByVal lpReturnedString As System.Text.StringBuilder, ByVal nSize As UInteger, ByVal lpFileName As String) As UInteger
    ''' <summary>
    ''' Passing Nothing as the value deletes the key, and Nothing as the key deletes the whole
    ''' section. The file is created if it does not exist, and a zero return means the write failed.
    ''' Strings go through the ANSI code page here too, so text written and read back is limited to
    ''' the same characters.
    ''' </summary>
    Declare Function WritePrivateProfileString Lib "kernel32" Alias "WritePrivateProfileStringA" (ByVal lpApplicationName As String, ByVal lpKeyName As String, ByVal lpString As System.Text.StringBuilder, ByVal lpFileName As String) As UInteger
    ''' <summary>
    ''' Fields declared with Dim at class level are Private, so only Form1 and its other partial
    ''' parts can read or change them. String fields hold Nothing until they are first assigned.
    ''' </summary>
    Dim FceAddonDir, FceAddonPath As String
    ''' <summary>
    ''' Inside Form1 the field named Path hides System.IO.Path, so any use of that class here must
    ''' be written fully qualified.
    ''' </summary>
    Dim PK, Path, Language, Res As String '參數設定
    ''' <summary>
    ''' A Short holds -32768 to 32767 and starts at 0 until it is set.
    ''' </summary>
    Dim GameLanguage As Short
    Dim 頭像編號 As Short
    ''' <summary>
    ''' Byte fields hold 0 to 255 and start at 0. With Visual Basic's default overflow checking,
    ''' assigning a value such as 256 or -1 throws an OverflowException rather than wrapping.
    ''' </summary>
    Dim DeletedRecord, SelectedRecord As Byte
    '列表

    '為 Windows Form 設計工具的必要項
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' Assigning a new instance to a WithEvents field detaches any Handles-based handlers from the
    ''' old control and attaches them to the new one.
    ''' </summary>
    Friend WithEvents PictureBox1 As System.Windows.Forms.PictureBox
    ''' <summary>
    ''' A TabControl shows one TabPage at a time. Controls on an unselected page still exist and
    ''' keep their values while hidden.
    ''' </summary>
    Friend WithEvents SSTab1 As System.Windows.Forms.TabControl
    Friend WithEvents TabPage0 As System.Windows.Forms.TabPage
    ''' <summary>
    ''' The Frame fields are GroupBoxes, which only group and caption the controls placed inside
    ''' them.
    ''' </summary>
    Friend WithEvents Frame7 As System.Windows.Forms.GroupBox
    Friend WithEvents Text14 As System.Windows.Forms.TextBox
    Friend WithEvents Frame9 As System.Windows.Forms.GroupBox
    Friend WithEvents TextR2 As System.Windows.Forms.TextBox
    Friend WithEvents TextR1 As System.Windows.Forms.TextBox
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents Text13 As System.Windows.Forms.TextBox
    Friend WithEvents Combo36 As System.Windows.Forms.ComboBox
    Friend WithEvents Label44 As System.Windows.Forms.Label
    Friend WithEvents Combo35 As System.Windows.Forms.ComboBox
    Friend WithEvents Label19 As System.Windows.Forms.Label
    Friend WithEvents Text12 As System.Windows.Forms.TextBox
    Friend WithEvents Text11 As System.Windows.Forms.TextBox
    Friend WithEvents Text10 As System.Windows.Forms.TextBox
    Friend WithEvents Combo26 As System.Windows.Forms.ComboBox
    Friend WithEvents Text3 As System.Windows.Forms.TextBox
    Friend WithEvents Text2 As System.Windows.Forms.TextBox
    Friend WithEvents Text1 As System.Windows.Forms.TextBox
    Friend WithEvents Label56 As System.Windows.Forms.Label
    Friend WithEvents Label55 As System.Windows.Forms.Label
    Friend WithEvents Label39 As System.Windows.Forms.Label
    Friend WithEvents Label38 As System.Windows.Forms.Label
    Friend WithEvents Label37 As System.Windows.Forms.Label
    Friend WithEvents Label40 As System.Windows.Forms.Label
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents TabPage1 As System.Windows.Forms.TabPage
    Friend WithEvents Frame2 As System.Windows.Forms.GroupBox
    Friend WithEvents Combo52 As System.Windows.Forms.ComboBox
    Friend WithEvents Combo51 As System.Windows.Forms.ComboBox
    Friend WithEvents Combo50 As System.Windows.Forms.ComboBox
    Friend WithEvents Combo49 As System.Windows.Forms.ComboBox
    Friend WithEvents Combo48 As System.Windows.Forms.ComboBox
    Friend WithEvents Text8 As System.Windows.Forms.TextBox
    Friend WithEvents Text7 As System.Windows.Forms.TextBox
    Friend WithEvents Text6 As System.Windows.Forms.TextBox
    Friend WithEvents Text5 As System.Windows.Forms.TextBox
    Friend WithEvents Text4 As System.Windows.Forms.TextBox
    Friend WithEvents Combo20 As System.Windows.Forms.ComboBox
    Friend WithEvents Combo21 As System.Windows.Forms.ComboBox
    Friend WithEvents Combo22 As System.Windows.Forms.ComboBox
    Friend WithEvents Combo23 As System.Windows.Forms.ComboBox
    Friend WithEvents Combo24 As System.Windows.Forms.ComboBox
    Friend WithEvents Combo25 As System.Windows.Forms.ComboBox
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents Label31 As System.Windows.Forms.Label
    Friend WithEvents Label32 As System.Windows.Forms.Label
    Friend WithEvents Label33 As System.Windows.Forms.Label
    Friend WithEvents Label34 As System.Windows.Forms.Label
    Friend WithEvents Label35 As System.Windows.Forms.Label
    Friend WithEvents Label36 As System.Windows.Forms.Label
    Friend WithEvents Label45 As System.Windows.Forms.Label
    Friend WithEvents Label46 As System.Windows.Forms.Label
    Friend WithEvents Frame6 As System.Windows.Forms.GroupBox
    Friend WithEvents Check1 As System.Windows.Forms.CheckBox
    Friend WithEvents Check2 As System.Windows.Forms.CheckBox
    Friend WithEvents Check3 As System.Windows.Forms.CheckBox
    Friend WithEvents Check4 As System.Windows.Forms.CheckBox
    Friend WithEvents Check5 As System.Windows.Forms.CheckBox
    Friend WithEvents Frame5 As System.Windows.Forms.GroupBox
    Friend WithEvents Combo19 As System.Windows.Forms.ComboBox
    Friend WithEvents Combo18 As System.Windows.Forms.ComboBox
    Friend WithEvents Combo17 As System.Windows.Forms.ComboBox
    Friend WithEvents Combo8 As System.Windows.Forms.ComboBox
    Friend WithEvents Combo7 As System.Windows.Forms.ComboBox
    Friend WithEvents Combo6 As System.Windows.Forms.ComboBox
    Friend WithEvents Combo5 As System.Windows.Forms.ComboBox
    Friend WithEvents Combo4 As System.Windows.Forms.ComboBox
    Friend WithEvents Combo3 As System.Windows.Forms.ComboBox
    Friend WithEvents Combo2 As System.Windows.Forms.ComboBox
    Friend WithEvents Label30 As System.Windows.Forms.Label
    Friend WithEvents Label29 As System.Windows.Forms.Label
    Friend WithEvents Label20 As System.Windows.Forms.Label
    Friend WithEvents Label18 As System.Windows.Forms.Label
    ''' <summary>
    ''' These ToolStripMenuItem fields raise Click when chosen. A parent item keeps its submenu
    ''' entries in DropDownItems.
    ''' </summary>
    Friend WithEvents 替換爆擊圖ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents 沒事ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    ''' <summary>
    ''' Checking a RadioButton clears the others in the same parent container. RB7 and R3D8
    ''' therefore exclude each other only if they share a parent.
    ''' </summary>
    Friend WithEvents RB7 As System.Windows.Forms.RadioButton
    Friend WithEvents LabelG As System.Windows.Forms.Label
    Friend WithEvents R3D8 As System.Windows.Forms.RadioButton
    Friend WithEvents L3D8 As System.Windows.Forms.Label
    ''' <summary>
    ''' One ToolTip component can serve every control on the form. Its text is attached per control
    ''' through SetToolTip rather than stored on the controls.
    ''' </summary>
    Friend WithEvents ToolTip1 As System.Windows.Forms.ToolTip
    Friend WithEvents ListBox2 As System.Windows.Forms.ListBox
    Friend WithEvents NothingToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents 工具TToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents MadEditToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
End Class
