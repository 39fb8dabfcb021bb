' Defines wrapped request and response message contracts for three service operations:
' consultaPorNroDocumentum sends a Long and receives a certidaoContratoR, regeraCertidao sends a
' Long and receives a String, and geraCertidao sends a Long plus a String and receives a String.
' Each request class pairs with the class named after it with a Response suffix. Every body member
' lives in the same XML namespace as its wrapper, and no state is shared between the classes.
Option Strict Off
Option Explicit On

Imports System
Imports System.ServiceModel
Imports System.Xml.Serialization

Namespace SngCertidaoWS
    
    ''' <summary>
    ''' IsWrapped puts nroIntDocumentum inside a consultaPorNroDocumentum element in the wrapper
    ''' namespace, so WrapperName and WrapperNamespace must match the element the service expects.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="consultaPorNroDocumentum", WrapperNamespace:="http://remote.sng.det.teltalix.com/", IsWrapped:=true)>  _
    Public Class consultaPorNroDocumentum
        
        ''' <summary>
        ''' Form Unqualified has XmlSerializer write the element without a namespace; an instance
        ''' built with the parameterless constructor sends 0 here.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://remote.sng.det.teltalix.com/", Order:=0),  _
         System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public nroIntDocumentum As Long
        
        ''' <summary>
        ''' The parameterless constructor lets the serializer create an instance and then fill the
        ''' public fields.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal nroIntDocumentum As Long)
            MyBase.New
            Me.nroIntDocumentum = nroIntDocumentum
        End Sub
    End Class
    
    ''' <summary>
    ''' The reply to consultaPorNroDocumentum, with its single member nested in a
    ''' consultaPorNroDocumentumResponse element.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="consultaPorNroDocumentumResponse", WrapperNamespace:="http://remote.sng.det.teltalix.com/", IsWrapped:=true)>  _
    Public Class consultaPorNroDocumentumResponse
        
        ''' <summary>
        ''' Brackets are needed because Return is a Visual Basic keyword, and the field keeps the
        ''' element name return.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://remote.sng.det.teltalix.com/", Order:=0),  _
         System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public [return] As certidaoContratoR
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal [return] As certidaoContratoR)
            MyBase.New
            Me.[return] = [return]
        End Sub
    End Class
    
    ''' <summary>
    ''' Request for regeraCertidao, which carries only nroIntCertidao, while geraCertidao takes
    ''' nroIntContrato instead.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="regeraCertidao", WrapperNamespace:="http://remote.sng.det.teltalix.com/", IsWrapped:=true)>  _
    Public Class regeraCertidao
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://remote.sng.det.teltalix.com/", Order:=0),  _
         System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public nroIntCertidao As Long
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal nroIntCertidao As Long)
            MyBase.New
            Me.nroIntCertidao = nroIntCertidao
        End Sub
    End Class
    
    ''' <summary>
    ''' The reply to regeraCertidao carries a single String element.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="regeraCertidaoResponse", WrapperNamespace:="http://remote.sng.det.teltalix.com/", IsWrapped:=true)>  _
    Public Class regeraCertidaoResponse
        
        ''' <summary>
        ''' When the String is Nothing, XmlSerializer, by default, writes no element for it.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://remote.sng.det.teltalix.com/", Order:=0),  _
         System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public [return] As String
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal [return] As String)
            MyBase.New
            Me.[return] = [return]
        End Sub
    End Class
    
    ''' <summary>
    ''' Request for geraCertidao, the only contract here with two body members.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="geraCertidao", WrapperNamespace:="http://remote.sng.det.teltalix.com/", IsWrapped:=true)>  _
    Public Class geraCertidao
        
        ''' <summary>
        ''' Order 0 puts nroIntContrato before observacao in the wrapper, and changing either Order
        ''' value changes the element sequence sent.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://remote.sng.det.teltalix.com/", Order:=0),  _
         System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public nroIntContrato As Long
        
        ''' <summary>
        ''' If observacao is Nothing, XmlSerializer by default leaves the element out instead of
        ''' sending an empty one.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://remote.sng.det.teltalix.com/", Order:=1),  _
         System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public observacao As String
        
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' The argument order follows the Order values, contract number first and then observacao.
        ''' </summary>
        Public Sub New(ByVal nroIntContrato As Long, ByVal observacao As String)
            MyBase.New
            Me.nroIntContrato = nroIntContrato
            Me.observacao = observacao
        End Sub
    End Class
    
    ''' <summary>
    ''' The reply to geraCertidao; its shape is the same as regeraCertidaoResponse, differing only
    ''' in wrapper name.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="geraCertidaoResponse", WrapperNamespace:="http://remote.sng.det.teltalix.com/", IsWrapped:=true)>  _
    Public Class geraCertidaoResponse
        
        ''' <summary>
        ''' The String result is read from the unqualified return element inside
        ''' geraCertidaoResponse.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://remote.sng.det.teltalix.com/", Order:=0),  _
         System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public [return] As String
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal [return] As String)
            MyBase.New
            Me.[return] = [return]
        End Sub
    End Class
End Namespace
