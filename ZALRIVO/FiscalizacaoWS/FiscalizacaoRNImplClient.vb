Option Strict Off
Option Explicit On

Namespace FiscalizacaoWS
    
    ''' <summary>
    ''' consultaRequest wraps one fiscalizacaoED in a consulta element. Only its namespace separates
    ''' it from the FiscalWS class of the same name.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0"),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="consulta", WrapperNamespace:="http://fiscalizacao.caf.teltalix.com/", IsWrapped:=true)>  _
    Public Class consultaRequest
        
        ''' <summary>
        ''' Order 0 and unqualified form put arg0 first, as a child without a namespace prefix.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://fiscalizacao.caf.teltalix.com/", Order:=0),  _
         System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public arg0 As fiscalizacaoED
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal arg0 As fiscalizacaoED)
            MyBase.New
            Me.arg0 = arg0
        End Sub
    End Class
    
    ''' <summary>
    ''' Reply wrapper whose single part, return, carries the fiscalizacaoED found.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0"),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="consultaResponse", WrapperNamespace:="http://fiscalizacao.caf.teltalix.com/", IsWrapped:=true)>  _
    Public Class consultaResponse1
        
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://fiscalizacao.caf.teltalix.com/", Order:=0),  _
         System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public [return] As fiscalizacaoED
        
        ''' <summary>
        ''' Leaves [return] as Nothing, so a reply without that element yields Nothing.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal [return] As fiscalizacaoED)
            MyBase.New
            Me.[return] = [return]
        End Sub
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0")>  _
    Public Class FiscalizacaoRNImplClient
        Inherits System.ServiceModel.ClientBase(Of ZALRIVO.FiscalizacaoWS.FiscalizacaoRNImpl)
        Implements ZALRIVO.FiscalizacaoWS.FiscalizacaoRNImpl
        
        Public Sub New(ByVal binding As System.ServiceModel.Channels.Binding, ByVal remoteAddress As System.ServiceModel.EndpointAddress)
            MyBase.New(binding, remoteAddress)
        End Sub
        
        ''' <summary>
        ''' Implements binds the interface's consulta to this differently named method. That leaves
        ''' the name consulta free on the class for the plain overload below.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function FiscalizacaoWS_FiscalizacaoRNImpl_consulta(ByVal request As ZALRIVO.FiscalizacaoWS.consultaRequest) As ZALRIVO.FiscalizacaoWS.consultaResponse1 Implements ZALRIVO.FiscalizacaoWS.FiscalizacaoRNImpl.consulta
            Return MyBase.Channel.consulta(request)
        End Function
        
        ''' <summary>
        ''' Builds the wrapper, sends it and returns the single record. For example, consulta(x)
        ''' sends consulta with arg0 = x and returns the reply's return value, which may be Nothing.
        ''' </summary>
        Public Function consulta(ByVal arg0 As ZALRIVO.FiscalizacaoWS.fiscalizacaoED) As ZALRIVO.FiscalizacaoWS.fiscalizacaoED
            Dim inValue As ZALRIVO.FiscalizacaoWS.consultaRequest = New ZALRIVO.FiscalizacaoWS.consultaRequest()
            inValue.arg0 = arg0
            ' The cast is needed because no class member named consulta takes a consultaRequest.
            ' Only the interface path reaches the method above.
            Dim retVal As ZALRIVO.FiscalizacaoWS.consultaResponse1 = CType(Me, ZALRIVO.FiscalizacaoWS.FiscalizacaoRNImpl).consulta(inValue)
            Return retVal.[return]
        End Function
    End Class
End Namespace
