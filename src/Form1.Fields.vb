' Holds Form1's shared state (small Short and Byte arrays, file paths under the application
' folder, and a list), plus the constructor and the Dispose override.
Imports System.IO.File

Partial Public Class Form1
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' VB array sizes give the upper index, so Relations(6) holds seven elements, 0 to 6.
    ''' </summary>
    Dim Relations(6) As Short
    Dim CloseOfficers(4) As Short
    Dim DislikedOfficers(4) As Short
    Dim DDD(10) As Byte

    Private AppPath As String = My.Application.Info.DirectoryPath
    ''' <summary>
    ''' Field initializers run in declaration order, so AppPath is already set here.
    ''' </summary>
    Private SetPath As String = AppPath & "\Config.ini"
    Private tmpData As String = AppPath & "\~SaveData.tmp"
    Private Pic3D As String = AppPath & "\3D\"

    Dim SearchPicIndex As New ArrayList

    Public Sub New()
        InitializeComponent()
    End Sub

    'Form 覆寫 Dispose 以清除元件清單。
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

    '為 Windows Form 設計工具的必要項

End Class
