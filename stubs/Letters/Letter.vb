' Stand-in for the department's two Word letters, แบบที่ 1 and แบบที่ 2, that lines 3 and 4 of
' SetupExcelName.txt name and the order form (XtraAddEdit) opens once it has filled the workbook of
' line 1. On a desktop those lines name the Word documents, printed from that workbook; this machine
' has no Word. The program is copied beside talteNia.exe as Letter1.exe and Letter2.exe, and each
' copy only adds a line to letters.log in its folder, naming the letter (its own name) and the workbook.
Module Letter
    Sub Main()
        Dim letter = IO.Path.GetFileNameWithoutExtension(Reflection.Assembly.GetEntryAssembly().Location)
        IO.File.AppendAllText(IO.Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "letters.log"), letter & " OrderLetter.xlsx" & Environment.NewLine)
    End Sub
End Module
