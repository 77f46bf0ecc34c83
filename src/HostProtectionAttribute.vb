''' <summary>
''' Attribute that keeps its constructor argument privately and exposes a Resources property.
''' </summary>
Friend NotInheritable Class HostProtectionAttribute
    Inherits Attribute

    Private _action As Object

    Public Sub New(action As Object)
        _action = action
    End Sub

    Public Property Resources As Object
End Class
