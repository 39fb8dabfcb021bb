' Defines the client side of a SOAP service that works on servidorED records: alter, look up,
' insert, delete one or many, search, and list corregedores. Each operation has a request wrapper
' whose body members are named arg0 or arg1, and a response wrapper that carries a single member
' named return, or nothing at all. CafServidorRNImplClient builds on ClientBase and exposes every
' operation twice. One form takes and returns the wrapper and hands it straight to the channel.
' The other takes plain arguments, fills a new request wrapper, calls the first form through the
' interface and unwraps the return member. The listaCorregedores class is a separate
' XML-serializable type that carries the same two arguments and raises PropertyChanged when either
' one is set.
Option Strict Off
Option Explicit On

Imports System.ComponentModel
Imports System.Xml.Serialization
Imports System.ServiceModel


Namespace CafServidorWS
    
    <System.Diagnostics.DebuggerStepThrough(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.8009"),  _
     System.SerializableAttribute(),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://servidor.caf.teltalix.com/"),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Partial Public Class listaCorregedores
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' Backing store for arg0. Assign it through the arg0 property rather than directly, or
        ''' PropertyChanged will not fire and bound listeners will keep showing the old value.
        ''' </summary>
        Private arg0Field As servidorED
        
        ''' <summary>
        ''' Backing store for arg1. The same rule applies: only the arg1 setter raises the change
        ''' notification.
        ''' </summary>
        Private arg1Field As propriedadesLista
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=0)>  _
        Public Property arg0() As servidorED
            Get
                ' Returns the stored field with no default or check, so it is Nothing until
                ' something assigns it, either a caller or the XML serializer while reading the
                ' arg0 element.
                Return Me.arg0Field
            End Get
            Set
                ' The field is written before the event is raised, so a handler that reads arg0
                ' inside PropertyChanged already sees the new value.
                Me.arg0Field = value
                ' Raised on every set, even when the new value equals the old one. The string must
                ' match the property name exactly, because listeners filter on it and a
                ' misspelling would silently stop updates.
                Me.RaisePropertyChanged("arg0")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=1)>  _
        Public Property arg1() As propriedadesLista
            Get
                ' Returns Nothing until set. Order:=1 on the property places this element after
                ' arg0 when the object is serialized.
                Return Me.arg1Field
            End Get
            Set
                ' The order matches the arg0 setter: store first, then notify, so handlers observe
                ' the updated state.
                Me.arg1Field = value
                ' The literal "arg1" has to be kept in step with the property name if the property
                ' is ever renamed.
                Me.RaisePropertyChanged("arg1")
            End Set
        End Property
        
        ''' <summary>
        ''' Satisfies INotifyPropertyChanged. It has no subscribers until a binding or caller
        ''' attaches a handler, and RaiseEvent does nothing while the list is empty.
        ''' </summary>
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        ''' <summary>
        ''' Protected, so only this class, its other partial parts or derived classes can raise the
        ''' notification. Both setters funnel through it, which keeps the event arguments
        ''' consistent.
        ''' </summary>
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            ' Sends Me as the sender and a fresh PropertyChangedEventArgs carrying the property
            ' name. Handlers run synchronously on the thread that performed the set.
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class

    '''/////////////////////////////////////////////  ALTERA  /////////////////////////////
    ''' <summary>
    ''' Objeto para altera servidor
    ''' </summary>
    ''' <remarks></remarks>
    <System.ServiceModel.MessageContractAttribute(WrapperName:="altera", WrapperNamespace:="http://servidor.caf.teltalix.com/", IsWrapped:=true),  _
     System.Diagnostics.DebuggerStepThrough(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0")>  _
    Partial Public Class alteraRequest
        
        ''' <summary>
        ''' servidor
        ''' </summary>
        ''' <remarks></remarks>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://servidor.caf.teltalix.com/", Order:=0),  _
         System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public arg0 As servidorED
        
        ''' <summary>
        ''' A parameterless constructor lets the message serializer create the wrapper before
        ''' filling arg0 from the incoming XML. The client also uses it to create an empty request
        ''' and set arg0 afterwards.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Convenience constructor. It stores the given servidorED as the only body member, which
        ''' is serialized as an unqualified arg0 element inside the altera wrapper element.
        ''' </summary>
        Public Sub New(ByVal arg0 As servidorED)
            MyBase.New
            ' Passing Nothing is accepted here; no check happens before the message is sent.
            Me.arg0 = arg0
        End Sub
    End Class

    ''' <summary>
    ''' Objeto de retorno para altera
    ''' </summary>
    ''' <remarks></remarks>
    <System.ServiceModel.MessageContractAttribute(WrapperName:="alteraResponse", WrapperNamespace:="http://servidor.caf.teltalix.com/", IsWrapped:=true),  _
     System.Diagnostics.DebuggerStepThrough(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0")>  _
    Partial Public Class alteraResponse1
        
        ''' <summary>
        ''' servidorED
        ''' </summary>
        ''' <remarks></remarks>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://servidor.caf.teltalix.com/", Order:=0),  _
         System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public [return] As servidorED
        
        ''' <summary>
        ''' Needed so the reply can be materialized before its return member is read from the altera
        ''' response.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Lets a reply be built around an existing servidorED. The member is bracketed as [return]
        ''' because Return is a keyword in the language.
        ''' </summary>
        Public Sub New(ByVal [return] As servidorED)
            MyBase.New
            ' Stores the value that the client's altera method later hands back to its caller
            ' unchanged.
            Me.[return] = [return]
        End Sub
    End Class

    '''////////////////////////////////////////  CONSULTASIMPLES /////////////////////////////
    ''' <summary>
    ''' Objeto para consultaSimples servidor
    ''' </summary>
    ''' <remarks></remarks>
    <System.ServiceModel.MessageContractAttribute(WrapperName:="consultaSimples", WrapperNamespace:="http://servidor.caf.teltalix.com/", IsWrapped:=true),  _
     System.Diagnostics.DebuggerStepThrough(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0")>  _
    Partial Public Class consultaSimplesRequest
        
        ''' <summary>
        ''' servidor
        ''' </summary>
        ''' <remarks></remarks>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://servidor.caf.teltalix.com/", Order:=0),  _
         System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public arg0 As servidorED
        
        ''' <summary>
        ''' Empty constructor for the serializer and for the client, which assigns arg0 after
        ''' construction.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Same single-argument shape as alteraRequest. Only the wrapper name differs, and that
        ''' name is what selects the consultaSimples operation on the wire.
        ''' </summary>
        Public Sub New(ByVal arg0 As servidorED)
            MyBase.New
            ' The supplied record becomes the whole request body. No other fields travel with a
            ' consultaSimples call.
            Me.arg0 = arg0
        End Sub
    End Class

    ''' <summary>
    ''' Objeto de retorno para consultaSimples
    ''' </summary>
    ''' <remarks></remarks>
    <System.ServiceModel.MessageContractAttribute(WrapperName:="consultaSimplesResponse", WrapperNamespace:="http://servidor.caf.teltalix.com/", IsWrapped:=true),  _
     System.Diagnostics.DebuggerStepThrough(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0")>  _
    Partial Public Class consultaSimplesResponse1
        
        ''' <summary>
        ''' servidorED
        ''' </summary>
        ''' <remarks></remarks>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://servidor.caf.teltalix.com/", Order:=0),  _
         System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public [return] As servidorED
        
        ''' <summary>
        ''' Allows the response object to be created empty and then filled from the return element
        ''' of the reply.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Wraps a servidorED as the return member. The consultaSimples convenience method reads
        ''' exactly this member.
        ''' </summary>
        Public Sub New(ByVal [return] As servidorED)
            MyBase.New
            ' Assigns the bracketed field; the parameter shadows it, so the Me. qualifier is what
            ' makes this a field write.
            Me.[return] = [return]
        End Sub
    End Class

    '''////////////////////////////////////////  CONSULTA /////////////////////////////
    ''' <summary>
    ''' Objeto para consulta servidor
    ''' </summary>
    ''' <remarks></remarks>
    <System.ServiceModel.MessageContractAttribute(WrapperName:="consulta", WrapperNamespace:="http://servidor.caf.teltalix.com/", IsWrapped:=true),  _
     System.Diagnostics.DebuggerStepThrough(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0")>  _
    Partial Public Class consultaRequest
        
        ''' <summary>
        ''' servidor
        ''' </summary>
        ''' <remarks></remarks>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://servidor.caf.teltalix.com/", Order:=0),  _
         System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public arg0 As servidorED
        
        ''' <summary>
        ''' Parameterless form used when a consultaRequest is created and filled member by member.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Builds a consulta request around one servidorED. Its layout matches
        ''' consultaSimplesRequest, so only the wrapper name tells the two apart.
        ''' </summary>
        Public Sub New(ByVal arg0 As servidorED)
            MyBase.New
            ' Stored as-is; the record is serialized only when the client sends the message.
            Me.arg0 = arg0
        End Sub
    End Class

    ''' <summary>
    ''' Retorno da consulta de servidor
    ''' </summary>
    ''' <remarks></remarks>
    <System.ServiceModel.MessageContractAttribute(WrapperName:="consultaResponse", WrapperNamespace:="http://servidor.caf.teltalix.com/", IsWrapped:=true),  _
     System.Diagnostics.DebuggerStepThrough(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0")>  _
    Partial Public Class consultaResponse1
        
        ''' <summary>
        ''' servidor
        ''' </summary>
        ''' <remarks></remarks>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://servidor.caf.teltalix.com/", Order:=0),  _
         System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public [return] As servidorED
        
        ''' <summary>
        ''' Required to rebuild the reply from XML before the client reads [return].
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Holds one servidorED as the result of consulta.
        ''' </summary>
        Public Sub New(ByVal [return] As servidorED)
            MyBase.New
            ' The client's consulta method returns this field directly, so a reply without a
            ' return element yields Nothing to the caller.
            Me.[return] = [return]
        End Sub
    End Class

    '''///////////////////////////////////////  Inclui /////////////////////////////////
    ''' <summary>
    ''' Objeto para inclusão de servidor
    ''' </summary>
    ''' <remarks></remarks>
    <System.ServiceModel.MessageContractAttribute(WrapperName:="inclui", WrapperNamespace:="http://servidor.caf.teltalix.com/", IsWrapped:=true),  _
     System.Diagnostics.DebuggerStepThrough(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0")>  _
    Partial Public Class incluiRequest
        
        ''' <summary>
        ''' servidor
        ''' </summary>
        ''' <remarks></remarks>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://servidor.caf.teltalix.com/", Order:=0),  _
         System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public arg0 As servidorED
        
        ''' <summary>
        ''' Empty constructor for incluiRequest; the inclui convenience method uses it and then sets
        ''' arg0.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Wraps the record to be inserted as the single arg0 body member of the inclui message.
        ''' </summary>
        Public Sub New(ByVal arg0 As servidorED)
            MyBase.New
            ' Plain field assignment. Any checks on the record's contents would have to happen
            ' before this point or on the service side.
            Me.arg0 = arg0
        End Sub
    End Class

    ''' <summary>
    ''' Retorno da inclusão de servidor
    ''' </summary>
    ''' <remarks></remarks>
    <System.ServiceModel.MessageContractAttribute(WrapperName:="incluiResponse", WrapperNamespace:="http://servidor.caf.teltalix.com/", IsWrapped:=true),  _
     System.Diagnostics.DebuggerStepThrough(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0")>  _
    Partial Public Class incluiResponse1
        
        ''' <summary>
        ''' servidorED
        ''' </summary>
        ''' <remarks></remarks>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://servidor.caf.teltalix.com/", Order:=0),  _
         System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public [return] As servidorED
        
        ''' <summary>
        ''' Used when deserializing the inclui reply.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Carries the servidorED returned by inclui. It is a separate object from the one that was
        ''' sent, so callers should use this value rather than their request instance.
        ''' </summary>
        Public Sub New(ByVal [return] As servidorED)
            MyBase.New
            ' This is the value handed back by the client's inclui overload.
            Me.[return] = [return]
        End Sub
    End Class

    '''//////////////////////////////////////////////// Exclui ///////////////////////////////////
    ''' <summary>
    ''' Objeto para exclusao de servidor
    ''' </summary>
    ''' <remarks></remarks>
    <System.ServiceModel.MessageContractAttribute(WrapperName:="exclui", WrapperNamespace:="http://servidor.caf.teltalix.com/", IsWrapped:=true),  _
     System.Diagnostics.DebuggerStepThrough(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0")>  _
    Partial Public Class excluiRequest
        
        ''' <summary>
        ''' servidor
        ''' </summary>
        ''' <remarks></remarks>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://servidor.caf.teltalix.com/", Order:=0),  _
         System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public arg0 As servidorED
        
        ''' <summary>
        ''' Empty constructor used by the client's exclui method before it assigns arg0.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Wraps the single record to delete as arg0.
        ''' </summary>
        Public Sub New(ByVal arg0 As servidorED)
            MyBase.New
            ' No body member besides arg0 is defined, so the record is all that identifies what to
            ' delete.
            Me.arg0 = arg0
        End Sub
    End Class

    ''' <summary>
    ''' Objeto de retorno para exclusao de servidor
    ''' </summary>
    ''' <remarks></remarks>
    <System.ServiceModel.MessageContractAttribute(WrapperName:="excluiResponse", WrapperNamespace:="http://servidor.caf.teltalix.com/", IsWrapped:=true),  _
     System.Diagnostics.DebuggerStepThrough(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0")>  _
    Partial Public Class excluiResponse1
        
        ''' <summary>
        ''' The exclui reply declares no body members, so this wrapper carries no data. Receiving it
        ''' only confirms that the call returned without a fault.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
    End Class

    '''/////////////////////////////////////////////////////////// Exclui lista ///////////////////////////////////////////////
    ''' <summary>
    ''' Objeto para exclusao de lista de servidor
    ''' </summary>
    ''' <remarks></remarks>
    <System.ServiceModel.MessageContractAttribute(WrapperName:="excluiLista", WrapperNamespace:="http://servidor.caf.teltalix.com/", IsWrapped:=true),  _
     System.Diagnostics.DebuggerStepThrough(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0")>  _
    Partial Public Class excluiListaRequest
        
        ''' <summary>
        ''' lista de servidor
        ''' </summary>
        ''' <remarks></remarks>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://servidor.caf.teltalix.com/", Order:=0),  _
         System.Xml.Serialization.XmlElementAttribute("arg0", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public arg0() As servidorED
        
        ''' <summary>
        ''' Used by the client before assigning the array of records to delete.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' XmlElementAttribute("arg0") on an array writes one arg0 element per item directly inside
        ''' the excluiLista wrapper, with no enclosing list element. For example, three records
        ''' produce three sibling arg0 elements.
        ''' </summary>
        Public Sub New(ByVal arg0() As servidorED)
            MyBase.New
            ' The array reference is stored, not its items, so changing the array's contents
            ' before the send also changes what is sent.
            Me.arg0 = arg0
        End Sub
    End Class

    ''' <summary>
    ''' Objeto de retorno para exclusao de lista de servidor
    ''' </summary>
    ''' <remarks></remarks>
    <System.ServiceModel.MessageContractAttribute(WrapperName:="excluiListaResponse", WrapperNamespace:="http://servidor.caf.teltalix.com/", IsWrapped:=true),  _
     System.Diagnostics.DebuggerStepThrough(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0")>  _
    Partial Public Class excluiListaResponse1
        
        ''' <summary>
        ''' Like excluiResponse1, this has no body, so excluiLista returns nothing to its caller.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
    End Class

    '''///////////////////////////////////////////// Metodo Pesquisa /////////////////////////////////////////////
    ''' <summary>
    ''' Objeto de para pesquisa
    ''' </summary>
    ''' <remarks></remarks>
    <System.ServiceModel.MessageContractAttribute(WrapperName:="pesquisa", WrapperNamespace:="http://servidor.caf.teltalix.com/", IsWrapped:=true),  _
     System.Diagnostics.DebuggerStepThrough(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0")>  _
    Partial Public Class pesquisaRequest
        
        ''' <summary>
        ''' servidor de pesquisa
        ''' </summary>
        ''' <remarks></remarks>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://servidor.caf.teltalix.com/", Order:=0),  _
         System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public arg0 As servidorED
        
        ''' <summary>
        ''' Propriedades de pesquisa (Ordenação , Tamano da lista e lista de Atributos)
        ''' </summary>
        ''' <remarks></remarks>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://servidor.caf.teltalix.com/", Order:=1),  _
         System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public arg1 As propriedadesLista
        
        ''' <summary>
        ''' Parameterless constructor for the two-member pesquisa request.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Takes the search example and the list properties together. Order:=0 and Order:=1 fix the
        ''' wire order as arg0 followed by arg1.
        ''' </summary>
        Public Sub New(ByVal arg0 As servidorED, ByVal arg1 As propriedadesLista)
            MyBase.New
            ' The first argument becomes arg0, serialized first inside the pesquisa wrapper.
            Me.arg0 = arg0
            ' The second argument becomes arg1. Its comment above describes it as ordering, list
            ' size and attributes, but its fields are not defined here.
            Me.arg1 = arg1
        End Sub
    End Class

    ''' <summary>
    ''' Retorno de uma pesquisa de servidor
    ''' </summary>
    ''' <remarks></remarks>
    <System.ServiceModel.MessageContractAttribute(WrapperName:="pesquisaResponse", WrapperNamespace:="http://servidor.caf.teltalix.com/", IsWrapped:=true),  _
     System.Diagnostics.DebuggerStepThrough(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0")>  _
    Partial Public Class pesquisaResponse
        
        ''' <summary>
        ''' lista de servidor
        ''' </summary>
        ''' <remarks></remarks>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://servidor.caf.teltalix.com/", Order:=0),  _
         System.Xml.Serialization.XmlElementAttribute("return", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public [return]() As servidorED
        
        ''' <summary>
        ''' Lets the reply be created empty before the repeated return elements are read into the
        ''' array.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' The result is an array. Each return element in the reply becomes one servidorED, in
        ''' document order.
        ''' </summary>
        Public Sub New(ByVal [return]() As servidorED)
            MyBase.New
            ' Stores the array reference handed back by the client's pesquisa overload.
            Me.[return] = [return]
        End Sub
    End Class

    '''/////////////////////////////////////////////////////////// Lista Corregedores /////////////////////////////////////////////////////
    ''' <summary>
    ''' Obtém uma lista de corregedores para as unidade do servidor informado
    ''' </summary>
    ''' <remarks></remarks>
    <System.ServiceModel.MessageContractAttribute(WrapperName:="listaCorregedores", WrapperNamespace:="http://servidor.caf.teltalix.com/", IsWrapped:=true),  _
     System.Diagnostics.DebuggerStepThrough(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0")>  _
    Partial Public Class listaCorregedoresRequest
        
        ''' <summary>
        ''' servidor
        ''' </summary>
        ''' <remarks></remarks>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://servidor.caf.teltalix.com/", Order:=0),  _
         System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public arg0 As servidorED
        
        ''' <summary>
        ''' Propriedades de pesquisa (Ordenação , Tamano da lista e lista de Atributos)
        ''' </summary>
        ''' <remarks></remarks>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://servidor.caf.teltalix.com/", Order:=1),  _
         System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public arg1 As propriedadesLista
        
        ''' <summary>
        ''' Empty constructor used by the client's listaCorregedores overload before it sets both
        ''' members.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Same two-member shape and ordering as pesquisaRequest. Only the wrapper name
        ''' listaCorregedores selects a different operation.
        ''' </summary>
        Public Sub New(ByVal arg0 As servidorED, ByVal arg1 As propriedadesLista)
            MyBase.New
            ' arg0 is serialized first (Order:=0).
            Me.arg0 = arg0
            ' arg1 follows (Order:=1). The service sees the elements in this order regardless of
            ' the order in which the fields were assigned.
            Me.arg1 = arg1
        End Sub
    End Class

    ''' <summary>
    ''' Objeto de retorno de listaCorregedores
    ''' </summary>
    ''' <remarks></remarks>
    <System.ServiceModel.MessageContractAttribute(WrapperName:="listaCorregedoresResponse", WrapperNamespace:="http://servidor.caf.teltalix.com/", IsWrapped:=true),  _
     System.Diagnostics.DebuggerStepThrough(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0")>  _
    Partial Public Class listaCorregedoresResponse
        
        ''' <summary>
        ''' lista de servidor
        ''' </summary>
        ''' <remarks></remarks>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://servidor.caf.teltalix.com/", Order:=0),  _
         System.Xml.Serialization.XmlElementAttribute("return", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public [return]() As servidorED
        
        ''' <summary>
        ''' Required for deserializing the listaCorregedores reply.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Holds the corregedores as an array of servidorED, one item per return element.
        ''' </summary>
        Public Sub New(ByVal [return]() As servidorED)
            MyBase.New
            ' Returned directly to callers of the plain-argument listaCorregedores.
            Me.[return] = [return]
        End Sub
    End Class

    <System.Diagnostics.DebuggerStepThrough(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0")>  _
    Partial Public Class CafServidorRNImplClient
        Inherits System.ServiceModel.ClientBase(Of ZALRIVO.CafServidorWS.CafServidorRNImpl)
        Implements ZALRIVO.CafServidorWS.CafServidorRNImpl
        
        ''' <summary>
        ''' With no arguments, ClientBase reads the client endpoint for this contract from
        ''' configuration. That is only unambiguous when exactly one such endpoint is configured.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Picks a named endpoint from configuration, which is how a caller chooses among several
        ''' configured endpoints.
        ''' </summary>
        Public Sub New(ByVal endpointConfigurationName As String)
            MyBase.New(endpointConfigurationName)
        End Sub
        
        ''' <summary>
        ''' Uses the named endpoint's binding and settings but replaces its address with the given
        ''' string.
        ''' </summary>
        Public Sub New(ByVal endpointConfigurationName As String, ByVal remoteAddress As String)
            MyBase.New(endpointConfigurationName, remoteAddress)
        End Sub
        
        ''' <summary>
        ''' Same as the string overload, but takes an EndpointAddress, which can also carry identity
        ''' or headers.
        ''' </summary>
        Public Sub New(ByVal endpointConfigurationName As String, ByVal remoteAddress As System.ServiceModel.EndpointAddress)
            MyBase.New(endpointConfigurationName, remoteAddress)
        End Sub
        
        ''' <summary>
        ''' Needs no configuration file; the caller supplies both the binding and the address in
        ''' code.
        ''' </summary>
        Public Sub New(ByVal binding As System.ServiceModel.Channels.Binding, ByVal remoteAddress As System.ServiceModel.EndpointAddress)
            MyBase.New(binding, remoteAddress)
        End Sub
        
        ''' <summary>
        ''' Implements the interface member altera under a different name. EditorBrowsable Advanced
        ''' hides it from normal IntelliSense, so callers tend to use the plain overload below.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function CafServidorWS_CafServidorRNImpl_altera(ByVal request As ZALRIVO.CafServidorWS.alteraRequest) As ZALRIVO.CafServidorWS.alteraResponse1 Implements ZALRIVO.CafServidorWS.CafServidorRNImpl.altera
            ' Channel is the proxy that ClientBase creates on first use. The call blocks until the
            ' reply arrives, and faults or transport errors come back as exceptions.
            Return MyBase.Channel.altera(request)
        End Function
        
        ''' <summary>
        ''' Convenience form: one servidorED goes in and one comes out, so callers never touch the
        ''' wrapper classes.
        ''' </summary>
        Public Function altera(ByVal arg0 As ZALRIVO.CafServidorWS.servidorED) As ZALRIVO.CafServidorWS.servidorED
            Dim inValue As ZALRIVO.CafServidorWS.alteraRequest = New ZALRIVO.CafServidorWS.alteraRequest()
            inValue.arg0 = arg0
            ' The cast to the interface is required because the wrapper-based method is public
            ' only under a prefixed name. Calling altera on Me would resolve to this same
            ' overload.
            Dim retVal As ZALRIVO.CafServidorWS.alteraResponse1 = CType(Me,ZALRIVO.CafServidorWS.CafServidorRNImpl).altera(inValue)
            ' Unwraps the reply. If the service sends no return element, Nothing is returned
            ' rather than an error being raised.
            Return retVal.[return]
        End Function
        
        ''' <summary>
        ''' Wrapper-level implementation of consultaSimples, hidden from normal browsing like the
        ''' others.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function CafServidorWS_CafServidorRNImpl_consultaSimples(ByVal request As ZALRIVO.CafServidorWS.consultaSimplesRequest) As ZALRIVO.CafServidorWS.consultaSimplesResponse1 Implements ZALRIVO.CafServidorWS.CafServidorRNImpl.consultaSimples
            ' Forwards the request unchanged to the channel.
            Return MyBase.Channel.consultaSimples(request)
        End Function
        
        ''' <summary>
        ''' Takes a servidorED and returns the servidorED from the reply.
        ''' </summary>
        Public Function consultaSimples(ByVal arg0 As ZALRIVO.CafServidorWS.servidorED) As ZALRIVO.CafServidorWS.servidorED
            Dim inValue As ZALRIVO.CafServidorWS.consultaSimplesRequest = New ZALRIVO.CafServidorWS.consultaSimplesRequest()
            inValue.arg0 = arg0
            ' Routed through the interface cast for the same reason as altera: the wrapper
            ' method's public name carries a prefix.
            Dim retVal As ZALRIVO.CafServidorWS.consultaSimplesResponse1 = CType(Me,ZALRIVO.CafServidorWS.CafServidorRNImpl).consultaSimples(inValue)
            Return retVal.[return]
        End Function
        
        ''' <summary>
        ''' Wrapper-level consulta, reached from the overload below through the interface.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function CafServidorWS_CafServidorRNImpl_consulta(ByVal request As ZALRIVO.CafServidorWS.consultaRequest) As ZALRIVO.CafServidorWS.consultaResponse1 Implements ZALRIVO.CafServidorWS.CafServidorRNImpl.consulta
            Return MyBase.Channel.consulta(request)
        End Function
        
        ''' <summary>
        ''' Builds a consultaRequest around arg0 and returns the reply's [return] member.
        ''' </summary>
        Public Function consulta(ByVal arg0 As ZALRIVO.CafServidorWS.servidorED) As ZALRIVO.CafServidorWS.servidorED
            Dim inValue As ZALRIVO.CafServidorWS.consultaRequest = New ZALRIVO.CafServidorWS.consultaRequest()
            inValue.arg0 = arg0
            ' Forwards through the interface cast, which dispatches to the prefixed method above.
            Dim retVal As ZALRIVO.CafServidorWS.consultaResponse1 = CType(Me,ZALRIVO.CafServidorWS.CafServidorRNImpl).consulta(inValue)
            Return retVal.[return]
        End Function
        
        ''' <summary>
        ''' Wrapper-level inclui implementation.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function CafServidorWS_CafServidorRNImpl_inclui(ByVal request As ZALRIVO.CafServidorWS.incluiRequest) As ZALRIVO.CafServidorWS.incluiResponse1 Implements ZALRIVO.CafServidorWS.CafServidorRNImpl.inclui
            Return MyBase.Channel.inclui(request)
        End Function
        
        ''' <summary>
        ''' Sends the record to insert and returns the servidorED from the inclui reply.
        ''' </summary>
        Public Function inclui(ByVal arg0 As ZALRIVO.CafServidorWS.servidorED) As ZALRIVO.CafServidorWS.servidorED
            Dim inValue As ZALRIVO.CafServidorWS.incluiRequest = New ZALRIVO.CafServidorWS.incluiRequest()
            inValue.arg0 = arg0
            ' The same interface cast pattern: wrap, call, unwrap.
            Dim retVal As ZALRIVO.CafServidorWS.incluiResponse1 = CType(Me,ZALRIVO.CafServidorWS.CafServidorRNImpl).inclui(inValue)
            Return retVal.[return]
        End Function
        
        ''' <summary>
        ''' Wrapper-level exclui, returning the empty excluiResponse1.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function CafServidorWS_CafServidorRNImpl_exclui(ByVal request As ZALRIVO.CafServidorWS.excluiRequest) As ZALRIVO.CafServidorWS.excluiResponse1 Implements ZALRIVO.CafServidorWS.CafServidorRNImpl.exclui
            Return MyBase.Channel.exclui(request)
        End Function
        
        ''' <summary>
        ''' A Sub because the reply has no body. It still waits for the reply, so a fault raised by
        ''' the service surfaces here as an exception.
        ''' </summary>
        Public Sub exclui(ByVal arg0 As ZALRIVO.CafServidorWS.servidorED)
            Dim inValue As ZALRIVO.CafServidorWS.excluiRequest = New ZALRIVO.CafServidorWS.excluiRequest()
            inValue.arg0 = arg0
            ' The call completes only after the service answers.
            Dim retVal As ZALRIVO.CafServidorWS.excluiResponse1 = CType(Me,ZALRIVO.CafServidorWS.CafServidorRNImpl).exclui(inValue)
        End Sub
        
        ''' <summary>
        ''' Wrapper-level excluiLista.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function CafServidorWS_CafServidorRNImpl_excluiLista(ByVal request As ZALRIVO.CafServidorWS.excluiListaRequest) As ZALRIVO.CafServidorWS.excluiListaResponse1 Implements ZALRIVO.CafServidorWS.CafServidorRNImpl.excluiLista
            Return MyBase.Channel.excluiLista(request)
        End Function
        
        ''' <summary>
        ''' Deletes several records in one message; the array is sent as repeated arg0 elements.
        ''' </summary>
        Public Sub excluiLista(ByVal arg0() As ZALRIVO.CafServidorWS.servidorED)
            Dim inValue As ZALRIVO.CafServidorWS.excluiListaRequest = New ZALRIVO.CafServidorWS.excluiListaRequest()
            inValue.arg0 = arg0
            ' As with exclui, the empty reply is received before the Sub returns.
            Dim retVal As ZALRIVO.CafServidorWS.excluiListaResponse1 = CType(Me,ZALRIVO.CafServidorWS.CafServidorRNImpl).excluiLista(inValue)
        End Sub
        
        ''' <summary>
        ''' Here the interface member is implemented under its own name, pesquisa. Both overloads
        ''' therefore share that name, and VB picks one by argument types: a pesquisaRequest goes
        ''' here, while a servidorED with propriedadesLista goes to the next method.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function pesquisa(ByVal request As ZALRIVO.CafServidorWS.pesquisaRequest) As ZALRIVO.CafServidorWS.pesquisaResponse Implements ZALRIVO.CafServidorWS.CafServidorRNImpl.pesquisa
            ' Forwards the request wrapper to the channel.
            Return MyBase.Channel.pesquisa(request)
        End Function
        
        ''' <summary>
        ''' For example, pesquisa(x, p) builds a request with arg0=x and arg1=p, sends it as a
        ''' pesquisa element with arg0 then arg1, and returns the array built from the reply's
        ''' return elements.
        ''' </summary>
        Public Function pesquisa(ByVal arg0 As ZALRIVO.CafServidorWS.servidorED, ByVal arg1 As ZALRIVO.CafServidorWS.propriedadesLista) As ZALRIVO.CafServidorWS.servidorED()
            Dim inValue As ZALRIVO.CafServidorWS.pesquisaRequest = New ZALRIVO.CafServidorWS.pesquisaRequest()
            inValue.arg0 = arg0
            inValue.arg1 = arg1
            ' The cast targets the interface explicitly so the wrapper overload is the one bound,
            ' keeping the path identical to the other operations.
            Dim retVal As ZALRIVO.CafServidorWS.pesquisaResponse = CType(Me,ZALRIVO.CafServidorWS.CafServidorRNImpl).pesquisa(inValue)
            Return retVal.[return]
        End Function
        
        ''' <summary>
        ''' As with pesquisa, the wrapper-based implementation is named listaCorregedores and
        ''' coexists with the plain overload below through overloading.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function listaCorregedores(ByVal request As ZALRIVO.CafServidorWS.listaCorregedoresRequest) As ZALRIVO.CafServidorWS.listaCorregedoresResponse Implements ZALRIVO.CafServidorWS.CafServidorRNImpl.listaCorregedores
            ' Sends the wrapper through the channel.
            Return MyBase.Channel.listaCorregedores(request)
        End Function
        
        ''' <summary>
        ''' Takes the servidorED and list properties and returns an array of servidorED built from
        ''' the reply's return elements.
        ''' </summary>
        Public Function listaCorregedores(ByVal arg0 As ZALRIVO.CafServidorWS.servidorED, ByVal arg1 As ZALRIVO.CafServidorWS.propriedadesLista) As ZALRIVO.CafServidorWS.servidorED()
            Dim inValue As ZALRIVO.CafServidorWS.listaCorregedoresRequest = New ZALRIVO.CafServidorWS.listaCorregedoresRequest()
            inValue.arg0 = arg0
            inValue.arg1 = arg1
            Dim retVal As ZALRIVO.CafServidorWS.listaCorregedoresResponse = CType(Me,ZALRIVO.CafServidorWS.CafServidorRNImpl).listaCorregedores(inValue)
            Return retVal.[return]
        End Function
    End Class
End Namespace
