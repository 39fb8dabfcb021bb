Option Strict Off
Option Explicit On


Namespace CafProcessoAdministrativoWS
    
    ''' <summary>
    ''' Reply wrapper for alteraProcessoAdministrativo. The body is one element named by WrapperName
    ''' in the service's namespace, holding a single "return" child.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="alteraProcessoAdministrativoResponse", WrapperNamespace:="http://processoadministrativo.caf.teltalix.com/", IsWrapped:=true)>  _
    Public Class alteraProcessoAdministrativoResponse1
        
        ''' <summary>
        ''' The Unqualified form writes the child element with no namespace, although its wrapper
        ''' has one. Order 0 makes it the first and only body part.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://processoadministrativo.caf.teltalix.com/", Order:=0),  _
         System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public [return] As processoAdministrativoED
        
        ''' <summary>
        ''' The parameterless constructor lets the serializer create an empty message on receive and
        ''' then fill the field.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Builds the reply with its result already set.
        ''' </summary>
        Public Sub New(ByVal [return] As processoAdministrativoED)
            MyBase.New
            Me.[return] = [return]
        End Sub
    End Class
    
    ''' <summary>
    ''' The same shape as the previous reply, used for consulta. It carries one
    ''' processoAdministrativoED in "return".
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="consultaResponse", WrapperNamespace:="http://processoadministrativo.caf.teltalix.com/", IsWrapped:=true)>  _
    Public Class consultaResponse1
        
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://processoadministrativo.caf.teltalix.com/", Order:=0),  _
         System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public [return] As processoAdministrativoED
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal [return] As processoAdministrativoED)
            MyBase.New
            Me.[return] = [return]
        End Sub
    End Class
    
    ''' <summary>
    ''' Request wrapper for cancelaProcessoAdministrativo. Its single body part arg0 carries the
    ''' cancellation data.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="cancelaProcessoAdministrativo", WrapperNamespace:="http://processoadministrativo.caf.teltalix.com/", IsWrapped:=true)>  _
    Public Class cancelaProcessoAdministrativoRequest
        
        ''' <summary>
        ''' Written without a namespace, like every body member here.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://processoadministrativo.caf.teltalix.com/", Order:=0),  _
         System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public arg0 As cancelamentoProcAdmED
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal arg0 As cancelamentoProcAdmED)
            MyBase.New
            Me.arg0 = arg0
        End Sub
    End Class
    
    ''' <summary>
    ''' Request wrapper for listaPorCredenciado with two body parts. Their Order values fix arg0
    ''' before arg1 inside the wrapper.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="listaPorCredenciado", WrapperNamespace:="http://processoadministrativo.caf.teltalix.com/", IsWrapped:=true)>  _
    Public Class listaPorCredenciadoRequest
        
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://processoadministrativo.caf.teltalix.com/", Order:=0),  _
         System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public arg0 As credenciadoCafED
        
        ''' <summary>
        ''' The list properties go second, after the credential, because of Order 1.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://processoadministrativo.caf.teltalix.com/", Order:=1),  _
         System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public arg1 As propriedadesLista
        
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Fills both parts at once, which is the form used when the request is built in one step.
        ''' </summary>
        Public Sub New(ByVal arg0 As credenciadoCafED, ByVal arg1 As propriedadesLista)
            MyBase.New
            Me.arg0 = arg0
            Me.arg1 = arg1
        End Sub
    End Class
End Namespace
