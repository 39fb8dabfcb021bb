' Defines three XML data classes that XmlSerializer maps to and from service messages: a retention
' reason, the link between a retention reason and an inspection criterion, and the link between a
' service and an inspection criterion. Every property wraps one private field, and its setter
' stores the value and then raises PropertyChanged with the property's own name, so bound views
' refresh on each assignment. Value-typed members come with an XmlIgnore'd XxxSpecified flag,
' which XmlSerializer reads on output and sets on input to tell an absent element from a zero. The
' retention reason holds arrays of its criteria and processes, while each criterion refers back to
' a retention reason, so the two classes nest in both directions. The Order values fix the
' sequence in which child elements are written and expected.
Namespace CredenciadoProfissionalWS
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.8009"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://credenciadoprofissional.caf.teltalix.com/")>  _
    Partial Public Class crdMotivoRetencaoCriterioED
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' Links one retention reason to one inspection criterion; fields map one to one onto the
        ''' properties below, and a reference field left Nothing simply produces no element, since
        ''' none of these single members sets IsNullable.
        ''' </summary>
        Private ajudaField As String
        
        ''' <summary>
        ''' Nested object written as a child element in full.
        ''' </summary>
        Private crdCriterioFiscalizacaoEDField As criterioFiscalizacaoCrdED
        
        ''' <summary>
        ''' Reference back to a retention reason; if it points to the crdMotivoRetencaoED whose
        ''' crdMotivoRetencaoCriterios array holds this object, XmlSerializer meets a circular
        ''' reference and throws instead of writing.
        ''' </summary>
        Private crdMotivoRetencaoEDField As crdMotivoRetencaoED
        
        Private dadosSessaoField As sessionED
        
        ''' <summary>
        ''' Integer keys default to 0; while the paired Specified flag is False the key is left out
        ''' of the XML, so 0 and absent stay distinct.
        ''' </summary>
        Private nroIntCritFiscCrdField As Integer
        
        ''' <summary>
        ''' Not serialized itself (its property is XmlIgnore'd); it only decides whether
        ''' nroIntCritFiscCrd is written.
        ''' </summary>
        Private nroIntCritFiscCrdFieldSpecified As Boolean
        
        Private nroIntMotRetCritCrdField As Integer
        
        Private nroIntMotRetCritCrdFieldSpecified As Boolean
        
        Private nroIntMotRetencaoCrdField As Integer
        
        Private nroIntMotRetencaoCrdFieldSpecified As Boolean
        
        ''' <summary>
        ''' SByte holds only -128 to 127, so an incoming value outside that range makes
        ''' deserialization throw rather than wrap.
        ''' </summary>
        Private tpSituacaoField As SByte
        
        Private tpSituacaoFieldSpecified As Boolean
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=0)>  _
        Public Property ajuda() As String
            Get
                Return Me.ajudaField
            End Get
            Set
                ' The value is stored before the event fires, so a handler that reads ajuda
                ' already sees the new value; the event fires even when the value did not change.
                Me.ajudaField = value
                Me.RaisePropertyChanged("ajuda")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=1)>  _
        Public Property crdCriterioFiscalizacaoED() As criterioFiscalizacaoCrdED
            Get
                Return Me.crdCriterioFiscalizacaoEDField
            End Get
            Set
                ' Replaces the reference only; changes made later inside the nested object raise
                ' no event on this object.
                Me.crdCriterioFiscalizacaoEDField = value
                Me.RaisePropertyChanged("crdCriterioFiscalizacaoED")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=2)>  _
        Public Property crdMotivoRetencaoED() As crdMotivoRetencaoED
            Get
                Return Me.crdMotivoRetencaoEDField
            End Get
            Set
                ' Keep this from closing a loop with the parent's criteria array, or serializing
                ' either object fails.
                Me.crdMotivoRetencaoEDField = value
                Me.RaisePropertyChanged("crdMotivoRetencaoED")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=3)>  _
        Public Property dadosSessao() As sessionED
            Get
                Return Me.dadosSessaoField
            End Get
            Set
                ' Each of the three classes carries its own dadosSessao, and nothing here copies
                ' it between parent and child objects.
                Me.dadosSessaoField = value
                Me.RaisePropertyChanged("dadosSessao")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=4)>  _
        Public Property nroIntCritFiscCrd() As Integer
            Get
                Return Me.nroIntCritFiscCrdField
            End Get
            Set
                ' Assigning the key does not mark it present; set nroIntCritFiscCrdSpecified to
                ' True too, or XmlSerializer skips the element on output.
                Me.nroIntCritFiscCrdField = value
                Me.RaisePropertyChanged("nroIntCritFiscCrd")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property nroIntCritFiscCrdSpecified() As Boolean
            Get
                Return Me.nroIntCritFiscCrdFieldSpecified
            End Get
            Set
                ' XmlSerializer sets this to True when the element is present on input, and reads
                ' it before writing nroIntCritFiscCrd.
                Me.nroIntCritFiscCrdFieldSpecified = value
                Me.RaisePropertyChanged("nroIntCritFiscCrdSpecified")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=5)>  _
        Public Property nroIntMotRetCritCrd() As Integer
            Get
                Return Me.nroIntMotRetCritCrdField
            End Get
            Set
                ' Same pairing rule: nroIntMotRetCritCrdSpecified must be True for this value to
                ' be sent.
                Me.nroIntMotRetCritCrdField = value
                Me.RaisePropertyChanged("nroIntMotRetCritCrd")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property nroIntMotRetCritCrdSpecified() As Boolean
            Get
                Return Me.nroIntMotRetCritCrdFieldSpecified
            End Get
            Set
                ' Clearing this to False drops nroIntMotRetCritCrd from the next serialization
                ' without changing the stored number.
                Me.nroIntMotRetCritCrdFieldSpecified = value
                Me.RaisePropertyChanged("nroIntMotRetCritCrdSpecified")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=6)>  _
        Public Property nroIntMotRetencaoCrd() As Integer
            Get
                Return Me.nroIntMotRetencaoCrdField
            End Get
            Set
                ' Same pairing rule: nroIntMotRetencaoCrdSpecified must be True for this value to
                ' be sent.
                Me.nroIntMotRetencaoCrdField = value
                Me.RaisePropertyChanged("nroIntMotRetencaoCrd")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property nroIntMotRetencaoCrdSpecified() As Boolean
            Get
                Return Me.nroIntMotRetencaoCrdFieldSpecified
            End Get
            Set
                ' After deserialization, False here means the element was missing and
                ' nroIntMotRetencaoCrd still holds its default 0.
                Me.nroIntMotRetencaoCrdFieldSpecified = value
                Me.RaisePropertyChanged("nroIntMotRetencaoCrdSpecified")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=7)>  _
        Public Property tpSituacao() As SByte
            Get
                Return Me.tpSituacaoField
            End Get
            Set
                ' Stored as given; nothing checks it against any list of allowed values.
                Me.tpSituacaoField = value
                Me.RaisePropertyChanged("tpSituacao")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property tpSituacaoSpecified() As Boolean
            Get
                Return Me.tpSituacaoFieldSpecified
            End Get
            Set
                ' Must be True for tpSituacao to be written; an unset flag omits the element even
                ' if tpSituacao is non-zero.
                Me.tpSituacaoFieldSpecified = value
                Me.RaisePropertyChanged("tpSituacaoSpecified")
            End Set
        End Property
        
        ''' <summary>
        ''' Holds the subscribers notified by RaisePropertyChanged; it implements
        ''' INotifyPropertyChanged so that binding code can listen.
        ''' </summary>
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        ''' <summary>
        ''' Every setter in this class routes through here with its own property name; Protected, so
        ''' derived classes can raise the event too.
        ''' </summary>
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            ' RaiseEvent does nothing when no handler is attached, so no null check is needed;
            ' handlers run synchronously before the setter returns.
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.8009"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://credenciadoprofissional.caf.teltalix.com/")>  _
    Partial Public Class crdMotivoRetencaoED
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' Retention reason record; besides scalar fields it carries three repeated lists, each
        ''' written as sibling elements with the given name and no wrapper element.
        ''' </summary>
        Private ajudaField As String
        
        ''' <summary>
        ''' Short, so -32768 to 32767; sent only when codGddMotRetencaoSpecified is True.
        ''' </summary>
        Private codGddMotRetencaoField As Short
        
        Private codGddMotRetencaoFieldSpecified As Boolean
        
        ''' <summary>
        ''' Nullable entries let one list item be nil: with IsNullable True, a Nothing entry is
        ''' written as an empty element marked xsi:nil and read back as Nothing in its position,
        ''' e.g. {1, Nothing, 3} round-trips as three elements.
        ''' </summary>
        Private codMotivoRetencaoListField() As System.Nullable(Of Integer)
        
        ''' <summary>
        ''' Each item is a full crdMotivoRetencaoCriterioED; an item may also be nil, as IsNullable
        ''' is True for this list.
        ''' </summary>
        Private crdMotivoRetencaoCriteriosField() As crdMotivoRetencaoCriterioED
        
        ''' <summary>
        ''' Same repeated-element form as the criteria list, with items of type crdProcessoED.
        ''' </summary>
        Private crdProcessosField() As crdProcessoED
        
        Private dadosSessaoField As sessionED
        
        Private descricaoField As String
        
        ''' <summary>
        ''' With exibeMsgSpecified False the flag is omitted, so a receiver can tell "not sent" from
        ''' False.
        ''' </summary>
        Private exibeMsgField As Boolean
        
        Private exibeMsgFieldSpecified As Boolean
        
        Private nroIntMotRetencaoCrdField As Integer
        
        Private nroIntMotRetencaoCrdFieldSpecified As Boolean
        
        ''' <summary>
        ''' Stored as given; nothing here keeps it in step with the lengths of the arrays above.
        ''' </summary>
        Private qtdItemField As Short
        
        Private qtdItemFieldSpecified As Boolean
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=0)>  _
        Public Property ajuda() As String
            Get
                Return Me.ajudaField
            End Get
            Set
                ' Store then notify, as in every setter of this class.
                Me.ajudaField = value
                Me.RaisePropertyChanged("ajuda")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=1)>  _
        Public Property codGddMotRetencao() As Short
            Get
                Return Me.codGddMotRetencaoField
            End Get
            Set
                ' Does not set codGddMotRetencaoSpecified; set both when sending a value.
                Me.codGddMotRetencaoField = value
                Me.RaisePropertyChanged("codGddMotRetencao")
            End Set
        End Property
        
        '''<remarks/>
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
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute("codMotivoRetencaoList", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, IsNullable:=true, Order:=2)>  _
        Public Property codMotivoRetencaoList() As System.Nullable(Of Integer)()
            Get
                Return Me.codMotivoRetencaoListField
            End Get
            Set
                ' Replaces the array reference only; PropertyChanged fires on assignment, not when
                ' an entry inside the current array is changed in place.
                Me.codMotivoRetencaoListField = value
                Me.RaisePropertyChanged("codMotivoRetencaoList")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute("crdMotivoRetencaoCriterios", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, IsNullable:=true, Order:=3)>  _
        Public Property crdMotivoRetencaoCriterios() As crdMotivoRetencaoCriterioED()
            Get
                Return Me.crdMotivoRetencaoCriteriosField
            End Get
            Set
                ' Criteria whose crdMotivoRetencaoED is this same object make the graph circular
                ' and break serialization.
                Me.crdMotivoRetencaoCriteriosField = value
                Me.RaisePropertyChanged("crdMotivoRetencaoCriterios")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute("crdProcessos", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, IsNullable:=true, Order:=4)>  _
        Public Property crdProcessos() As crdProcessoED()
            Get
                Return Me.crdProcessosField
            End Get
            Set
                ' Whole-array replacement, so to add a process build a new array and assign it for
                ' listeners to be told.
                Me.crdProcessosField = value
                Me.RaisePropertyChanged("crdProcessos")
            End Set
        End Property
        
        '''<remarks/>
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
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=6)>  _
        Public Property descricao() As String
            Get
                Return Me.descricaoField
            End Get
            Set
                ' A Nothing description writes no descricao element, since IsNullable is not set
                ' here.
                Me.descricaoField = value
                Me.RaisePropertyChanged("descricao")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=7)>  _
        Public Property exibeMsg() As Boolean
            Get
                Return Me.exibeMsgField
            End Get
            Set
                ' Setting False alone is not enough to send False; exibeMsgSpecified must be True.
                Me.exibeMsgField = value
                Me.RaisePropertyChanged("exibeMsg")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property exibeMsgSpecified() As Boolean
            Get
                Return Me.exibeMsgFieldSpecified
            End Get
            Set
                ' XmlSerializer sets this when exibeMsg appears on input.
                Me.exibeMsgFieldSpecified = value
                Me.RaisePropertyChanged("exibeMsgSpecified")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=8)>  _
        Public Property nroIntMotRetencaoCrd() As Integer
            Get
                Return Me.nroIntMotRetencaoCrdField
            End Get
            Set
                ' Same key name as in crdMotivoRetencaoCriterioED, but nothing here copies or
                ' compares the two values.
                Me.nroIntMotRetencaoCrdField = value
                Me.RaisePropertyChanged("nroIntMotRetencaoCrd")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property nroIntMotRetencaoCrdSpecified() As Boolean
            Get
                Return Me.nroIntMotRetencaoCrdFieldSpecified
            End Get
            Set
                ' Must be True for nroIntMotRetencaoCrd to be written.
                Me.nroIntMotRetencaoCrdFieldSpecified = value
                Me.RaisePropertyChanged("nroIntMotRetencaoCrdSpecified")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=9)>  _
        Public Property qtdItem() As Short
            Get
                Return Me.qtdItemField
            End Get
            Set
                ' Values above 32767 cannot be held; an incoming larger number makes
                ' deserialization throw.
                Me.qtdItemField = value
                Me.RaisePropertyChanged("qtdItem")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property qtdItemSpecified() As Boolean
            Get
                Return Me.qtdItemFieldSpecified
            End Get
            Set
                ' Controls only whether qtdItem is written; the stored count stays unchanged.
                Me.qtdItemFieldSpecified = value
                Me.RaisePropertyChanged("qtdItemSpecified")
            End Set
        End Property
        
        ''' <summary>
        ''' Same notification contract as in the other classes; each instance keeps its own
        ''' subscriber list.
        ''' </summary>
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            ' Handlers receive this object as sender and the property name as text, so a renamed
            ' property must keep its string here in step.
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.8009"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://credenciadoprofissional.caf.teltalix.com/")>  _
    Partial Public Class habServicoCriterioED
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' Links one service to one inspection criterion; same shape and rules as
        ''' crdMotivoRetencaoCriterioED, with a Short code and references of types
        ''' criterioFiscalizacaoHabED and habServicoED.
        ''' </summary>
        Private ajudaField As String
        
        ''' <summary>
        ''' Short, so -32768 to 32767; sent only when codServKgid154Specified is True.
        ''' </summary>
        Private codServKgid154Field As Short
        
        Private codServKgid154FieldSpecified As Boolean
        
        Private dadosSessaoField As sessionED
        
        ''' <summary>
        ''' Nested object written as a child element; Nothing omits it.
        ''' </summary>
        Private habCriterioFiscalizacaoEDField As criterioFiscalizacaoHabED
        
        Private habServicoEDField As habServicoED
        
        ''' <summary>
        ''' Paired with nroIntCritFiscHabFieldSpecified; 0 with the flag False means the key was
        ''' absent.
        ''' </summary>
        Private nroIntCritFiscHabField As Integer
        
        Private nroIntCritFiscHabFieldSpecified As Boolean
        
        Private nroIntServicoCriterioHabField As Integer
        
        Private nroIntServicoCriterioHabFieldSpecified As Boolean
        
        ''' <summary>
        ''' SByte range -128 to 127, as in the retention criterion class.
        ''' </summary>
        Private tpSituacaoField As SByte
        
        Private tpSituacaoFieldSpecified As Boolean
        
        '''<remarks/>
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
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=1)>  _
        Public Property codServKgid154() As Short
            Get
                Return Me.codServKgid154Field
            End Get
            Set
                ' Does not set codServKgid154Specified; set both or the code is not sent.
                Me.codServKgid154Field = value
                Me.RaisePropertyChanged("codServKgid154")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property codServKgid154Specified() As Boolean
            Get
                Return Me.codServKgid154FieldSpecified
            End Get
            Set
                ' XmlSerializer sets this when codServKgid154 appears on input.
                Me.codServKgid154FieldSpecified = value
                Me.RaisePropertyChanged("codServKgid154Specified")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=2)>  _
        Public Property dadosSessao() As sessionED
            Get
                Return Me.dadosSessaoField
            End Get
            Set
                Me.dadosSessaoField = value
                Me.RaisePropertyChanged("dadosSessao")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=3)>  _
        Public Property habCriterioFiscalizacaoED() As criterioFiscalizacaoHabED
            Get
                Return Me.habCriterioFiscalizacaoEDField
            End Get
            Set
                ' Replaces the reference only; edits inside the nested object raise no event here.
                Me.habCriterioFiscalizacaoEDField = value
                Me.RaisePropertyChanged("habCriterioFiscalizacaoED")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=4)>  _
        Public Property habServicoED() As habServicoED
            Get
                Return Me.habServicoEDField
            End Get
            Set
                ' Nothing here keeps habServicoED consistent with codServKgid154; each is stored
                ' as given.
                Me.habServicoEDField = value
                Me.RaisePropertyChanged("habServicoED")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=5)>  _
        Public Property nroIntCritFiscHab() As Integer
            Get
                Return Me.nroIntCritFiscHabField
            End Get
            Set
                ' Assign nroIntCritFiscHabSpecified = True alongside this value for it to be
                ' serialized.
                Me.nroIntCritFiscHabField = value
                Me.RaisePropertyChanged("nroIntCritFiscHab")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property nroIntCritFiscHabSpecified() As Boolean
            Get
                Return Me.nroIntCritFiscHabFieldSpecified
            End Get
            Set
                ' False after reading means the element was missing and nroIntCritFiscHab is its
                ' default 0.
                Me.nroIntCritFiscHabFieldSpecified = value
                Me.RaisePropertyChanged("nroIntCritFiscHabSpecified")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=6)>  _
        Public Property nroIntServicoCriterioHab() As Integer
            Get
                Return Me.nroIntServicoCriterioHabField
            End Get
            Set
                ' Same pairing rule: nroIntServicoCriterioHabSpecified must be True for this key
                ' to be sent.
                Me.nroIntServicoCriterioHabField = value
                Me.RaisePropertyChanged("nroIntServicoCriterioHab")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property nroIntServicoCriterioHabSpecified() As Boolean
            Get
                Return Me.nroIntServicoCriterioHabFieldSpecified
            End Get
            Set
                ' Clearing this drops nroIntServicoCriterioHab from output while keeping the
                ' stored number.
                Me.nroIntServicoCriterioHabFieldSpecified = value
                Me.RaisePropertyChanged("nroIntServicoCriterioHabSpecified")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=7)>  _
        Public Property tpSituacao() As SByte
            Get
                Return Me.tpSituacaoField
            End Get
            Set
                ' Stored without any range or value check beyond the SByte type itself.
                Me.tpSituacaoField = value
                Me.RaisePropertyChanged("tpSituacao")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property tpSituacaoSpecified() As Boolean
            Get
                Return Me.tpSituacaoFieldSpecified
            End Get
            Set
                ' Must be True for tpSituacao to be written.
                Me.tpSituacaoFieldSpecified = value
                Me.RaisePropertyChanged("tpSituacaoSpecified")
            End Set
        End Property
        
        ''' <summary>
        ''' Subscriber list for this class's change notifications, separate from any nested object's
        ''' own list.
        ''' </summary>
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            ' Runs handlers synchronously; an exception thrown by a handler propagates out of the
            ' setter after the field has already been updated.
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    
End Namespace
