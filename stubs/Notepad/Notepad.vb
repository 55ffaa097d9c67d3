' Stand-in for Windows Notepad, which 說明 > 使用說明 starts with Shell("Notepad <file>").
' It shows the file it is given by printing it; the backslashes in the path become '/'.
Module Notepad
    Sub Main(ByVal Args As String())
        Console.WriteLine(System.IO.File.ReadAllText(String.Join(" ", Args).Replace("\", "/")))
    End Sub
End Module
