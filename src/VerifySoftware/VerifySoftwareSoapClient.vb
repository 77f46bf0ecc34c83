' Client proxy for a SOAP service with two operations, VerifyUser and ActivateUser. It passes each
' call unchanged to the channel that WCF's ClientBase builds from the endpoint and binding chosen
' by the constructor.
Option Strict On
Option Explicit On


Namespace VerifySoftware
    
    ''' <summary>
    ''' DebuggerStepThrough makes the debugger step over these members rather than into them.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0")>  _
    Public Class VerifySoftwareSoapClient
        Inherits System.ServiceModel.ClientBase(Of RalviNex.VerifySoftware.VerifySoftwareSoap)
        Implements RalviNex.VerifySoftware.VerifySoftwareSoap
        
        ''' <summary>
        ''' Uses the endpoint configured in the application's configuration file for this contract.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal endpointConfigurationName As String)
            MyBase.New(endpointConfigurationName)
        End Sub
        
        ''' <summary>
        ''' The configured binding is kept, but the given address replaces the configured one.
        ''' </summary>
        Public Sub New(ByVal endpointConfigurationName As String, ByVal remoteAddress As String)
            MyBase.New(endpointConfigurationName, remoteAddress)
        End Sub
        
        Public Sub New(ByVal endpointConfigurationName As String, ByVal remoteAddress As System.ServiceModel.EndpointAddress)
            MyBase.New(endpointConfigurationName, remoteAddress)
        End Sub
        
        ''' <summary>
        ''' Needs no configuration file, since both binding and address come from code.
        ''' </summary>
        Public Sub New(ByVal binding As System.ServiceModel.Channels.Binding, ByVal remoteAddress As System.ServiceModel.EndpointAddress)
            MyBase.New(binding, remoteAddress)
        End Sub
        
        ''' <summary>
        ''' Blocks until the service replies, and faults or communication errors surface as
        ''' exceptions.
        ''' </summary>
        Public Function VerifyUser(ByVal trailKey As String, ByVal userKey As String) As Boolean Implements RalviNex.VerifySoftware.VerifySoftwareSoap.VerifyUser
            Return MyBase.Channel.VerifyUser(trailKey, userKey)
        End Function
        
        ''' <summary>
        ''' Returns the service's string reply unchanged.
        ''' </summary>
        Public Function ActivateUser(ByVal trailKey As String, ByVal userKey As String) As String Implements RalviNex.VerifySoftware.VerifySoftwareSoap.ActivateUser
            Return MyBase.Channel.ActivateUser(trailKey, userKey)
        End Function
    End Class
End Namespace
