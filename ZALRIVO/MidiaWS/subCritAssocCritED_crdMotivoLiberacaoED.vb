' Defines three classes that carry data as XML: each class exposes get/set properties over private
' backing fields, and XmlSerializer reads and writes them in one XML type namespace. Every setter
' stores its value and then raises INotifyPropertyChanged.PropertyChanged with the property's
' name, so bound views or other observers see each assignment. Each value-type member has a paired
' Specified flag marked XmlIgnore, which the serializer checks before writing the element and sets
' when it reads one. crdMotivoLiberacaoED holds an array of crdMotivoLiberacaoCriterioED, and each
' of those can point back to a crdMotivoLiberacaoED. subCritAssocCritED ties a
' crdMotivoLiberacaoCriterioED to several other criterion objects and their integer keys, and no
' class here validates values or keeps keys and objects consistent.
Namespace MidiaWS

''' <summary>
''' Holds one record made of text fields, integer keys, a message flag, an item count, arrays of
''' criteria and processes, and session data. The XmlElement Order values 0 to 9 fix the sequence in
''' which the child elements are written. DebuggerStepThrough makes the debugger step over these
''' accessors instead of into them.
''' </summary>
<System.Serializable(), _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://midia.caf.teltalix.com/"), _
 System.Diagnostics.DebuggerStepThrough(), _
 System.ComponentModel.DesignerCategory("code"), _
 System.CodeDom.Compiler.GeneratedCode("System.Xml", "2.0.50727.8009")> _
Public Class crdMotivoLiberacaoED
    Implements System.ComponentModel.INotifyPropertyChanged

    Private ajudaField As String
    ''' <summary>
    ''' Stays at its default of 0 until it is assigned, and only the companion flag below decides
    ''' whether it appears in the XML.
    ''' </summary>
    Private codGddMotLiberacaoField As Short
    ''' <summary>
    ''' Starts False, so a freshly constructed object writes no codGddMotLiberacao element at all,
    ''' not even one holding 0.
    ''' </summary>
    Private codGddMotLiberacaoFieldSpecified As Boolean
    ''' <summary>
    ''' Entries are nullable, so a Nothing item is a legal member of the array and keeps its
    ''' position when written.
    ''' </summary>
    Private codMotivoLiberacaoListField() As Nullable(Of Integer)
    ''' <summary>
    ''' Stores the caller's array reference as it is. Replacing an item inside the array afterwards
    ''' raises no PropertyChanged, because only assignment to the property notifies.
    ''' </summary>
    Private crdMotivoLiberacaoCriteriosField() As crdMotivoLiberacaoCriterioED
    Private crdProcessosField() As crdProcessoED
    ''' <summary>
    ''' A reference with no Specified flag: XmlSerializer omits the element when it is Nothing,
    ''' because IsNullable is left at its default of False.
    ''' </summary>
    Private dadosSessaoField As sessionED
    Private descricaoField As String
    Private exibeMsgField As Boolean
    Private exibeMsgFieldSpecified As Boolean
    Private nroIntMotLiberacaoCrdField As Integer
    Private nroIntMotLiberacaoCrdFieldSpecified As Boolean
    Private qtdItemField As Short
    Private qtdItemFieldSpecified As Boolean

    ''' <summary>
    ''' Raised synchronously on the thread doing the assignment, once per setter call, even when the
    ''' new value equals the old one, because no setter compares before storing.
    ''' </summary>
    Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged

    ''' <summary>
    ''' Once any member carries an XmlElement Order, XmlSerializer requires every serialized member
    ''' to carry one, so any added property needs its own unused Order value. Unqualified form
    ''' writes the child element without a namespace prefix.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=0)> _
    Public Property ajuda() As String
        Get
            Return Me.ajudaField
        End Get
        Set(value As String)
            Me.ajudaField = value
            ' Notification comes after the store, so a handler that reads ajuda inside the event
            ' already sees the new value.
            Me.RaisePropertyChanged("ajuda")
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=1)> _
    Public Property codGddMotLiberacao() As Short
        Get
            Return Me.codGddMotLiberacaoField
        End Get
        Set(value As Short)
            ' Assigning here leaves codGddMotLiberacaoSpecified untouched. For example, setting
            ' codGddMotLiberacao = 7 on a new object still writes nothing for it until the flag is
            ' also set to True.
            Me.codGddMotLiberacaoField = value
            Me.RaisePropertyChanged("codGddMotLiberacao")
        End Set
    End Property

    ''' <summary>
    ''' XmlSerializer recognises the member-name-plus-Specified pattern. When writing, it emits
    ''' codGddMotLiberacao only if this is True. When reading, it sets this to True if the element
    ''' was present, so False together with 0 means the element was absent rather than sent as 0.
    ''' XmlIgnore keeps the flag itself out of the XML.
    ''' </summary>
    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property codGddMotLiberacaoSpecified() As Boolean
        Get
            Return Me.codGddMotLiberacaoFieldSpecified
        End Get
        Set(value As Boolean)
            Me.codGddMotLiberacaoFieldSpecified = value
            Me.RaisePropertyChanged("codGddMotLiberacaoSpecified")
        End Set
    End Property

    ''' <summary>
    ''' Because XmlElement is used on an array, each entry is written as a separate
    ''' codMotivoLiberacaoList sibling element with no wrapper. For example, {3, Nothing} becomes
    ''' two elements, and the second carries xsi:nil because IsNullable is True. A Nothing array
    ''' writes no element.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("codMotivoLiberacaoList", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, IsNullable:=True, Order:=2)> _
    Public Property codMotivoLiberacaoList() As Nullable(Of Integer)()
        Get
            Return Me.codMotivoLiberacaoListField
        End Get
        Set(value As Nullable(Of Integer)())
            Me.codMotivoLiberacaoListField = value
            Me.RaisePropertyChanged("codMotivoLiberacaoList")
        End Set
    End Property

    ''' <summary>
    ''' Each criterion can reference a crdMotivoLiberacaoED through its crdMotivoLiberacao property.
    ''' If that reference leads back to this object, XmlSerializer meets a cycle and throws a
    ''' circular-reference error, so the back-reference must be Nothing before serializing.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("crdMotivoLiberacaoCriterios", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, IsNullable:=True, Order:=3)> _
    Public Property crdMotivoLiberacaoCriterios() As crdMotivoLiberacaoCriterioED()
        Get
            Return Me.crdMotivoLiberacaoCriteriosField
        End Get
        Set(value As crdMotivoLiberacaoCriterioED())
            Me.crdMotivoLiberacaoCriteriosField = value
            Me.RaisePropertyChanged("crdMotivoLiberacaoCriterios")
        End Set
    End Property

    ''' <summary>
    ''' Written as repeated crdProcessos siblings in the same flat way as the two arrays above; a
    ''' Nothing item becomes an xsi:nil element.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("crdProcessos", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, IsNullable:=True, Order:=4)> _
    Public Property crdProcessos() As crdProcessoED()
        Get
            Return Me.crdProcessosField
        End Get
        Set(value As crdProcessoED())
            Me.crdProcessosField = value
            Me.RaisePropertyChanged("crdProcessos")
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=5)> _
    Public Property dadosSessao() As sessionED
        Get
            Return Me.dadosSessaoField
        End Get
        Set(value As sessionED)
            Me.dadosSessaoField = value
            Me.RaisePropertyChanged("dadosSessao")
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=6)> _
    Public Property descricao() As String
        Get
            Return Me.descricaoField
        End Get
        Set(value As String)
            Me.descricaoField = value
            Me.RaisePropertyChanged("descricao")
        End Set
    End Property

    ''' <summary>
    ''' A Boolean defaults to False, so an explicit False is sent only when exibeMsgSpecified is
    ''' also set True; otherwise the element is left out and a reader cannot tell False from absent.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=7)> _
    Public Property exibeMsg() As Boolean
        Get
            Return Me.exibeMsgField
        End Get
        Set(value As Boolean)
            Me.exibeMsgField = value
            Me.RaisePropertyChanged("exibeMsg")
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property exibeMsgSpecified() As Boolean
        Get
            Return Me.exibeMsgFieldSpecified
        End Get
        Set(value As Boolean)
            Me.exibeMsgFieldSpecified = value
            Me.RaisePropertyChanged("exibeMsgSpecified")
        End Set
    End Property

    ''' <summary>
    ''' The same key also exists on crdMotivoLiberacaoCriterioED, and nothing here copies it to the
    ''' items in crdMotivoLiberacaoCriterios or checks that they match.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=8)> _
    Public Property nroIntMotLiberacaoCrd() As Integer
        Get
            Return Me.nroIntMotLiberacaoCrdField
        End Get
        Set(value As Integer)
            Me.nroIntMotLiberacaoCrdField = value
            Me.RaisePropertyChanged("nroIntMotLiberacaoCrd")
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property nroIntMotLiberacaoCrdSpecified() As Boolean
        Get
            Return Me.nroIntMotLiberacaoCrdFieldSpecified
        End Get
        Set(value As Boolean)
            Me.nroIntMotLiberacaoCrdFieldSpecified = value
            Me.RaisePropertyChanged("nroIntMotLiberacaoCrdSpecified")
        End Set
    End Property

    ''' <summary>
    ''' Short limits this to -32768..32767. A larger number in incoming XML makes deserialization
    ''' fail instead of being truncated.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=9)> _
    Public Property qtdItem() As Short
        Get
            Return Me.qtdItemField
        End Get
        Set(value As Short)
            Me.qtdItemField = value
            Me.RaisePropertyChanged("qtdItem")
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property qtdItemSpecified() As Boolean
        Get
            Return Me.qtdItemFieldSpecified
        End Get
        Set(value As Boolean)
            Me.qtdItemFieldSpecified = value
            Me.RaisePropertyChanged("qtdItemSpecified")
        End Set
    End Property

    ''' <summary>
    ''' Protected so that derived classes can notify for their own members. RaiseEvent does nothing
    ''' when no handler is attached, so no null check is needed, and each call allocates a new
    ''' PropertyChangedEventArgs.
    ''' </summary>
    Protected Sub RaisePropertyChanged(ByVal propertyName As String)
        RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
    End Sub

End Class

''' <summary>
''' Pairs a crdMotivoLiberacaoED with a criterioFiscalizacaoCrdED and carries three integer keys
''' plus a tpSituacao code, written in Order 0 to 7. The notification and Specified rules are the
''' same as in the class above.
''' </summary>
<System.Serializable(), _
 System.Diagnostics.DebuggerStepThrough(), _
 System.CodeDom.Compiler.GeneratedCode("System.Xml", "2.0.50727.8009"), _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://midia.caf.teltalix.com/"), _
 System.ComponentModel.DesignerCategory("code")> _
Public Class crdMotivoLiberacaoCriterioED
    Implements System.ComponentModel.INotifyPropertyChanged

    Private ajudaField As String
    ''' <summary>
    ''' An object reference with no Specified flag, left out of the XML when Nothing. It is
    ''' independent of nroIntCritFiscCrd, and assigning one does not update the other.
    ''' </summary>
    Private crdCriterioFiscalizacaoEDField As criterioFiscalizacaoCrdED
    ''' <summary>
    ''' A back-reference to a parent record. When this object sits inside that parent's
    ''' crdMotivoLiberacaoCriterios array, it must be Nothing during serialization, or XmlSerializer
    ''' detects the cycle and throws.
    ''' </summary>
    Private crdMotivoLiberacaoField As crdMotivoLiberacaoED
    Private dadosSessaoField As sessionED
    Private nroIntCritFiscCrdField As Integer
    Private nroIntCritFiscCrdFieldSpecified As Boolean
    Private nroIntMotLibCritCrdField As Integer
    Private nroIntMotLibCritCrdFieldSpecified As Boolean
    ''' <summary>
    ''' Holds its own copy of the key; setting crdMotivoLiberacao does not fill it, so callers that
    ''' send both must set both.
    ''' </summary>
    Private nroIntMotLiberacaoCrdField As Integer
    Private nroIntMotLiberacaoCrdFieldSpecified As Boolean
    ''' <summary>
    ''' SByte limits the code to -128..127, and the value is written as a signed byte number only
    ''' when tpSituacaoSpecified is True.
    ''' </summary>
    Private tpSituacaoField As SByte
    Private tpSituacaoFieldSpecified As Boolean

    Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged

    <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=0)> _
    Public Property ajuda() As String
        Get
            Return Me.ajudaField
        End Get
        Set(value As String)
            Me.ajudaField = value
            Me.RaisePropertyChanged("ajuda")
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=1)> _
    Public Property crdCriterioFiscalizacaoED() As criterioFiscalizacaoCrdED
        Get
            Return Me.crdCriterioFiscalizacaoEDField
        End Get
        Set(value As criterioFiscalizacaoCrdED)
            Me.crdCriterioFiscalizacaoEDField = value
            Me.RaisePropertyChanged("crdCriterioFiscalizacaoED")
        End Set
    End Property

    ''' <summary>
    ''' Unlike the integer keys, this property has no Specified flag: Nothing omits it, and any
    ''' non-Nothing object is serialized in full, including its own arrays.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=2)> _
    Public Property crdMotivoLiberacao() As crdMotivoLiberacaoED
        Get
            Return Me.crdMotivoLiberacaoField
        End Get
        Set(value As crdMotivoLiberacaoED)
            Me.crdMotivoLiberacaoField = value
            Me.RaisePropertyChanged("crdMotivoLiberacao")
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=3)> _
    Public Property dadosSessao() As sessionED
        Get
            Return Me.dadosSessaoField
        End Get
        Set(value As sessionED)
            Me.dadosSessaoField = value
            Me.RaisePropertyChanged("dadosSessao")
        End Set
    End Property

    ''' <summary>
    ''' The value is written only when nroIntCritFiscCrdSpecified is True, so 0 with the flag False
    ''' is not sent.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=4)> _
    Public Property nroIntCritFiscCrd() As Integer
        Get
            Return Me.nroIntCritFiscCrdField
        End Get
        Set(value As Integer)
            Me.nroIntCritFiscCrdField = value
            Me.RaisePropertyChanged("nroIntCritFiscCrd")
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property nroIntCritFiscCrdSpecified() As Boolean
        Get
            Return Me.nroIntCritFiscCrdFieldSpecified
        End Get
        Set(value As Boolean)
            Me.nroIntCritFiscCrdFieldSpecified = value
            Me.RaisePropertyChanged("nroIntCritFiscCrdSpecified")
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=5)> _
    Public Property nroIntMotLibCritCrd() As Integer
        Get
            Return Me.nroIntMotLibCritCrdField
        End Get
        Set(value As Integer)
            Me.nroIntMotLibCritCrdField = value
            Me.RaisePropertyChanged("nroIntMotLibCritCrd")
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property nroIntMotLibCritCrdSpecified() As Boolean
        Get
            Return Me.nroIntMotLibCritCrdFieldSpecified
        End Get
        Set(value As Boolean)
            Me.nroIntMotLibCritCrdFieldSpecified = value
            Me.RaisePropertyChanged("nroIntMotLibCritCrdSpecified")
        End Set
    End Property

    ''' <summary>
    ''' The Order values here are independent of those in crdMotivoLiberacaoED; Order only ranks
    ''' elements within one type, so 6 here and 8 there do not conflict.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=6)> _
    Public Property nroIntMotLiberacaoCrd() As Integer
        Get
            Return Me.nroIntMotLiberacaoCrdField
        End Get
        Set(value As Integer)
            Me.nroIntMotLiberacaoCrdField = value
            Me.RaisePropertyChanged("nroIntMotLiberacaoCrd")
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property nroIntMotLiberacaoCrdSpecified() As Boolean
        Get
            Return Me.nroIntMotLiberacaoCrdFieldSpecified
        End Get
        Set(value As Boolean)
            Me.nroIntMotLiberacaoCrdFieldSpecified = value
            Me.RaisePropertyChanged("nroIntMotLiberacaoCrdSpecified")
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=7)> _
    Public Property tpSituacao() As SByte
        Get
            Return Me.tpSituacaoField
        End Get
        Set(value As SByte)
            Me.tpSituacaoField = value
            Me.RaisePropertyChanged("tpSituacao")
        End Set
    End Property

    ''' <summary>
    ''' Set to True by XmlSerializer when a tpSituacao element is read; a caller must set it by hand
    ''' before sending a value, including 0.
    ''' </summary>
    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property tpSituacaoSpecified() As Boolean
        Get
            Return Me.tpSituacaoFieldSpecified
        End Get
        Set(value As Boolean)
            Me.tpSituacaoFieldSpecified = value
            Me.RaisePropertyChanged("tpSituacaoSpecified")
        End Set
    End Property

    ''' <summary>
    ''' Same notification path as in crdMotivoLiberacaoED. Each class has its own copy, so handlers
    ''' attached to a parent object do not hear changes made on its child objects.
    ''' </summary>
    Protected Sub RaisePropertyChanged(ByVal propertyName As String)
        RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
    End Sub

End Class

''' <summary>
''' Links a crdMotivoLiberacaoCriterioED to a crdMotivoRetencaoCriterioED, a
''' criterioFiscalizacaoCredenciadoED, a habServicoCriterioED, a subCriterioFiscED and two
''' process-type criterion objects, alongside integer keys and a tpSituacao code. Its 17 serialized
''' members use Order 0 to 16.
''' </summary>
<System.Serializable(), _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://midia.caf.teltalix.com/"), _
 System.Diagnostics.DebuggerStepThrough(), _
 System.CodeDom.Compiler.GeneratedCode("System.Xml", "2.0.50727.8009"), _
 System.ComponentModel.DesignerCategory("code")> _
Public Class subCritAssocCritED
    Implements System.ComponentModel.INotifyPropertyChanged

    ''' <summary>
    ''' The six related-object fields below have no Specified flags and are omitted when Nothing.
    ''' Any combination of them may be filled, because nothing here requires or excludes one.
    ''' </summary>
    Private crdMotivoLiberacaoCriterioEDField As crdMotivoLiberacaoCriterioED
    Private crdMotivoRetencaoCriterioEDField As crdMotivoRetencaoCriterioED
    Private criterioFiscalizacaoCredenciadoEDField As criterioFiscalizacaoCredenciadoED
    Private dadosSessaoField As sessionED
    Private habServicoCriterioEDField As habServicoCriterioED
    ''' <summary>
    ''' Each of the seven integer keys in this class has its own Specified flag, and no key is
    ''' derived from or checked against the object fields, so an object and its key can disagree.
    ''' </summary>
    Private nroIntCritFiscCredenField As Integer
    Private nroIntCritFiscCredenFieldSpecified As Boolean
    Private nroIntMotLibCritCrdField As Integer
    Private nroIntMotLibCritCrdFieldSpecified As Boolean
    Private nroIntMotRetCritCrdField As Integer
    Private nroIntMotRetCritCrdFieldSpecified As Boolean
    Private nroIntServicoCriterioHabField As Integer
    Private nroIntServicoCriterioHabFieldSpecified As Boolean
    Private nroIntSubCritAssocCritField As Integer
    Private nroIntSubCritAssocCritFieldSpecified As Boolean
    Private nroIntSubCriterioFiscField As Integer
    Private nroIntSubCriterioFiscFieldSpecified As Boolean
    Private nroIntTpProcCritFptField As Integer
    Private nroIntTpProcCritFptFieldSpecified As Boolean
    Private nroIntTpProcCritVeiField As Integer
    Private nroIntTpProcCritVeiFieldSpecified As Boolean
    Private subCriterioFiscEDField As subCriterioFiscED
    Private tipoProcessoCriterioEDField As tipoProcessoCriterioED
    Private tipoProcessoCriterioFptEDField As tipoProcessoCriterioFptED
    Private tpSituacaoField As SByte
    Private tpSituacaoFieldSpecified As Boolean

    Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged

    ''' <summary>
    ''' The property shares its name with its type. Assigning it stores the reference and notifies,
    ''' but it does not update nroIntMotLibCritCrd below.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=0)> _
    Public Property crdMotivoLiberacaoCriterioED() As crdMotivoLiberacaoCriterioED
        Get
            Return Me.crdMotivoLiberacaoCriterioEDField
        End Get
        Set(value As crdMotivoLiberacaoCriterioED)
            Me.crdMotivoLiberacaoCriterioEDField = value
            Me.RaisePropertyChanged("crdMotivoLiberacaoCriterioED")
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=1)> _
    Public Property crdMotivoRetencaoCriterioED() As crdMotivoRetencaoCriterioED
        Get
            Return Me.crdMotivoRetencaoCriterioEDField
        End Get
        Set(value As crdMotivoRetencaoCriterioED)
            Me.crdMotivoRetencaoCriterioEDField = value
            Me.RaisePropertyChanged("crdMotivoRetencaoCriterioED")
        End Set
    End Property

    ''' <summary>
    ''' Serialized in full when set, including whatever that object itself references, so large
    ''' object graphs produce correspondingly large XML.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=2)> _
    Public Property criterioFiscalizacaoCredenciadoED() As criterioFiscalizacaoCredenciadoED
        Get
            Return Me.criterioFiscalizacaoCredenciadoEDField
        End Get
        Set(value As criterioFiscalizacaoCredenciadoED)
            Me.criterioFiscalizacaoCredenciadoEDField = value
            Me.RaisePropertyChanged("criterioFiscalizacaoCredenciadoED")
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=3)> _
    Public Property dadosSessao() As sessionED
        Get
            Return Me.dadosSessaoField
        End Get
        Set(value As sessionED)
            Me.dadosSessaoField = value
            Me.RaisePropertyChanged("dadosSessao")
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=4)> _
    Public Property habServicoCriterioED() As habServicoCriterioED
        Get
            Return Me.habServicoCriterioEDField
        End Get
        Set(value As habServicoCriterioED)
            Me.habServicoCriterioEDField = value
            Me.RaisePropertyChanged("habServicoCriterioED")
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=5)> _
    Public Property nroIntCritFiscCreden() As Integer
        Get
            Return Me.nroIntCritFiscCredenField
        End Get
        Set(value As Integer)
            Me.nroIntCritFiscCredenField = value
            Me.RaisePropertyChanged("nroIntCritFiscCreden")
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property nroIntCritFiscCredenSpecified() As Boolean
        Get
            Return Me.nroIntCritFiscCredenFieldSpecified
        End Get
        Set(value As Boolean)
            Me.nroIntCritFiscCredenFieldSpecified = value
            Me.RaisePropertyChanged("nroIntCritFiscCredenSpecified")
        End Set
    End Property

    ''' <summary>
    ''' Written only when nroIntMotLibCritCrdSpecified is True. It is not read from
    ''' crdMotivoLiberacaoCriterioED.nroIntMotLibCritCrd, even though the two carry the same name.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=6)> _
    Public Property nroIntMotLibCritCrd() As Integer
        Get
            Return Me.nroIntMotLibCritCrdField
        End Get
        Set(value As Integer)
            Me.nroIntMotLibCritCrdField = value
            Me.RaisePropertyChanged("nroIntMotLibCritCrd")
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property nroIntMotLibCritCrdSpecified() As Boolean
        Get
            Return Me.nroIntMotLibCritCrdFieldSpecified
        End Get
        Set(value As Boolean)
            Me.nroIntMotLibCritCrdFieldSpecified = value
            Me.RaisePropertyChanged("nroIntMotLibCritCrdSpecified")
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=7)> _
    Public Property nroIntMotRetCritCrd() As Integer
        Get
            Return Me.nroIntMotRetCritCrdField
        End Get
        Set(value As Integer)
            Me.nroIntMotRetCritCrdField = value
            Me.RaisePropertyChanged("nroIntMotRetCritCrd")
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property nroIntMotRetCritCrdSpecified() As Boolean
        Get
            Return Me.nroIntMotRetCritCrdFieldSpecified
        End Get
        Set(value As Boolean)
            Me.nroIntMotRetCritCrdFieldSpecified = value
            Me.RaisePropertyChanged("nroIntMotRetCritCrdSpecified")
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=8)> _
    Public Property nroIntServicoCriterioHab() As Integer
        Get
            Return Me.nroIntServicoCriterioHabField
        End Get
        Set(value As Integer)
            Me.nroIntServicoCriterioHabField = value
            Me.RaisePropertyChanged("nroIntServicoCriterioHab")
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property nroIntServicoCriterioHabSpecified() As Boolean
        Get
            Return Me.nroIntServicoCriterioHabFieldSpecified
        End Get
        Set(value As Boolean)
            Me.nroIntServicoCriterioHabFieldSpecified = value
            Me.RaisePropertyChanged("nroIntServicoCriterioHabSpecified")
        End Set
    End Property

    ''' <summary>
    ''' The value is sent only when nroIntSubCritAssocCritSpecified is True. A new object therefore
    ''' writes no key here until both the value and the flag are set.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=9)> _
    Public Property nroIntSubCritAssocCrit() As Integer
        Get
            Return Me.nroIntSubCritAssocCritField
        End Get
        Set(value As Integer)
            Me.nroIntSubCritAssocCritField = value
            Me.RaisePropertyChanged("nroIntSubCritAssocCrit")
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property nroIntSubCritAssocCritSpecified() As Boolean
        Get
            Return Me.nroIntSubCritAssocCritFieldSpecified
        End Get
        Set(value As Boolean)
            Me.nroIntSubCritAssocCritFieldSpecified = value
            Me.RaisePropertyChanged("nroIntSubCritAssocCritSpecified")
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=10)> _
    Public Property nroIntSubCriterioFisc() As Integer
        Get
            Return Me.nroIntSubCriterioFiscField
        End Get
        Set(value As Integer)
            Me.nroIntSubCriterioFiscField = value
            Me.RaisePropertyChanged("nroIntSubCriterioFisc")
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property nroIntSubCriterioFiscSpecified() As Boolean
        Get
            Return Me.nroIntSubCriterioFiscFieldSpecified
        End Get
        Set(value As Boolean)
            Me.nroIntSubCriterioFiscFieldSpecified = value
            Me.RaisePropertyChanged("nroIntSubCriterioFiscSpecified")
        End Set
    End Property

    ''' <summary>
    ''' nroIntTpProcCritFpt and nroIntTpProcCritVei are independent keys with separate flags;
    ''' setting one has no effect on the other or on the two process-type objects.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=11)> _
    Public Property nroIntTpProcCritFpt() As Integer
        Get
            Return Me.nroIntTpProcCritFptField
        End Get
        Set(value As Integer)
            Me.nroIntTpProcCritFptField = value
            Me.RaisePropertyChanged("nroIntTpProcCritFpt")
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property nroIntTpProcCritFptSpecified() As Boolean
        Get
            Return Me.nroIntTpProcCritFptFieldSpecified
        End Get
        Set(value As Boolean)
            Me.nroIntTpProcCritFptFieldSpecified = value
            Me.RaisePropertyChanged("nroIntTpProcCritFptSpecified")
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=12)> _
    Public Property nroIntTpProcCritVei() As Integer
        Get
            Return Me.nroIntTpProcCritVeiField
        End Get
        Set(value As Integer)
            Me.nroIntTpProcCritVeiField = value
            Me.RaisePropertyChanged("nroIntTpProcCritVei")
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property nroIntTpProcCritVeiSpecified() As Boolean
        Get
            Return Me.nroIntTpProcCritVeiFieldSpecified
        End Get
        Set(value As Boolean)
            Me.nroIntTpProcCritVeiFieldSpecified = value
            Me.RaisePropertyChanged("nroIntTpProcCritVeiSpecified")
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=13)> _
    Public Property subCriterioFiscED() As subCriterioFiscED
        Get
            Return Me.subCriterioFiscEDField
        End Get
        Set(value As subCriterioFiscED)
            Me.subCriterioFiscEDField = value
            Me.RaisePropertyChanged("subCriterioFiscED")
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=14)> _
    Public Property tipoProcessoCriterioED() As tipoProcessoCriterioED
        Get
            Return Me.tipoProcessoCriterioEDField
        End Get
        Set(value As tipoProcessoCriterioED)
            Me.tipoProcessoCriterioEDField = value
            Me.RaisePropertyChanged("tipoProcessoCriterioED")
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=15)> _
    Public Property tipoProcessoCriterioFptED() As tipoProcessoCriterioFptED
        Get
            Return Me.tipoProcessoCriterioFptEDField
        End Get
        Set(value As tipoProcessoCriterioFptED)
            Me.tipoProcessoCriterioFptEDField = value
            Me.RaisePropertyChanged("tipoProcessoCriterioFptED")
        End Set
    End Property

    ''' <summary>
    ''' Same SByte range, -128..127, as tpSituacao in crdMotivoLiberacaoCriterioED. The value is
    ''' written only when tpSituacaoSpecified is True.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=16)> _
    Public Property tpSituacao() As SByte
        Get
            Return Me.tpSituacaoField
        End Get
        Set(value As SByte)
            Me.tpSituacaoField = value
            Me.RaisePropertyChanged("tpSituacao")
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property tpSituacaoSpecified() As Boolean
        Get
            Return Me.tpSituacaoFieldSpecified
        End Get
        Set(value As Boolean)
            Me.tpSituacaoFieldSpecified = value
            Me.RaisePropertyChanged("tpSituacaoSpecified")
        End Set
    End Property

    ''' <summary>
    ''' This is the last notification helper. Every setter in this class passes its own property
    ''' name as a literal, so renaming a property also requires changing that string, or listeners
    ''' will receive the old name.
    ''' </summary>
    Protected Sub RaisePropertyChanged(ByVal propertyName As String)
        RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
    End Sub

End Class

End Namespace
