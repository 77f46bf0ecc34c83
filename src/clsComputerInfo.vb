Imports System.Management
Imports System.Security.Cryptography
Imports System.Text

''' <summary>
''' Reads machine identifiers through WMI queries and turns strings into MD5 hex digests. Each
''' method works on its own, with no shared state. Any of them can be combined by a caller, such as
''' hashing joined identifiers.
''' </summary>
Public Class clsComputerInfo

    Friend Function GetProcessorId() As String
        Dim strProcessorId As String = String.Empty
        Dim search As New ManagementObjectSearcher("SELECT ProcessorId FROM Win32_Processor")

        ' With several processors, the last one enumerated wins. With none, the empty string is
        ' returned.
        For Each info As ManagementObject In search.Get()
            strProcessorId = info("ProcessorId").ToString()
        Next
        Return strProcessorId
    End Function

    Friend Function GetVolumeSerial(Optional ByVal strDriveLetter As String = "C") As String
        ' The drive letter gets a colon appended inside the WMI path, so "C" selects device C:.
        Dim disk As New ManagementObject(String.Format("win32_logicaldisk.deviceid=""{0}:""", strDriveLetter))
        disk.Get()
        Return disk("VolumeSerialNumber").ToString()
    End Function

    Friend Function GetMotherBoardID() As String
        Dim strMotherBoardID As String = String.Empty
        Dim search As New ManagementObjectSearcher("SELECT SerialNumber FROM Win32_BaseBoard")

        For Each info As ManagementObject In search.Get()
            strMotherBoardID = info("SerialNumber").ToString()
        Next
        Return strMotherBoardID
    End Function

    Friend Function GetMACAddress() As String
        Dim mc As New ManagementClass("Win32_NetworkAdapterConfiguration")
        Dim MACAddress As String = String.Empty

        For Each mo As ManagementObject In mc.GetInstances()
            ' Once an address is set, later adapters are skipped, so the first IP-enabled adapter
            ' wins.
            If MACAddress.Equals(String.Empty) Then
                If CBool(mo("IPEnabled")) = True Then MACAddress = mo("MacAddress").ToString()
            End If
        Next
        Return MACAddress.Replace(":", "")
    End Function

    Friend Function getMD5Hash(ByVal strToHash As String) As String
        Dim md5Obj As New MD5CryptoServiceProvider
        Dim bytesToHash() As Byte = Encoding.ASCII.GetBytes(strToHash)

        bytesToHash = md5Obj.ComputeHash(bytesToHash)

        Dim strResult As New StringBuilder
        For Each b As Byte In bytesToHash
            ' "x2" writes each byte as two lowercase hex digits, so the 16-byte digest gives 32
            ' characters.
            strResult.Append(b.ToString("x2"))
        Next
        Return strResult.ToString
    End Function

End Class
