' Client side of a SOAP call that sends a number and an optional text and receives a string. It is
' built from unwrapped message contracts with data-contract bodies. The public geraSumula overload
' fills a geraSumulaBody, wraps it in a geraSumula message, sends it through the ClientBase
' channel and returns the string from the reply body. No XmlSerializerFormat is applied, so the
' DataContractSerializer writes the bodies according to their DataMember settings.
Option Strict Off
Option Explicit On

Imports System
Imports System.ComponentModel
Imports System.Diagnostics
Imports System.Xml.Serialization

Namespace SngSumulaWS
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0"),  _
     System.ServiceModel.ServiceContractAttribute([Namespace]:="http://remote.sng.example/", ConfigurationName:="SngSumulaWS.SumulaContratoSoap")>  _
    Public Interface SumulaContratoSoap
        
        ''' <summary>
        ''' Only Action and ReplyAction are set here, with no XmlSerializerFormat, so the message
        ''' classes below decide the XML through data-contract serialization.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="", ReplyAction:="*")>  _
        Function geraSumula(ByVal request As DRALAVO.SngSumulaWS.geraSumula) As DRALAVO.SngSumulaWS.geraSumulaResponse
    End Interface
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
    Public Class geraSumula
        
        ''' <summary>
        ''' With IsWrapped False the message adds no wrapper of its own, so this member, named
        ''' geraSumula in the service namespace, is the single body element.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Name:="geraSumula", [Namespace]:="http://remote.sng.example/", Order:=0)>  _
        Public Body As DRALAVO.SngSumulaWS.geraSumulaBody
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal Body As DRALAVO.SngSumulaWS.geraSumulaBody)
            MyBase.New
            Me.Body = Body
        End Sub
    End Class
    
    ''' <summary>
    ''' The empty data-contract namespace makes the nroIntContrato and observacao elements carry no
    ''' namespace, while their geraSumula parent is in the service namespace.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.Runtime.Serialization.DataContractAttribute([Namespace]:="")>  _
    Public Class geraSumulaBody
        
        ''' <summary>
        ''' Always written, so an unset value goes out as 0.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute(Order:=0)>  _
        Public nroIntContrato As Long
        
        ''' <summary>
        ''' EmitDefaultValue False omits the element when observacao is Nothing, instead of sending
        ''' it as nil. Order places it after nroIntContrato.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=1)>  _
        Public observacao As String
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal nroIntContrato As Long, ByVal observacao As String)
            MyBase.New
            Me.nroIntContrato = nroIntContrato
            Me.observacao = observacao
        End Sub
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
    Public Class geraSumulaResponse
        
        ''' <summary>
        ''' The reply body element is expected under the name geraSumulaResponse in the service
        ''' namespace.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Name:="geraSumulaResponse", [Namespace]:="http://remote.sng.example/", Order:=0)>  _
        Public Body As DRALAVO.SngSumulaWS.geraSumulaResponseBody
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal Body As DRALAVO.SngSumulaWS.geraSumulaResponseBody)
            MyBase.New
            Me.Body = Body
        End Sub
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.Runtime.Serialization.DataContractAttribute([Namespace]:="")>  _
    Public Class geraSumulaResponseBody
        
        ''' <summary>
        ''' Omitted on the wire when Nothing, and a reply without it leaves return as Nothing.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute(EmitDefaultValue:=false, Order:=0)>  _
        Public [return] As String
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal [return] As String)
            MyBase.New
            Me.[return] = [return]
        End Sub
    End Class
    
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0")>  _
    Public Class SumulaContratoSoapClient
        Inherits System.ServiceModel.ClientBase(Of DRALAVO.SngSumulaWS.SumulaContratoSoap)
        Implements DRALAVO.SngSumulaWS.SumulaContratoSoap
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal endpointConfigurationName As String)
            MyBase.New(endpointConfigurationName)
        End Sub
        
        Public Sub New(ByVal endpointConfigurationName As String, ByVal remoteAddress As String)
            MyBase.New(endpointConfigurationName, remoteAddress)
        End Sub
        
        Public Sub New(ByVal endpointConfigurationName As String, ByVal remoteAddress As System.ServiceModel.EndpointAddress)
            MyBase.New(endpointConfigurationName, remoteAddress)
        End Sub
        
        Public Sub New(ByVal binding As System.ServiceModel.Channels.Binding, ByVal remoteAddress As System.ServiceModel.EndpointAddress)
            MyBase.New(binding, remoteAddress)
        End Sub
        
        ''' <summary>
        ''' Implements the contract under the same name as the overload below, which differs only in
        ''' its parameters. Hidden from normal IntelliSense, it hands the message straight to the
        ''' channel.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function geraSumula(ByVal request As DRALAVO.SngSumulaWS.geraSumula) As DRALAVO.SngSumulaWS.geraSumulaResponse Implements DRALAVO.SngSumulaWS.SumulaContratoSoap.geraSumula
            Return MyBase.Channel.geraSumula(request)
        End Function
        
        ''' <summary>
        ''' Example: geraSumula(7, Nothing) sends a geraSumula element holding nroIntContrato 7 and
        ''' no observacao element. It then returns the return string of the reply body, or Nothing
        ''' when that element is absent.
        ''' </summary>
        Public Function geraSumula(ByVal nroIntContrato As Long, ByVal observacao As String) As String
            Dim inValue As DRALAVO.SngSumulaWS.geraSumula = New DRALAVO.SngSumulaWS.geraSumula()
            inValue.Body = New DRALAVO.SngSumulaWS.geraSumulaBody()
            inValue.Body.nroIntContrato = nroIntContrato
            inValue.Body.observacao = observacao
            ' The cast calls through the contract, which the same-named overload above implements
            ' by forwarding to the channel.
            Dim retVal As DRALAVO.SngSumulaWS.geraSumulaResponse = CType(Me,DRALAVO.SngSumulaWS.SumulaContratoSoap).geraSumula(inValue)
            Return retVal.Body.[return]
        End Function
    End Class
    
End Namespace
