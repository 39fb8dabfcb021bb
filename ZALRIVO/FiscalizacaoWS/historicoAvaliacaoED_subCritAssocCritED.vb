' Defines three data classes that an XmlSerializer turns into and out of XML elements in the
' service namespace given by XmlType. Each class keeps its state in private backing fields. Its
' properties store each assigned value and then raise PropertyChanged through one protected
' helper, so bound views see every assignment. Value-type members are paired with a Boolean
' ...Specified flag: the serializer reads the flag to decide whether to write the element, and
' sets it when it reads one. Reference-typed members, including the sessionED in every class, are
' left out of the XML while they are Nothing.
Imports System.ComponentModel
Imports System.Xml.Serialization

Namespace FiscalizacaoWS
    
    ''' <summary>
    ''' Holds a Short code, two Integer values and a sessionED reference. XmlType places the type in
    ''' the service namespace. Serializable also allows runtime binary serialization, and
    ''' DebuggerStepThrough makes the debugger step over these accessors.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.4260"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://fiscalizacao.caf.teltalix.com/")>  _
    Public Class habTipoDestinoCriterioED
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' As a Short this holds -32768 to 32767. Its default of 0 cannot be told apart from a real
        ''' zero, which is why the paired flag below exists.
        ''' </summary>
        Private codGddTipoDestinoField As Short
        
        ''' <summary>
        ''' False on a new instance, so the codGddTipoDestino element is left out even after a value
        ''' is assigned. The caller must set codGddTipoDestinoSpecified to True for the value to be
        ''' sent.
        ''' </summary>
        Private codGddTipoDestinoFieldSpecified As Boolean
        
        ''' <summary>
        ''' Has no Specified flag because Nothing already marks it as absent. The serializer simply
        ''' writes no dadosSessao element while it is Nothing.
        ''' </summary>
        Private dadosSessaoField As sessionED
        
        Private nroIntCritFiscHabField As Integer
        
        Private nroIntCritFiscHabFieldSpecified As Boolean
        
        Private nroIntTipoDestinoCritHabField As Integer
        
        Private nroIntTipoDestinoCritHabFieldSpecified As Boolean
        
        ''' <summary>
        ''' Order fixes this element's position in the written sequence. XmlSerializer rejects a
        ''' type that gives Order to some elements but not others, so a new element needs its own
        ''' Order value. Unqualified writes the child element without a namespace prefix.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=0)>  _
        Public Property codGddTipoDestino() As Short
            Get
                Return Me.codGddTipoDestinoField
            End Get
            Set
                ' The value is stored before the event is raised, so a handler that reads the
                ' property back sees the new value. The event fires on every assignment, even when
                ' the value has not changed.
                Me.codGddTipoDestinoField = value
                Me.RaisePropertyChanged("codGddTipoDestino")
            End Set
        End Property
        
        ''' <summary>
        ''' XmlIgnore keeps the flag from becoming an element of its own. The serializer pairs it
        ''' with codGddTipoDestino by the name pattern member plus Specified, so renaming either
        ''' property alone breaks the pairing.
        ''' </summary>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property codGddTipoDestinoSpecified() As Boolean
            Get
                Return Me.codGddTipoDestinoFieldSpecified
            End Get
            Set
                ' Changing the flag leaves the stored value alone. Clearing it only stops the
                ' element from being written, and the old value stays readable through
                ' codGddTipoDestino.
                Me.codGddTipoDestinoFieldSpecified = value
                Me.RaisePropertyChanged("codGddTipoDestinoSpecified")
            End Set
        End Property
        
        ''' <summary>
        ''' Order 1 places the session element between the Short code and the two Integer values.
        ''' </summary>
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
        ''' An Integer from -2147483648 to 2147483647. Like the other value-type members, it is
        ''' written only while nroIntCritFiscHabSpecified is True.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=2)>  _
        Public Property nroIntCritFiscHab() As Integer
            Get
                Return Me.nroIntCritFiscHabField
            End Get
            Set
                Me.nroIntCritFiscHabField = value
                Me.RaisePropertyChanged("nroIntCritFiscHab")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property nroIntCritFiscHabSpecified() As Boolean
            Get
                Return Me.nroIntCritFiscHabFieldSpecified
            End Get
            Set
                ' Deserializing XML that contains a nroIntCritFiscHab element sets this flag to
                ' True. If the element is missing, the flag stays False and the value stays 0.
                Me.nroIntCritFiscHabFieldSpecified = value
                Me.RaisePropertyChanged("nroIntCritFiscHabSpecified")
            End Set
        End Property
        
        ''' <summary>
        ''' Example: setting nroIntTipoDestinoCritHab to 7 without setting
        ''' nroIntTipoDestinoCritHabSpecified to True writes no element at all. The receiving side
        ''' then sees the value as absent, not as 7.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=3)>  _
        Public Property nroIntTipoDestinoCritHab() As Integer
            Get
                Return Me.nroIntTipoDestinoCritHabField
            End Get
            Set
                Me.nroIntTipoDestinoCritHabField = value
                Me.RaisePropertyChanged("nroIntTipoDestinoCritHab")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property nroIntTipoDestinoCritHabSpecified() As Boolean
            Get
                Return Me.nroIntTipoDestinoCritHabFieldSpecified
            End Get
            Set
                Me.nroIntTipoDestinoCritHabFieldSpecified = value
                Me.RaisePropertyChanged("nroIntTipoDestinoCritHabSpecified")
            End Set
        End Property
        
        ''' <summary>
        ''' Handlers attach here to learn of any property assignment. With no handlers attached,
        ''' raising the event does nothing.
        ''' </summary>
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        ''' <summary>
        ''' Every setter calls this helper with its own property name as a literal string. Renaming
        ''' a property without changing its string leaves listeners watching a name that no longer
        ''' matches.
        ''' </summary>
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            ' Passes Me as the sender, so one handler can serve several instances and still tell
            ' which object changed.
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    
    ''' <summary>
    ''' Holds six Integer values, each with a Specified flag, plus a sessionED reference. It follows
    ''' the same store-then-notify and flag-controlled serialization rules as the class above.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.4260"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://fiscalizacao.caf.teltalix.com/")>  _
    Public Class historicoAvaliacaoED
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' Defaults to 0 with its flag False, so a new instance writes no anoCodFiscOrigem element
        ''' until both the value and the flag are set.
        ''' </summary>
        Private anoCodFiscOrigemField As Integer
        
        Private anoCodFiscOrigemFieldSpecified As Boolean
        
        ''' <summary>
        ''' A reference with no flag; it is written as the second element only when it is not
        ''' Nothing.
        ''' </summary>
        Private dadosSessaoField As sessionED
        
        Private nroIntAvaliacaoField As Integer
        
        Private nroIntAvaliacaoFieldSpecified As Boolean
        
        Private nroIntAvaliacaoOrigemField As Integer
        
        Private nroIntAvaliacaoOrigemFieldSpecified As Boolean
        
        Private nroIntFiscalizacaoOrigemField As Integer
        
        Private nroIntFiscalizacaoOrigemFieldSpecified As Boolean
        
        Private nroIntHistoricoAvaliacaoField As Integer
        
        Private nroIntHistoricoAvaliacaoFieldSpecified As Boolean
        
        Private seqCodFiscOrigemField As Integer
        
        Private seqCodFiscOrigemFieldSpecified As Boolean
        
        ''' <summary>
        ''' Order 0 puts anoCodFiscOrigem first. Changing Order values reorders the XML, and a
        ''' schema that expects a set sequence will then reject the document.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=0)>  _
        Public Property anoCodFiscOrigem() As Integer
            Get
                Return Me.anoCodFiscOrigemField
            End Get
            Set
                Me.anoCodFiscOrigemField = value
                ' Raised after the store, as in every setter. An assignment that repeats the
                ' current value still notifies listeners.
                Me.RaisePropertyChanged("anoCodFiscOrigem")
            End Set
        End Property
        
        ''' <summary>
        ''' Paired with anoCodFiscOrigem by name. Setting it to True while the value is still 0
        ''' sends an explicit zero.
        ''' </summary>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property anoCodFiscOrigemSpecified() As Boolean
            Get
                Return Me.anoCodFiscOrigemFieldSpecified
            End Get
            Set
                Me.anoCodFiscOrigemFieldSpecified = value
                Me.RaisePropertyChanged("anoCodFiscOrigemSpecified")
            End Set
        End Property
        
        ''' <summary>
        ''' In this class the session element sits at position 1, right after the first Integer
        ''' value.
        ''' </summary>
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
        ''' Integer range -2147483648 to 2147483647; it is emitted only while
        ''' nroIntAvaliacaoSpecified is True.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=2)>  _
        Public Property nroIntAvaliacao() As Integer
            Get
                Return Me.nroIntAvaliacaoField
            End Get
            Set
                Me.nroIntAvaliacaoField = value
                Me.RaisePropertyChanged("nroIntAvaliacao")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property nroIntAvaliacaoSpecified() As Boolean
            Get
                Return Me.nroIntAvaliacaoFieldSpecified
            End Get
            Set
                ' The serializer sets this to True when it finds the element on input. Code that
                ' reads a response should check the flag before trusting nroIntAvaliacao, because
                ' 0 may just mean absent.
                Me.nroIntAvaliacaoFieldSpecified = value
                Me.RaisePropertyChanged("nroIntAvaliacaoSpecified")
            End Set
        End Property
        
        ''' <summary>
        ''' Example: parsing XML that holds only a nroIntAvaliacao element leaves
        ''' nroIntAvaliacaoOrigem at 0 with nroIntAvaliacaoOrigemSpecified False. That flag is the
        ''' only way to tell it was never sent.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=3)>  _
        Public Property nroIntAvaliacaoOrigem() As Integer
            Get
                Return Me.nroIntAvaliacaoOrigemField
            End Get
            Set
                Me.nroIntAvaliacaoOrigemField = value
                Me.RaisePropertyChanged("nroIntAvaliacaoOrigem")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property nroIntAvaliacaoOrigemSpecified() As Boolean
            Get
                Return Me.nroIntAvaliacaoOrigemFieldSpecified
            End Get
            Set
                Me.nroIntAvaliacaoOrigemFieldSpecified = value
                Me.RaisePropertyChanged("nroIntAvaliacaoOrigemSpecified")
            End Set
        End Property
        
        ''' <summary>
        ''' Order 4. The Integer members follow in the Order given here, with each written only when
        ''' its flag is True.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=4)>  _
        Public Property nroIntFiscalizacaoOrigem() As Integer
            Get
                Return Me.nroIntFiscalizacaoOrigemField
            End Get
            Set
                Me.nroIntFiscalizacaoOrigemField = value
                Me.RaisePropertyChanged("nroIntFiscalizacaoOrigem")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property nroIntFiscalizacaoOrigemSpecified() As Boolean
            Get
                Return Me.nroIntFiscalizacaoOrigemFieldSpecified
            End Get
            Set
                Me.nroIntFiscalizacaoOrigemFieldSpecified = value
                Me.RaisePropertyChanged("nroIntFiscalizacaoOrigemSpecified")
            End Set
        End Property
        
        ''' <summary>
        ''' Order 5, placed before the last element, seqCodFiscOrigem.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=5)>  _
        Public Property nroIntHistoricoAvaliacao() As Integer
            Get
                Return Me.nroIntHistoricoAvaliacaoField
            End Get
            Set
                Me.nroIntHistoricoAvaliacaoField = value
                Me.RaisePropertyChanged("nroIntHistoricoAvaliacao")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property nroIntHistoricoAvaliacaoSpecified() As Boolean
            Get
                Return Me.nroIntHistoricoAvaliacaoFieldSpecified
            End Get
            Set
                ' Setting this raises its own PropertyChanged under the flag's name, separate from
                ' the notification for nroIntHistoricoAvaliacao itself.
                Me.nroIntHistoricoAvaliacaoFieldSpecified = value
                Me.RaisePropertyChanged("nroIntHistoricoAvaliacaoSpecified")
            End Set
        End Property
        
        ''' <summary>
        ''' Order 6 makes this the last element written for the class.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=6)>  _
        Public Property seqCodFiscOrigem() As Integer
            Get
                Return Me.seqCodFiscOrigemField
            End Get
            Set
                Me.seqCodFiscOrigemField = value
                Me.RaisePropertyChanged("seqCodFiscOrigem")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property seqCodFiscOrigemSpecified() As Boolean
            Get
                Return Me.seqCodFiscOrigemFieldSpecified
            End Get
            Set
                Me.seqCodFiscOrigemFieldSpecified = value
                Me.RaisePropertyChanged("seqCodFiscOrigemSpecified")
            End Set
        End Property
        
        ''' <summary>
        ''' Each class declares its own event and helper instead of sharing a base class, so
        ''' listeners must subscribe to every instance separately.
        ''' </summary>
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        ''' <summary>
        ''' Protected, so a derived class can raise notifications for properties it adds, using the
        ''' same name-string rule.
        ''' </summary>
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    
    ''' <summary>
    ''' Holds nine nested reference objects, eight Integer values with Specified flags, an SByte
    ''' situation value with its flag, and a sessionED. Its properties map to 19 ordered elements,
    ''' Order 0 through 18.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.4260"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://fiscalizacao.caf.teltalix.com/")>  _
    Public Class subCritAssocCritED
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' Nested object written as a whole child element at position 0. While it is Nothing, no
        ''' element is written and nothing is checked against nroIntMotLibCritCrd.
        ''' </summary>
        Private crdMotivoLiberacaoCriterioEDField As crdMotivoLiberacaoCriterioED
        
        Private crdMotivoRetencaoCriterioEDField As crdMotivoRetencaoCriterioED
        
        ''' <summary>
        ''' Holding both the nested object and the Integer nroIntCritFiscCreden lets a message carry
        ''' either or both. The class itself does not keep the two in step.
        ''' </summary>
        Private criterioFiscalizacaoCredenciadoEDField As criterioFiscalizacaoCredenciadoED
        
        ''' <summary>
        ''' A session reference with no flag. In this class it is written at position 3, not at
        ''' position 1 as in the two classes above.
        ''' </summary>
        Private dadosSessaoField As sessionED
        
        Private habServicoCriterioEDField As habServicoCriterioED
        
        ''' <summary>
        ''' Defaults to 0 with its flag False, like every Integer member here, so a new instance
        ''' writes none of the Integer elements.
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
        
        Private nroIntTpProcCritCdvField As Integer
        
        Private nroIntTpProcCritCdvFieldSpecified As Boolean
        
        Private nroIntTpProcCritFptField As Integer
        
        Private nroIntTpProcCritFptFieldSpecified As Boolean
        
        Private nroIntTpProcCritVeiField As Integer
        
        Private nroIntTpProcCritVeiFieldSpecified As Boolean
        
        ''' <summary>
        ''' Written at Order 14. The nested tipoProcessoCriterio objects that follow use Orders 15
        ''' to 17.
        ''' </summary>
        Private subCriterioFiscEDField As subCriterioFiscED
        
        Private tipoProcessoCriterioCdvEDField As tipoProcessoCriterioCdvED
        
        Private tipoProcessoCriterioEDField As tipoProcessoCriterioED
        
        Private tipoProcessoCriterioFptEDField As tipoProcessoCriterioFptED
        
        ''' <summary>
        ''' SByte limits this to -128 through 127. Converting a larger number to it, for example
        ''' 200, raises OverflowException unless integer overflow checks are turned off.
        ''' </summary>
        Private tpSituacaoField As SByte
        
        ''' <summary>
        ''' Controls only whether tpSituacao is written. Its default of False means a situation of 0
        ''' is never sent unless this is set to True.
        ''' </summary>
        Private tpSituacaoFieldSpecified As Boolean
        
        ''' <summary>
        ''' Order 0 starts the sequence with the nested release-reason object. The reference-typed
        ''' members have no Specified flags, since Nothing already marks them as absent.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=0)>  _
        Public Property crdMotivoLiberacaoCriterioED() As crdMotivoLiberacaoCriterioED
            Get
                Return Me.crdMotivoLiberacaoCriterioEDField
            End Get
            Set
                Me.crdMotivoLiberacaoCriterioEDField = value
                ' Replacing the nested object raises a notification for this property only.
                ' Changes made inside the nested object raise nothing on this class.
                Me.RaisePropertyChanged("crdMotivoLiberacaoCriterioED")
            End Set
        End Property
        
        ''' <summary>
        ''' Order 1. Like its neighbour above, it may be Nothing, and then no element is written.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=1)>  _
        Public Property crdMotivoRetencaoCriterioED() As crdMotivoRetencaoCriterioED
            Get
                Return Me.crdMotivoRetencaoCriterioEDField
            End Get
            Set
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
                Me.criterioFiscalizacaoCredenciadoEDField = value
                Me.RaisePropertyChanged("criterioFiscalizacaoCredenciadoED")
            End Set
        End Property
        
        ''' <summary>
        ''' Order 3 here. Moving session data to another position would change the wire layout, so
        ''' the value must stay in step with the schema.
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
        ''' Nested object at Order 4, followed by the Integer members at Orders 5 through 13.
        ''' </summary>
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
        ''' Order 5. The value is sent only when nroIntCritFiscCredenSpecified is True; otherwise
        ''' even a non-zero value is dropped.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=5)>  _
        Public Property nroIntCritFiscCreden() As Integer
            Get
                Return Me.nroIntCritFiscCredenField
            End Get
            Set
                Me.nroIntCritFiscCredenField = value
                Me.RaisePropertyChanged("nroIntCritFiscCreden")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property nroIntCritFiscCredenSpecified() As Boolean
            Get
                Return Me.nroIntCritFiscCredenFieldSpecified
            End Get
            Set
                Me.nroIntCritFiscCredenFieldSpecified = value
                Me.RaisePropertyChanged("nroIntCritFiscCredenSpecified")
            End Set
        End Property
        
        ''' <summary>
        ''' Example: setting nroIntMotLibCritCrd to 12 and nroIntMotLibCritCrdSpecified to True
        ''' writes this element at Order 6. With the flag left False, the element is left out.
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
                Me.nroIntMotLibCritCrdFieldSpecified = value
                Me.RaisePropertyChanged("nroIntMotLibCritCrdSpecified")
            End Set
        End Property
        
        ''' <summary>
        ''' Order 7. Input XML without this element leaves it at 0 and its flag False.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=7)>  _
        Public Property nroIntMotRetCritCrd() As Integer
            Get
                Return Me.nroIntMotRetCritCrdField
            End Get
            Set
                Me.nroIntMotRetCritCrdField = value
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
        ''' Order 9. It is written only while its flag is True, like the other Integer members.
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
        
        ''' <summary>
        ''' Orders 11 to 13 carry three Integer values that sit beside the nested objects at Orders
        ''' 15 to 17. The class does not check that the values agree with those objects.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=11)>  _
        Public Property nroIntTpProcCritCdv() As Integer
            Get
                Return Me.nroIntTpProcCritCdvField
            End Get
            Set
                Me.nroIntTpProcCritCdvField = value
                Me.RaisePropertyChanged("nroIntTpProcCritCdv")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property nroIntTpProcCritCdvSpecified() As Boolean
            Get
                Return Me.nroIntTpProcCritCdvFieldSpecified
            End Get
            Set
                Me.nroIntTpProcCritCdvFieldSpecified = value
                Me.RaisePropertyChanged("nroIntTpProcCritCdvSpecified")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=12)>  _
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
        ''' Order 13 is the last Integer member before the nested objects.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=13)>  _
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
        
        ''' <summary>
        ''' Order 14. Nothing means the element is left out, and deserialized input without this
        ''' element leaves it as Nothing.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=14)>  _
        Public Property subCriterioFiscED() As subCriterioFiscED
            Get
                Return Me.subCriterioFiscEDField
            End Get
            Set
                Me.subCriterioFiscEDField = value
                Me.RaisePropertyChanged("subCriterioFiscED")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=15)>  _
        Public Property tipoProcessoCriterioCdvED() As tipoProcessoCriterioCdvED
            Get
                Return Me.tipoProcessoCriterioCdvEDField
            End Get
            Set
                Me.tipoProcessoCriterioCdvEDField = value
                Me.RaisePropertyChanged("tipoProcessoCriterioCdvED")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=16)>  _
        Public Property tipoProcessoCriterioED() As tipoProcessoCriterioED
            Get
                Return Me.tipoProcessoCriterioEDField
            End Get
            Set
                Me.tipoProcessoCriterioEDField = value
                Me.RaisePropertyChanged("tipoProcessoCriterioED")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=17)>  _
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
        ''' Order 18 puts the SByte situation value last, and it is written only when
        ''' tpSituacaoSpecified is True.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=18)>  _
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
                ' The serializer sets this to True on input when a tpSituacao element is present.
                ' Readers should check it before treating tpSituacao's value of 0 as meaningful.
                Me.tpSituacaoFieldSpecified = value
                Me.RaisePropertyChanged("tpSituacaoSpecified")
            End Set
        End Property
        
        ''' <summary>
        ''' Listeners on one subCritAssocCritED are not told about changes inside its nested
        ''' objects. Each nested instance raises its own events, if its type supports them.
        ''' </summary>
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        ''' <summary>
        ''' As in the other two classes, the string passed in must match the property name exactly
        ''' for bindings to react.
        ''' </summary>
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    
End Namespace
