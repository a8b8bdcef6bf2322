' Declares the client-side WCF contract for a SOAP service with two operations, client
' registration and activation. Each operation appears twice, once blocking and once returning a
' Task. Both forms of an operation carry the same SOAP action, so a proxy built on this interface
' can call either. Every call takes one request message object and returns its matching response
' message type.
Option Strict On
Option Explicit On

Imports System

Namespace ServiceReference1

    ''' <summary>
    ''' ConfigurationName is the key that client endpoint configuration uses to find this contract.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ServiceModel.ServiceContractAttribute(ConfigurationName:="ServiceReference1.CloudStudioSoap")>  _
    Public Interface CloudStudioSoap

        ''' <summary>
        ''' ReplyAction "*" accepts a reply with any action.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/RegisterdClient", ReplyAction:="*")>  _
        Function RegisterdClient(ByVal request As RegisterdClientRequest) As RegisterdClientResponse

        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/RegisterdClient", ReplyAction:="*")>  _
        Function RegisterdClientAsync(ByVal request As RegisterdClientRequest) As System.Threading.Tasks.Task(Of RegisterdClientResponse)

        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/Activate", ReplyAction:="*")>  _
        Function Activate(ByVal request As ActivateRequest) As ActivateResponse

        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/Activate", ReplyAction:="*")>  _
        Function ActivateAsync(ByVal request As ActivateRequest) As System.Threading.Tasks.Task(Of ActivateResponse)
    End Interface
End Namespace
