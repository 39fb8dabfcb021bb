' Defines the XML shapes exchanged with a SOAP-style service, all in one shared XML namespace, in
' two layers. Plain data classes hold their values in private fields behind properties. Each
' setter stores the value and then raises PropertyChanged, and Order attributes fix the sequence
' of child elements. Message-contract classes each name the wrapper element of one request or
' response body and expose public fields for its parts. A caller fills a
' credenciadoProfissionalED, passes it with any extra argument to a Request constructor, and reads
' the reply from the Response class's return field, which holds one record, an array of records or
' an array of strings.
Imports System.ComponentModel
Imports System.Xml.Serialization


Namespace CredenciadoProfissionalWS
    
    ''' <summary>
    ''' Holds one credenciadoProfissionalED as arg0, the same single-member layout as the
    ''' consultaRequest body below. XmlTypeAttribute places the type in the service namespace, while
    ''' the Unqualified form on the member writes arg0 without a namespace. DebuggerStepThrough
    ''' makes the debugger step over these accessors rather than into them.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.8009"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://credenciadoprofissional.caf.procergs.com/")>  _
    Public Class consulta
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' Backing store for arg0. It is Nothing until set, and with no IsNullable on the element,
        ''' a Nothing value makes XmlSerializer leave the arg0 element out instead of writing an
        ''' empty one.
        ''' </summary>
        Private arg0Field As credenciadoProfissionalED
        
        ''' <summary>
        ''' Order:=0 fixes arg0 as the first child element. XmlSerializer rejects a type where some
        ''' serialized members have Order and others do not, so any member added here needs an Order
        ''' as well.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=0)>  _
        Public Property arg0() As credenciadoProfissionalED
            Get
                Return Me.arg0Field
            End Get
            Set
                ' The value is stored before the event fires, so a handler that reads arg0 sees
                ' the new value. There is no equality check, so assigning the same object again
                ' still raises the event.
                Me.arg0Field = value
                Me.RaisePropertyChanged("arg0")
            End Set
        End Property
        
        ''' <summary>
        ''' With no subscribers, RaiseEvent does nothing, so the setters need no null check before
        ''' raising.
        ''' </summary>
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        ''' <summary>
        ''' Protected, so a derived class can raise the event itself. The name passed in is a plain
        ''' string that is never checked against a real property, so renaming a property also means
        ''' editing the literal in its setter.
        ''' </summary>
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    
    ''' <summary>
    ''' Data-class form of the consultaSimples reply: one record under a child element named return.
    ''' The message-contract class consultaSimplesResponse1 below uses this same wrapper name, and
    ''' its 1 suffix keeps the two class names apart.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.8009"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://credenciadoprofissional.caf.procergs.com/")>  _
    Public Class consultaSimplesResponse
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' Holds the returned record. It is Nothing when no return element was read or when there
        ''' is nothing to write.
        ''' </summary>
        Private returnField As credenciadoProfissionalED
        
        ''' <summary>
        ''' The brackets escape the VB keyword Return. With no element name given, XmlSerializer
        ''' uses the member name, so the element appears as return.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=0)>  _
        Public Property [return]() As credenciadoProfissionalED
            Get
                Return Me.returnField
            End Get
            Set
                Me.returnField = value
                ' The literal matches the member name without brackets, which is the name
                ' PropertyChanged listeners compare against.
                Me.RaisePropertyChanged("return")
            End Set
        End Property
        
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    
    ''' <summary>
    ''' Same one-argument shape as consulta, but a separate type, so it serializes under its own XML
    ''' type name, consultaSimples, in the service namespace.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.8009"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://credenciadoprofissional.caf.procergs.com/")>  _
    Public Class consultaSimples
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' Nothing by default. A Nothing value is omitted on write, like arg0 in consulta.
        ''' </summary>
        Private arg0Field As credenciadoProfissionalED
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=0)>  _
        Public Property arg0() As credenciadoProfissionalED
            Get
                Return Me.arg0Field
            End Get
            Set
                Me.arg0Field = value
                ' Raised only after the store, and on every assignment, even when the reference is
                ' unchanged.
                Me.RaisePropertyChanged("arg0")
            End Set
        End Property
        
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    
    ''' <summary>
    ''' Record with a sessionED, a string and a Short, written as three elements in Order 0 to 2.
    ''' tipoProfissionalED nests it as its first element. The Short element is written only when its
    ''' Specified flag is True.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.8009"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://credenciadoprofissional.caf.procergs.com/")>  _
    Public Class atividadeProfissionalED
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' sessionED reference. When it is Nothing, the dadosSessao element is omitted on write.
        ''' </summary>
        Private dadosSessaoField As sessionED
        
        ''' <summary>
        ''' String element with no Specified flag. It is left out only when it is Nothing.
        ''' </summary>
        Private k208NomeField As String
        
        ''' <summary>
        ''' Short holds -32768 to 32767. An incoming XML value outside that range makes
        ''' deserialization fail rather than clamp.
        ''' </summary>
        Private k208TpProfisField As Short
        
        ''' <summary>
        ''' Companion flag. A Short can never be Nothing, so this flag is what tells XmlSerializer
        ''' whether k208TpProfis exists in the XML.
        ''' </summary>
        Private k208TpProfisFieldSpecified As Boolean
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=0)>  _
        Public Property dadosSessao() As sessionED
            Get
                Return Me.dadosSessaoField
            End Get
            Set
                Me.dadosSessaoField = value
                ' Raised for dadosSessao just as for the scalar members, so listeners see
                ' reference swaps but not changes made inside the sessionED object itself.
                Me.RaisePropertyChanged("dadosSessao")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=1)>  _
        Public Property k208Nome() As String
            Get
                Return Me.k208NomeField
            End Get
            Set
                Me.k208NomeField = value
                Me.RaisePropertyChanged("k208Nome")
            End Set
        End Property
        
        ''' <summary>
        ''' On write, XmlSerializer checks k208TpProfisSpecified and omits this element when the
        ''' flag is False, even if the value is nonzero.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=2)>  _
        Public Property k208TpProfis() As Short
            Get
                Return Me.k208TpProfisField
            End Get
            Set
                ' Setting the value does not touch k208TpProfisSpecified. A caller who sets
                ' k208TpProfis = 3 without also setting the flag to True sends no k208TpProfis
                ' element at all.
                Me.k208TpProfisField = value
                Me.RaisePropertyChanged("k208TpProfis")
            End Set
        End Property
        
        ''' <summary>
        ''' XmlIgnore keeps the flag from becoming an element of its own. XmlSerializer pairs it
        ''' with k208TpProfis through the Specified suffix on the name, and on read sets it True
        ''' when the element arrived. Renaming either property breaks that pairing.
        ''' </summary>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property k208TpProfisSpecified() As Boolean
            Get
                Return Me.k208TpProfisFieldSpecified
            End Get
            Set
                Me.k208TpProfisFieldSpecified = value
                Me.RaisePropertyChanged("k208TpProfisSpecified")
            End Set
        End Property
        
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    
    ''' <summary>
    ''' Largest record here: a nested atividadeProfissionalED, a sessionED, four strings and six
    ''' numeric elements, written in Order 0 to 11. Each numeric element has its own Specified flag
    ''' that gates it. The strings and references have no flag and are omitted only when Nothing.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.8009"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://credenciadoprofissional.caf.procergs.com/")>  _
    Public Class tipoProfissionalED
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' The field shares its name with its type, and the property below does too. VB allows
        ''' this, and the element is written as atividadeProfissionalED.
        ''' </summary>
        Private atividadeProfissionalEDField As atividadeProfissionalED
        
        Private dadosSessaoField As sessionED
        
        Private k206CodClienteField As String
        
        Private k206DocIdentField As String
        
        Private k206NomeField As String
        
        ''' <summary>
        ''' Integer, so it defaults to 0. With its Specified flag False, neither 0 nor any other
        ''' value is written, so the receiver sees no element at all.
        ''' </summary>
        Private k206SamdHomolField As Integer
        
        Private k206SamdHomolFieldSpecified As Boolean
        
        Private k206SamdVenField As Integer
        
        Private k206SamdVenFieldSpecified As Boolean
        
        Private k206SamdVenGadField As Integer
        
        Private k206SamdVenGadFieldSpecified As Boolean
        
        ''' <summary>
        ''' SByte covers -128 to 127 and maps to the XML byte type. A received value such as 200
        ''' does not fit, and deserialization fails.
        ''' </summary>
        Private k206SituacaoField As SByte
        
        Private k206SituacaoFieldSpecified As Boolean
        
        ''' <summary>
        ''' Another SByte with the same range limit as k206Situacao. It has a separate flag, so
        ''' either element can be sent without the other.
        ''' </summary>
        Private k206StatusField As SByte
        
        Private k206StatusFieldSpecified As Boolean
        
        Private k206TpProfisField As Short
        
        Private k206TpProfisFieldSpecified As Boolean
        
        ''' <summary>
        ''' Last field, written at Order 11 after all the numeric elements. It has no Specified
        ''' flag.
        ''' </summary>
        Private k206UfDocIdentField As String
        
        ''' <summary>
        ''' The Order values from 0 to 11 below set the sequence of child elements on the wire.
        ''' Changing one moves that element relative to the others.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=0)>  _
        Public Property atividadeProfissionalED() As atividadeProfissionalED
            Get
                Return Me.atividadeProfissionalEDField
            End Get
            Set
                Me.atividadeProfissionalEDField = value
                Me.RaisePropertyChanged("atividadeProfissionalED")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=1)>  _
        Public Property dadosSessao() As sessionED
            Get
                Return Me.dadosSessaoField
            End Get
            Set
                Me.dadosSessaoField = value
                Me.RaisePropertyChanged("dadosSessao")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=2)>  _
        Public Property k206CodCliente() As String
            Get
                Return Me.k206CodClienteField
            End Get
            Set
                Me.k206CodClienteField = value
                Me.RaisePropertyChanged("k206CodCliente")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=3)>  _
        Public Property k206DocIdent() As String
            Get
                Return Me.k206DocIdentField
            End Get
            Set
                Me.k206DocIdentField = value
                Me.RaisePropertyChanged("k206DocIdent")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=4)>  _
        Public Property k206Nome() As String
            Get
                Return Me.k206NomeField
            End Get
            Set
                Me.k206NomeField = value
                Me.RaisePropertyChanged("k206Nome")
            End Set
        End Property
        
        ''' <summary>
        ''' Example: with k206SamdHomol = 20 and k206SamdHomolSpecified = True, an element
        ''' k206SamdHomol with text 20 is written between k206Nome and k206SamdVen. With the flag
        ''' False, nothing appears between them.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=5)>  _
        Public Property k206SamdHomol() As Integer
            Get
                Return Me.k206SamdHomolField
            End Get
            Set
                Me.k206SamdHomolField = value
                Me.RaisePropertyChanged("k206SamdHomol")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property k206SamdHomolSpecified() As Boolean
            Get
                Return Me.k206SamdHomolFieldSpecified
            End Get
            Set
                Me.k206SamdHomolFieldSpecified = value
                Me.RaisePropertyChanged("k206SamdHomolSpecified")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=6)>  _
        Public Property k206SamdVen() As Integer
            Get
                Return Me.k206SamdVenField
            End Get
            Set
                Me.k206SamdVenField = value
                Me.RaisePropertyChanged("k206SamdVen")
            End Set
        End Property
        
        ''' <summary>
        ''' Gates k206SamdVen alone. The Integer elements at Order 5, 6 and 7 are independent, and
        ''' any subset of them can be sent.
        ''' </summary>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property k206SamdVenSpecified() As Boolean
            Get
                Return Me.k206SamdVenFieldSpecified
            End Get
            Set
                Me.k206SamdVenFieldSpecified = value
                Me.RaisePropertyChanged("k206SamdVenSpecified")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=7)>  _
        Public Property k206SamdVenGad() As Integer
            Get
                Return Me.k206SamdVenGadField
            End Get
            Set
                Me.k206SamdVenGadField = value
                Me.RaisePropertyChanged("k206SamdVenGad")
            End Set
        End Property
        
        ''' <summary>
        ''' Gates k206SamdVenGad. Setting it True while the value is still 0 sends an explicit 0.
        ''' </summary>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property k206SamdVenGadSpecified() As Boolean
            Get
                Return Me.k206SamdVenGadFieldSpecified
            End Get
            Set
                Me.k206SamdVenGadFieldSpecified = value
                Me.RaisePropertyChanged("k206SamdVenGadSpecified")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=8)>  _
        Public Property k206Situacao() As SByte
            Get
                Return Me.k206SituacaoField
            End Get
            Set
                Me.k206SituacaoField = value
                Me.RaisePropertyChanged("k206Situacao")
            End Set
        End Property
        
        ''' <summary>
        ''' After reading a message, XmlSerializer has set this True only if k206Situacao arrived.
        ''' Check the flag before trusting k206Situacao, because 0 is also the default.
        ''' </summary>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property k206SituacaoSpecified() As Boolean
            Get
                Return Me.k206SituacaoFieldSpecified
            End Get
            Set
                Me.k206SituacaoFieldSpecified = value
                Me.RaisePropertyChanged("k206SituacaoSpecified")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=9)>  _
        Public Property k206Status() As SByte
            Get
                Return Me.k206StatusField
            End Get
            Set
                Me.k206StatusField = value
                Me.RaisePropertyChanged("k206Status")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property k206StatusSpecified() As Boolean
            Get
                Return Me.k206StatusFieldSpecified
            End Get
            Set
                Me.k206StatusFieldSpecified = value
                Me.RaisePropertyChanged("k206StatusSpecified")
            End Set
        End Property
        
        ''' <summary>
        ''' A Short like k208TpProfis in the nested record, but a separate element with its own
        ''' flag. Setting one does not set the other.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=10)>  _
        Public Property k206TpProfis() As Short
            Get
                Return Me.k206TpProfisField
            End Get
            Set
                Me.k206TpProfisField = value
                Me.RaisePropertyChanged("k206TpProfis")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property k206TpProfisSpecified() As Boolean
            Get
                Return Me.k206TpProfisFieldSpecified
            End Get
            Set
                Me.k206TpProfisFieldSpecified = value
                Me.RaisePropertyChanged("k206TpProfisSpecified")
            End Set
        End Property
        
        ''' <summary>
        ''' Plain String with no flag. Set it to Nothing to leave the element out.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=11)>  _
        Public Property k206UfDocIdent() As String
            Get
                Return Me.k206UfDocIdentField
            End Get
            Set
                Me.k206UfDocIdentField = value
                Me.RaisePropertyChanged("k206UfDocIdent")
            End Set
        End Property
        
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        ''' <summary>
        ''' Each setter above calls this after storing, passing its own property name as a literal.
        ''' The Specified properties do the same, so listeners also see flag changes.
        ''' </summary>
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    
    ''' <summary>
    ''' Data-class twin of the sListaCodCredenciadoProfissionalPorRegiaoRequest body, with the
    ''' single arg0 element. The reply to that call, shown further down, is a String array, not
    ''' records.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.8009"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://credenciadoprofissional.caf.procergs.com/")>  _
    Public Class sListaCodCredenciadoProfissionalPorRegiao
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        Private arg0Field As credenciadoProfissionalED
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=0)>  _
        Public Property arg0() As credenciadoProfissionalED
            Get
                Return Me.arg0Field
            End Get
            Set
                Me.arg0Field = value
                Me.RaisePropertyChanged("arg0")
            End Set
        End Property
        
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    
    ''' <summary>
    ''' Message contract for the consultaSimples call. IsWrapped with WrapperName consultaSimples
    ''' makes the body a single consultaSimples element in the service namespace that contains arg0.
    ''' That matches the XML of the consultaSimples data class above.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0"),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="consultaSimples", WrapperNamespace:="http://credenciadoprofissional.caf.procergs.com/", IsWrapped:=true)>  _
    Public Class consultaSimplesRequest
        
        ''' <summary>
        ''' MessageBodyMember sets the namespace and position of arg0 inside the wrapper. The
        ''' XmlElement Unqualified form takes effect when XmlSerializer writes the message and keeps
        ''' the arg0 element unqualified.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://credenciadoprofissional.caf.procergs.com/", Order:=0),  _
         System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public arg0 As credenciadoProfissionalED
        
        ''' <summary>
        ''' The parameterless constructor lets the serializer create an empty message before filling
        ''' arg0. Until then, arg0 stays Nothing.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Stores arg0 in the public field. Because the field is public, it can also be set or
        ''' replaced after construction.
        ''' </summary>
        Public Sub New(ByVal arg0 As credenciadoProfissionalED)
            MyBase.New
            Me.arg0 = arg0
        End Sub
    End Class
    
    ''' <summary>
    ''' Message contract for the consultaSimples reply. The wrapper element consultaSimplesResponse
    ''' holds a single return element, which is read into the [return] field.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0"),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="consultaSimplesResponse", WrapperNamespace:="http://credenciadoprofissional.caf.procergs.com/", IsWrapped:=true)>  _
    Public Class consultaSimplesResponse1
        
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://credenciadoprofissional.caf.procergs.com/", Order:=0),  _
         System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public [return] As credenciadoProfissionalED
        
        ''' <summary>
        ''' Used when a reply is read. The object starts with [return] as Nothing, and the field is
        ''' filled only if a return element is present.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal [return] As credenciadoProfissionalED)
            MyBase.New
            Me.[return] = [return]
        End Sub
    End Class
    
    ''' <summary>
    ''' Two-argument request. Its body holds arg0, a credenciadoProfissionalED, then arg1, a
    ''' fiscalizacaoED, inside the listaProfissionaisAFiscalizar wrapper.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0"),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="listaProfissionaisAFiscalizar", WrapperNamespace:="http://credenciadoprofissional.caf.procergs.com/", IsWrapped:=true)>  _
    Public Class listaProfissionaisAFiscalizarRequest
        
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://credenciadoprofissional.caf.procergs.com/", Order:=0),  _
         System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public arg0 As credenciadoProfissionalED
        
        ''' <summary>
        ''' Order:=1 places arg1 after arg0. Swapping the two Order values swaps the elements in the
        ''' body.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://credenciadoprofissional.caf.procergs.com/", Order:=1),  _
         System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public arg1 As fiscalizacaoED
        
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Parameter order follows body order: arg0 first, then arg1.
        ''' </summary>
        Public Sub New(ByVal arg0 As credenciadoProfissionalED, ByVal arg1 As fiscalizacaoED)
            MyBase.New
            Me.arg0 = arg0
            Me.arg1 = arg1
        End Sub
    End Class
    
    ''' <summary>
    ''' Reply carrying zero or more credenciadoProfissionalED records, read from the
    ''' listaProfissionaisAFiscalizarResponse wrapper.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0"),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="listaProfissionaisAFiscalizarResponse", WrapperNamespace:="http://credenciadoprofissional.caf.procergs.com/", IsWrapped:=true)>  _
    Public Class listaProfissionaisAFiscalizarResponse
        
        ''' <summary>
        ''' An XmlElementAttribute named return on an array writes each item as its own return
        ''' element directly inside the wrapper, with no enclosing array element. For example, three
        ''' records give three sibling return elements.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://credenciadoprofissional.caf.procergs.com/", Order:=0),  _
         System.Xml.Serialization.XmlElementAttribute("return", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public [return]() As credenciadoProfissionalED
        
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Arrays are reference types, so the field receives the same array object the caller
        ''' passes. Changing an element of that array afterwards changes what this message holds.
        ''' </summary>
        Public Sub New(ByVal [return]() As credenciadoProfissionalED)
            MyBase.New
            Me.[return] = [return]
        End Sub
    End Class
    
    ''' <summary>
    ''' Request body for consulta: the wrapper element consulta holding arg0, the same layout as the
    ''' consulta data class at the top.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0"),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="consulta", WrapperNamespace:="http://credenciadoprofissional.caf.procergs.com/", IsWrapped:=true)>  _
    Public Class consultaRequest
        
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://credenciadoprofissional.caf.procergs.com/", Order:=0),  _
         System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public arg0 As credenciadoProfissionalED
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal arg0 As credenciadoProfissionalED)
            MyBase.New
            Me.arg0 = arg0
        End Sub
    End Class
    
    ''' <summary>
    ''' Reply for consulta, carrying a single record, unlike listaResponse, whose [return] is an
    ''' array.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0"),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="consultaResponse", WrapperNamespace:="http://credenciadoprofissional.caf.procergs.com/", IsWrapped:=true)>  _
    Public Class consultaResponse1
        
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://credenciadoprofissional.caf.procergs.com/", Order:=0),  _
         System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public [return] As credenciadoProfissionalED
        
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Assigns the record to [return], the same way consultaSimplesResponse1 does.
        ''' </summary>
        Public Sub New(ByVal [return] As credenciadoProfissionalED)
            MyBase.New
            Me.[return] = [return]
        End Sub
    End Class
    
    ''' <summary>
    ''' Request for lista: an arg0 record followed by an arg1 propriedadesLista, inside the lista
    ''' wrapper.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0"),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="lista", WrapperNamespace:="http://credenciadoprofissional.caf.procergs.com/", IsWrapped:=true)>  _
    Public Class listaRequest
        
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://credenciadoprofissional.caf.procergs.com/", Order:=0),  _
         System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public arg0 As credenciadoProfissionalED
        
        ''' <summary>
        ''' propriedadesLista also appears in listaPesquisaCredenciadoProfissionalRequest, which has
        ''' this same two-member layout under a different wrapper name.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://credenciadoprofissional.caf.procergs.com/", Order:=1),  _
         System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public arg1 As propriedadesLista
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal arg0 As credenciadoProfissionalED, ByVal arg1 As propriedadesLista)
            MyBase.New
            Me.arg0 = arg0
            Me.arg1 = arg1
        End Sub
    End Class
    
    ''' <summary>
    ''' Array reply for lista, laid out like listaProfissionaisAFiscalizarResponse but under the
    ''' listaResponse wrapper.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0"),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="listaResponse", WrapperNamespace:="http://credenciadoprofissional.caf.procergs.com/", IsWrapped:=true)>  _
    Public Class listaResponse
        
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://credenciadoprofissional.caf.procergs.com/", Order:=0),  _
         System.Xml.Serialization.XmlElementAttribute("return", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public [return]() As credenciadoProfissionalED
        
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Passing Nothing leaves [return] as Nothing, and then no return elements are written.
        ''' </summary>
        Public Sub New(ByVal [return]() As credenciadoProfissionalED)
            MyBase.New
            Me.[return] = [return]
        End Sub
    End Class
    
    ''' <summary>
    ''' Request for sListaCodCredenciadoProfissionalPorRegiao, with the same single arg0 member as
    ''' the data class of that name above.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0"),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="sListaCodCredenciadoProfissionalPorRegiao", WrapperNamespace:="http://credenciadoprofissional.caf.procergs.com/", IsWrapped:=true)>  _
    Public Class sListaCodCredenciadoProfissionalPorRegiaoRequest
        
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://credenciadoprofissional.caf.procergs.com/", Order:=0),  _
         System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public arg0 As credenciadoProfissionalED
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal arg0 As credenciadoProfissionalED)
            MyBase.New
            Me.arg0 = arg0
        End Sub
    End Class
    
    ''' <summary>
    ''' The reply is a String array rather than records. Each string becomes its own return element
    ''' inside the wrapper.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0"),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="sListaCodCredenciadoProfissionalPorRegiaoResponse", WrapperNamespace:="http://credenciadoprofissional.caf.procergs.com/", IsWrapped:=true)>  _
    Public Class sListaCodCredenciadoProfissionalPorRegiaoResponse
        
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://credenciadoprofissional.caf.procergs.com/", Order:=0),  _
         System.Xml.Serialization.XmlElementAttribute("return", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public [return]() As String
        
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Holds the caller's array object itself, so later edits to its items show up in this
        ''' message.
        ''' </summary>
        Public Sub New(ByVal [return]() As String)
            MyBase.New
            Me.[return] = [return]
        End Sub
    End Class
    
    ''' <summary>
    ''' Same body shape as listaRequest (an arg0 record, then an arg1 propriedadesLista), but
    ''' wrapped in listaPesquisaCredenciadoProfissional. The two requests therefore produce
    ''' different XML even with identical arguments.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0"),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="listaPesquisaCredenciadoProfissional", WrapperNamespace:="http://credenciadoprofissional.caf.procergs.com/", IsWrapped:=true)>  _
    Public Class listaPesquisaCredenciadoProfissionalRequest
        
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://credenciadoprofissional.caf.procergs.com/", Order:=0),  _
         System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public arg0 As credenciadoProfissionalED
        
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://credenciadoprofissional.caf.procergs.com/", Order:=1),  _
         System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public arg1 As propriedadesLista
        
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Parameter order matches body order, as in listaRequest: arg0 first, then arg1.
        ''' </summary>
        Public Sub New(ByVal arg0 As credenciadoProfissionalED, ByVal arg1 As propriedadesLista)
            MyBase.New
            Me.arg0 = arg0
            Me.arg1 = arg1
        End Sub
    End Class
End Namespace
