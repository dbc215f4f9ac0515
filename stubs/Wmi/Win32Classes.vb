' Stand-in for the WMI classes Win32_Processor, Win32_BaseBoard, Win32_ComputerSystem and
' Win32_VideoController (namespace root\cimv2): the properties src/GetSystemInfo.vb reads, and a
' few beside them, filled from what Linux reports in /proc and /sys. A value Linux does not
' report (no DMI table in a VM or container, a root-only file) is Nothing, as WMI gives Null.
' Each query reads the files again; nothing is cached.
Imports System.Globalization
Imports System.IO

Namespace WmiStandIn

    Public Class Win32_Processor
        Public Property Name As String
        ''' <summary>Megahertz.</summary>
        Public Property CurrentClockSpeed As UInteger
        Public Property Manufacturer As String
        ''' <summary>As WMI builds it: CPUID leaf 1 EDX then EAX, 16 hex digits (x86 only).</summary>
        Public Property ProcessorId As String
        Public Property NumberOfLogicalProcessors As UInteger
    End Class

    Public Class Win32_BaseBoard
        Public Property Manufacturer As String
        Public Property Product As String
        Public Property SerialNumber As String
    End Class

    Public Class Win32_ComputerSystem
        Public Property Manufacturer As String
        Public Property Model As String
        Public Property Name As String
        ''' <summary>Bytes.</summary>
        Public Property TotalPhysicalMemory As ULong
    End Class

    Public Class Win32_VideoController
        Public Property Name As String
    End Class

    Friend Module LinuxFacts
        Private Const DmiFolder = "/sys/class/dmi/id/"

        ''' <summary>The instances of a root\cimv2 class, or Nothing for a class this stand-in does not know.</summary>
        Friend Function Instances(className As String) As Object()
            Select Case className.Trim().ToLowerInvariant()
                Case "win32_processor" : Return Processors()
                Case "win32_baseboard"
                    Return {New Win32_BaseBoard With {.Manufacturer = Dmi("board_vendor"), .Product = Dmi("board_name"), .SerialNumber = Dmi("board_serial")}}
                Case "win32_computersystem"
                    Return {New Win32_ComputerSystem With {.Manufacturer = Dmi("sys_vendor"), .Model = Dmi("product_name"),
                        .Name = Environment.MachineName, .TotalPhysicalMemory = MemTotalBytes()}}
                Case "win32_videocontroller" : Return VideoControllers()
                Case Else : Return Nothing
            End Select
        End Function

        ''' <summary>The class named after FROM in a WQL "SELECT ... FROM class [WHERE ...]".</summary>
        Friend Function ClassOfQuery(query As String) As String
            Dim words = query.Split({" "c, ControlChars.Tab, ControlChars.Cr, ControlChars.Lf}, StringSplitOptions.RemoveEmptyEntries)
            For i = 0 To words.Length - 2
                If words(i).Equals("from", StringComparison.OrdinalIgnoreCase) Then Return words(i + 1)
            Next
            ' With no word after a FROM, the whole trimmed string is taken as the class name, so
            ' ExecQuery("Win32_Processor") is served here, where WMI would reject it as a
            ' malformed query.
            Return query.Trim()
        End Function

        Private Function Dmi(name As String) As String
            Try
                Dim s = File.ReadAllText(DmiFolder & name).Trim()
                Return If(s = "", Nothing, s)
            Catch ex As Exception
                Return Nothing
            End Try
        End Function

        Private Function MemTotalBytes() As ULong
            For Each line In File.ReadAllLines("/proc/meminfo")
                If line.StartsWith("MemTotal:") Then
                    Return ULong.Parse(line.Substring(9).Replace("kB", "").Trim(), CultureInfo.InvariantCulture) * 1024UL
                End If
            Next
            Return 0
        End Function

        ''' <summary>One instance per physical package ("physical id"), from its first logical CPU in /proc/cpuinfo.</summary>
        Private Function Processors() As Object()
            Dim result As New List(Of Object)
            Dim seen As New Dictionary(Of String, Win32_Processor)
            For Each block In File.ReadAllText("/proc/cpuinfo").Split({vbLf & vbLf}, StringSplitOptions.RemoveEmptyEntries)
                Dim f As New Dictionary(Of String, String)(StringComparer.OrdinalIgnoreCase)
                For Each line In block.Split(ControlChars.Lf)
                    Dim colon = line.IndexOf(":"c)
                    If colon > 0 Then f(line.Substring(0, colon).Trim()) = line.Substring(colon + 1).Trim()
                Next
                If Not f.ContainsKey("processor") Then Continue For
                Dim package = If(f.ContainsKey("physical id"), f("physical id"), "0")
                If seen.ContainsKey(package) Then
                    seen(package).NumberOfLogicalProcessors += 1UI
                    Continue For
                End If
                Dim p As New Win32_Processor With {
                    .Name = Field(f, "model name"),
                    .Manufacturer = Field(f, "vendor_id"),
                    .CurrentClockSpeed = ClockMhz(CInt(f("processor")), Field(f, "cpu MHz")),
                    .ProcessorId = X86ProcessorId(f),
                    .NumberOfLogicalProcessors = 1UI}
                seen(package) = p
                result.Add(p)
            Next
            Return result.ToArray()
        End Function

        Private Function Field(f As Dictionary(Of String, String), key As String) As String
            Dim v As String = Nothing
            Return If(f.TryGetValue(key, v) AndAlso v <> "", v, Nothing)
        End Function

        ''' <summary>cpufreq's current frequency (kHz) where the kernel has it, else cpuinfo's "cpu MHz".</summary>
        Private Function ClockMhz(cpu As Integer, cpuinfoMhz As String) As UInteger
            Try
                Dim khz = File.ReadAllText("/sys/devices/system/cpu/cpu" & cpu & "/cpufreq/scaling_cur_freq").Trim()
                Return CUInt(ULong.Parse(khz, CultureInfo.InvariantCulture) \ 1000UL)
            Catch ex As Exception
            End Try
            Dim mhz As Double
            If cpuinfoMhz IsNot Nothing AndAlso Double.TryParse(cpuinfoMhz, NumberStyles.Float, CultureInfo.InvariantCulture, mhz) Then
                Return CUInt(Math.Round(mhz))
            End If
            Return 0
        End Function

        ' CPUID.1:EDX feature bits, by the flag names /proc/cpuinfo uses.
        Private ReadOnly EdxFlags As String() = {"fpu", "vme", "de", "pse", "tsc", "msr", "pae", "mce", "cx8", "apic", "", "sep",
            "mtrr", "pge", "mca", "cmov", "pat", "pse36", "pn", "clflush", "", "dts", "acpi", "mmx", "fxsr", "sse", "sse2", "ss",
            "ht", "tm", "ia64", "pbe"}

        ''' <summary>CPUID.1 EDX and EAX rebuilt from cpuinfo's flags, family, model and stepping; Nothing off x86.</summary>
        Private Function X86ProcessorId(f As Dictionary(Of String, String)) As String
            Dim family, model, stepping As Integer
            If Not (f.ContainsKey("flags") AndAlso Integer.TryParse(Field(f, "cpu family"), family) AndAlso
                    Integer.TryParse(Field(f, "model"), model) AndAlso Integer.TryParse(Field(f, "stepping"), stepping)) Then Return Nothing
            Dim flags = New HashSet(Of String)(f("flags").Split(" "c))
            Dim edx As UInteger = 0
            For bit = 0 To 31
                If EdxFlags(bit) <> "" AndAlso flags.Contains(EdxFlags(bit)) Then edx = edx Or (1UI << bit)
            Next
            Dim baseFamily = Math.Min(family, 15), extFamily = family - baseFamily
            Dim eax As UInteger = CUInt((stepping And &HF) Or ((model And &HF) << 4) Or (baseFamily << 8) Or
                                        (((model >> 4) And &HF) << 16) Or ((extFamily And &HFF) << 20))
            ' EAX is rebuilt only from family, model and stepping, so its other bits stay 0. EDX
            ' has only the features the kernel lists in flags, and the kernel can hide some of
            ' them. The result can therefore differ from the CPUID value WMI reports on the same
            ' processor.
            Return edx.ToString("X8") & eax.ToString("X8")
        End Function

        ''' <summary>PCI devices of base class 03 (display controllers), named from pci.ids where it is installed.</summary>
        Private Function VideoControllers() As Object()
            Dim result As New List(Of Object)
            Const Pci = "/sys/bus/pci/devices"
            If Not Directory.Exists(Pci) Then Return result.ToArray()
            For Each dev In Directory.GetDirectories(Pci).OrderBy(Function(d) d, StringComparer.Ordinal)
                Try
                    If Not File.ReadAllText(Path.Combine(dev, "class")).Trim().StartsWith("0x03") Then Continue For
                    Dim vendor = File.ReadAllText(Path.Combine(dev, "vendor")).Trim().Replace("0x", "").ToLowerInvariant()
                    Dim device = File.ReadAllText(Path.Combine(dev, "device")).Trim().Replace("0x", "").ToLowerInvariant()
                    ' WMI gives the name the display driver reports. Here it comes from pci.ids,
                    ' or from the vendor:device fallback in PciName, so the text can differ from
                    ' Windows for the same card.
                    result.Add(New Win32_VideoController With {.Name = PciName(vendor, device)})
                Catch ex As IOException
                End Try
            Next
            Return result.ToArray()
        End Function

        Private Function PciName(vendor As String, device As String) As String
            Dim ids = {"/usr/share/misc/pci.ids", "/usr/share/hwdata/pci.ids"}.FirstOrDefault(Function(p) File.Exists(p))
            If ids IsNot Nothing Then
                Dim vendorName As String = Nothing
                For Each line In File.ReadLines(ids)
                    If line.StartsWith("#") OrElse line.Trim() = "" Then Continue For
                    If Not line.StartsWith(vbTab) Then
                        If vendorName IsNot Nothing Then Exit For
                        If line.StartsWith(vendor & "  ") Then vendorName = line.Substring(vendor.Length + 2).Trim()
                    ElseIf vendorName IsNot Nothing AndAlso Not line.StartsWith(vbTab & vbTab) AndAlso line.Substring(1).StartsWith(device & "  ") Then
                        Return vendorName & " " & line.Substring(device.Length + 3).Trim()
                    End If
                Next
                If vendorName IsNot Nothing Then Return vendorName & " display controller [" & vendor & ":" & device & "]"
            End If
            Return "Display controller [" & vendor & ":" & device & "]"
        End Function
    End Module

End Namespace
