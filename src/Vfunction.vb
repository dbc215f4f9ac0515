Imports System.Data.SqlClient
Imports System.Globalization
Imports System.IO
Imports System.Net

Namespace DLL_Miridor.Servey
    ''' <summary>
    ''' The program's shared helpers: value conversions, the "value#label" settings files, running
    ''' numbers from billrec, plain SQL through the program's connection, FTP download and images.
    ''' </summary>
    Public Class Vfunction
        Private ReadOnly M As New _MySql

        ''' <summary>Nothing and DBNull give "", anything else its text.</summary>
        Public Function null2string(ByVal value As Object) As String
            If value Is Nothing OrElse IsDBNull(value) Then Return ""
            Return value.ToString()
        End Function

        ''' <summary>The number in a value ("1,234.50" gives 1234.5); anything that is not a number gives 0.</summary>
        Public Function text2number(ByVal value As Object) As Decimal
            Dim n As Decimal
            If Decimal.TryParse(null2string(value).Trim(), NumberStyles.Any, CultureInfo.CurrentCulture, n) Then Return n
            Return 0
        End Function

        ''' <summary>The date in a value, with the time of day from time when it is given; DBNull when there is no date.</summary>
        Public Function get_date(ByVal value As Object, Optional ByVal time As String = "") As Object
            Dim d As Date
            If TypeOf value Is Date Then
                d = CDate(value)
            ElseIf Not Date.TryParse(null2string(value), d) Then
                Return DBNull.Value
            End If
            Dim t As Date
            If time <> "" AndAlso Date.TryParse(time, t) Then d = d.Date + t.TimeOfDay
            Return d
        End Function

        ''' <summary>The value of line lineNo (from 1) of a file written as "value#label" lines; "" when there is none.</summary>
        Public Function ReadTxtFile(ByVal fileName As String, ByVal lineNo As Integer) As String
            If Not File.Exists(fileName) Then Return ""
            Dim lines = File.ReadAllLines(fileName)
            If lineNo < 1 OrElse lineNo > lines.Length Then Return ""
            Return lines(lineNo - 1).Split("#"c)(0).Trim()
        End Function

        ''' <summary>Thai formats with day/month/year dates on the Gregorian calendar, so dates keep their A.D. year.</summary>
        Public Sub ThaiFormat()
            Dim ci = CType(New CultureInfo("th-TH").Clone(), CultureInfo)
            ci.DateTimeFormat = CType(CultureInfo.InvariantCulture.DateTimeFormat.Clone(), DateTimeFormatInfo)
            ci.DateTimeFormat.ShortDatePattern = "dd/MM/yyyy"
            Threading.Thread.CurrentThread.CurrentCulture = ci
        End Sub

        ''' <summary>Switches the keyboard to the Thai ("Thai") or English ("Eng") input language when the machine has it.</summary>
        Public Sub ThaiOrEngl(ByVal language As String)
            Dim name = If(language = "Thai", "th", "en")
            For Each lang As InputLanguage In InputLanguage.InstalledInputLanguages
                If lang.Culture.TwoLetterISOLanguageName = name Then
                    InputLanguage.CurrentInputLanguage = lang
                    Exit For
                End If
            Next
        End Sub

        ''' <summary>The next running number of a billrec column: its value plus one, padded with zeros to the same length.</summary>
        Public Function BillNo(ByVal column As String) As String
            Dim current = null2string(GetDataTable("Select " & column & " From billrec").Rows(0)(0))
            Return (text2number(current) + 1).ToString("0").PadLeft(current.Length, "0"c)
        End Function

        Public Function GetDataTable(ByVal sql As String) As DataTable
            Dim dt As New DataTable
            Using cn As New SqlConnection(M._MySqlConnectiongString)
                Dim da As New SqlDataAdapter(sql, cn)
                da.Fill(dt)
            End Using
            Return dt
        End Function

        ''' <summary>Runs a statement; on failure says so (when showMessage) and returns False.</summary>
        Public Function IsActionData(ByVal sql As String, Optional ByVal showMessage As Boolean = True) As Boolean
            Try
                Using cn As New SqlConnection(M._MySqlConnectiongString)
                    cn.Open()
                    Dim cmd As New SqlCommand(sql, cn)
                    cmd.ExecuteNonQuery()
                End Using
                Return True
            Catch ex As Exception
                If showMessage Then MessageBox.Show(ex.Message)
                Return False
            End Try
        End Function

        ''' <summary>Downloads fileName from the FTP folder remotePath (with or without ftp://) into folder.</summary>
        Public Function WebDownloadFile(ByVal folder As String, ByVal fileName As String, ByVal remotePath As String, ByVal user As String, ByVal password As String) As Boolean
            If Not remotePath.StartsWith("ftp://", StringComparison.OrdinalIgnoreCase) Then remotePath = "ftp://" & remotePath
            If Not remotePath.EndsWith("/") Then remotePath &= "/"
            Dim target = folder & "\" & fileName
            Try
                Directory.CreateDirectory(Path.GetDirectoryName(Path.GetFullPath(target)))
                Dim request = CType(WebRequest.Create(remotePath & fileName), FtpWebRequest)
                request.Method = WebRequestMethods.Ftp.DownloadFile
                request.Credentials = New NetworkCredential(user, password)
                Using response = request.GetResponse(), source = response.GetResponseStream(), saved = File.Create(target)
                    source.CopyTo(saved)
                End Using
                Return True
            Catch ex As Exception
                MessageBox.Show(ex.Message, "Download")
                Return False
            End Try
        End Function

        Private Declare Auto Function GetVolumeInformation Lib "kernel32" (ByVal rootPath As String, ByVal volumeName As Text.StringBuilder, ByVal volumeNameSize As Integer, ByRef serialNumber As UInteger, ByRef maxComponentLength As UInteger, ByRef flags As UInteger, ByVal fileSystemName As Text.StringBuilder, ByVal fileSystemNameSize As Integer) As Boolean

        ''' <summary>The volume serial number of the removable drive at a drive letter; "" when there is none.</summary>
        Public Function ReadSerialUSB(ByVal driveLetter As String, ByVal defaultValue As String) As String
            Dim root = driveLetter & ":\"
            Dim drive = DriveInfo.GetDrives().FirstOrDefault(Function(d) String.Equals(d.Name, root, StringComparison.OrdinalIgnoreCase))
            If drive Is Nothing OrElse drive.DriveType <> DriveType.Removable OrElse Not drive.IsReady Then Return defaultValue
            Dim serial As UInteger
            GetVolumeInformation(root, Nothing, 0, serial, 0, 0, Nothing, 0)
            Return serial.ToString("X8")
        End Function

        Public Function ConvertImage(ByVal image As Image) As Byte()
            If image Is Nothing Then Return Nothing
            Using ms As New MemoryStream
                image.Save(ms, Imaging.ImageFormat.Png)
                Return ms.ToArray()
            End Using
        End Function

        Public Function GetImageFromDatabase(ByVal value As Object) As Image
            If value Is Nothing OrElse IsDBNull(value) OrElse CType(value, Byte()).Length = 0 Then Return Nothing
            Return Image.FromStream(New MemoryStream(CType(value, Byte())))
        End Function
    End Class
End Namespace
