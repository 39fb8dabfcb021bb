' Defines the XML message objects exchanged with the fiscalization history service: a
' query-criteria type, request wrappers whose arg0/arg1 elements carry that criteria or a
' historicoFiscalizacaoED record, and response wrappers whose single return element carries a
' historicoFiscalizacaoED back. XmlSerializer maps each object to an element sequence: the Order
' values fix the sequence, and the paired ...Specified flags decide whether value-typed elements
' are written at all. A caller fills a request object, hands it to the serializer, and reads the
' response object rebuilt from the reply. Every setter raises PropertyChanged through its class's
' own RaisePropertyChanged, and the classes share no state.
Option Strict On
Option Explicit On


Namespace HistoricoFiscalizacaoWS
    
    ''' <summary>
    ''' Query criteria for history searches; it travels as arg0 inside listaHistoricoCredenciado.
    ''' XmlType places the type in the service namespace, while each property's Form Unqualified
    ''' writes its child element without a namespace prefix. Because every serialized property
    ''' carries an Order, XmlSerializer requires any new serialized property here to get an Order as
    ''' well, or building the serializer fails.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.8009"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://historicofiscalizacao.caf.teltalix.com/")>  _
    Public Class consultaHistoricoFiscED
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' Value for the apontamento element. A Short can't be Nothing, so whether the element is
        ''' sent depends on apontamentoFieldSpecified rather than on this value.
        ''' </summary>
        Private apontamentoField As Short
        
        ''' <summary>
        ''' Starts False, so apontamento is left out of the XML until a caller sets
        ''' apontamentoSpecified to True. When the serializer reads a reply that contains the
        ''' element, it sets the flag to True.
        ''' </summary>
        Private apontamentoFieldSpecified As Boolean
        
        ''' <summary>
        ''' String fields such as this one have no Specified partner: a Nothing value leaves the
        ''' element out, while an empty string still writes an empty element.
        ''' </summary>
        Private codClienteKgid200Field As String
        
        Private codigoField As String
        
        Private credenciadoField As String
        
        ''' <summary>
        ''' Nested session object serialized as a child element with its own structure; when it is
        ''' Nothing, the dadosSessao element is not written.
        ''' </summary>
        Private dadosSessaoField As sessionED
        
        ''' <summary>
        ''' Date value; it is written only when dataAberturaFieldSpecified is True. Otherwise the
        ''' default Date.MinValue stays local and is never sent.
        ''' </summary>
        Private dataAberturaField As Date
        
        Private dataAberturaFieldSpecified As Boolean
        
        Private dataEncerramentoField As Date
        
        Private dataEncerramentoFieldSpecified As Boolean
        
        Private docIdentKgid205Field As String
        
        Private fiscalizacaoOrigemField As String
        
        ''' <summary>
        ''' Example: leaving ignorarCancelados False with its flag False sends nothing, which the
        ''' service sees as an absent element. To send an explicit false, the caller must set
        ''' ignorarCanceladosSpecified to True.
        ''' </summary>
        Private ignorarCanceladosField As Boolean
        
        Private ignorarCanceladosFieldSpecified As Boolean
        
        ''' <summary>
        ''' The incluir... Boolean fields each pair with their own Specified flag. Setting one flag
        ''' doesn't affect the others, so each inclusion option is sent or omitted on its own.
        ''' </summary>
        Private incluirAvisoField As Boolean
        
        Private incluirAvisoFieldSpecified As Boolean
        
        Private incluirExpedienteField As Boolean
        
        Private incluirExpedienteFieldSpecified As Boolean
        
        Private incluirFiscalizacaoField As Boolean
        
        Private incluirFiscalizacaoFieldSpecified As Boolean
        
        Private incluirJuizoAdmField As Boolean
        
        Private incluirJuizoAdmFieldSpecified As Boolean
        
        Private incluirProcessoAdmField As Boolean
        
        Private incluirProcessoAdmFieldSpecified As Boolean
        
        Private infracaoField As Short
        
        Private infracaoFieldSpecified As Boolean
        
        ''' <summary>
        ''' Integer number for the nroInt element. Like the Short fields, it needs
        ''' nroIntFieldSpecified to be True to reach the wire.
        ''' </summary>
        Private nroIntField As Integer
        
        Private nroIntFieldSpecified As Boolean
        
        Private pendenciaField As Short
        
        Private pendenciaFieldSpecified As Boolean
        
        Private situacaoField As String
        
        Private tipoField As String
        
        ''' <summary>
        ''' Short code for tpCredenKgid213. Its Specified partner on the next field decides whether
        ''' it is sent.
        ''' </summary>
        Private tpCredenKgid213Field As Short
        
        Private tpCredenKgid213FieldSpecified As Boolean
        
        Private tpProfisKgid206Field As Short
        
        Private tpProfisKgid206FieldSpecified As Boolean
        
        ''' <summary>
        ''' Last element in the sequence (Order 22); any element added after it must take a higher
        ''' Order.
        ''' </summary>
        Private ufDocIdentKgid205Field As String
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=0)>  _
        Public Property apontamento() As Short
            Get
                ' Returns the stored value with no validation or conversion; range checks, if any,
                ' happen on the service side.
                Return Me.apontamentoField
            End Get
            Set
                ' The value is stored before the event is raised, so handlers that read the
                ' property back see the new value.
                Me.apontamentoField = value
                ' Raised on every assignment, even when the new value equals the old one. The
                ' string must match the property name exactly, or bound listeners won't match the
                ' notification.
                Me.RaisePropertyChanged("apontamento")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property apontamentoSpecified() As Boolean
            Get
                ' XmlIgnore keeps this flag off the wire; the serializer only consults it to
                ' decide whether to emit apontamento.
                Return Me.apontamentoFieldSpecified
            End Get
            Set
                ' Setting apontamento does not set this flag, so a caller who assigns a value and
                ' forgets the flag sends no apontamento element at all.
                Me.apontamentoFieldSpecified = value
                Me.RaisePropertyChanged("apontamentoSpecified")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=1)>  _
        Public Property codClienteKgid200() As String
            Get
                Return Me.codClienteKgid200Field
            End Get
            Set
                Me.codClienteKgid200Field = value
                Me.RaisePropertyChanged("codClienteKgid200")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=2)>  _
        Public Property codigo() As String
            Get
                ' codigo needs no flag: a Nothing value omits the element and any other string is
                ' written.
                Return Me.codigoField
            End Get
            Set
                Me.codigoField = value
                Me.RaisePropertyChanged("codigo")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=3)>  _
        Public Property credenciado() As String
            Get
                Return Me.credenciadoField
            End Get
            Set
                Me.credenciadoField = value
                Me.RaisePropertyChanged("credenciado")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=4)>  _
        Public Property dadosSessao() As sessionED
            Get
                ' Returns the same instance that was set, so changes made to its members are not
                ' reported through this class's PropertyChanged.
                Return Me.dadosSessaoField
            End Get
            Set
                Me.dadosSessaoField = value
                Me.RaisePropertyChanged("dadosSessao")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=5)>  _
        Public Property dataAbertura() As Date
            Get
                ' Read by the serializer when writing element Order 5, but only if
                ' dataAberturaSpecified is True at that moment.
                Return Me.dataAberturaField
            End Get
            Set
                Me.dataAberturaField = value
                Me.RaisePropertyChanged("dataAbertura")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property dataAberturaSpecified() As Boolean
            Get
                Return Me.dataAberturaFieldSpecified
            End Get
            Set
                ' For a date range, set both dataAberturaSpecified and dataEncerramentoSpecified;
                ' each flag controls only its own element.
                Me.dataAberturaFieldSpecified = value
                Me.RaisePropertyChanged("dataAberturaSpecified")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=6)>  _
        Public Property dataEncerramento() As Date
            Get
                Return Me.dataEncerramentoField
            End Get
            Set
                ' Storing a date here does not mark it for sending; dataEncerramentoSpecified must
                ' also be True.
                Me.dataEncerramentoField = value
                Me.RaisePropertyChanged("dataEncerramento")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property dataEncerramentoSpecified() As Boolean
            Get
                Return Me.dataEncerramentoFieldSpecified
            End Get
            Set
                Me.dataEncerramentoFieldSpecified = value
                Me.RaisePropertyChanged("dataEncerramentoSpecified")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=7)>  _
        Public Property docIdentKgid205() As String
            Get
                Return Me.docIdentKgid205Field
            End Get
            Set
                Me.docIdentKgid205Field = value
                Me.RaisePropertyChanged("docIdentKgid205")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=8)>  _
        Public Property fiscalizacaoOrigem() As String
            Get
                Return Me.fiscalizacaoOrigemField
            End Get
            Set
                Me.fiscalizacaoOrigemField = value
                Me.RaisePropertyChanged("fiscalizacaoOrigem")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=9)>  _
        Public Property ignorarCancelados() As Boolean
            Get
                ' The serializer reads this value only when ignorarCanceladosSpecified is True;
                ' otherwise the stored value is ignored on output.
                Return Me.ignorarCanceladosField
            End Get
            Set
                Me.ignorarCanceladosField = value
                Me.RaisePropertyChanged("ignorarCancelados")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property ignorarCanceladosSpecified() As Boolean
            Get
                Return Me.ignorarCanceladosFieldSpecified
            End Get
            Set
                ' After deserialization this flag shows whether the reply contained
                ' ignorarCancelados, which tells an absent element apart from a false one.
                Me.ignorarCanceladosFieldSpecified = value
                Me.RaisePropertyChanged("ignorarCanceladosSpecified")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=10)>  _
        Public Property incluirAviso() As Boolean
            Get
                Return Me.incluirAvisoField
            End Get
            Set
                Me.incluirAvisoField = value
                Me.RaisePropertyChanged("incluirAviso")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property incluirAvisoSpecified() As Boolean
            Get
                Return Me.incluirAvisoFieldSpecified
            End Get
            Set
                Me.incluirAvisoFieldSpecified = value
                Me.RaisePropertyChanged("incluirAvisoSpecified")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=11)>  _
        Public Property incluirExpediente() As Boolean
            Get
                Return Me.incluirExpedienteField
            End Get
            Set
                ' Written as element Order 11 when its flag is True; as an xs:boolean it appears
                ' as true or false.
                Me.incluirExpedienteField = value
                Me.RaisePropertyChanged("incluirExpediente")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property incluirExpedienteSpecified() As Boolean
            Get
                Return Me.incluirExpedienteFieldSpecified
            End Get
            Set
                Me.incluirExpedienteFieldSpecified = value
                Me.RaisePropertyChanged("incluirExpedienteSpecified")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=12)>  _
        Public Property incluirFiscalizacao() As Boolean
            Get
                Return Me.incluirFiscalizacaoField
            End Get
            Set
                Me.incluirFiscalizacaoField = value
                Me.RaisePropertyChanged("incluirFiscalizacao")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property incluirFiscalizacaoSpecified() As Boolean
            Get
                Return Me.incluirFiscalizacaoFieldSpecified
            End Get
            Set
                Me.incluirFiscalizacaoFieldSpecified = value
                Me.RaisePropertyChanged("incluirFiscalizacaoSpecified")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=13)>  _
        Public Property incluirJuizoAdm() As Boolean
            Get
                Return Me.incluirJuizoAdmField
            End Get
            Set
                Me.incluirJuizoAdmField = value
                Me.RaisePropertyChanged("incluirJuizoAdm")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property incluirJuizoAdmSpecified() As Boolean
            Get
                Return Me.incluirJuizoAdmFieldSpecified
            End Get
            Set
                Me.incluirJuizoAdmFieldSpecified = value
                Me.RaisePropertyChanged("incluirJuizoAdmSpecified")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=14)>  _
        Public Property incluirProcessoAdm() As Boolean
            Get
                Return Me.incluirProcessoAdmField
            End Get
            Set
                ' Same pattern as the other inclusion options: the value and its flag travel
                ' independently, and both must be set to send true.
                Me.incluirProcessoAdmField = value
                Me.RaisePropertyChanged("incluirProcessoAdm")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property incluirProcessoAdmSpecified() As Boolean
            Get
                Return Me.incluirProcessoAdmFieldSpecified
            End Get
            Set
                Me.incluirProcessoAdmFieldSpecified = value
                Me.RaisePropertyChanged("incluirProcessoAdmSpecified")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=15)>  _
        Public Property infracao() As Short
            Get
                Return Me.infracaoField
            End Get
            Set
                ' infracao is a Short, so values outside -32768 to 32767 can't be stored; a wider
                ' value from the caller fails at the conversion before reaching this setter.
                Me.infracaoField = value
                Me.RaisePropertyChanged("infracao")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property infracaoSpecified() As Boolean
            Get
                Return Me.infracaoFieldSpecified
            End Get
            Set
                Me.infracaoFieldSpecified = value
                Me.RaisePropertyChanged("infracaoSpecified")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=16)>  _
        Public Property nroInt() As Integer
            Get
                Return Me.nroIntField
            End Get
            Set
                ' nroInt is a 32-bit Integer; element Order 16 carries it when nroIntSpecified is
                ' True.
                Me.nroIntField = value
                Me.RaisePropertyChanged("nroInt")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property nroIntSpecified() As Boolean
            Get
                Return Me.nroIntFieldSpecified
            End Get
            Set
                Me.nroIntFieldSpecified = value
                Me.RaisePropertyChanged("nroIntSpecified")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=17)>  _
        Public Property pendencia() As Short
            Get
                Return Me.pendenciaField
            End Get
            Set
                ' pendencia works like infracao: a Short value with its own Specified flag.
                Me.pendenciaField = value
                Me.RaisePropertyChanged("pendencia")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property pendenciaSpecified() As Boolean
            Get
                Return Me.pendenciaFieldSpecified
            End Get
            Set
                Me.pendenciaFieldSpecified = value
                Me.RaisePropertyChanged("pendenciaSpecified")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=18)>  _
        Public Property situacao() As String
            Get
                Return Me.situacaoField
            End Get
            Set
                ' situacao and tipo are plain strings with no flag, so only Nothing suppresses
                ' their elements.
                Me.situacaoField = value
                Me.RaisePropertyChanged("situacao")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=19)>  _
        Public Property tipo() As String
            Get
                Return Me.tipoField
            End Get
            Set
                ' Order 19 places tipo between situacao and tpCredenKgid213 in the element
                ' sequence.
                Me.tipoField = value
                Me.RaisePropertyChanged("tipo")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=20)>  _
        Public Property tpCredenKgid213() As Short
            Get
                Return Me.tpCredenKgid213Field
            End Get
            Set
                Me.tpCredenKgid213Field = value
                Me.RaisePropertyChanged("tpCredenKgid213")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property tpCredenKgid213Specified() As Boolean
            Get
                Return Me.tpCredenKgid213FieldSpecified
            End Get
            Set
                Me.tpCredenKgid213FieldSpecified = value
                Me.RaisePropertyChanged("tpCredenKgid213Specified")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=21)>  _
        Public Property tpProfisKgid206() As Short
            Get
                Return Me.tpProfisKgid206Field
            End Get
            Set
                ' The Specified partner for tpProfisKgid206 follows; both are needed to send a
                ' value.
                Me.tpProfisKgid206Field = value
                Me.RaisePropertyChanged("tpProfisKgid206")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property tpProfisKgid206Specified() As Boolean
            Get
                Return Me.tpProfisKgid206FieldSpecified
            End Get
            Set
                Me.tpProfisKgid206FieldSpecified = value
                Me.RaisePropertyChanged("tpProfisKgid206Specified")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=22)>  _
        Public Property ufDocIdentKgid205() As String
            Get
                Return Me.ufDocIdentKgid205Field
            End Get
            Set
                ' Setting Nothing removes ufDocIdentKgid205 from the next serialized message.
                Me.ufDocIdentKgid205Field = value
                Me.RaisePropertyChanged("ufDocIdentKgid205")
            End Set
        End Property
        
        ''' <summary>
        ''' PropertyChanged fires for data properties and for Specified flags, so listeners also see
        ''' when an element is switched on or off for sending.
        ''' </summary>
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        ''' <summary>
        ''' Protected, so subclasses can raise notifications for their own properties through the
        ''' same event.
        ''' </summary>
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            ' Builds a fresh PropertyChangedEventArgs per call with the current object as sender;
            ' with no subscribers, RaiseEvent does nothing.
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.8009"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://historicofiscalizacao.caf.teltalix.com/")>  _
    Public Class listaHistoricoCredenciado
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' First request element (Order 0): the criteria object. When it is Nothing, the arg0
        ''' element is omitted.
        ''' </summary>
        Private arg0Field As consultaHistoricoFiscED
        
        ''' <summary>
        ''' Second request element (Order 1), a propriedadesLista; it is serialized after arg0
        ''' because of the Order values.
        ''' </summary>
        Private arg1Field As propriedadesLista
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=0)>  _
        Public Property arg0() As consultaHistoricoFiscED
            Get
                Return Me.arg0Field
            End Get
            Set
                ' Stores the reference as given; later edits to the criteria object reach the
                ' message without another assignment here.
                Me.arg0Field = value
                Me.RaisePropertyChanged("arg0")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=1)>  _
        Public Property arg1() As propriedadesLista
            Get
                Return Me.arg1Field
            End Get
            Set
                Me.arg1Field = value
                ' Reports arg1 replacement only; edits inside the propriedadesLista instance are
                ' not reported by this class.
                Me.RaisePropertyChanged("arg1")
            End Set
        End Property
        
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.8009"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://historicofiscalizacao.caf.teltalix.com/")>  _
    Public Class incluiResponse
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' Holds the record returned by the inclui operation. The serializer fills it from the
        ''' reply's return element.
        ''' </summary>
        Private returnField As historicoFiscalizacaoED
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=0)>  _
        Public Property [return]() As historicoFiscalizacaoED
            Get
                ' Is Nothing when the reply had no return element, so callers should check before
                ' using it.
                Return Me.returnField
            End Get
            Set
                Me.returnField = value
                ' The property is declared as [return] because return is a VB keyword; the
                ' notification uses the plain name, matching the element and property name seen by
                ' binding code.
                Me.RaisePropertyChanged("return")
            End Set
        End Property
        
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.8009"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://historicofiscalizacao.caf.teltalix.com/")>  _
    Public Class inclui
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' The record sent to the inclui operation as its only argument element.
        ''' </summary>
        Private arg0Field As historicoFiscalizacaoED
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=0)>  _
        Public Property arg0() As historicoFiscalizacaoED
            Get
                Return Me.arg0Field
            End Get
            Set
                Me.arg0Field = value
                ' Assigning the record here is the whole request setup; serializing this object
                ' produces one arg0 element.
                Me.RaisePropertyChanged("arg0")
            End Set
        End Property
        
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.8009"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://historicofiscalizacao.caf.teltalix.com/")>  _
    Public Class listaPorTipoDestinoPendencia
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' Like inclui, this request carries one historicoFiscalizacaoED as arg0; which of its
        ''' members the service reads is decided by the service.
        ''' </summary>
        Private arg0Field As historicoFiscalizacaoED
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=0)>  _
        Public Property arg0() As historicoFiscalizacaoED
            Get
                Return Me.arg0Field
            End Get
            Set
                Me.arg0Field = value
                ' Replacing arg0 raises one notification; changes inside the record are not
                ' forwarded.
                Me.RaisePropertyChanged("arg0")
            End Set
        End Property
        
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.8009"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://historicofiscalizacao.caf.teltalix.com/")>  _
    Public Class consultaPorNroIntFiscalizacaoResponse
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' Reply side of consultaPorNroIntFiscalizacao: a single record in the return element.
        ''' </summary>
        Private returnField As historicoFiscalizacaoED
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=0)>  _
        Public Property [return]() As historicoFiscalizacaoED
            Get
                Return Me.returnField
            End Get
            Set
                Me.returnField = value
                ' Uses the plain name return, just as incluiResponse does.
                Me.RaisePropertyChanged("return")
            End Set
        End Property
        
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.8009"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://historicofiscalizacao.caf.teltalix.com/")>  _
    Public Class consultaPorNroIntFiscalizacao
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' Request argument for the lookup by internal number, sent as the record in arg0.
        ''' </summary>
        Private arg0Field As historicoFiscalizacaoED
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=0)>  _
        Public Property arg0() As historicoFiscalizacaoED
            Get
                Return Me.arg0Field
            End Get
            Set
                Me.arg0Field = value
                ' Each request object is independent, so one record instance may be assigned to
                ' several requests without any copying here.
                Me.RaisePropertyChanged("arg0")
            End Set
        End Property
        
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            ' Same notification pattern as every class in this namespace; each class keeps its own
            ' event and helper, sharing no base type.
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    
End Namespace
