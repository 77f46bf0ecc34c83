' Stands in for the WMI provider of the Win32 classes that clsComputerInfo asks for, read from this Linux
' machine: Win32_Processor.ProcessorId (CPUID feature flags and signature, rebuilt from /proc/cpuinfo),
' Win32_LogicalDisk "C:" (the root file system; VolumeSerialNumber from its file system id),
' Win32_BaseBoard.SerialNumber (/sys/class/dmi/id/board_serial, or /etc/machine-id where that cannot be read)
' and Win32_NetworkAdapterConfiguration (one per network interface with a hardware address, in interface
' order; IPEnabled when the interface is up).
Imports System.Collections.Generic
Imports System.IO
Imports System.Linq
Imports Mono.Unix.Native

Namespace Global.System.Management

    Friend Module Win32Classes

        Friend Function Instances(className As String) As List(Of ManagementObject)
            Select Case className.ToLowerInvariant()
                Case "win32_processor"
                    Return One("ProcessorId", ProcessorId())
                Case "win32_logicaldisk"
                    Return One("DeviceID", "C:", "VolumeSerialNumber", RootVolumeSerial())
                Case "win32_baseboard"
                    Return One("SerialNumber", If(ReadLine("/sys/class/dmi/id/board_serial"), ReadLine("/etc/machine-id")))
                Case "win32_networkadapterconfiguration"
                    Return NetworkAdapters()
            End Select
            Throw New ManagementException("Invalid class")
        End Function

        Private Function One(ParamArray nameValuePairs As Object()) As List(Of ManagementObject)
            Dim values As New Dictionary(Of String, Object)
            For i As Integer = 0 To nameValuePairs.Length - 1 Step 2
                values(CStr(nameValuePairs(i))) = nameValuePairs(i + 1)
            Next
            Return New List(Of ManagementObject) From {New ManagementObject(values)}
        End Function

        ' First line of a file, or Nothing when it cannot be read or is empty.
        Private Function ReadLine(path As String) As String
            Try
                Dim line As String = File.ReadAllLines(path).FirstOrDefault()?.Trim()
                Return If(String.IsNullOrEmpty(line), Nothing, line)
            Catch ex As Exception When TypeOf ex Is IOException OrElse TypeOf ex Is UnauthorizedAccessException
                Return Nothing
            End Try
        End Function

        ' CPUID leaf 1 as Windows shows it: the EDX feature bits, then the EAX signature, in hex.
        Private ReadOnly EdxFlags As String() = {"fpu", "vme", "de", "pse", "tsc", "msr", "pae", "mce", "cx8", "apic", "", "sep",
            "mtrr", "pge", "mca", "cmov", "pat", "pse36", "pn", "clflush", "", "dts", "acpi", "mmx", "fxsr", "sse", "sse2", "ss",
            "ht", "tm", "ia64", "pbe"}

        Private Function ProcessorId() As String
            Dim fields As New Dictionary(Of String, String)
            For Each line As String In File.ReadLines("/proc/cpuinfo")
                If line.Trim() = "" Then Exit For ' the first processor only
                Dim colon As Integer = line.IndexOf(":"c)
                If colon > 0 Then fields(line.Substring(0, colon).Trim()) = line.Substring(colon + 1).Trim()
            Next
            Dim field = Function(name As String) If(fields.ContainsKey(name), fields(name), "")
            Dim flags As String() = field("flags").Split(" "c)
            Dim edx As UInteger = 0
            For bit As Integer = 0 To 31
                If EdxFlags(bit) <> "" AndAlso flags.Contains(EdxFlags(bit)) Then edx = edx Or (1UI << bit)
            Next
            Dim family As UInteger = CUInt(Val(field("cpu family")))
            Dim model As UInteger = CUInt(Val(field("model")))
            Dim baseFamily As UInteger = Math.Min(family, 15UI)
            Dim eax As UInteger = CUInt(Val(field("stepping"))) Or ((model And 15UI) << 4) Or (baseFamily << 8) Or
                                  ((model >> 4) << 16) Or ((family - baseFamily) << 20)
            Return edx.ToString("X8") & eax.ToString("X8")
        End Function

        ' The 64-bit file system id of / folded to the 32 bits of a volume serial number.
        Private Function RootVolumeSerial() As String
            Dim info As Statvfs
            If Syscall.statvfs("/", info) <> 0 Then Throw New ManagementException("Not found")
            Return CUInt((info.f_fsid >> 32) Xor (info.f_fsid And &HFFFFFFFFUL)).ToString("X8")
        End Function

        Private Function NetworkAdapters() As List(Of ManagementObject)
            Dim adapters As New List(Of ManagementObject)
            Dim interfaces = Directory.GetDirectories("/sys/class/net").OrderBy(Function(d) CInt(Val(ReadLine(Path.Combine(d, "ifindex")))))
            For Each dir As String In interfaces
                Dim mac As String = ReadLine(Path.Combine(dir, "address"))
                If mac Is Nothing OrElse mac.Length <> 17 OrElse mac = "00:00:00:00:00:00" Then Continue For
                Dim flags As Integer = Convert.ToInt32(ReadLine(Path.Combine(dir, "flags")), 16)
                adapters.Add(New ManagementObject(New Dictionary(Of String, Object) From {
                    {"IPEnabled", (flags And 1) <> 0},
                    {"MACAddress", mac.ToUpperInvariant()}}))
            Next
            Return adapters
        End Function

    End Module

End Namespace
