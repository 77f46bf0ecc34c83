' Stands in for folder access control: System.IO.DirectoryInfo (GetAccessControl, SetAccessControl) and
' System.Security.AccessControl.DirectorySecurity (AddAccessRule). Mono's DirectoryInfo.GetAccessControl throws
' PlatformNotSupportedException and its AddAccessRule cannot map an account. Here the rules name the current
' user (DOMAIN\user as Environment gives them; any other account cannot be mapped, as on Windows), and
' SetAccessControl grants or denies their read, write and traverse rights as the owner's permission bits of
' the folder and, as their inheritance and propagation flags say, of the folders and files under it.
' The rules themselves are the real System.Security.AccessControl.FileSystemAccessRule.
Imports System.Collections.Generic
Imports System.Security.AccessControl
Imports System.Security.Principal
Imports Mono.Unix

Namespace Global.System.IO

    Public NotInheritable Class DirectoryInfo
        Private ReadOnly folder As String

        Public Sub New(path As String)
            folder = path
        End Sub

        Public Function GetAccessControl() As DirectorySecurity
            If Not Directory.Exists(folder) Then Throw New DirectoryNotFoundException("Could not find a part of the path '" & folder & "'.")
            Return New DirectorySecurity()
        End Function

        Public Sub SetAccessControl(directorySecurity As DirectorySecurity)
            directorySecurity.Apply(New UnixDirectoryInfo(Path.GetFullPath(folder)))
        End Sub
    End Class

End Namespace

Namespace Global.System.Security.AccessControl

    Public NotInheritable Class DirectorySecurity
        Private ReadOnly rules As New List(Of FileSystemAccessRule)

        Public Sub AddAccessRule(rule As FileSystemAccessRule)
            Dim account As String = rule.IdentityReference.Value
            Dim slash As Integer = account.LastIndexOf("\"c)
            If Not String.Equals(account.Substring(slash + 1), Environment.UserName, StringComparison.OrdinalIgnoreCase) OrElse
               (slash >= 0 AndAlso Not String.Equals(account.Substring(0, slash), Environment.UserDomainName, StringComparison.OrdinalIgnoreCase)) Then
                Throw New IdentityNotMappedException("Some or all identity references could not be translated.")
            End If
            rules.Add(rule)
        End Sub

        Friend Sub Apply(folder As UnixDirectoryInfo)
            For Each rule As FileSystemAccessRule In rules
                Apply(folder, rule, False)
            Next
        End Sub

        Private Shared Sub Apply(entry As UnixFileSystemInfo, rule As FileSystemAccessRule, inherited As Boolean)
            Dim applies As Boolean
            If Not inherited Then
                applies = (rule.PropagationFlags And PropagationFlags.InheritOnly) = 0
            ElseIf entry.IsDirectory Then
                applies = (rule.InheritanceFlags And InheritanceFlags.ContainerInherit) <> 0
            Else
                applies = (rule.InheritanceFlags And InheritanceFlags.ObjectInherit) <> 0
            End If
            If applies Then
                Dim bits As FileAccessPermissions = 0
                If (rule.FileSystemRights And FileSystemRights.ReadData) <> 0 Then bits = bits Or FileAccessPermissions.UserRead
                If (rule.FileSystemRights And FileSystemRights.WriteData) <> 0 Then bits = bits Or FileAccessPermissions.UserWrite
                If entry.IsDirectory AndAlso (rule.FileSystemRights And FileSystemRights.Traverse) <> 0 Then bits = bits Or FileAccessPermissions.UserExecute
                If rule.AccessControlType = AccessControlType.Allow Then
                    entry.FileAccessPermissions = entry.FileAccessPermissions Or bits
                Else
                    entry.FileAccessPermissions = entry.FileAccessPermissions And Not bits
                End If
            End If
            ' Inheritable rules reach what the folder holds; with NoPropagateInherit only its direct children.
            If entry.IsDirectory AndAlso rule.InheritanceFlags <> InheritanceFlags.None AndAlso
               (Not inherited OrElse (rule.PropagationFlags And PropagationFlags.NoPropagateInherit) = 0) Then
                For Each child As UnixFileSystemInfo In DirectCast(entry, UnixDirectoryInfo).GetFileSystemEntries()
                    If child.IsDirectory OrElse child.IsRegularFile Then Apply(child, rule, True)
                Next
            End If
        End Sub
    End Class

End Namespace
