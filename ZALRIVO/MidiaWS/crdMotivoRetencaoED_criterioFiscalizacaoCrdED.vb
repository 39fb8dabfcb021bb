' Four XML-serializable data classes form a nested graph: crdMotivoRetencaoED holds an array of
' crdMotivoRetencaoCriterioED, each of those points to one criterioFiscalizacaoCrdED, and that one
' holds an array of crdTipoDestinoCriterioED, with every level also carrying its own sessionED.
' Every property keeps its value in a private backing field and then raises PropertyChanged with
' its own name, so bound listeners see each assignment. Most value-typed members are paired with a
' XxxSpecified flag that XmlSerializer checks to decide whether the element is written at all, and
' the flag and the value are set independently. The order of elements in the XML is fixed by each
' property's Order argument.
Imports System.ComponentModel
Imports System.Xml.Serialization

Namespace MidiaWS
    
    ''' <summary>
    ''' The type is matched in the namespace given by XmlTypeAttribute, while every child element is
    ''' written with Form Unqualified, so a reader must find the type by namespace but its children
    ''' by bare local name. DebuggerStepThrough makes the debugger step over these accessors instead
    ''' of into them.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.8009"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://midia.caf.teltalix.com/")>  _
    Public Class crdMotivoRetencaoED
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' Backing field for ajuda; Nothing leaves the element out of the XML entirely, because
        ''' this element is not marked nullable.
        ''' </summary>
        Private ajudaField As String
        
        ''' <summary>
        ''' Starts at zero, and a zero here cannot be told apart from a received zero without also
        ''' checking codGddMotRetencaoFieldSpecified.
        ''' </summary>
        Private codGddMotRetencaoField As Short
        
        ''' <summary>
        ''' Becomes True only when the Specified property is set or the deserializer reads the
        ''' element; assigning codGddMotRetencao never changes it.
        ''' </summary>
        Private codGddMotRetencaoFieldSpecified As Boolean
        
        ''' <summary>
        ''' Entries may be Nothing; because the property is marked IsNullable, those entries are
        ''' kept as nil elements instead of being dropped.
        ''' </summary>
        Private codMotivoRetencaoListField() As System.Nullable(Of Integer)
        
        ''' <summary>
        ''' Child links of this record; the reference is stored as given, so the caller and this
        ''' object share the same array.
        ''' </summary>
        Private crdMotivoRetencaoCriteriosField() As crdMotivoRetencaoCriterioED
        
        Private crdProcessosField() As crdProcessoED
        
        ''' <summary>
        ''' Session data for this level only; the child objects hold their own dadosSessao, which is
        ''' not filled from this one.
        ''' </summary>
        Private dadosSessaoField As sessionED
        
        Private descricaoField As String
        
        Private exibeMsgField As Boolean
        
        Private exibeMsgFieldSpecified As Boolean
        
        ''' <summary>
        ''' Identifier written as nroIntMotRetencaoCrd; the same element name also appears on each
        ''' crdMotivoRetencaoCriterioED, and nothing here keeps the two in step.
        ''' </summary>
        Private nroIntMotRetencaoCrdField As Integer
        
        Private nroIntMotRetencaoCrdFieldSpecified As Boolean
        
        Private qtdItemField As Short
        
        Private qtdItemFieldSpecified As Boolean
        
        ''' <summary>
        ''' Order values 0 to 9 fix the child element sequence for this type; XmlSerializer requires
        ''' Order on every serialized member once any member has it, so a newly added property needs
        ''' one too, such as Order:=10.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=0)>  _
        Public Property ajuda() As String
            Get
                Return Me.ajudaField
            End Get
            Set
                Me.ajudaField = value
                Me.RaisePropertyChanged("ajuda")
            End Set
        End Property
        
        ''' <summary>
        ''' Setting this leaves codGddMotRetencaoSpecified unchanged; assigning 7 while the flag is
        ''' still False writes no codGddMotRetencao element, so set both.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=1)>  _
        Public Property codGddMotRetencao() As Short
            Get
                Return Me.codGddMotRetencaoField
            End Get
            Set
                Me.codGddMotRetencaoField = value
                Me.RaisePropertyChanged("codGddMotRetencao")
            End Set
        End Property
        
        ''' <summary>
        ''' XmlSerializer finds this flag by its name: when it is False the codGddMotRetencao
        ''' element is omitted on output, and on input it is set to True when the element is read.
        ''' XmlIgnore keeps the flag itself out of the XML.
        ''' </summary>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property codGddMotRetencaoSpecified() As Boolean
            Get
                Return Me.codGddMotRetencaoFieldSpecified
            End Get
            Set
                Me.codGddMotRetencaoFieldSpecified = value
                Me.RaisePropertyChanged("codGddMotRetencaoSpecified")
            End Set
        End Property
        
        ''' <summary>
        ''' Written as repeated sibling codMotivoRetencaoList elements with no wrapper; for example
        ''' {4, Nothing, 9} gives three elements, and the second carries xsi:nil="true". A null
        ''' array and an empty array both produce no elements, so a receiver cannot tell them apart.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute("codMotivoRetencaoList", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, IsNullable:=true, Order:=2)>  _
        Public Property codMotivoRetencaoList() As System.Nullable(Of Integer)()
            Get
                Return Me.codMotivoRetencaoListField
            End Get
            Set
                Me.codMotivoRetencaoListField = value
                ' Only replacing the whole array raises the event; changing an entry in place,
                ' such as codMotivoRetencaoList(0) = 5, notifies no listener.
                Me.RaisePropertyChanged("codMotivoRetencaoList")
            End Set
        End Property
        
        ''' <summary>
        ''' Each entry has its own crdMotivoRetencaoED property; if that property refers back to
        ''' this same instance, XmlSerializer detects the circular reference and throws, so
        ''' back-links must be Nothing or point to a separate object before serializing.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute("crdMotivoRetencaoCriterios", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, IsNullable:=true, Order:=3)>  _
        Public Property crdMotivoRetencaoCriterios() As crdMotivoRetencaoCriterioED()
            Get
                Return Me.crdMotivoRetencaoCriteriosField
            End Get
            Set
                Me.crdMotivoRetencaoCriteriosField = value
                Me.RaisePropertyChanged("crdMotivoRetencaoCriterios")
            End Set
        End Property
        
        ''' <summary>
        ''' Uses the same repeated-element layout as the other arrays, without a wrapper, and any
        ''' Nothing entry is written as a nil element.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute("crdProcessos", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, IsNullable:=true, Order:=4)>  _
        Public Property crdProcessos() As crdProcessoED()
            Get
                Return Me.crdProcessosField
            End Get
            Set
                Me.crdProcessosField = value
                Me.RaisePropertyChanged("crdProcessos")
            End Set
        End Property
        
        ''' <summary>
        ''' Nothing is omitted from the output; a session is serialized in full inside every object
        ''' that holds one, so a graph with n criterion links writes the session up to n + 1 times
        ''' at the first two levels.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=5)>  _
        Public Property dadosSessao() As sessionED
            Get
                Return Me.dadosSessaoField
            End Get
            Set
                Me.dadosSessaoField = value
                Me.RaisePropertyChanged("dadosSessao")
            End Set
        End Property
        
        ''' <summary>
        ''' Plain string with no Specified flag: Nothing omits the element, while an empty string
        ''' writes an empty element.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=6)>  _
        Public Property descricao() As String
            Get
                Return Me.descricaoField
            End Get
            Set
                Me.descricaoField = value
                Me.RaisePropertyChanged("descricao")
            End Set
        End Property
        
        ''' <summary>
        ''' A Boolean is gated like the numbers: unless exibeMsgSpecified is True, neither True nor
        ''' False is written, and the receiver sees no element.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=7)>  _
        Public Property exibeMsg() As Boolean
            Get
                Return Me.exibeMsgField
            End Get
            Set
                Me.exibeMsgField = value
                Me.RaisePropertyChanged("exibeMsg")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property exibeMsgSpecified() As Boolean
            Get
                Return Me.exibeMsgFieldSpecified
            End Get
            Set
                Me.exibeMsgFieldSpecified = value
                Me.RaisePropertyChanged("exibeMsgSpecified")
            End Set
        End Property
        
        ''' <summary>
        ''' The element is written only when nroIntMotRetencaoCrdSpecified is True; otherwise the
        ''' stored value, zero or not, is skipped.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=8)>  _
        Public Property nroIntMotRetencaoCrd() As Integer
            Get
                Return Me.nroIntMotRetencaoCrdField
            End Get
            Set
                Me.nroIntMotRetencaoCrdField = value
                Me.RaisePropertyChanged("nroIntMotRetencaoCrd")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property nroIntMotRetencaoCrdSpecified() As Boolean
            Get
                Return Me.nroIntMotRetencaoCrdFieldSpecified
            End Get
            Set
                Me.nroIntMotRetencaoCrdFieldSpecified = value
                Me.RaisePropertyChanged("nroIntMotRetencaoCrdSpecified")
            End Set
        End Property
        
        ''' <summary>
        ''' Short range is -32768 to 32767; an XML value outside that range makes deserialization
        ''' throw instead of truncating.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=9)>  _
        Public Property qtdItem() As Short
            Get
                Return Me.qtdItemField
            End Get
            Set
                Me.qtdItemField = value
                Me.RaisePropertyChanged("qtdItem")
            End Set
        End Property
        
        ''' <summary>
        ''' As with the other flags, the deserializer sets this when qtdItem is present, and it must
        ''' be set by hand after assigning qtdItem in code.
        ''' </summary>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property qtdItemSpecified() As Boolean
            Get
                Return Me.qtdItemFieldSpecified
            End Get
            Set
                Me.qtdItemFieldSpecified = value
                Me.RaisePropertyChanged("qtdItemSpecified")
            End Set
        End Property
        
        ''' <summary>
        ''' Handlers attached here run synchronously, inside the setter call that raised them, on
        ''' the caller's thread.
        ''' </summary>
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        ''' <summary>
        ''' Called by every setter after the field is stored, with no comparison to the old value,
        ''' so assigning the same value twice raises the event twice. RaiseEvent does nothing when
        ''' no handler is attached, and the name passed must match the property name for bindings to
        ''' refresh.
        ''' </summary>
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    
    ''' <summary>
    ''' Link between one record and one criterion: it holds object references to both sides and also
    ''' their numeric identifiers as separate elements, which are not derived from those objects.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.8009"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://midia.caf.teltalix.com/")>  _
    Public Class crdMotivoRetencaoCriterioED
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' Backing field for ajuda, written only when not Nothing.
        ''' </summary>
        Private ajudaField As String
        
        ''' <summary>
        ''' Serialized as a full nested element, including that criterion's destination array; the
        ''' same criterion object referenced by several links is written once for each link.
        ''' </summary>
        Private crdCriterioFiscalizacaoEDField As criterioFiscalizacaoCrdED
        
        ''' <summary>
        ''' Back-reference to a record; see the cycle rule on
        ''' crdMotivoRetencaoED.crdMotivoRetencaoCriterios, since pointing at the owning record
        ''' makes serialization throw.
        ''' </summary>
        Private crdMotivoRetencaoEDField As crdMotivoRetencaoED
        
        Private dadosSessaoField As sessionED
        
        ''' <summary>
        ''' Stored separately from crdCriterioFiscalizacaoED.nroIntCritFiscCrd; assigning the
        ''' criterion object does not update this number.
        ''' </summary>
        Private nroIntCritFiscCrdField As Integer
        
        Private nroIntCritFiscCrdFieldSpecified As Boolean
        
        ''' <summary>
        ''' Own identifier of the link, written only while nroIntMotRetCritCrdFieldSpecified is
        ''' True.
        ''' </summary>
        Private nroIntMotRetCritCrdField As Integer
        
        Private nroIntMotRetCritCrdFieldSpecified As Boolean
        
        Private nroIntMotRetencaoCrdField As Integer
        
        Private nroIntMotRetencaoCrdFieldSpecified As Boolean
        
        ''' <summary>
        ''' SByte holds -128 to 127, and the value is serialized only when tpSituacaoFieldSpecified
        ''' is True.
        ''' </summary>
        Private tpSituacaoField As SByte
        
        Private tpSituacaoFieldSpecified As Boolean
        
        ''' <summary>
        ''' Order values 0 to 7 fix the element sequence here, so an added member needs an explicit
        ''' Order such as 8.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=0)>  _
        Public Property ajuda() As String
            Get
                Return Me.ajudaField
            End Get
            Set
                Me.ajudaField = value
                Me.RaisePropertyChanged("ajuda")
            End Set
        End Property
        
        ''' <summary>
        ''' A Nothing reference leaves this element out, since the element is not marked nullable.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=1)>  _
        Public Property crdCriterioFiscalizacaoED() As criterioFiscalizacaoCrdED
            Get
                Return Me.crdCriterioFiscalizacaoEDField
            End Get
            Set
                Me.crdCriterioFiscalizacaoEDField = value
                Me.RaisePropertyChanged("crdCriterioFiscalizacaoED")
            End Set
        End Property
        
        ''' <summary>
        ''' Replacing this reference raises PropertyChanged only for crdMotivoRetencaoED, not for
        ''' nroIntMotRetencaoCrd, even though both describe the same record.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=2)>  _
        Public Property crdMotivoRetencaoED() As crdMotivoRetencaoED
            Get
                Return Me.crdMotivoRetencaoEDField
            End Get
            Set
                Me.crdMotivoRetencaoEDField = value
                Me.RaisePropertyChanged("crdMotivoRetencaoED")
            End Set
        End Property
        
        ''' <summary>
        ''' Session for this link; it is serialized in full here even when it is the same object as
        ''' the parent record's session.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=3)>  _
        Public Property dadosSessao() As sessionED
            Get
                Return Me.dadosSessaoField
            End Get
            Set
                Me.dadosSessaoField = value
                Me.RaisePropertyChanged("dadosSessao")
            End Set
        End Property
        
        ''' <summary>
        ''' The value is written only together with nroIntCritFiscCrdSpecified True; a zero with the
        ''' flag False produces no element.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=4)>  _
        Public Property nroIntCritFiscCrd() As Integer
            Get
                Return Me.nroIntCritFiscCrdField
            End Get
            Set
                Me.nroIntCritFiscCrdField = value
                Me.RaisePropertyChanged("nroIntCritFiscCrd")
            End Set
        End Property
        
        ''' <summary>
        ''' Set automatically on deserialization when the element is present, and otherwise left
        ''' False.
        ''' </summary>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property nroIntCritFiscCrdSpecified() As Boolean
            Get
                Return Me.nroIntCritFiscCrdFieldSpecified
            End Get
            Set
                Me.nroIntCritFiscCrdFieldSpecified = value
                Me.RaisePropertyChanged("nroIntCritFiscCrdSpecified")
            End Set
        End Property
        
        ''' <summary>
        ''' Depends on nroIntMotRetCritCrdSpecified in the same way as the other numeric members of
        ''' this class.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=5)>  _
        Public Property nroIntMotRetCritCrd() As Integer
            Get
                Return Me.nroIntMotRetCritCrdField
            End Get
            Set
                Me.nroIntMotRetCritCrdField = value
                Me.RaisePropertyChanged("nroIntMotRetCritCrd")
            End Set
        End Property
        
        ''' <summary>
        ''' XmlIgnore keeps the flag out of the XML while XmlSerializer still reads it by name.
        ''' </summary>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property nroIntMotRetCritCrdSpecified() As Boolean
            Get
                Return Me.nroIntMotRetCritCrdFieldSpecified
            End Get
            Set
                Me.nroIntMotRetCritCrdFieldSpecified = value
                Me.RaisePropertyChanged("nroIntMotRetCritCrdSpecified")
            End Set
        End Property
        
        ''' <summary>
        ''' Duplicates the record identifier from the parent record; the two values can diverge,
        ''' because no setter updates the other.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=6)>  _
        Public Property nroIntMotRetencaoCrd() As Integer
            Get
                Return Me.nroIntMotRetencaoCrdField
            End Get
            Set
                Me.nroIntMotRetencaoCrdField = value
                Me.RaisePropertyChanged("nroIntMotRetencaoCrd")
            End Set
        End Property
        
        ''' <summary>
        ''' Without this flag set to True, nroIntMotRetencaoCrd is dropped on output even when it is
        ''' nonzero.
        ''' </summary>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property nroIntMotRetencaoCrdSpecified() As Boolean
            Get
                Return Me.nroIntMotRetencaoCrdFieldSpecified
            End Get
            Set
                Me.nroIntMotRetencaoCrdFieldSpecified = value
                Me.RaisePropertyChanged("nroIntMotRetencaoCrdSpecified")
            End Set
        End Property
        
        ''' <summary>
        ''' An XML value outside -128 to 127 makes deserialization throw.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=7)>  _
        Public Property tpSituacao() As SByte
            Get
                Return Me.tpSituacaoField
            End Get
            Set
                Me.tpSituacaoField = value
                Me.RaisePropertyChanged("tpSituacao")
            End Set
        End Property
        
        ''' <summary>
        ''' Must be set after assigning tpSituacao for the value to appear in the XML.
        ''' </summary>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property tpSituacaoSpecified() As Boolean
            Get
                Return Me.tpSituacaoFieldSpecified
            End Get
            Set
                Me.tpSituacaoFieldSpecified = value
                Me.RaisePropertyChanged("tpSituacaoSpecified")
            End Set
        End Property
        
        ''' <summary>
        ''' Listeners are notified for each individual property assignment on this object.
        ''' </summary>
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        ''' <summary>
        ''' Raises the event on each assignment without an equality check, and does nothing if no
        ''' handler is attached.
        ''' </summary>
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    
    ''' <summary>
    ''' Describes one criterion; its only collection is the destination array, and it holds no
    ''' reference back to the links that point at it.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.8009"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://midia.caf.teltalix.com/")>  _
    Public Class criterioFiscalizacaoCrdED
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' Backing field for ajuda; a Nothing value is omitted from the XML.
        ''' </summary>
        Private ajudaField As String
        
        ''' <summary>
        ''' SByte field whose value is written only when codGddNaturezaInfrFieldSpecified is True.
        ''' </summary>
        Private codGddNaturezaInfrField As SByte
        
        Private codGddNaturezaInfrFieldSpecified As Boolean
        
        ''' <summary>
        ''' Short field gated by codGddTipoAvaliacaoFieldSpecified in the same way.
        ''' </summary>
        Private codGddTipoAvaliacaoField As Short
        
        Private codGddTipoAvaliacaoFieldSpecified As Boolean
        
        ''' <summary>
        ''' Destination entries, stored as the caller's array reference.
        ''' </summary>
        Private crdTipoDestinoCriterioEDField() As crdTipoDestinoCriterioED
        
        Private dadosSessaoField As sessionED
        
        Private descricaoField As String
        
        ''' <summary>
        ''' Plain string without a Specified flag, so Nothing and an empty string give different
        ''' output: no element versus an empty element.
        ''' </summary>
        Private indHomologacaoCafField As String
        
        ''' <summary>
        ''' Behaves like indHomologacaoCaf: Nothing omits the element, and an empty string writes an
        ''' empty one.
        ''' </summary>
        Private indRelatorioProcessoFisicoField As String
        
        Private nroIntCritFiscCrdField As Integer
        
        Private nroIntCritFiscCrdFieldSpecified As Boolean
        
        ''' <summary>
        ''' Boolean whose True or False is written only when temAvaliacaoFieldSpecified is True.
        ''' </summary>
        Private temAvaliacaoField As Boolean
        
        Private temAvaliacaoFieldSpecified As Boolean
        
        ''' <summary>
        ''' Same tpSituacao shape as on the link class, stored independently of it.
        ''' </summary>
        Private tpSituacaoField As SByte
        
        Private tpSituacaoFieldSpecified As Boolean
        
        ''' <summary>
        ''' Order values 0 to 10 fix the sequence; a new serialized member needs an Order too, such
        ''' as 11.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=0)>  _
        Public Property ajuda() As String
            Get
                Return Me.ajudaField
            End Get
            Set
                Me.ajudaField = value
                Me.RaisePropertyChanged("ajuda")
            End Set
        End Property
        
        ''' <summary>
        ''' Assigning this does not set codGddNaturezaInfrSpecified, so both must be set for the
        ''' value to be written.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=1)>  _
        Public Property codGddNaturezaInfr() As SByte
            Get
                Return Me.codGddNaturezaInfrField
            End Get
            Set
                Me.codGddNaturezaInfrField = value
                Me.RaisePropertyChanged("codGddNaturezaInfr")
            End Set
        End Property
        
        ''' <summary>
        ''' Set by the deserializer when codGddNaturezaInfr is present in the input.
        ''' </summary>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property codGddNaturezaInfrSpecified() As Boolean
            Get
                Return Me.codGddNaturezaInfrFieldSpecified
            End Get
            Set
                Me.codGddNaturezaInfrFieldSpecified = value
                Me.RaisePropertyChanged("codGddNaturezaInfrSpecified")
            End Set
        End Property
        
        ''' <summary>
        ''' Short range applies, and an out-of-range XML value fails deserialization.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=2)>  _
        Public Property codGddTipoAvaliacao() As Short
            Get
                Return Me.codGddTipoAvaliacaoField
            End Get
            Set
                Me.codGddTipoAvaliacaoField = value
                Me.RaisePropertyChanged("codGddTipoAvaliacao")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property codGddTipoAvaliacaoSpecified() As Boolean
            Get
                Return Me.codGddTipoAvaliacaoFieldSpecified
            End Get
            Set
                Me.codGddTipoAvaliacaoFieldSpecified = value
                Me.RaisePropertyChanged("codGddTipoAvaliacaoSpecified")
            End Set
        End Property
        
        ''' <summary>
        ''' Entries are written as repeated crdTipoDestinoCriterioED elements with no wrapper, and
        ''' Nothing entries are written as nil elements. Only replacing the whole array raises the
        ''' event.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute("crdTipoDestinoCriterioED", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, IsNullable:=true, Order:=3)>  _
        Public Property crdTipoDestinoCriterioED() As crdTipoDestinoCriterioED()
            Get
                Return Me.crdTipoDestinoCriterioEDField
            End Get
            Set
                Me.crdTipoDestinoCriterioEDField = value
                Me.RaisePropertyChanged("crdTipoDestinoCriterioED")
            End Set
        End Property
        
        ''' <summary>
        ''' Each criterion carries its own session element, independent of the session on the link
        ''' that references it.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=4)>  _
        Public Property dadosSessao() As sessionED
            Get
                Return Me.dadosSessaoField
            End Get
            Set
                Me.dadosSessaoField = value
                Me.RaisePropertyChanged("dadosSessao")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=5)>  _
        Public Property descricao() As String
            Get
                Return Me.descricaoField
            End Get
            Set
                Me.descricaoField = value
                Me.RaisePropertyChanged("descricao")
            End Set
        End Property
        
        ''' <summary>
        ''' Free-form string; no value check is done here, and any text is stored and written as
        ''' given.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=6)>  _
        Public Property indHomologacaoCaf() As String
            Get
                Return Me.indHomologacaoCafField
            End Get
            Set
                Me.indHomologacaoCafField = value
                Me.RaisePropertyChanged("indHomologacaoCaf")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=7)>  _
        Public Property indRelatorioProcessoFisico() As String
            Get
                Return Me.indRelatorioProcessoFisicoField
            End Get
            Set
                Me.indRelatorioProcessoFisicoField = value
                Me.RaisePropertyChanged("indRelatorioProcessoFisico")
            End Set
        End Property
        
        ''' <summary>
        ''' Duplicated on each crdTipoDestinoCriterioED in crdTipoDestinoCriterioED, and nothing
        ''' here copies this value into those entries.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=8)>  _
        Public Property nroIntCritFiscCrd() As Integer
            Get
                Return Me.nroIntCritFiscCrdField
            End Get
            Set
                Me.nroIntCritFiscCrdField = value
                Me.RaisePropertyChanged("nroIntCritFiscCrd")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property nroIntCritFiscCrdSpecified() As Boolean
            Get
                Return Me.nroIntCritFiscCrdFieldSpecified
            End Get
            Set
                Me.nroIntCritFiscCrdFieldSpecified = value
                Me.RaisePropertyChanged("nroIntCritFiscCrdSpecified")
            End Set
        End Property
        
        ''' <summary>
        ''' Without temAvaliacaoSpecified set to True, a False here and a True here both serialize
        ''' identically, as no element.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=9)>  _
        Public Property temAvaliacao() As Boolean
            Get
                Return Me.temAvaliacaoField
            End Get
            Set
                Me.temAvaliacaoField = value
                Me.RaisePropertyChanged("temAvaliacao")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property temAvaliacaoSpecified() As Boolean
            Get
                Return Me.temAvaliacaoFieldSpecified
            End Get
            Set
                Me.temAvaliacaoFieldSpecified = value
                Me.RaisePropertyChanged("temAvaliacaoSpecified")
            End Set
        End Property
        
        ''' <summary>
        ''' Range is -128 to 127, and the value is written only when tpSituacaoSpecified is True.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=10)>  _
        Public Property tpSituacao() As SByte
            Get
                Return Me.tpSituacaoField
            End Get
            Set
                Me.tpSituacaoField = value
                Me.RaisePropertyChanged("tpSituacao")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property tpSituacaoSpecified() As Boolean
            Get
                Return Me.tpSituacaoFieldSpecified
            End Get
            Set
                Me.tpSituacaoFieldSpecified = value
                Me.RaisePropertyChanged("tpSituacaoSpecified")
            End Set
        End Property
        
        ''' <summary>
        ''' Notifications cover only this object's own properties; changes inside the nested
        ''' destination entries raise events on those entries, not here.
        ''' </summary>
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        ''' <summary>
        ''' Fires after every store, even when the value is unchanged.
        ''' </summary>
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    
    ''' <summary>
    ''' Leaf of the graph: it holds a session and three value-typed members, each with a Specified
    ''' flag, so an instance with every flag False serializes to an element containing at most
    ''' dadosSessao.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.8009"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://midia.caf.teltalix.com/")>  _
    Public Class crdTipoDestinoCriterioED
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' Value written only when codGddTipoDestinoFieldSpecified is True.
        ''' </summary>
        Private codGddTipoDestinoField As Short
        
        Private codGddTipoDestinoFieldSpecified As Boolean
        
        ''' <summary>
        ''' Session for this entry, serialized in full each time the entry is written.
        ''' </summary>
        Private dadosSessaoField As sessionED
        
        ''' <summary>
        ''' Same element name as on the owning criterion, kept as a separate value that no setter
        ''' synchronises.
        ''' </summary>
        Private nroIntCritFiscCrdField As Integer
        
        Private nroIntCritFiscCrdFieldSpecified As Boolean
        
        ''' <summary>
        ''' Own identifier of the entry, gated by nroIntTipoDestinoCritCrdFieldSpecified.
        ''' </summary>
        Private nroIntTipoDestinoCritCrdField As Integer
        
        Private nroIntTipoDestinoCritCrdFieldSpecified As Boolean
        
        ''' <summary>
        ''' Order values 0 to 3 fix the element sequence of this type.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=0)>  _
        Public Property codGddTipoDestino() As Short
            Get
                Return Me.codGddTipoDestinoField
            End Get
            Set
                Me.codGddTipoDestinoField = value
                Me.RaisePropertyChanged("codGddTipoDestino")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property codGddTipoDestinoSpecified() As Boolean
            Get
                Return Me.codGddTipoDestinoFieldSpecified
            End Get
            Set
                Me.codGddTipoDestinoFieldSpecified = value
                Me.RaisePropertyChanged("codGddTipoDestinoSpecified")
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
        
        ''' <summary>
        ''' The setter does not set nroIntCritFiscCrdSpecified, so assigning 12 alone writes
        ''' nothing.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=2)>  _
        Public Property nroIntCritFiscCrd() As Integer
            Get
                Return Me.nroIntCritFiscCrdField
            End Get
            Set
                Me.nroIntCritFiscCrdField = value
                Me.RaisePropertyChanged("nroIntCritFiscCrd")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property nroIntCritFiscCrdSpecified() As Boolean
            Get
                Return Me.nroIntCritFiscCrdFieldSpecified
            End Get
            Set
                Me.nroIntCritFiscCrdFieldSpecified = value
                Me.RaisePropertyChanged("nroIntCritFiscCrdSpecified")
            End Set
        End Property
        
        ''' <summary>
        ''' Written only when nroIntTipoDestinoCritCrdSpecified is True; the default zero is
        ''' otherwise skipped.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=3)>  _
        Public Property nroIntTipoDestinoCritCrd() As Integer
            Get
                Return Me.nroIntTipoDestinoCritCrdField
            End Get
            Set
                Me.nroIntTipoDestinoCritCrdField = value
                Me.RaisePropertyChanged("nroIntTipoDestinoCritCrd")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property nroIntTipoDestinoCritCrdSpecified() As Boolean
            Get
                Return Me.nroIntTipoDestinoCritCrdFieldSpecified
            End Get
            Set
                Me.nroIntTipoDestinoCritCrdFieldSpecified = value
                Me.RaisePropertyChanged("nroIntTipoDestinoCritCrdSpecified")
            End Set
        End Property
        
        ''' <summary>
        ''' Listeners attach here for changes to any of the entry's properties.
        ''' </summary>
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        ''' <summary>
        ''' Raised on every assignment, including ones that store an unchanged value.
        ''' </summary>
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
End Namespace
