' Stands in for System.Management (WMI; Mono's throws NotImplementedException): ManagementObjectSearcher for
' "SELECT <properties> FROM <class>", ManagementObject by path (class.key="value") with Get and its property
' indexer, ManagementClass.GetInstances and ManagementObjectCollection, as clsComputerInfo uses them. The
' instances are read from this machine (Win32Classes.vb).
Imports System.Collections.Generic
Imports System.Collections.ObjectModel
Imports System.Linq
Imports System.Text.RegularExpressions

Namespace Global.System.Management

    Public Class ManagementException
        Inherits SystemException

        Public Sub New(message As String)
            MyBase.New(message)
        End Sub
    End Class

    Public Class ManagementObjectCollection
        Inherits ReadOnlyCollection(Of ManagementObject)

        Friend Sub New(objects As IList(Of ManagementObject))
            MyBase.New(objects)
        End Sub
    End Class

    Public Class ManagementObject
        ' WMI property names are not case sensitive.
        Friend Properties As Dictionary(Of String, Object)
        Private ReadOnly path As String

        Friend Sub New(properties As Dictionary(Of String, Object))
            Me.Properties = New Dictionary(Of String, Object)(properties, StringComparer.OrdinalIgnoreCase)
        End Sub

        ' An object path such as win32_logicaldisk.deviceid="C:".
        Public Sub New(path As String)
            Me.path = path
        End Sub

        ' Loads the instance that the path names.
        Public Sub [Get]()
            Dim m As Match = Regex.Match(path, "^\s*(\w+)\.(\w+)\s*=\s*""?([^""]*)""?\s*$")
            If Not m.Success Then Throw New ManagementException("Invalid object path")
            Dim found As ManagementObject = Win32Classes.Instances(m.Groups(1).Value).FirstOrDefault(
                Function(o) o.Properties.ContainsKey(m.Groups(2).Value) AndAlso
                            String.Equals(CStr(o.Properties(m.Groups(2).Value)), m.Groups(3).Value, StringComparison.OrdinalIgnoreCase))
            If found Is Nothing Then Throw New ManagementException("Not found")
            Properties = found.Properties
        End Sub

        Default Public ReadOnly Property Item(propertyName As String) As Object
            Get
                If Properties Is Nothing Then [Get]()
                If Not Properties.ContainsKey(propertyName) Then Throw New ManagementException("Not found")
                Return Properties(propertyName)
            End Get
        End Property
    End Class

    Public Class ManagementClass
        Private ReadOnly className As String

        Public Sub New(path As String)
            className = path
        End Sub

        Public Function GetInstances() As ManagementObjectCollection
            ' The whole path is taken as the class name, so a path with a namespace such as
            ' root\cimv2:Win32_Processor throws "Invalid class" here, while WMI accepts it.
            Return New ManagementObjectCollection(Win32Classes.Instances(className))
        End Function
    End Class

    Public Class ManagementObjectSearcher
        Private ReadOnly query As String

        Public Sub New(queryString As String)
            query = queryString
        End Sub

        ' Each instance of the class, holding only the selected properties (all for *).
        Public Function [Get]() As ManagementObjectCollection
            ' Only the form SELECT list FROM class is matched, so a WQL query with a WHERE clause
            ' throws "Invalid query" here, while WMI accepts it.
            Dim m As Match = Regex.Match(query, "^\s*SELECT\s+(.+?)\s+FROM\s+(\w+)\s*$", RegexOptions.IgnoreCase)
            If Not m.Success Then Throw New ManagementException("Invalid query")
            Dim selected As String() = m.Groups(1).Value.Split(","c).Select(Function(p) p.Trim()).ToArray()
            Dim found As New List(Of ManagementObject)
            For Each instance As ManagementObject In Win32Classes.Instances(m.Groups(2).Value)
                Dim values As New Dictionary(Of String, Object)(StringComparer.OrdinalIgnoreCase)
                For Each p As String In If(selected.Contains("*"), instance.Properties.Keys.ToArray(), selected)
                    If Not instance.Properties.ContainsKey(p) Then Throw New ManagementException("Invalid query")
                    values(p) = instance.Properties(p)
                Next
                found.Add(New ManagementObject(values))
            Next
            Return New ManagementObjectCollection(found)
        End Function
    End Class

End Namespace
