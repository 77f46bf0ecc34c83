' Declares a WCF SOAP contract with two operations that each take a trail key and a user key,
' returning a Boolean or a string.
Namespace VerifySoftware
    
    ''' <summary>
    ''' ConfigurationName must match the contract name in the client endpoint configuration.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ServiceModel.ServiceContractAttribute(Namespace:="http://verify.example/", ConfigurationName:="VerifySoftware.VerifySoftwareSoap")>  _
    Public Interface VerifySoftwareSoap
        
        ''' <summary>
        ''' ReplyAction "*" accepts any reply action, and SupportFaults lets SOAP faults arrive as
        ''' FaultException.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://verify.example/VerifyUser", ReplyAction:="*"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function VerifyUser(ByVal trailKey As String, ByVal userKey As String) As Boolean
        
        ''' <summary>
        ''' Same wire format as VerifyUser.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://verify.example/ActivateUser", ReplyAction:="*"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
        Function ActivateUser(ByVal trailKey As String, ByVal userKey As String) As String
    End Interface
    
End Namespace
