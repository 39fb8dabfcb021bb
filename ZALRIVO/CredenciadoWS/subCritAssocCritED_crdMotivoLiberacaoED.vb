Option Strict Off
Option Explicit On

Imports System
Imports System.ComponentModel
Imports System.Diagnostics
Imports System.Xml.Serialization

Namespace CredenciadoWS
    
    ''' <summary>
    ''' A record linking a sub-criterion to a criterion. Every public property is mapped to an XML
    ''' element, so renaming one changes the wire format the service expects.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.8009"),  _
     System.SerializableAttribute(),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://credenciado.caf.teltalix.com/"),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     DebuggerStepThroughAttribute()>  _
    Public Class subCritAssocCritED
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' Reference-typed fields have no Specified flag. A Nothing value is left out of the XML,
        ''' because IsNullable defaults to false for XmlElement.
        ''' </summary>
        Private crdMotivoLiberacaoCriterioEDField As crdMotivoLiberacaoCriterioED
        
        ''' <summary>
        ''' Like the field above, this holds a reference that the getter hands out unchanged.
        ''' Changes made to the returned object alter this record without raising this object's
        ''' PropertyChanged.
        ''' </summary>
        Private crdMotivoRetencaoCriterioEDField As crdMotivoRetencaoCriterioED
        
        ''' <summary>
        ''' Kept apart from the Integer nroIntCritFiscCreden. No code here ties the object to the
        ''' number, so a caller can send either one, both or neither, and each must be assigned
        ''' separately.
        ''' </summary>
        Private criterioFiscalizacaoCredenciadoEDField As criterioFiscalizacaoCredenciadoED
        
        ''' <summary>
        ''' XmlSerializer tracks no object identity. A single sessionED shared by several records is
        ''' written out in full under each of them, and it comes back on reading as separate copies.
        ''' </summary>
        Private dadosSessaoField As sessionED
        
        ''' <summary>
        ''' Independent of nroIntServicoCriterioHab in the same way. Assigning this object does not
        ''' fill that number or its Specified flag.
        ''' </summary>
        Private habServicoCriterioEDField As habServicoCriterioED
        
        ''' <summary>
        ''' A value-typed field cannot hold Nothing, so it is paired with the Boolean below. That
        ''' flag, not the value, decides whether the element is sent.
        ''' </summary>
        Private nroIntCritFiscCredenField As Integer
        
        ''' <summary>
        ''' Defaults to False. An Integer assigned without also setting this flag to True is
        ''' silently dropped from the request.
        ''' </summary>
        Private nroIntCritFiscCredenFieldSpecified As Boolean
        
        ''' <summary>
        ''' The element name nroIntMotLibCritCrd also appears in crdMotivoLiberacaoCriterioED, so
        ''' this value lines up by name with that class. The criterion number does not.
        ''' </summary>
        Private nroIntMotLibCritCrdField As Integer
        
        ''' <summary>
        ''' Zero is a valid xs:int. After a message is read, a 0 in nroIntMotLibCritCrd means the
        ''' element was absent only when this flag is False.
        ''' </summary>
        Private nroIntMotLibCritCrdFieldSpecified As Boolean
        
        Private nroIntMotRetCritCrdField As Integer
        
        ''' <summary>
        ''' Each flag guards only its own value. Setting this one to True leaves the neighbouring
        ''' Specified flags as they were.
        ''' </summary>
        Private nroIntMotRetCritCrdFieldSpecified As Boolean
        
        Private nroIntServicoCriterioHabField As Integer
        
        ''' <summary>
        ''' Every flag is False on a newly created object, so a new record sends none of its Integer
        ''' elements until each flag is set.
        ''' </summary>
        Private nroIntServicoCriterioHabFieldSpecified As Boolean
        
        Private nroIntSubCritAssocCritField As Integer
        
        ''' <summary>
        ''' On reading, a missing nroIntSubCritAssocCrit element leaves both this flag and the value
        ''' at their defaults, False and 0.
        ''' </summary>
        Private nroIntSubCritAssocCritFieldSpecified As Boolean
        
        Private nroIntSubCriterioFiscField As Integer
        
        Private nroIntSubCriterioFiscFieldSpecified As Boolean
        
        ''' <summary>
        ''' nroIntTpProcCritFpt and nroIntTpProcCritVei below are two separate numbers with separate
        ''' flags. Filling one does not fill or clear the other.
        ''' </summary>
        Private nroIntTpProcCritFptField As Integer
        
        Private nroIntTpProcCritFptFieldSpecified As Boolean
        
        Private nroIntTpProcCritVeiField As Integer
        
        Private nroIntTpProcCritVeiFieldSpecified As Boolean
        
        ''' <summary>
        ''' As with the other object members, Nothing here drops the subCriterioFiscED element. The
        ''' number nroIntSubCriterioFisc is governed only by its own flag.
        ''' </summary>
        Private subCriterioFiscEDField As subCriterioFiscED
        
        Private tipoProcessoCriterioEDField As tipoProcessoCriterioED
        
        ''' <summary>
        ''' tipoProcessoCriterioED and tipoProcessoCriterioFptED are distinct types held in distinct
        ''' fields, and they are written in that order at positions 14 and 15.
        ''' </summary>
        Private tipoProcessoCriterioFptEDField As tipoProcessoCriterioFptED
        
        ''' <summary>
        ''' SByte maps to xs:byte, so only -128 through 127 fit. Larger codes cannot be stored here.
        ''' </summary>
        Private tpSituacaoField As SByte
        
        ''' <summary>
        ''' Example: with tpSituacao set to 3 and this flag False, the element is left out. With the
        ''' flag True the XML carries 3. Reading an element holding -5 sets this flag to True and
        ''' tpSituacao to -5.
        ''' </summary>
        Private tpSituacaoFieldSpecified As Boolean
        
        ''' <summary>
        ''' The Order values must run without gaps in each class and match the element sequence of
        ''' the schema. Once one member has an Order, every serialized member must have one, or the
        ''' serializer rejects the type.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=0)>  _
        Public Property crdMotivoLiberacaoCriterioED() As crdMotivoLiberacaoCriterioED
            Get
                ' Returns the stored reference itself, not a copy, so the caller and the record
                ' share the same object.
                Return Me.crdMotivoLiberacaoCriterioEDField
            End Get
            Set
                Me.crdMotivoLiberacaoCriterioEDField = value
                ' The string must match the property name exactly. A listener that filters on
                ' PropertyName stops seeing this member if the property is renamed and this
                ' literal is not.
                Me.RaisePropertyChanged("crdMotivoLiberacaoCriterioED")
            End Set
        End Property
        
        ''' <summary>
        ''' Order 1 makes this the second child element. Adding a member in between would mean
        ''' renumbering every later Order to keep the sequence without gaps.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=1)>  _
        Public Property crdMotivoRetencaoCriterioED() As crdMotivoRetencaoCriterioED
            Get
                Return Me.crdMotivoRetencaoCriterioEDField
            End Get
            Set
                ' Assigning Nothing is allowed. It clears the field, which removes the element
                ' from the next serialized output.
                Me.crdMotivoRetencaoCriterioEDField = value
                Me.RaisePropertyChanged("crdMotivoRetencaoCriterioED")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=2)>  _
        Public Property criterioFiscalizacaoCredenciadoED() As criterioFiscalizacaoCredenciadoED
            Get
                Return Me.criterioFiscalizacaoCredenciadoEDField
            End Get
            Set
                ' Nothing compares the new object with nroIntCritFiscCreden, so the two are stored
                ' independently.
                Me.criterioFiscalizacaoCredenciadoEDField = value
                Me.RaisePropertyChanged("criterioFiscalizacaoCredenciadoED")
            End Set
        End Property
        
        ''' <summary>
        ''' At position 3, the session element is written after the three criterion objects rather
        ''' than first.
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
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=4)>  _
        Public Property habServicoCriterioED() As habServicoCriterioED
            Get
                Return Me.habServicoCriterioEDField
            End Get
            Set
                Me.habServicoCriterioEDField = value
                Me.RaisePropertyChanged("habServicoCriterioED")
            End Set
        End Property
        
        ''' <summary>
        ''' The setter does not touch nroIntCritFiscCredenSpecified. Callers must set both, and the
        ''' same holds for every value and Specified pair below.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=5)>  _
        Public Property nroIntCritFiscCreden() As Integer
            Get
                ' With the flag False this still returns whatever was last assigned, 0 by default.
                ' The getter never looks at the flag.
                Return Me.nroIntCritFiscCredenField
            End Get
            Set
                Me.nroIntCritFiscCredenField = value
                ' The notification is raised whether or not the Specified flag is True, so a
                ' listener cannot tell from this event alone whether the value will be sent.
                Me.RaisePropertyChanged("nroIntCritFiscCreden")
            End Set
        End Property
        
        ''' <summary>
        ''' XmlSerializer finds this property by the "Specified" suffix on the name. It reads it to
        ''' decide whether to write the element, and sets it to True when the element is present on
        ''' input. XmlIgnore keeps the flag itself off the wire.
        ''' </summary>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property nroIntCritFiscCredenSpecified() As Boolean
            Get
                Return Me.nroIntCritFiscCredenFieldSpecified
            End Get
            Set
                Me.nroIntCritFiscCredenFieldSpecified = value
                ' Setting a value and then its flag raises two events, one named
                ' nroIntCritFiscCreden and one named nroIntCritFiscCredenSpecified, in the order
                ' the caller makes the assignments.
                Me.RaisePropertyChanged("nroIntCritFiscCredenSpecified")
            End Set
        End Property
        
        ''' <summary>
        ''' Order 6 keeps this number right after nroIntCritFiscCreden in the output. The Specified
        ''' members carry no Order because XmlIgnore takes them out of the sequence.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=6)>  _
        Public Property nroIntMotLibCritCrd() As Integer
            Get
                Return Me.nroIntMotLibCritCrdField
            End Get
            Set
                Me.nroIntMotLibCritCrdField = value
                Me.RaisePropertyChanged("nroIntMotLibCritCrd")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property nroIntMotLibCritCrdSpecified() As Boolean
            Get
                Return Me.nroIntMotLibCritCrdFieldSpecified
            End Get
            Set
                ' Setting this back to False does not reset nroIntMotLibCritCrd. It only keeps the
                ' element out of the next serialization.
                Me.nroIntMotLibCritCrdFieldSpecified = value
                Me.RaisePropertyChanged("nroIntMotLibCritCrdSpecified")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=7)>  _
        Public Property nroIntMotRetCritCrd() As Integer
            Get
                Return Me.nroIntMotRetCritCrdField
            End Get
            Set
                Me.nroIntMotRetCritCrdField = value
                ' Example: a caller that sets nroIntMotRetCritCrd to 12 but leaves
                ' nroIntMotRetCritCrdSpecified False still gets 12 back from the getter, yet the
                ' request carries no nroIntMotRetCritCrd element.
                Me.RaisePropertyChanged("nroIntMotRetCritCrd")
            End Set
        End Property
        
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
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=8)>  _
        Public Property nroIntServicoCriterioHab() As Integer
            Get
                Return Me.nroIntServicoCriterioHabField
            End Get
            Set
                Me.nroIntServicoCriterioHabField = value
                Me.RaisePropertyChanged("nroIntServicoCriterioHab")
            End Set
        End Property
        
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
        
        ''' <summary>
        ''' Order 9 puts this number after nroIntServicoCriterioHab and before
        ''' nroIntSubCriterioFisc. The position is fixed, whatever order the caller assigns in.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=9)>  _
        Public Property nroIntSubCritAssocCrit() As Integer
            Get
                Return Me.nroIntSubCritAssocCritField
            End Get
            Set
                Me.nroIntSubCritAssocCritField = value
                Me.RaisePropertyChanged("nroIntSubCritAssocCrit")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property nroIntSubCritAssocCritSpecified() As Boolean
            Get
                Return Me.nroIntSubCritAssocCritFieldSpecified
            End Get
            Set
                Me.nroIntSubCritAssocCritFieldSpecified = value
                Me.RaisePropertyChanged("nroIntSubCritAssocCritSpecified")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=10)>  _
        Public Property nroIntSubCriterioFisc() As Integer
            Get
                Return Me.nroIntSubCriterioFiscField
            End Get
            Set
                Me.nroIntSubCriterioFiscField = value
                Me.RaisePropertyChanged("nroIntSubCriterioFisc")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property nroIntSubCriterioFiscSpecified() As Boolean
            Get
                Return Me.nroIntSubCriterioFiscFieldSpecified
            End Get
            Set
                Me.nroIntSubCriterioFiscFieldSpecified = value
                Me.RaisePropertyChanged("nroIntSubCriterioFiscSpecified")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=11)>  _
        Public Property nroIntTpProcCritFpt() As Integer
            Get
                Return Me.nroIntTpProcCritFptField
            End Get
            Set
                Me.nroIntTpProcCritFptField = value
                Me.RaisePropertyChanged("nroIntTpProcCritFpt")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property nroIntTpProcCritFptSpecified() As Boolean
            Get
                Return Me.nroIntTpProcCritFptFieldSpecified
            End Get
            Set
                Me.nroIntTpProcCritFptFieldSpecified = value
                Me.RaisePropertyChanged("nroIntTpProcCritFptSpecified")
            End Set
        End Property
        
        ''' <summary>
        ''' At Order 12 this is the last Integer element. The object members follow at 13 to 15, and
        ''' tpSituacao closes the sequence at 16.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=12)>  _
        Public Property nroIntTpProcCritVei() As Integer
            Get
                Return Me.nroIntTpProcCritVeiField
            End Get
            Set
                Me.nroIntTpProcCritVeiField = value
                Me.RaisePropertyChanged("nroIntTpProcCritVei")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property nroIntTpProcCritVeiSpecified() As Boolean
            Get
                Return Me.nroIntTpProcCritVeiFieldSpecified
            End Get
            Set
                Me.nroIntTpProcCritVeiFieldSpecified = value
                Me.RaisePropertyChanged("nroIntTpProcCritVeiSpecified")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=13)>  _
        Public Property subCriterioFiscED() As subCriterioFiscED
            Get
                Return Me.subCriterioFiscEDField
            End Get
            Set
                Me.subCriterioFiscEDField = value
                Me.RaisePropertyChanged("subCriterioFiscED")
            End Set
        End Property
        
        ''' <summary>
        ''' Nothing here drops only this element. tipoProcessoCriterioFptED at Order 15 is still
        ''' written if it is set.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=14)>  _
        Public Property tipoProcessoCriterioED() As tipoProcessoCriterioED
            Get
                Return Me.tipoProcessoCriterioEDField
            End Get
            Set
                Me.tipoProcessoCriterioEDField = value
                Me.RaisePropertyChanged("tipoProcessoCriterioED")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=15)>  _
        Public Property tipoProcessoCriterioFptED() As tipoProcessoCriterioFptED
            Get
                Return Me.tipoProcessoCriterioFptEDField
            End Get
            Set
                Me.tipoProcessoCriterioFptEDField = value
                Me.RaisePropertyChanged("tipoProcessoCriterioFptED")
            End Set
        End Property
        
        ''' <summary>
        ''' No Specified flag is honoured unless its type is a value type. This one pairs with
        ''' tpSituacaoSpecified below.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=16)>  _
        Public Property tpSituacao() As SByte
            Get
                ' Because the field is an SByte, an incoming value outside -128 to 127 cannot be
                ' loaded. Deserialization throws instead of wrapping the value.
                Return Me.tpSituacaoField
            End Get
            Set
                ' Converting an Integer such as 200 to SByte in order to assign it throws
                ' OverflowException under Visual Basic's default overflow checking, before this
                ' setter runs.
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
                ' Setting this to True while tpSituacao still holds its default sends an explicit
                ' 0 rather than leaving the element out.
                Me.tpSituacaoFieldSpecified = value
                Me.RaisePropertyChanged("tpSituacaoSpecified")
            End Set
        End Property
        
        ''' <summary>
        ''' Listeners are notified on every set, even when the new value equals the old one. There
        ''' is no equality check.
        ''' </summary>
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        ''' <summary>
        ''' Called after the field is assigned, so handlers that read the property see the new
        ''' value.
        ''' </summary>
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            ' The handler list is copied into a local first. If another thread removes the last
            ' handler between the test and the call, the call still uses a non-Nothing delegate.
            Dim e As System.ComponentModel.PropertyChangedEventHandler = Me.PropertyChangedEvent
            ' With no subscribers the set only stores the value. Nothing is raised, and no event
            ' args object is allocated.
            If (Not (e) Is Nothing) Then
                ' Handlers run synchronously on the thread that called the setter. A handler that
                ' throws sends the exception out of the property assignment, after the field has
                ' already changed.
                e(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
            End If
        End Sub
    End Class
    
    ''' <summary>
    ''' The reason linked to one withheld criterion. It shares the record shape of
    ''' subCritAssocCritED, with the same Specified pairing and change notification.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.8009"),  _
     System.SerializableAttribute(),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://credenciado.caf.teltalix.com/"),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     DebuggerStepThroughAttribute()>  _
    Public Class crdMotivoLiberacaoCriterioED
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' A Nothing string is omitted, but an empty string is written as an empty ajuda element.
        ''' The two therefore read back differently, as Nothing and as an empty string.
        ''' </summary>
        Private ajudaField As String
        
        ''' <summary>
        ''' Its type is criterioFiscalizacaoCrdED, not the criterioFiscalizacaoCredenciadoED used by
        ''' subCritAssocCritED for its criterion object.
        ''' </summary>
        Private crdCriterioFiscalizacaoEDField As criterioFiscalizacaoCrdED
        
        ''' <summary>
        ''' This points back to a crdMotivoLiberacaoED, whose crdMotivoLiberacaoCriterios array can
        ''' hold this object. XmlSerializer throws InvalidOperationException on a circular
        ''' reference, so both directions must not be filled on a graph that is serialized.
        ''' </summary>
        Private crdMotivoLiberacaoField As crdMotivoLiberacaoED
        
        ''' <summary>
        ''' Separate from any session held by a parent crdMotivoLiberacaoED. A child in that array
        ''' carries its own dadosSessao element when this is set.
        ''' </summary>
        Private dadosSessaoField As sessionED
        
        ''' <summary>
        ''' The criterion number here is nroIntCritFiscCrd. It is a different element name from
        ''' nroIntCritFiscCreden in subCritAssocCritED, so values cannot be copied between the two
        ''' by name.
        ''' </summary>
        Private nroIntCritFiscCrdField As Integer
        
        Private nroIntCritFiscCrdFieldSpecified As Boolean
        
        Private nroIntMotLibCritCrdField As Integer
        
        Private nroIntMotLibCritCrdFieldSpecified As Boolean
        
        ''' <summary>
        ''' nroIntMotLiberacaoCrd also exists on crdMotivoLiberacaoED, the type of the
        ''' back-reference. The two copies are not synchronised, so a child can carry a number
        ''' different from its parent's.
        ''' </summary>
        Private nroIntMotLiberacaoCrdField As Integer
        
        Private nroIntMotLiberacaoCrdFieldSpecified As Boolean
        
        ''' <summary>
        ''' The same SByte limits as tpSituacao in subCritAssocCritED apply here, with its own
        ''' Specified flag below.
        ''' </summary>
        Private tpSituacaoField As SByte
        
        Private tpSituacaoFieldSpecified As Boolean
        
        ''' <summary>
        ''' In this class the help text comes first at Order 0, before the criterion and parent
        ''' objects.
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
        ''' At Order 2, a parent that is set is written whole inside this element, including the
        ''' parent's own arrays.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=2)>  _
        Public Property crdMotivoLiberacao() As crdMotivoLiberacaoED
            Get
                Return Me.crdMotivoLiberacaoField
            End Get
            Set
                ' Assigning a parent does not add this object to the parent's
                ' crdMotivoLiberacaoCriterios array. Each direction of the link is set separately.
                Me.crdMotivoLiberacaoField = value
                Me.RaisePropertyChanged("crdMotivoLiberacao")
            End Set
        End Property
        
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
        ''' Order 4 places the criterion number after the three object members and the session,
        ''' ahead of the other numbers.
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
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=5)>  _
        Public Property nroIntMotLibCritCrd() As Integer
            Get
                Return Me.nroIntMotLibCritCrdField
            End Get
            Set
                Me.nroIntMotLibCritCrdField = value
                Me.RaisePropertyChanged("nroIntMotLibCritCrd")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property nroIntMotLibCritCrdSpecified() As Boolean
            Get
                Return Me.nroIntMotLibCritCrdFieldSpecified
            End Get
            Set
                Me.nroIntMotLibCritCrdFieldSpecified = value
                Me.RaisePropertyChanged("nroIntMotLibCritCrdSpecified")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=6)>  _
        Public Property nroIntMotLiberacaoCrd() As Integer
            Get
                Return Me.nroIntMotLiberacaoCrdField
            End Get
            Set
                Me.nroIntMotLiberacaoCrdField = value
                Me.RaisePropertyChanged("nroIntMotLiberacaoCrd")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property nroIntMotLiberacaoCrdSpecified() As Boolean
            Get
                Return Me.nroIntMotLiberacaoCrdFieldSpecified
            End Get
            Set
                Me.nroIntMotLiberacaoCrdFieldSpecified = value
                Me.RaisePropertyChanged("nroIntMotLiberacaoCrdSpecified")
            End Set
        End Property
        
        ''' <summary>
        ''' Order 7 makes tpSituacao the last element of this type.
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
        ''' Declaring the event makes Visual Basic create a hidden backing field named
        ''' PropertyChangedEvent, which RaisePropertyChanged reads directly.
        ''' </summary>
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            ' This is the same copy-then-test pattern as in subCritAssocCritED. A handler removed
            ' on another thread between the test and the call causes no NullReferenceException.
            Dim e As System.ComponentModel.PropertyChangedEventHandler = Me.PropertyChangedEvent
            If (Not (e) Is Nothing) Then
                ' The sender is Me, so one handler shared by several records can tell them apart.
                ' The args carry only the property name, with no old or new value.
                e(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
            End If
        End Sub
    End Class
    
    ''' <summary>
    ''' A reason for releasing criteria, carrying its lists of linked criteria and processes.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.8009"),  _
     System.SerializableAttribute(),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://credenciado.caf.teltalix.com/"),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     DebuggerStepThroughAttribute()>  _
    Public Class crdMotivoLiberacaoED
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' As in crdMotivoLiberacaoCriterioED, Nothing omits the ajuda element, while an empty
        ''' string is sent as an empty element.
        ''' </summary>
        Private ajudaField As String
        
        ''' <summary>
        ''' Short maps to xs:short, limiting the code to -32768 through 32767.
        ''' </summary>
        Private codGddMotLiberacaoField As Short
        
        ''' <summary>
        ''' Example: with codGddMotLiberacao at 7 and this flag False, no codGddMotLiberacao element
        ''' is written. Once the flag is True the XML carries 7.
        ''' </summary>
        Private codGddMotLiberacaoFieldSpecified As Boolean
        
        ''' <summary>
        ''' Entries are Nullable(Of Integer), so single positions in the list can be empty. This is
        ''' distinct from the whole array being Nothing.
        ''' </summary>
        Private codMotivoLiberacaoListField() As System.Nullable(Of Integer)
        
        ''' <summary>
        ''' Replacing an entry in place, as in array(0) = item, raises no PropertyChanged. Only
        ''' assigning a whole array through the setter notifies listeners.
        ''' </summary>
        Private crdMotivoLiberacaoCriteriosField() As crdMotivoLiberacaoCriterioED
        
        ''' <summary>
        ''' Same unwrapped, nil-preserving layout as the other arrays. Each non-Nothing entry is
        ''' written in full in array order.
        ''' </summary>
        Private crdProcessosField() As crdProcessoED
        
        Private dadosSessaoField As sessionED
        
        Private descricaoField As String
        
        ''' <summary>
        ''' A plain Boolean whose default False is indistinguishable from a received False unless
        ''' exibeMsgSpecified is checked.
        ''' </summary>
        Private exibeMsgField As Boolean
        
        Private exibeMsgFieldSpecified As Boolean
        
        ''' <summary>
        ''' Carries the same element name as crdMotivoLiberacaoCriterioED.nroIntMotLiberacaoCrd, so
        ''' values correspond by name between a parent and its entries.
        ''' </summary>
        Private nroIntMotLiberacaoCrdField As Integer
        
        Private nroIntMotLiberacaoCrdFieldSpecified As Boolean
        
        ''' <summary>
        ''' Stored as Short, so it goes out as xs:short with the same -32768 to 32767 range as
        ''' codGddMotLiberacao.
        ''' </summary>
        Private qtdItemField As Short
        
        Private qtdItemFieldSpecified As Boolean
        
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
        ''' Order 1 keeps the code immediately after ajuda and before the three repeated list
        ''' elements.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=1)>  _
        Public Property codGddMotLiberacao() As Short
            Get
                Return Me.codGddMotLiberacaoField
            End Get
            Set
                Me.codGddMotLiberacaoField = value
                Me.RaisePropertyChanged("codGddMotLiberacao")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property codGddMotLiberacaoSpecified() As Boolean
            Get
                Return Me.codGddMotLiberacaoFieldSpecified
            End Get
            Set
                Me.codGddMotLiberacaoFieldSpecified = value
                Me.RaisePropertyChanged("codGddMotLiberacaoSpecified")
            End Set
        End Property
        
        ''' <summary>
        ''' XmlElement on an array writes one codMotivoLiberacaoList element per entry, with no
        ''' wrapping parent element. IsNullable:=true writes a Nothing entry as an element marked
        ''' xsi:nil, so positions are kept.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute("codMotivoLiberacaoList", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, IsNullable:=true, Order:=2)>  _
        Public Property codMotivoLiberacaoList() As System.Nullable(Of Integer)()
            Get
                ' Returns the array itself, so edits the caller makes to its entries change this
                ' record directly.
                Return Me.codMotivoLiberacaoListField
            End Get
            Set
                ' Example: assigning {5, Nothing, 7} writes three codMotivoLiberacaoList elements
                ' with the middle one nil. Reading them back gives a three-entry array with
                ' Nothing in the middle.
                Me.codMotivoLiberacaoListField = value
                Me.RaisePropertyChanged("codMotivoLiberacaoList")
            End Set
        End Property
        
        ''' <summary>
        ''' Each entry goes out as a repeated crdMotivoLiberacaoCriterios element. Nothing entries
        ''' are written as nil elements rather than skipped.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute("crdMotivoLiberacaoCriterios", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, IsNullable:=true, Order:=3)>  _
        Public Property crdMotivoLiberacaoCriterios() As crdMotivoLiberacaoCriterioED()
            Get
                Return Me.crdMotivoLiberacaoCriteriosField
            End Get
            Set
                ' Assigning a new array raises one notification for the whole list, however many
                ' entries it holds.
                Me.crdMotivoLiberacaoCriteriosField = value
                Me.RaisePropertyChanged("crdMotivoLiberacaoCriterios")
            End Set
        End Property
        
        ''' <summary>
        ''' Unwrapped like the arrays above. A Nothing array writes no crdProcessos elements at all.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute("crdProcessos", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, IsNullable:=true, Order:=4)>  _
        Public Property crdProcessos() As crdProcessoED()
            Get
                Return Me.crdProcessosField
            End Get
            Set
                ' Assigning an empty array and assigning Nothing both write no crdProcessos
                ' elements.
                Me.crdProcessosField = value
                Me.RaisePropertyChanged("crdProcessos")
            End Set
        End Property
        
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
        ''' Like ajuda, Nothing omits descricao while an empty string sends an empty element.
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
        ''' Unlike the reference-typed members, a Boolean is never Nothing. False goes out only when
        ''' exibeMsgSpecified is True, and is otherwise omitted.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=7)>  _
        Public Property exibeMsg() As Boolean
            Get
                ' Returns the stored Boolean even when exibeMsgSpecified is False, so False may
                ' mean either not set or explicitly false.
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
                ' Must be True for an exibeMsg of False to reach the service. Without it, the
                ' element is left out entirely.
                Me.RaisePropertyChanged("exibeMsgSpecified")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=8)>  _
        Public Property nroIntMotLiberacaoCrd() As Integer
            Get
                Return Me.nroIntMotLiberacaoCrdField
            End Get
            Set
                ' Any Integer is accepted. Whether the value goes out depends only on
                ' nroIntMotLiberacaoCrdSpecified.
                Me.nroIntMotLiberacaoCrdField = value
                Me.RaisePropertyChanged("nroIntMotLiberacaoCrd")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property nroIntMotLiberacaoCrdSpecified() As Boolean
            Get
                Return Me.nroIntMotLiberacaoCrdFieldSpecified
            End Get
            Set
                Me.nroIntMotLiberacaoCrdFieldSpecified = value
                Me.RaisePropertyChanged("nroIntMotLiberacaoCrdSpecified")
            End Set
        End Property
        
        ''' <summary>
        ''' qtdItem is a separate Short and is not derived from any array here. It is not kept in
        ''' step with the length of crdMotivoLiberacaoCriterios or crdProcessos, and a count above
        ''' 32767 cannot be stored.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=9)>  _
        Public Property qtdItem() As Short
            Get
                Return Me.qtdItemField
            End Get
            Set
                ' Example: with three entries in crdMotivoLiberacaoCriterios and qtdItem set to 5,
                ' both are sent exactly as given. Nothing here adjusts one to match the other.
                Me.qtdItemField = value
                Me.RaisePropertyChanged("qtdItem")
            End Set
        End Property
        
        ''' <summary>
        ''' With this False, qtdItem is left out even when the arrays have entries.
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
        ''' Only replacing a property's value raises this event. Changes inside array entries or
        ''' nested objects raise nothing here.
        ''' </summary>
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        ''' <summary>
        ''' Same as in the other two classes: the handler list is copied before the Nothing test and
        ''' is raised with Me as sender after the field has been stored.
        ''' </summary>
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            Dim e As System.ComponentModel.PropertyChangedEventHandler = Me.PropertyChangedEvent
            If (Not (e) Is Nothing) Then
                e(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
            End If
        End Sub
    End Class
    
End Namespace
