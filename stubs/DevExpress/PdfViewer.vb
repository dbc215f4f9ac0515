' Stand-in for the DevExpress PDF viewer. Rendering a PDF is a renderer's work, so this plain
' viewer loads the file and shows what it can of it: its name, size, page count and the text
' that stands uncompressed in it.
Imports System.Text.RegularExpressions

Namespace DevExpress.XtraPdfViewer
    Public Class PdfViewer
        Inherits TextBox
        Public Sub New()
            Multiline = True
            Me.ReadOnly = True
            ScrollBars = ScrollBars.Both
        End Sub

        Public Sub LoadDocument(path As String)
            path = FindIgnoringCase(path)
            Dim raw = IO.File.ReadAllText(path, System.Text.Encoding.GetEncoding("ISO-8859-1"))
            Dim pages = Regex.Matches(raw, "/Type\s*/Page[^s]").Count
            Dim words = Regex.Matches(raw, "\(([^)]*)\)\s*Tj").Cast(Of Match).Select(Function(m) m.Groups(1).Value)
            Me.Text = IO.Path.GetFileName(path) & " - " & New IO.FileInfo(path).Length & " bytes, " & pages & " page(s)" & vbCrLf & vbCrLf & String.Join(vbCrLf, words)
        End Sub

        ''' <summary>The file at a Windows path, the letters' case ignored as on Windows (c:\temppdf\1.pdf finds c:/TempPdf/1.pdf).</summary>
        Private Shared Function FindIgnoringCase(path As String) As String
            path = path.Replace("\"c, IO.Path.DirectorySeparatorChar)
            If IO.File.Exists(path) Then Return path
            Dim found = If(IO.Path.IsPathRooted(path), IO.Path.GetPathRoot(path), ".")
            For Each part In path.Split(IO.Path.DirectorySeparatorChar).Where(Function(p) p <> "")
                found = IO.Directory.EnumerateFileSystemEntries(found).FirstOrDefault(Function(e) String.Equals(IO.Path.GetFileName(e), part, StringComparison.OrdinalIgnoreCase))
                If found Is Nothing Then Return path
            Next
            Return found
        End Function
    End Class
End Namespace
