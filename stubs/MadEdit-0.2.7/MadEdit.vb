' Stand-in for MadEdit 0.2.7, the text editor that 工具 > MadEdit starts from the program's
' MadEdit-0.2.7 folder. It only says that it started.
Module MadEdit
    Sub Main(ByVal Args As String())
        Console.WriteLine("MadEdit stand-in started " & String.Join(" ", Args))
    End Sub
End Module
