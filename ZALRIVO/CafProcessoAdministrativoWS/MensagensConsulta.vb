' Holds the request and response envelopes for the processo administrativo SOAP operations, plus
' one XmlSerializer data type, consultaSimples. Each envelope carries processoAdministrativoED
' values as public fields, and the list and search requests also carry a propriedadesLista.
' MessageContractAttribute with IsWrapped:=true writes those fields inside one element named by
' WrapperName, and each member's Order fixes the sequence of the child elements. A caller fills a
' request through its constructor or fields and reads the result from the [return] field of a
' response envelope. No class checks its contents, so Nothing is carried as is.
Imports System.ComponentModel
Imports System.Xml.Serialization

Namespace CafProcessoAdministrativoWS
    
    ''' <summary>
    ''' A plain XmlSerializer type, not a message contract, that carries the same arg0 payload as
    ''' consultaSimplesRequest. Its setter also raises PropertyChanged, so a bound view sees each
    ''' assignment.
    ''' </summary>
    <System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://processoadministrativo.caf.teltalix.com/"),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.8009"),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class consultaSimples
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' Backing store for arg0. It is Nothing until something assigns it.
        ''' </summary>
        Private arg0Field As processoAdministrativoED
        
        ''' <summary>
        ''' Order:=0 makes arg0 the first child element. Unqualified writes the element name without
        ''' the type's XML namespace.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=0)>  _
        Public Property arg0() As processoAdministrativoED
            Get
                Return Me.arg0Field
            End Get
            Set(ByVal value As processoAdministrativoED)
                Me.arg0Field = value
                ' Raised on every assignment, even when the new value is the same object, so
                ' listeners must tolerate repeated notifications.
                Me.RaisePropertyChanged("arg0")
            End Set
        End Property
        
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        ''' <summary>
        ''' RaiseEvent does nothing when no handler is attached. Setters that run before anyone
        ''' subscribes therefore only store the value.
        ''' </summary>
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    
    ''' <summary>
    ''' Request for the alteraProcessoAdministrativo operation. Its single body member arg0 is
    ''' written inside an alteraProcessoAdministrativo wrapper element in the service namespace.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0"),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="alteraProcessoAdministrativo", WrapperNamespace:="http://processoadministrativo.caf.teltalix.com/", IsWrapped:=true),  _
     System.Diagnostics.DebuggerStepThroughAttribute()>  _
    Public Class alteraProcessoAdministrativoRequest
        
        ''' <summary>
        ''' Two attributes shape this member: MessageBodyMember sets its namespace and order, and
        ''' XmlElement Form:=Unqualified sets how the element name is written. Changing either one
        ''' changes the XML the service receives.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified),  _
         System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://processoadministrativo.caf.teltalix.com/", Order:=0)>  _
        Public arg0 As processoAdministrativoED
        
        ''' <summary>
        ''' Leaves arg0 as Nothing, so the message carries no payload until arg0 is assigned.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' The parameter shadows the field, so Me. is what makes this assign the field rather than
        ''' the argument.
        ''' </summary>
        Public Sub New(ByVal arg0 As processoAdministrativoED)
            MyBase.New
            Me.arg0 = arg0
        End Sub
    End Class
    
    ''' <summary>
    ''' The wire element is consultaSimples, taken from WrapperName. The Request suffix exists only
    ''' in the class name.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="consultaSimples", WrapperNamespace:="http://processoadministrativo.caf.teltalix.com/", IsWrapped:=true)>  _
    Public Class consultaSimplesRequest
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified),  _
         System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://processoadministrativo.caf.teltalix.com/", Order:=0)>  _
        Public arg0 As processoAdministrativoED
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal arg0 As processoAdministrativoED)
            MyBase.New
            Me.arg0 = arg0
        End Sub
    End Class
    
    ''' <summary>
    ''' The class name ends in 1, but the wrapper element is consultaSimplesResponse. The XML name
    ''' therefore comes from WrapperName, and renaming the class does not change the message.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="consultaSimplesResponse", WrapperNamespace:="http://processoadministrativo.caf.teltalix.com/", IsWrapped:=true),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0")>  _
    Public Class consultaSimplesResponse1
        
        ''' <summary>
        ''' [return] is bracketed only because Return is a VB keyword. With no name given in
        ''' XmlElement, the element is still written as return.
        ''' </summary>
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
    ''' Has the same single-arg0 layout as consultaSimplesRequest. The two messages differ only by
    ''' the consulta wrapper name.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0"),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="consulta", WrapperNamespace:="http://processoadministrativo.caf.teltalix.com/", IsWrapped:=true),  _
     System.Diagnostics.DebuggerStepThroughAttribute()>  _
    Public Class consultaRequest
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified),  _
         System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://processoadministrativo.caf.teltalix.com/", Order:=0)>  _
        Public arg0 As processoAdministrativoED
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal arg0 As processoAdministrativoED)
            MyBase.New
            Me.arg0 = arg0
        End Sub
    End Class
    
    ''' <summary>
    ''' Request for the inclui operation, wrapping one processoAdministrativoED in an inclui
    ''' element.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="inclui", WrapperNamespace:="http://processoadministrativo.caf.teltalix.com/", IsWrapped:=true)>  _
    Public Class incluiRequest
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified),  _
         System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://processoadministrativo.caf.teltalix.com/", Order:=0)>  _
        Public arg0 As processoAdministrativoED
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal arg0 As processoAdministrativoED)
            MyBase.New
            Me.arg0 = arg0
        End Sub
    End Class
    
    ''' <summary>
    ''' As with consultaSimplesResponse1, the class name ends in 1 while the wire wrapper is
    ''' incluiResponse.
    ''' </summary>
    <System.ServiceModel.MessageContractAttribute(WrapperName:="incluiResponse", WrapperNamespace:="http://processoadministrativo.caf.teltalix.com/", IsWrapped:=true),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute()>  _
    Public Class incluiResponse1
        
        ''' <summary>
        ''' Carries back a single processoAdministrativoED. It is Nothing if the reply has no return
        ''' element.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified),  _
         System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://processoadministrativo.caf.teltalix.com/", Order:=0)>  _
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
    ''' A two-part request. arg0 (Order 0) is always written before arg1 (Order 1), whatever order
    ''' the attributes appear in within the source.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="lista", WrapperNamespace:="http://processoadministrativo.caf.teltalix.com/", IsWrapped:=true),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0")>  _
    Public Class listaRequest
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified),  _
         System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://processoadministrativo.caf.teltalix.com/", Order:=0)>  _
        Public arg0 As processoAdministrativoED
        
        ''' <summary>
        ''' A propriedadesLista sent as a second sibling element under the lista wrapper.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://processoadministrativo.caf.teltalix.com/", Order:=1),  _
         System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public arg1 As propriedadesLista
        
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Fills both body members in one step. Either one may be passed as Nothing.
        ''' </summary>
        Public Sub New(ByVal arg0 As processoAdministrativoED, ByVal arg1 As propriedadesLista)
            MyBase.New
            Me.arg0 = arg0
            Me.arg1 = arg1
        End Sub
    End Class
    
    ''' <summary>
    ''' Unlike the other responses, the class name here matches its WrapperName.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="listaResponse", WrapperNamespace:="http://processoadministrativo.caf.teltalix.com/", IsWrapped:=true),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0")>  _
    Public Class listaResponse
        
        ''' <summary>
        ''' XmlElement on an array flattens it, so each item becomes its own return element directly
        ''' under the wrapper, with no container element. For example, three results are written as
        ''' three sibling return elements, and a Nothing array writes none.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute("return", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified),  _
         System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://processoadministrativo.caf.teltalix.com/", Order:=0)>  _
        Public [return]() As processoAdministrativoED
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal [return]() As processoAdministrativoED)
            MyBase.New
            Me.[return] = [return]
        End Sub
    End Class
    
    ''' <summary>
    ''' Uses the same arg0/arg1 layout and ordering as listaRequest, under the
    ''' pesquisaProcessoAdministrativo wrapper.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="pesquisaProcessoAdministrativo", WrapperNamespace:="http://processoadministrativo.caf.teltalix.com/", IsWrapped:=true)>  _
    Public Class pesquisaProcessoAdministrativoRequest
        
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://processoadministrativo.caf.teltalix.com/", Order:=0),  _
         System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public arg0 As processoAdministrativoED
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified),  _
         System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://processoadministrativo.caf.teltalix.com/", Order:=1)>  _
        Public arg1 As propriedadesLista
        
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Assigns both body members. As in listaRequest, the argument order matches the element
        ''' Order values 0 and 1.
        ''' </summary>
        Public Sub New(ByVal arg0 As processoAdministrativoED, ByVal arg1 As propriedadesLista)
            MyBase.New
            Me.arg0 = arg0
            Me.arg1 = arg1
        End Sub
    End Class
End Namespace
