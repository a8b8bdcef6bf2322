Option Strict On
Option Explicit On

Imports System

Namespace ServiceReference1

    ''' <summary>
    ''' The reply of RegisterdClient: username, phone, support expiry, registration date and the
    ''' activated flag, in that order.
    ''' </summary>
    <System.Runtime.Serialization.CollectionDataContractAttribute(Name:="ArrayOfAnyType", [Namespace]:="http://tempuri.org/", ItemName:="anyType")> _
    Public Class ArrayOfAnyType
        Inherits System.Collections.Generic.List(Of Object)
    End Class

    <System.ServiceModel.MessageContractAttribute(IsWrapped:=False)> _
    Partial Public Class RegisterdClientRequest

        ''' <summary>
        ''' With IsWrapped False no wrapper element is added, so this member is the SOAP body
        ''' element itself, named RegisterdClient in the tempuri namespace, and its fields become
        ''' that element's children.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Name:="RegisterdClient", [Namespace]:="http://tempuri.org/", Order:=0)> _
        Public Body As ServiceReference1.RegisterdClientRequestBody

        ''' <summary>
        ''' The parameterless constructor is for the serializer, which builds an empty message and
        ''' then sets Body.
        ''' </summary>
        Public Sub New()
            MyBase.New()
        End Sub

        Public Sub New(ByVal Body As ServiceReference1.RegisterdClientRequestBody)
            MyBase.New()
            Me.Body = Body
        End Sub
    End Class

    <System.Runtime.Serialization.DataContractAttribute([Namespace]:="http://tempuri.org/")> _
    Partial Public Class RegisterdClientRequestBody

        ''' <summary>
        ''' With EmitDefaultValue False, a key of Nothing is left out of the request entirely rather
        ''' than being sent as a nil element.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=False, Order:=0)> _
        Public key As String

        Public Sub New()
            MyBase.New()
        End Sub

        Public Sub New(ByVal key As String)
            MyBase.New()
            Me.key = key
        End Sub
    End Class

    <System.ServiceModel.MessageContractAttribute(IsWrapped:=False)> _
    Partial Public Class RegisterdClientResponse

        ''' <summary>
        ''' The reply's body element is matched by its name, RegisterdClientResponse, to fill this
        ''' Body.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Name:="RegisterdClientResponse", [Namespace]:="http://tempuri.org/", Order:=0)> _
        Public Body As ServiceReference1.RegisterdClientResponseBody

        Public Sub New()
            MyBase.New()
        End Sub

        Public Sub New(ByVal Body As ServiceReference1.RegisterdClientResponseBody)
            MyBase.New()
            Me.Body = Body
        End Sub
    End Class

    <System.Runtime.Serialization.DataContractAttribute([Namespace]:="http://tempuri.org/")> _
    Partial Public Class RegisterdClientResponseBody

        ''' <summary>
        ''' If the reply omits this element, the field stays Nothing, and RegisterdClient below then
        ''' returns Nothing rather than an empty list.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=False, Order:=0)> _
        Public RegisterdClientResult As ServiceReference1.ArrayOfAnyType

        Public Sub New()
            MyBase.New()
        End Sub

        Public Sub New(ByVal RegisterdClientResult As ServiceReference1.ArrayOfAnyType)
            MyBase.New()
            Me.RegisterdClientResult = RegisterdClientResult
        End Sub
    End Class

    <System.ServiceModel.MessageContractAttribute(IsWrapped:=False)> _
    Partial Public Class ActivateRequest

        <System.ServiceModel.MessageBodyMemberAttribute(Name:="Activate", [Namespace]:="http://tempuri.org/", Order:=0)> _
        Public Body As ServiceReference1.ActivateRequestBody

        Public Sub New()
            MyBase.New()
        End Sub

        Public Sub New(ByVal Body As ServiceReference1.ActivateRequestBody)
            MyBase.New()
            Me.Body = Body
        End Sub
    End Class

    <System.Runtime.Serialization.DataContractAttribute([Namespace]:="http://tempuri.org/")> _
    Partial Public Class ActivateRequestBody

        ''' <summary>
        ''' Order 0 and 1 put pcid before key in the Activate body; as with key above, either one is
        ''' omitted when it is Nothing.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=False, Order:=0)> _
        Public pcid As String

        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=False, Order:=1)> _
        Public key As String

        Public Sub New()
            MyBase.New()
        End Sub

        Public Sub New(ByVal pcid As String, ByVal key As String)
            MyBase.New()
            Me.pcid = pcid
            Me.key = key
        End Sub
    End Class

    <System.ServiceModel.MessageContractAttribute(IsWrapped:=False)> _
    Partial Public Class ActivateResponse

        <System.ServiceModel.MessageBodyMemberAttribute(Name:="ActivateResponse", [Namespace]:="http://tempuri.org/", Order:=0)> _
        Public Body As ServiceReference1.ActivateResponseBody

        Public Sub New()
            MyBase.New()
        End Sub

        Public Sub New(ByVal Body As ServiceReference1.ActivateResponseBody)
            MyBase.New()
            Me.Body = Body
        End Sub
    End Class

    <System.Runtime.Serialization.DataContractAttribute([Namespace]:="http://tempuri.org/")> _
    Partial Public Class ActivateResponseBody

        ''' <summary>
        ''' Without EmitDefaultValue False, the Boolean is written even when it is False; a reply
        ''' lacking it leaves the field at False, its default.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute(Order:=0)> _
        Public ActivateResult As Boolean

        Public Sub New()
            MyBase.New()
        End Sub

        Public Sub New(ByVal ActivateResult As Boolean)
            MyBase.New()
            Me.ActivateResult = ActivateResult
        End Sub
    End Class

    ''' <summary>
    ''' The client of the activation web service; its endpoint comes from app.config
    ''' (contract ServiceReference1.CloudStudioSoap).
    ''' </summary>
    Partial Public Class CloudStudioSoapClient
        Inherits System.ServiceModel.ClientBase(Of ServiceReference1.CloudStudioSoap)
        Implements ServiceReference1.CloudStudioSoap

        ''' <summary>
        ''' ClientBase's parameterless constructor takes the endpoint for the CloudStudioSoap
        ''' contract from the application configuration.
        ''' </summary>
        Public Sub New()
            MyBase.New()
        End Sub

        ''' <summary>
        ''' The four explicit interface members pass the message to the WCF channel unchanged;
        ''' callers use the public overloads, which turn plain arguments into these message objects
        ''' and back.
        ''' </summary>
        Function CloudStudioSoap_RegisterdClient(ByVal request As ServiceReference1.RegisterdClientRequest) As ServiceReference1.RegisterdClientResponse Implements ServiceReference1.CloudStudioSoap.RegisterdClient
            Return MyBase.Channel.RegisterdClient(request)
        End Function

        ''' <summary>
        ''' Wraps key in a request body and message, sends it, and hands back the reply's list
        ''' untouched, so the caller reads its fields by position as described on ArrayOfAnyType.
        ''' </summary>
        Public Function RegisterdClient(ByVal key As String) As ServiceReference1.ArrayOfAnyType
            Dim inValue As ServiceReference1.RegisterdClientRequest = New ServiceReference1.RegisterdClientRequest(New ServiceReference1.RegisterdClientRequestBody(key))
            ' The cast to the contract interface selects the interface's RegisterdClient, which
            ' this class implements as CloudStudioSoap_RegisterdClient; the String overload on the
            ' class would not accept a message.
            Dim retVal As ServiceReference1.RegisterdClientResponse = CType(Me, ServiceReference1.CloudStudioSoap).RegisterdClient(inValue)
            Return retVal.Body.RegisterdClientResult
        End Function

        ''' <summary>
        ''' The Async forms return the channel's Task as is, so a service fault or timeout shows up
        ''' when that Task is awaited, not here.
        ''' </summary>
        Function CloudStudioSoap_RegisterdClientAsync(ByVal request As ServiceReference1.RegisterdClientRequest) As System.Threading.Tasks.Task(Of ServiceReference1.RegisterdClientResponse) Implements ServiceReference1.CloudStudioSoap.RegisterdClientAsync
            Return MyBase.Channel.RegisterdClientAsync(request)
        End Function

        Function CloudStudioSoap_Activate(ByVal request As ServiceReference1.ActivateRequest) As ServiceReference1.ActivateResponse Implements ServiceReference1.CloudStudioSoap.Activate
            Return MyBase.Channel.Activate(request)
        End Function

        ''' <summary>
        ''' Sends pcid and key the same way and returns the service's Boolean, which is False also
        ''' when the reply carries no ActivateResult.
        ''' </summary>
        Public Function Activate(ByVal pcid As String, ByVal key As String) As Boolean
            Dim inValue As ServiceReference1.ActivateRequest = New ServiceReference1.ActivateRequest(New ServiceReference1.ActivateRequestBody(pcid, key))
            Dim retVal As ServiceReference1.ActivateResponse = CType(Me, ServiceReference1.CloudStudioSoap).Activate(inValue)
            Return retVal.Body.ActivateResult
        End Function

        Function CloudStudioSoap_ActivateAsync(ByVal request As ServiceReference1.ActivateRequest) As System.Threading.Tasks.Task(Of ServiceReference1.ActivateResponse) Implements ServiceReference1.CloudStudioSoap.ActivateAsync
            Return MyBase.Channel.ActivateAsync(request)
        End Function
    End Class
End Namespace
