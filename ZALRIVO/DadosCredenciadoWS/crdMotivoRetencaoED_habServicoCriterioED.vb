' Defines three XML-serializable data records: a criterion linked to a retention reason, the
' retention reason with its lists of codes, criteria and processes, and a service-criterion record
' of the same shape. Each class is a property bag: every setter stores the value and then raises
' PropertyChanged with the property's name, so bound views refresh on each assignment. Each
' value-type member has an XmlIgnore'd Specified flag that XmlSerializer checks, so callers must
' set both the value and its flag for the element to be written. crdMotivoRetencaoED holds an
' array of crdMotivoRetencaoCriterioED, and each criterion can point back to a
' crdMotivoRetencaoED, so a graph built from both sides must stay acyclic before it is serialized.
Imports System
Imports System.ComponentModel
Imports System.Diagnostics
Imports System.Xml.Serialization

Namespace DadosCredenciadoWS
    
    ''' <summary>
    ''' XmlSerializer writes this type's child elements in Order 0 through 7, unqualified, under the
    ''' namespace given in XmlType. Once Order is used on one serialized member it is required on
    ''' all of them, so any new element needs its own Order value. DebuggerStepThrough makes the
    ''' debugger step over these accessors.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.8009"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://dadoscredenciado.caf.teltalix.com/"),  _
     System.SerializableAttribute()>  _
    Public Class crdMotivoRetencaoCriterioED
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' Nothing by default. XmlSerializer omits a Nothing string element instead of writing an
        ''' empty one, so an absent element leaves this Nothing on the receiving side.
        ''' </summary>
        Private ajudaField As String
        
        ''' <summary>
        ''' Nested object written as a child element at Order 1. When it is Nothing, the element is
        ''' left out entirely.
        ''' </summary>
        Private crdCriterioFiscalizacaoEDField As criterioFiscalizacaoCrdED
        
        ''' <summary>
        ''' Back reference to a parent reason. XmlSerializer follows references without tracking
        ''' identity. If this points to a reason whose crdMotivoRetencaoCriterios array contains
        ''' this same object, serialization throws InvalidOperationException for a circular
        ''' reference.
        ''' </summary>
        Private crdMotivoRetencaoEDField As crdMotivoRetencaoED
        
        ''' <summary>
        ''' Assigning one sessionED to several records shares that single instance in memory.
        ''' Deserialization instead gives each record its own copy.
        ''' </summary>
        Private dadosSessaoField As sessionED
        
        ''' <summary>
        ''' Defaults to 0. A value type can't be Nothing, so the serializer decides whether the
        ''' element exists from the companion flag below, not from this value.
        ''' </summary>
        Private nroIntCritFiscCrdField As Integer
        
        ''' <summary>
        ''' The element is written only when this is True. Deserialization sets it True when the
        ''' element is present, so it also tells whether a received 0 was actually sent.
        ''' </summary>
        Private nroIntCritFiscCrdFieldSpecified As Boolean
        
        ''' <summary>
        ''' Same value/flag pair. For example, setting this to 5 while leaving the flag False omits
        ''' the element, and the receiver reads back 0 with its flag False.
        ''' </summary>
        Private nroIntMotRetCritCrdField As Integer
        
        Private nroIntMotRetCritCrdFieldSpecified As Boolean
        
        Private nroIntMotRetencaoCrdField As Integer
        
        Private nroIntMotRetencaoCrdFieldSpecified As Boolean
        
        ''' <summary>
        ''' Signed byte, so only -128 to 127 fits. The XML value maps to xs:byte, and a number
        ''' outside that range fails deserialization.
        ''' </summary>
        Private tpSituacaoField As SByte
        
        Private tpSituacaoFieldSpecified As Boolean
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Order:=0, Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public Property ajuda() As String
            Get
                Return Me.ajudaField
            End Get
            Set
                ' Stores the value without comparing it to the old one, so assigning the same
                ' string again still raises the notification below.
                Me.ajudaField = value
                ' The literal must match the property name exactly, because listeners match on
                ' this string. A rename that misses it leaves bound views stale.
                Me.RaisePropertyChanged("ajuda")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Order:=1, Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public Property crdCriterioFiscalizacaoED() As criterioFiscalizacaoCrdED
            Get
                Return Me.crdCriterioFiscalizacaoEDField
            End Get
            Set
                Me.crdCriterioFiscalizacaoEDField = value
                Me.RaisePropertyChanged("crdCriterioFiscalizacaoED")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Order:=2, Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public Property crdMotivoRetencaoED() As crdMotivoRetencaoED
            Get
                Return Me.crdMotivoRetencaoEDField
            End Get
            Set
                ' Setting the parent does not add this criterion to the parent's
                ' crdMotivoRetencaoCriterios array. Only the caller keeps the two sides in step.
                Me.crdMotivoRetencaoEDField = value
                Me.RaisePropertyChanged("crdMotivoRetencaoED")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Order:=3, Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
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
        <System.Xml.Serialization.XmlElementAttribute(Order:=4, Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public Property nroIntCritFiscCrd() As Integer
            Get
                Return Me.nroIntCritFiscCrdField
            End Get
            Set
                ' Assigning a number does not touch nroIntCritFiscCrdSpecified. Unless that flag
                ' is also set True, the new value is left out of the XML.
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
                ' The serializer assigns this flag during deserialization, so PropertyChanged
                ' fires here too, just as the value setters fire for each element read.
                Me.nroIntCritFiscCrdFieldSpecified = value
                Me.RaisePropertyChanged("nroIntCritFiscCrdSpecified")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Order:=5, Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public Property nroIntMotRetCritCrd() As Integer
            Get
                Return Me.nroIntMotRetCritCrdField
            End Get
            Set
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
                Me.nroIntMotRetCritCrdFieldSpecified = value
                Me.RaisePropertyChanged("nroIntMotRetCritCrdSpecified")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Order:=6, Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public Property nroIntMotRetencaoCrd() As Integer
            Get
                Return Me.nroIntMotRetencaoCrdField
            End Get
            Set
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
                Me.nroIntMotRetencaoCrdFieldSpecified = value
                Me.RaisePropertyChanged("nroIntMotRetencaoCrdSpecified")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Order:=7, Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public Property tpSituacao() As SByte
            Get
                Return Me.tpSituacaoField
            End Get
            Set
                ' Any SByte is accepted; no range or code check is made before storing.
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
                Me.tpSituacaoFieldSpecified = value
                Me.RaisePropertyChanged("tpSituacaoSpecified")
            End Set
        End Property
        
        ''' <summary>
        ''' Raised by every setter in the class; nothing inside the class subscribes to it.
        ''' </summary>
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        ''' <summary>
        ''' All setters share this helper. In Visual Basic, RaiseEvent with no subscribers does
        ''' nothing, so the class also works when nothing is bound to it.
        ''' </summary>
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            ' Each call builds new event args that carry only the name. Handlers must read the
            ' current value back from the sender.
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    
    ''' <summary>
    ''' Retention reason record with elements in Order 0 to 9. Its three arrays are written as
    ''' repeated sibling elements with no wrapper element around them.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.8009"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://dadoscredenciado.caf.teltalix.com/"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.SerializableAttribute()>  _
    Public Class crdMotivoRetencaoED
        Implements System.ComponentModel.INotifyPropertyChanged
        
        Private ajudaField As String
        
        ''' <summary>
        ''' Short, so -32768 to 32767. It is paired with codGddMotRetencaoFieldSpecified exactly as
        ''' the integer members are paired in the criterion class.
        ''' </summary>
        Private codGddMotRetencaoField As Short
        
        Private codGddMotRetencaoFieldSpecified As Boolean
        
        ''' <summary>
        ''' Array of nullable integers. Because the property sets IsNullable, each Nothing entry is
        ''' written as an element marked xsi:nil. For {1, Nothing, 3} the output is three sibling
        ''' codMotivoRetencaoList elements with the middle one nil, and reading it back restores
        ''' Nothing in that slot.
        ''' </summary>
        Private codMotivoRetencaoListField() As System.Nullable(Of Integer)
        
        ''' <summary>
        ''' Child criteria are written as repeated crdMotivoRetencaoCriterios elements. An array
        ''' that is Nothing or empty writes none of them. A criterion in this array must not point
        ''' back here through its crdMotivoRetencaoED if the object is serialized.
        ''' </summary>
        Private crdMotivoRetencaoCriteriosField() As crdMotivoRetencaoCriterioED
        
        ''' <summary>
        ''' Processes use the same repeated-element form. Because of IsNullable, a Nothing entry
        ''' inside the array becomes a nil element rather than being skipped.
        ''' </summary>
        Private crdProcessosField() As crdProcessoED
        
        Private dadosSessaoField As sessionED
        
        Private descricaoField As String
        
        ''' <summary>
        ''' A Boolean defaults to False, so only the companion flag distinguishes an unsent value
        ''' from a False that was actually sent.
        ''' </summary>
        Private exibeMsgField As Boolean
        
        Private exibeMsgFieldSpecified As Boolean
        
        Private nroIntMotRetencaoCrdField As Integer
        
        Private nroIntMotRetencaoCrdFieldSpecified As Boolean
        
        ''' <summary>
        ''' Nothing in this class ties this count to the length of any of its arrays; each is set on
        ''' its own.
        ''' </summary>
        Private qtdItemField As Short
        
        Private qtdItemFieldSpecified As Boolean
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Order:=0, Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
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
        <System.Xml.Serialization.XmlElementAttribute(Order:=1, Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public Property codGddMotRetencao() As Short
            Get
                Return Me.codGddMotRetencaoField
            End Get
            Set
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
        <System.Xml.Serialization.XmlElementAttribute("codMotivoRetencaoList", Order:=2, Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, IsNullable:=true)>  _
        Public Property codMotivoRetencaoList() As System.Nullable(Of Integer)()
            Get
                Return Me.codMotivoRetencaoListField
            End Get
            Set
                ' Stores the array reference itself. Changing an element in place later raises no
                ' PropertyChanged; only assigning a new array does.
                Me.codMotivoRetencaoListField = value
                Me.RaisePropertyChanged("codMotivoRetencaoList")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute("crdMotivoRetencaoCriterios", Order:=3, Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, IsNullable:=true)>  _
        Public Property crdMotivoRetencaoCriterios() As crdMotivoRetencaoCriterioED()
            Get
                Return Me.crdMotivoRetencaoCriteriosField
            End Get
            Set
                ' As with the code list, the stored reference is the caller's array. Replacing one
                ' criterion inside it raises no notification.
                Me.crdMotivoRetencaoCriteriosField = value
                Me.RaisePropertyChanged("crdMotivoRetencaoCriterios")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute("crdProcessos", Order:=4, Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, IsNullable:=true)>  _
        Public Property crdProcessos() As crdProcessoED()
            Get
                Return Me.crdProcessosField
            End Get
            Set
                Me.crdProcessosField = value
                Me.RaisePropertyChanged("crdProcessos")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Order:=5, Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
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
        <System.Xml.Serialization.XmlElementAttribute(Order:=6, Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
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
        <System.Xml.Serialization.XmlElementAttribute(Order:=7, Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public Property exibeMsg() As Boolean
            Get
                Return Me.exibeMsgField
            End Get
            Set
                ' The value is stored whether or not exibeMsgSpecified is True. Without that flag
                ' it stays local and is not serialized.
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
                Me.exibeMsgFieldSpecified = value
                Me.RaisePropertyChanged("exibeMsgSpecified")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Order:=8, Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public Property nroIntMotRetencaoCrd() As Integer
            Get
                Return Me.nroIntMotRetencaoCrdField
            End Get
            Set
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
                Me.nroIntMotRetencaoCrdFieldSpecified = value
                Me.RaisePropertyChanged("nroIntMotRetencaoCrdSpecified")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Order:=9, Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public Property qtdItem() As Short
            Get
                Return Me.qtdItemField
            End Get
            Set
                ' No check against negative values; any Short is stored as given.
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
                ' Must be True for qtdItem to appear in the output, even when qtdItem is nonzero.
                Me.qtdItemFieldSpecified = value
                Me.RaisePropertyChanged("qtdItemSpecified")
            End Set
        End Property
        
        ''' <summary>
        ''' Raised by every setter of this class, including the Specified flag setters.
        ''' </summary>
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            ' New args per call carry only the property name; the value is read from the sender.
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    
    ''' <summary>
    ''' Service-criterion record with the same layout and value/flag pattern as
    ''' crdMotivoRetencaoCriterioED. Its elements run from Order 0 to 7.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.8009"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://dadoscredenciado.caf.teltalix.com/"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.SerializableAttribute()>  _
    Public Class habServicoCriterioED
        Implements System.ComponentModel.INotifyPropertyChanged
        
        Private ajudaField As String
        
        ''' <summary>
        ''' Short value paired with the flag field below; a value whose flag is not set is never
        ''' written.
        ''' </summary>
        Private codServKgid154Field As Short
        
        Private codServKgid154FieldSpecified As Boolean
        
        Private dadosSessaoField As sessionED
        
        ''' <summary>
        ''' Nested object written at Order 3 only when it is not Nothing; an absent element leaves
        ''' it Nothing after reading.
        ''' </summary>
        Private habCriterioFiscalizacaoEDField As criterioFiscalizacaoHabED
        
        ''' <summary>
        ''' Nested object written at Order 4 under the same rule: omitted when Nothing, Nothing when
        ''' absent on input.
        ''' </summary>
        Private habServicoEDField As habServicoED
        
        Private nroIntCritFiscHabField As Integer
        
        Private nroIntCritFiscHabFieldSpecified As Boolean
        
        Private nroIntServicoCriterioHabField As Integer
        
        Private nroIntServicoCriterioHabFieldSpecified As Boolean
        
        ''' <summary>
        ''' Same SByte range rule as the other tpSituacao: only -128 to 127.
        ''' </summary>
        Private tpSituacaoField As SByte
        
        Private tpSituacaoFieldSpecified As Boolean
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Order:=0, Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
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
        <System.Xml.Serialization.XmlElementAttribute(Order:=1, Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public Property codServKgid154() As Short
            Get
                Return Me.codServKgid154Field
            End Get
            Set
                ' Setting the code alone leaves codServKgid154Specified unchanged. Set the flag
                ' True as well, or the code is not sent.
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
                Me.codServKgid154FieldSpecified = value
                Me.RaisePropertyChanged("codServKgid154Specified")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Order:=2, Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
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
        <System.Xml.Serialization.XmlElementAttribute(Order:=3, Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public Property habCriterioFiscalizacaoED() As criterioFiscalizacaoHabED
            Get
                Return Me.habCriterioFiscalizacaoEDField
            End Get
            Set
                Me.habCriterioFiscalizacaoEDField = value
                Me.RaisePropertyChanged("habCriterioFiscalizacaoED")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Order:=4, Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public Property habServicoED() As habServicoED
            Get
                Return Me.habServicoEDField
            End Get
            Set
                Me.habServicoEDField = value
                Me.RaisePropertyChanged("habServicoED")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Order:=5, Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public Property nroIntCritFiscHab() As Integer
            Get
                Return Me.nroIntCritFiscHabField
            End Get
            Set
                ' Same value/flag pair: a value assigned here is serialized only after
                ' nroIntCritFiscHabSpecified is set True.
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
                Me.nroIntCritFiscHabFieldSpecified = value
                Me.RaisePropertyChanged("nroIntCritFiscHabSpecified")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Order:=6, Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public Property nroIntServicoCriterioHab() As Integer
            Get
                Return Me.nroIntServicoCriterioHabField
            End Get
            Set
                ' Same rule with nroIntServicoCriterioHabSpecified. A value left unflagged reads
                ' back as 0 on the other side.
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
                Me.nroIntServicoCriterioHabFieldSpecified = value
                Me.RaisePropertyChanged("nroIntServicoCriterioHabSpecified")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Order:=7, Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public Property tpSituacao() As SByte
            Get
                Return Me.tpSituacaoField
            End Get
            Set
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
                Me.tpSituacaoFieldSpecified = value
                Me.RaisePropertyChanged("tpSituacaoSpecified")
            End Set
        End Property
        
        ''' <summary>
        ''' Raised from each setter through RaisePropertyChanged below.
        ''' </summary>
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            ' Runs on every assignment, whether or not the value changed, so handlers may see
            ' repeated names.
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    
End Namespace
