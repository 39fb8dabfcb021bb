' Holds the data shapes for a remote expediente SOAP service, in two kinds. The entity classes
' keep their state in private backing fields and expose it through properties that the
' XmlSerializer writes as ordered, unqualified elements. Every property setter raises
' PropertyChanged so that bound UI or other listeners can refresh. The message-contract classes
' hold one operation's arguments or its result, and WCF writes them inside a wrapper element named
' after the operation. A caller fills a request object's arg fields, and reads the entity or array
' that comes back in the matching response's return field.
Imports System.ComponentModel
Imports System.Xml.Serialization

Namespace ExpedienteWS
    
    ''' <summary>
    ''' Holds a result type sent to and from the service. Integer members come in pairs with a
    ''' Boolean Specified flag, which lets the XmlSerializer tell "not sent" apart from zero. The
    ''' type is Serializable, so it can also go through binary serialization, and the debugger steps
    ''' over its members.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.4260"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://expediente.caf.teltalix.com/")>  _
    Public Class tipoResultadoED
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' Holds the session block. It is written first because of Order 0 on its property, so it
        ''' leads this type's child elements.
        ''' </summary>
        Private dadosSessaoField As sessionED
        
        ''' <summary>
        ''' Holds the description text. A Nothing value is left out of the XML rather than written
        ''' as an empty element.
        ''' </summary>
        Private descricaoField As String
        
        ''' <summary>
        ''' Holds the indicator as a string. Its allowed values are not checked here, so whatever
        ''' the caller assigns goes on the wire unchanged.
        ''' </summary>
        Private indDestinoObrigatorioField As String
        
        ''' <summary>
        ''' Holds the integer identifier. Because Integer is a value type it can never be Nothing,
        ''' so the flag below is the only way to leave the element out.
        ''' </summary>
        Private nroIntTipoResultadoField As Integer
        
        ''' <summary>
        ''' Holds the presence flag for the identifier. It defaults to False, so a newly built
        ''' instance leaves the element out until the caller sets the flag to True.
        ''' </summary>
        Private nroIntTipoResultadoFieldSpecified As Boolean
        
        ''' <summary>
        ''' Holds the sequence number. It is an integer with its own presence flag, in the same way
        ''' as the identifier.
        ''' </summary>
        Private seqAtuField As Integer
        
        ''' <summary>
        ''' Holds the presence flag for the sequence number. When it is False, the element is not
        ''' written no matter what value the integer holds.
        ''' </summary>
        Private seqAtuFieldSpecified As Boolean
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=0)>  _
        Public Property dadosSessao() As sessionED
            Get
                Return Me.dadosSessaoField
            End Get
            Set
                ' The setter has no equality check, so assigning the same value again still stores
                ' it and still raises the event.
                Me.dadosSessaoField = value
                ' The name passed here must match the public property name exactly. Listeners find
                ' the changed member by this string, so renaming the property without renaming the
                ' string breaks bindings silently.
                Me.RaisePropertyChanged("dadosSessao")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=1)>  _
        Public Property descricao() As String
            Get
                Return Me.descricaoField
            End Get
            Set
                Me.descricaoField = value
                Me.RaisePropertyChanged("descricao")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=2)>  _
        Public Property indDestinoObrigatorio() As String
            Get
                Return Me.indDestinoObrigatorioField
            End Get
            Set
                Me.indDestinoObrigatorioField = value
                Me.RaisePropertyChanged("indDestinoObrigatorio")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=3)>  _
        Public Property nroIntTipoResultado() As Integer
            Get
                Return Me.nroIntTipoResultadoField
            End Get
            Set
                ' Assigning the value does not turn on nroIntTipoResultadoSpecified. For example,
                ' with the value set to 5 and the flag left False, no element is written, and the
                ' service never sees the 5.
                Me.nroIntTipoResultadoField = value
                Me.RaisePropertyChanged("nroIntTipoResultado")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property nroIntTipoResultadoSpecified() As Boolean
            Get
                ' The XmlSerializer reads this flag by naming convention, as the property name
                ' plus Specified, to decide whether to write the paired element. XmlIgnore keeps
                ' the flag itself out of the XML.
                Return Me.nroIntTipoResultadoFieldSpecified
            End Get
            Set
                ' When reading XML, the serializer sets this flag to True if the element was
                ' present. Callers can therefore check it to tell a real zero from an absent
                ' value.
                Me.nroIntTipoResultadoFieldSpecified = value
                Me.RaisePropertyChanged("nroIntTipoResultadoSpecified")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=4)>  _
        Public Property seqAtu() As Integer
            Get
                Return Me.seqAtuField
            End Get
            Set
                ' This works the same way as the identifier: the value and its flag are separate,
                ' so a caller that wants seqAtu sent must set both.
                Me.seqAtuField = value
                Me.RaisePropertyChanged("seqAtu")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property seqAtuSpecified() As Boolean
            Get
                Return Me.seqAtuFieldSpecified
            End Get
            Set
                ' The flag has its own change notification, separate from seqAtu, so a listener
                ' sees two events when a caller sets both.
                Me.seqAtuFieldSpecified = value
                Me.RaisePropertyChanged("seqAtuSpecified")
            End Set
        End Property
        
        ''' <summary>
        ''' The event comes from INotifyPropertyChanged. A handler runs on the same thread that set
        ''' the property.
        ''' </summary>
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        ''' <summary>
        ''' This single helper is used by every setter. It is Protected so that a derived class can
        ''' raise notifications for members it adds.
        ''' </summary>
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            ' In VB, RaiseEvent does nothing when no handler is attached, so an unobserved
            ' instance needs no null check. The sender passed is always this instance.
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.4260"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://expediente.caf.teltalix.com/")>  _
    Public Class motivoCancExpedienteED
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' Holds the cancellation reason type. It follows the same pattern as the result type: the
        ''' session first, then the description, then an integer identifier with its presence flag.
        ''' </summary>
        Private dadosSessaoField As sessionED
        
        Private descricaoField As String
        
        ''' <summary>
        ''' Holds the identifier of the cancellation reason. It goes on the wire only when the
        ''' Specified flag below is True.
        ''' </summary>
        Private nroIntMotCancExpedienteField As Integer
        
        ''' <summary>
        ''' Holds the presence flag. It defaults to False, so code that sets only the identifier
        ''' will send no identifier element.
        ''' </summary>
        Private nroIntMotCancExpedienteFieldSpecified As Boolean
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=0)>  _
        Public Property dadosSessao() As sessionED
            Get
                Return Me.dadosSessaoField
            End Get
            Set
                ' Setting the session raises the change event even when the same object is
                ' assigned again.
                Me.dadosSessaoField = value
                Me.RaisePropertyChanged("dadosSessao")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=1)>  _
        Public Property descricao() As String
            Get
                Return Me.descricaoField
            End Get
            Set
                Me.descricaoField = value
                Me.RaisePropertyChanged("descricao")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=2)>  _
        Public Property nroIntMotCancExpediente() As Integer
            Get
                Return Me.nroIntMotCancExpedienteField
            End Get
            Set
                ' Changing the identifier leaves the presence flag as it was, so the two can fall
                ' out of step if a caller updates only one of them.
                Me.nroIntMotCancExpedienteField = value
                Me.RaisePropertyChanged("nroIntMotCancExpediente")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property nroIntMotCancExpedienteSpecified() As Boolean
            Get
                Return Me.nroIntMotCancExpedienteFieldSpecified
            End Get
            Set
                ' The serializer sets this flag to True when it reads an identifier element, which
                ' is how a received zero can be told apart from a missing one.
                Me.nroIntMotCancExpedienteFieldSpecified = value
                Me.RaisePropertyChanged("nroIntMotCancExpedienteSpecified")
            End Set
        End Property
        
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        ''' <summary>
        ''' This has the same helper and event pattern as the result type. Each class raises only
        ''' its own event, so listeners must subscribe to each instance separately.
        ''' </summary>
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.4260"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://expediente.caf.teltalix.com/")>  _
    Public Class devolverExpedienteFiscal
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' Holds the single argument for the return-to-fiscal call as an observable data type. Its
        ''' one element is written unqualified at position 0.
        ''' </summary>
        Private arg0Field As distribuicaoExpedienteED
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=0)>  _
        Public Property arg0() As distribuicaoExpedienteED
            Get
                Return Me.arg0Field
            End Get
            Set
                ' Replacing the argument raises a change event for arg0 only. Changes made inside
                ' the referenced object are not passed on through this event.
                Me.arg0Field = value
                Me.RaisePropertyChanged("arg0")
            End Set
        End Property
        
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="alteraExpediente", WrapperNamespace:="http://expediente.caf.teltalix.com/", IsWrapped:=true)>  _
    Public Class alteraExpedienteRequest
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://expediente.caf.teltalix.com/", Order:=0),  _
         System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public arg0 As expedienteED
        
        '''<remarks/>
        Public Sub New()
            ' The parameterless constructor lets the serializer create an empty instance and then
            ' fill arg0 from the incoming message.
            MyBase.New
        End Sub
        
        '''<remarks/>
        Public Sub New(ByVal arg0 As expedienteED)
            ' The convenience constructor builds the request in one step. The field stays public,
            ' so it can still be changed before the call is sent.
            MyBase.New
            ' Stores the argument in the single body member. WCF writes it as an unqualified arg0
            ' element inside the alteraExpediente wrapper.
            Me.arg0 = arg0
        End Sub
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="alteraExpedienteResponse", WrapperNamespace:="http://expediente.caf.teltalix.com/", IsWrapped:=true)>  _
    Public Class alteraExpedienteResponse1
        
        '''<remarks/>
        Public Sub New()
            ' This response carries no body members, so a successful reply is only an empty
            ' wrapper element and there is nothing for the caller to read.
            MyBase.New
        End Sub
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="consultaSimples", WrapperNamespace:="http://expediente.caf.teltalix.com/", IsWrapped:=true)>  _
    Public Class consultaSimplesRequest
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://expediente.caf.teltalix.com/", Order:=0),  _
         System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public arg0 As expedienteED
        
        '''<remarks/>
        Public Sub New()
            ' The simple-query request has the same shape as the alter request: one entity in
            ' arg0, inside a wrapper with the operation's name.
            MyBase.New
        End Sub
        
        '''<remarks/>
        Public Sub New(ByVal arg0 As expedienteED)
            MyBase.New
            ' The argument passed here is the only content of the message body. The service reads
            ' its query criteria from this object.
            Me.arg0 = arg0
        End Sub
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="consultaSimplesResponse", WrapperNamespace:="http://expediente.caf.teltalix.com/", IsWrapped:=true)>  _
    Public Class consultaSimplesResponse1
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://expediente.caf.teltalix.com/", Order:=0),  _
         System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public [return] As expedienteED
        
        '''<remarks/>
        Public Sub New()
            ' The parameterless constructor lets the serializer build the object before it fills
            ' the return field from the reply.
            MyBase.New
        End Sub
        
        '''<remarks/>
        Public Sub New(ByVal [return] As expedienteED)
            MyBase.New
            ' The member is named [return] in brackets because Return is a VB keyword. On the wire
            ' it is a single element called return.
            Me.[return] = [return]
        End Sub
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="consulta", WrapperNamespace:="http://expediente.caf.teltalix.com/", IsWrapped:=true)>  _
    Public Class consultaRequest
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://expediente.caf.teltalix.com/", Order:=0),  _
         System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public arg0 As expedienteED
        
        '''<remarks/>
        Public Sub New()
            ' The full-query request also carries one entity in arg0. Only the wrapper name
            ' differs from the simple query.
            MyBase.New
        End Sub
        
        '''<remarks/>
        Public Sub New(ByVal arg0 As expedienteED)
            MyBase.New
            ' The service receives this object as the query input. Fields left at their defaults,
            ' or with Specified set to False, are not sent.
            Me.arg0 = arg0
        End Sub
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="consultaResponse", WrapperNamespace:="http://expediente.caf.teltalix.com/", IsWrapped:=true)>  _
    Public Class consultaResponse1
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://expediente.caf.teltalix.com/", Order:=0),  _
         System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public [return] As expedienteED
        
        '''<remarks/>
        Public Sub New()
            ' The full-query response gives back a single entity, not an array.
            MyBase.New
        End Sub
        
        '''<remarks/>
        Public Sub New(ByVal [return] As expedienteED)
            MyBase.New
            ' This stores the entity that comes back. A reply without a return element leaves the
            ' field at Nothing, so callers should check it before use.
            Me.[return] = [return]
        End Sub
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="inclui", WrapperNamespace:="http://expediente.caf.teltalix.com/", IsWrapped:=true)>  _
    Public Class incluiRequest
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://expediente.caf.teltalix.com/", Order:=0),  _
         System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public arg0 As expedienteED
        
        '''<remarks/>
        Public Sub New()
            ' The insert request sends the new entity in arg0 inside the inclui wrapper.
            MyBase.New
        End Sub
        
        '''<remarks/>
        Public Sub New(ByVal arg0 As expedienteED)
            MyBase.New
            ' Any integer fields of the entity that must be sent need their Specified flags set
            ' before this request is serialized.
            Me.arg0 = arg0
        End Sub
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="incluiResponse", WrapperNamespace:="http://expediente.caf.teltalix.com/", IsWrapped:=true)>  _
    Public Class incluiResponse1
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://expediente.caf.teltalix.com/", Order:=0),  _
         System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public [return] As expedienteED
        
        '''<remarks/>
        Public Sub New()
            ' The insert response carries back one entity in return. This lets the caller read
            ' values the service filled in, if the service sends any.
            MyBase.New
        End Sub
        
        '''<remarks/>
        Public Sub New(ByVal [return] As expedienteED)
            MyBase.New
            ' This stores the entity the service returned. It is a separate object from the one
            ' sent in the request.
            Me.[return] = [return]
        End Sub
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="listaResponse", WrapperNamespace:="http://expediente.caf.teltalix.com/", IsWrapped:=true)>  _
    Public Class listaResponse
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://expediente.caf.teltalix.com/", Order:=0),  _
         System.Xml.Serialization.XmlElementAttribute("return", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public [return]() As expedienteED
        
        '''<remarks/>
        Public Sub New()
            ' The list response has no matching request in this namespace. Its wrapper holds zero
            ' or more return elements.
            MyBase.New
        End Sub
        
        '''<remarks/>
        Public Sub New(ByVal [return]() As expedienteED)
            MyBase.New
            ' Because XmlElement is placed on the array, its items go out as repeated return
            ' elements with no enclosing array element. For example, three entities become three
            ' sibling return elements. A Nothing array and an empty array both produce no
            ' elements.
            Me.[return] = [return]
        End Sub
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="pesquisaExpedienteDistribuidos", WrapperNamespace:="http://expediente.caf.teltalix.com/", IsWrapped:=true)>  _
    Public Class pesquisaExpedienteDistribuidosRequest
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://expediente.caf.teltalix.com/", Order:=0),  _
         System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public arg0 As expedienteED
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://expediente.caf.teltalix.com/", Order:=1),  _
         System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public arg1 As distribuicaoExpedienteED
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://expediente.caf.teltalix.com/", Order:=2),  _
         System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public arg2 As propriedadesLista
        
        '''<remarks/>
        Public Sub New()
            ' This search request has three body members. Order values 0, 1 and 2 fix their
            ' element sequence as arg0, arg1, arg2.
            MyBase.New
        End Sub
        
        '''<remarks/>
        Public Sub New(ByVal arg0 As expedienteED, ByVal arg1 As distribuicaoExpedienteED, ByVal arg2 As propriedadesLista)
            MyBase.New
            ' The first argument gives the entity criteria.
            Me.arg0 = arg0
            ' The second argument gives the distribution criteria.
            Me.arg1 = arg1
            ' The third argument gives the list properties. The constructor's parameter positions
            ' match the Order values, so swapping them would change which element carries which
            ' object.
            Me.arg2 = arg2
        End Sub
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="pesquisaExpedienteDistribuidosResponse", WrapperNamespace:="http://expediente.caf.teltalix.com/", IsWrapped:=true)>  _
    Public Class pesquisaExpedienteDistribuidosResponse
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://expediente.caf.teltalix.com/", Order:=0),  _
         System.Xml.Serialization.XmlElementAttribute("return", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public [return]() As expedienteED
        
        '''<remarks/>
        Public Sub New()
            ' This holds the search results as repeated return elements. No result element means
            ' no items.
            MyBase.New
        End Sub
        
        '''<remarks/>
        Public Sub New(ByVal [return]() As expedienteED)
            MyBase.New
            ' This stores the array as given. Callers should handle both Nothing and an empty
            ' array for a search with no hits.
            Me.[return] = [return]
        End Sub
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="pesquisaExpediente", WrapperNamespace:="http://expediente.caf.teltalix.com/", IsWrapped:=true)>  _
    Public Class pesquisaExpedienteRequest
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://expediente.caf.teltalix.com/", Order:=0),  _
         System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public arg0 As expedienteED
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://expediente.caf.teltalix.com/", Order:=1),  _
         System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public arg1 As distribuicaoExpedienteED
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://expediente.caf.teltalix.com/", Order:=2),  _
         System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public arg2 As propriedadesLista
        
        '''<remarks/>
        Public Sub New()
            ' The plain search request has the same three arguments, in the same order, as the
            ' distributed search. Only the wrapper name differs.
            MyBase.New
        End Sub
        
        '''<remarks/>
        Public Sub New(ByVal arg0 As expedienteED, ByVal arg1 As distribuicaoExpedienteED, ByVal arg2 As propriedadesLista)
            MyBase.New
            Me.arg0 = arg0
            Me.arg1 = arg1
            ' As in the distributed search, arg2 must be the list properties object. The element
            ' order comes from the Order attributes, not from the order of assignment.
            Me.arg2 = arg2
        End Sub
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="pesquisaExpedienteResponse", WrapperNamespace:="http://expediente.caf.teltalix.com/", IsWrapped:=true)>  _
    Public Class pesquisaExpedienteResponse
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://expediente.caf.teltalix.com/", Order:=0),  _
         System.Xml.Serialization.XmlElementAttribute("return", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public [return]() As expedienteED
        
        '''<remarks/>
        Public Sub New()
            ' The plain search response uses the same flattened return array as the other list
            ' replies.
            MyBase.New
        End Sub
        
        '''<remarks/>
        Public Sub New(ByVal [return]() As expedienteED)
            MyBase.New
            ' This stores the array of matching entities exactly as received or passed in.
            Me.[return] = [return]
        End Sub
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="validaDistrParaMesmaEquipeOuFiscal", WrapperNamespace:="http://expediente.caf.teltalix.com/", IsWrapped:=true)>  _
    Public Class validaDistrParaMesmaEquipeOuFiscalRequest
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://expediente.caf.teltalix.com/", Order:=0),  _
         System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public arg0 As distribuicaoExpedienteED
        
        '''<remarks/>
        Public Sub New()
            ' This validation request sends one distribution object. Its response, defined next,
            ' returns entities rather than a Boolean.
            MyBase.New
        End Sub
        
        '''<remarks/>
        Public Sub New(ByVal arg0 As distribuicaoExpedienteED)
            MyBase.New
            ' The distribution passed here is the only input the service has for its validation.
            Me.arg0 = arg0
        End Sub
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="validaDistrParaMesmaEquipeOuFiscalResponse", WrapperNamespace:="http://expediente.caf.teltalix.com/", IsWrapped:=true)>  _
    Public Class validaDistrParaMesmaEquipeOuFiscalResponse
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://expediente.caf.teltalix.com/", Order:=0),  _
         System.Xml.Serialization.XmlElementAttribute("return", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public [return]() As expedienteED
        
        '''<remarks/>
        Public Sub New()
            ' The validation response carries an array of entities as repeated return elements.
            ' How an empty array relates to the validation outcome depends on the service.
            MyBase.New
        End Sub
        
        '''<remarks/>
        Public Sub New(ByVal [return]() As expedienteED)
            MyBase.New
            ' This stores the returned array. A reply with no return elements gives no items.
            Me.[return] = [return]
        End Sub
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="distribuirExpediente", WrapperNamespace:="http://expediente.caf.teltalix.com/", IsWrapped:=true)>  _
    Public Class distribuirExpedienteRequest
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://expediente.caf.teltalix.com/", Order:=0),  _
         System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public arg0 As distribuicaoExpedienteED
        
        '''<remarks/>
        Public Sub New()
            ' The distribute request sends one distribution object in arg0.
            MyBase.New
        End Sub
        
        '''<remarks/>
        Public Sub New(ByVal arg0 As distribuicaoExpedienteED)
            MyBase.New
            ' This stores the distribution to send. Its Specified flags decide which integer
            ' members go on the wire.
            Me.arg0 = arg0
        End Sub
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="devolverExpedienteFiscal", WrapperNamespace:="http://expediente.caf.teltalix.com/", IsWrapped:=true)>  _
    Public Class devolverExpedienteFiscalRequest
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://expediente.caf.teltalix.com/", Order:=0),  _
         System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public arg0 As distribuicaoExpedienteED
        
        '''<remarks/>
        Public Sub New()
            ' This request wraps the same distribution type that the observable
            ' devolverExpedienteFiscal class holds. Here the wrapping is done by a WCF message
            ' contract instead.
            MyBase.New
        End Sub
        
        '''<remarks/>
        Public Sub New(ByVal arg0 As distribuicaoExpedienteED)
            MyBase.New
            ' This stores the distribution that the return-to-fiscal call will carry.
            Me.arg0 = arg0
        End Sub
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="devolverExpedienteFiscalResponse", WrapperNamespace:="http://expediente.caf.teltalix.com/", IsWrapped:=true)>  _
    Public Class devolverExpedienteFiscalResponse1
        
        '''<remarks/>
        Public Sub New()
            ' This response has no members, so a reply is only the empty
            ' devolverExpedienteFiscalResponse wrapper.
            MyBase.New
        End Sub
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="devolverExpedienteCoordenador", WrapperNamespace:="http://expediente.caf.teltalix.com/", IsWrapped:=true)>  _
    Public Class devolverExpedienteCoordenadorRequest
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://expediente.caf.teltalix.com/", Order:=0),  _
         System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public arg0 As distribuicaoExpedienteED
        
        '''<remarks/>
        Public Sub New()
            ' The return-to-coordinator request has the same shape as the return-to-fiscal one.
            ' Only the wrapper element name tells the two operations apart.
            MyBase.New
        End Sub
        
        '''<remarks/>
        Public Sub New(ByVal arg0 As distribuicaoExpedienteED)
            MyBase.New
            ' This stores the distribution for the return-to-coordinator call.
            Me.arg0 = arg0
        End Sub
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="devolverExpedienteCoordenadorResponse", WrapperNamespace:="http://expediente.caf.teltalix.com/", IsWrapped:=true)>  _
    Public Class devolverExpedienteCoordenadorResponse1
        
        '''<remarks/>
        Public Sub New()
            ' The return-to-coordinator response also has no body, so a successful reply carries
            ' nothing for the caller to read.
            MyBase.New
        End Sub
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="cancelarExpediente", WrapperNamespace:="http://expediente.caf.teltalix.com/", IsWrapped:=true)>  _
    Public Class cancelarExpedienteRequest
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://expediente.caf.teltalix.com/", Order:=0),  _
         System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public arg0 As cancelamentoExpedienteED
        
        '''<remarks/>
        Public Sub New()
            ' The cancel request carries a cancellation object instead of a distribution. It is
            ' the only request in this file that uses that type.
            MyBase.New
        End Sub
        
        '''<remarks/>
        Public Sub New(ByVal arg0 As cancelamentoExpedienteED)
            MyBase.New
            ' This stores the cancellation data sent in the cancelarExpediente wrapper.
            Me.arg0 = arg0
        End Sub
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="cancelarExpedienteResponse", WrapperNamespace:="http://expediente.caf.teltalix.com/", IsWrapped:=true)>  _
    Public Class cancelarExpedienteResponse1
        
        '''<remarks/>
        Public Sub New()
            ' The cancel response is empty. Completing the call without a fault is the only sign
            ' of success that this contract carries.
            MyBase.New
        End Sub
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="validaExistenciaDistrExpFiscal", WrapperNamespace:="http://expediente.caf.teltalix.com/", IsWrapped:=true)>  _
    Public Class validaExistenciaDistrExpFiscalRequest
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://expediente.caf.teltalix.com/", Order:=0),  _
         System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public arg0 As distribuicaoExpedienteED
        
        '''<remarks/>
        Public Sub New()
            ' This existence-check request sends one distribution object in arg0, in the same way
            ' as the other validation call.
            MyBase.New
        End Sub
        
        '''<remarks/>
        Public Sub New(ByVal arg0 As distribuicaoExpedienteED)
            MyBase.New
            ' This stores the distribution to be checked. As with every request here, any integer
            ' fields the service needs must have their Specified flags set to True.
            Me.arg0 = arg0
        End Sub
    End Class
    
End Namespace
