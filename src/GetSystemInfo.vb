' Collects facts about the local machine and returns each one as a value, mostly as a string, with
' one independent method per fact. The sources are the .NET environment and My.Computer.Info,
' DriveInfo, DNS and network interfaces, WMI queries made through System.Management or late-bound
' GetObject monikers, and a COM FileSystemObject. The methods share no state, so they can be
' called in any order.
Imports System.IO
Imports System.Management
Friend Class GetSystemInfo


    Public Function IsOs64Bit() As Boolean
        If System.Environment.Is64BitOperatingSystem Then
            Return True
        Else
            Return False
        End If
    End Function

    ''' <summary>
    ''' Builds a multi-line report with one block per drive. The drive type is always listed, but
    ''' the label, file system and three sizes are added only when IsReady is true, so a drive that
    ''' is not ready gets just two lines.
    ''' </summary>
    Public Function GetHdd() As String
        Dim allDrives() As DriveInfo
        Dim d As DriveInfo
        allDrives = DriveInfo.GetDrives
        Dim txtHDD As String = ""
        For Each d In allDrives
            txtHDD &= "Drive " & d.Name & vbCrLf
            txtHDD &= "  Drive type: " & d.DriveType.ToString() & vbCrLf
            If d.IsReady Then
                txtHDD &= "  Volume label:                    " & d.VolumeLabel & vbCrLf
                txtHDD &= "  File system:                     " & d.DriveFormat & vbCrLf

                ' The "#,###" pattern inserts group separators, so 1234567 bytes prints as
                ' 1,234,567.
                txtHDD &= "  Available space to current user: " & Format(d.AvailableFreeSpace, "#,###") & " byte" & vbCrLf
                txtHDD &= "  Total available space:           " & Format(d.TotalFreeSpace, "#,###") & " byte" & vbCrLf
                txtHDD &= "  Total size of drive:             " & Format(d.TotalSize, "#,###") & " byte" & vbCrLf

            End If

        Next

        Return txtHDD
    End Function

    Public Function TimezoneName() As String
        Dim tZ As TimeZoneInfo = TimeZoneInfo.Local
        Dim DisplayName As String = ""

        DisplayName = tZ.DisplayName

        Return DisplayName
    End Function
    Public Function GetFormatDate() As String
        ' Returns the short date pattern itself, not a formatted date, and takes it from the UI
        ' culture rather than CurrentCulture.
        Dim ci As System.Globalization.CultureInfo = System.Globalization.CultureInfo.CurrentUICulture
        Dim strDate As String = ci.DateTimeFormat.ShortDatePattern

        Return strDate

    End Function

    ''' <summary>
    ''' Each controller overwrites Value, so with several video controllers the last one returned by
    ''' WMI wins. A ManagementException yields an empty string.
    ''' </summary>
    Public Function VgaCard() As String
        Try
            Dim Value As String = ""
            Dim searcher As New ManagementObjectSearcher("root\CIMV2",
            "SELECT * FROM Win32_VideoController")

            For Each queryObj As ManagementObject In searcher.Get()
                Value = queryObj.GetPropertyValue("Name").ToString
            Next

            Return Value

        Catch e As ManagementException
            Return ""
        End Try
    End Function

    Public Function CpuNameAndSeed() As String
        Dim objWMIService, QC As Object

        objWMIService = GetObject("WinMgmts:")
        Dim res = objWMIService.instancesof("Win32_Processor")

        ' Access here is late-bound. The Return inside the loop means only the first processor is
        ' reported, as its name followed by a speed such as " 3400 Mhz". An empty collection falls
        ' through to an empty string.
        For Each QC In res
            Return QC.Name.ToString + " " + QC.CurrentClockSpeed.ToString + " Mhz"
        Next
        Return ""
    End Function
    ''' <summary>
    ''' Looks up one property of Win32_ComputerSystem by name, ignoring case, and returns its value
    ''' through Convert.ToString, which gives an empty string for a null value.
    ''' </summary>
    Public Function Mainboard(Name As String) As String

        Dim query As New SelectQuery("Win32_ComputerSystem")
        Dim scopes As New ManagementObjectSearcher(query)
        Dim bb As String = ""
        For Each item As ManagementObject In scopes.Get()

            Dim obj As ManagementObject = item
            Dim datas As System.Management.PropertyDataCollection.PropertyDataEnumerator = obj.Properties.GetEnumerator
            While datas.MoveNext
                Dim objdata = datas.Current
                If Name.ToUpper = objdata.Name.ToUpper Then


                    Return Convert.ToString(objdata.Value)
                End If
            End While
            ' Because this Return follows the inner loop, only the first WMI object is examined.
            ' An unmatched name gives an empty string, and bb is returned only when the query
            ' yields no objects.
            Return ""
        Next

        Return bb
    End Function
    Public Function CpuId() As String

        Dim sList As String = "."
        ' A host of "." in the WMI moniker addresses the local computer, with impersonation
        ' requested for the query.
        Dim objWMIService As Object = GetObject("winmgmts:{impersonationLevel=impersonate}!\\" & sList & "\root\cimv2")
        Dim objItems As Object = objWMIService.ExecQuery("Select * from Win32_Processor")

        Dim Result As String = ""
        For Each objItem As Object In objItems
            Result = Result & ", " & objItem.ProcessorId

        Next
        ' Every id is prefixed with ", ", so processors A and B give ", A, B", and dropping the
        ' first two characters leaves "A, B". With no processors the string stays empty.
        If Result.Length > 0 Then Result = Result.Substring(2)
        Return Result
    End Function

    Public Function SystemSerialNumber() As String
        Dim objWMIService As Object = GetObject("WinMgmts:")
        Dim Result As String = ""
        Dim objItems As Object
        objItems = objWMIService.InstancesOf("Win32_BaseBoard")
        For Each objItem As Object In objItems
            Result &= ", " & objItem.SerialNumber
        Next
        ' Uses the same join as CpuId, here over the base board serial numbers.
        If Result.Length > 0 Then Result = Result.Substring(2)
        Return Result
    End Function

    Public Function GetMachineName() As String
        Return Environment.MachineName
    End Function
    Public Function GetTotalPhysicalMemory()
        Return My.Computer.Info.TotalPhysicalMemory
    End Function
    Public Function GetOSPlatform() As String
        Return My.Computer.Info.OSPlatform
    End Function
    Public Function GetOSVersion() As String
        Return My.Computer.Info.OSVersion
    End Function

    Public Function GetOSFullName() As String
        Return My.Computer.Info.OSFullName
    End Function
    Public Function GetIPv4Address() As String
        Dim IPv4Address As String = String.Empty
        Dim strLocalHost As String = System.Net.Dns.GetHostName
        ' Resolves the host's own name. When several IPv4 addresses are listed, each one
        ' overwrites the last, so the final one is returned, or an empty string if there are none.
        Dim iphe As System.Net.IPHostEntry = System.Net.Dns.GetHostEntry(strLocalHost)

        For Each ipheal As System.Net.IPAddress In iphe.AddressList
            If ipheal.AddressFamily = System.Net.Sockets.AddressFamily.InterNetwork Then
                IPv4Address = ipheal.ToString
            End If
        Next

        Return IPv4Address
    End Function

    Public Function getMacAddress() As String
        Dim nics As Net.NetworkInformation.NetworkInterface() = Net.NetworkInformation.NetworkInterface.GetAllNetworkInterfaces()
        ' Uses whichever interface the framework lists first, formatted as hex digits with no
        ' separators.
        Return nics(0).GetPhysicalAddress().ToString()
    End Function

    ''' <summary>
    ''' Reports the volume serial of the drive that holds the application's startup folder, read
    ''' through the COM FileSystemObject.
    ''' </summary>
    Function GetDriveSerialNumber() As String


        Dim fso As Object
        Dim d As Object
        Dim i As Integer


        'Create the FileSystemObject object
        fso = CreateObject("Scripting.FileSystemObject")

        'Retrieve the object for the drive
        d = fso.GetDrive(fso.GetDriveName(System.Windows.Forms.Application.StartupPath))
        With d
            ' A drive that is not ready gives -1, which "X2" formats as FFFFFFFF. X2 also pads
            ' small values to two digits, so 255 gives "FF" and 5 gives "05".
            If CBool(.IsReady) Then
                'Drive is available, retrieve the serial number
                i = CInt(.SerialNumber)
            Else
                'Drive is not avalible
                i = -1
            End If
        End With

        'return the serial number,in hexadecimal format
        Return (i.ToString("X2"))
    End Function

End Class
