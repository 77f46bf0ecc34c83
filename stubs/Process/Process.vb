' Stands in for System.Diagnostics.Process (the report viewers open a rendered document with the shell's
' "open" verb; Mono's Process.Start of a document fails with "Access denied" and tries no handler): Start with
' UseShellExecute and the verb "open" (or none) on an existing file that is not executable runs Debian's
' xdg-open on it, as the desktop's "open"; anything else starts as Mono starts it. The started process is
' Mono's own System.Diagnostics.Process, reached by reflection since this class carries its name, and
' WaitForExit, CloseMainWindow, Close and Dispose are passed on to it.
Option Strict Off

Imports System.ComponentModel
Imports System.IO
Imports Mono.Unix
Imports Mono.Unix.Native

Namespace Global.System.Diagnostics

    Public Class Process
        Inherits Component

        Private Shared ReadOnly MonoProcess As Type = GetType(ProcessStartInfo).Assembly.GetType("System.Diagnostics.Process")
        Private started As Object

        Public Property StartInfo As New ProcessStartInfo()

        Public Function Start() As Boolean
            Dim info As ProcessStartInfo = StartInfo
            If info.UseShellExecute AndAlso (info.Verb = "" OrElse info.Verb.Equals("open", StringComparison.OrdinalIgnoreCase)) AndAlso
               File.Exists(info.FileName) AndAlso Not New UnixFileInfo(Path.GetFullPath(info.FileName)).CanAccess(AccessModes.X_OK) Then
                info = New ProcessStartInfo("xdg-open", """" & Path.GetFullPath(info.FileName) & """") With {.UseShellExecute = False}
            End If
            started = Activator.CreateInstance(MonoProcess)
            started.StartInfo = info
            Return started.Start()
        End Function

        Private ReadOnly Property Running As Object
            Get
                If started Is Nothing Then Throw New InvalidOperationException("No process is associated with this object.")
                Return started
            End Get
        End Property

        Public Function WaitForExit(milliseconds As Integer) As Boolean
            Return Running.WaitForExit(milliseconds)
        End Function

        Public Function CloseMainWindow() As Boolean
            Return Running.CloseMainWindow()
        End Function

        Public Sub Close()
            If started IsNot Nothing Then started.Close()
        End Sub

        Protected Overrides Sub Dispose(disposing As Boolean)
            If disposing AndAlso started IsNot Nothing Then started.Dispose()
            MyBase.Dispose(disposing)
        End Sub
    End Class

End Namespace
