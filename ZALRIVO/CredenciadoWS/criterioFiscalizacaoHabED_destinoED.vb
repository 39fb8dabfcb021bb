' Defines four XML-serializable data classes in the CredenciadoWS namespace, each mirroring one
' complex type of a single XML namespace so XmlSerializer can turn it into XML and back. Every
' class keeps its data in private fields behind properties whose setters store the value and then
' call that class's own RaisePropertyChanged, so listeners hear about each assignment. Each
' value-type element is paired with an XmlIgnore'd Specified flag that decides whether the element
' appears in the XML, and the Order values fix the sequence of elements. criterioFiscalizacaoHabED
' carries an array of habTipoDestinoCriterioED, and all four classes hold a sessionED under
' dadosSessao. Option Strict Off lets callers assign wider numbers to the Short and SByte
' properties without a cast; the range is then checked only at run time.
Option Strict Off
Option Explicit On

Imports System
Imports System.ComponentModel
Imports System.Diagnostics
Imports System.Xml.Serialization

Namespace CredenciadoWS
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.8009"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://credenciado.caf.teltalix.com/")>  _
    Partial Public Class destinoED
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' Reference-typed element. While it is Nothing, XmlSerializer leaves the avaliacaoED
        ''' element out, so it needs no Specified flag.
        ''' </summary>
        Private avaliacaoEDField As avaliacaoED
        
        ''' <summary>
        ''' Backing value for codGddTipoDestino, limited to -32768..32767. Its default of 0 is
        ''' written only when the flag below is True.
        ''' </summary>
        Private codGddTipoDestinoField As Short
        
        ''' <summary>
        ''' XmlSerializer reads and writes this flag through codGddTipoDestinoSpecified. While it is
        ''' False (the default) the element is omitted on write. On read it becomes True only if the
        ''' element is present, which is how an explicit 0 is told apart from a missing value.
        ''' </summary>
        Private codGddTipoDestinoFieldSpecified As Boolean
        
        Private controlePropriedadesField As controlePropriedades
        
        ''' <summary>
        ''' Serialized at Order 3, between controlePropriedades and descricao. As with the other
        ''' object references here, Nothing omits the element.
        ''' </summary>
        Private dadosSessaoField As sessionED
        
        ''' <summary>
        ''' String elements have no Specified flag, so Nothing alone decides that the element is
        ''' left out.
        ''' </summary>
        Private descricaoField As String
        
        Private descricaoCriterioField As String
        
        Private descricaoGrupoFiscalizadoField As String
        
        Private descricaoItemFiscalizadoField As String
        
        Private descricaoProcessoField As String
        
        ''' <summary>
        ''' Starts at Date's default value. That default is never sent unless
        ''' dthLimitePendenciaSpecified is also set to True, so callers must set both the date and
        ''' the flag.
        ''' </summary>
        Private dthLimitePendenciaField As Date
        
        Private dthLimitePendenciaFieldSpecified As Boolean
        
        Private midiaEDField As midiaED
        
        ''' <summary>
        ''' For example, nroIntAvaliacao = 42 with nroIntAvaliacaoSpecified still False produces no
        ''' nroIntAvaliacao element at all.
        ''' </summary>
        Private nroIntAvaliacaoField As Integer
        
        Private nroIntAvaliacaoFieldSpecified As Boolean
        
        ''' <summary>
        ''' Last element of destinoED in the XML (Order 12).
        ''' </summary>
        Private nroIntDestinoField As Integer
        
        Private nroIntDestinoFieldSpecified As Boolean
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=0)>  _
        Public Property avaliacaoED() As avaliacaoED
            Get
                ' Returns the stored reference itself. Changing properties on the returned object
                ' does not raise PropertyChanged on this destinoED; only assigning a new value
                ' here does.
                Return Me.avaliacaoEDField
            End Get
            Set
                ' The field is assigned before the notification, so handlers that read avaliacaoED
                ' already see the new value.
                Me.avaliacaoEDField = value
                ' Fires on every assignment, even when the same value is assigned again, because
                ' the setter does no comparison.
                Me.RaisePropertyChanged("avaliacaoED")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=1)>  _
        Public Property codGddTipoDestino() As Short
            Get
                Return Me.codGddTipoDestinoField
            End Get
            Set
                ' Assigning here does not set codGddTipoDestinoSpecified. Without that flag the
                ' new value stays out of the XML.
                Me.codGddTipoDestinoField = value
                Me.RaisePropertyChanged("codGddTipoDestino")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property codGddTipoDestinoSpecified() As Boolean
            Get
                Return Me.codGddTipoDestinoFieldSpecified
            End Get
            Set
                ' The flag raises its own notification, separate from the value's. Setting
                ' codGddTipoDestino = 5 and then this flag to True fires two events, in that
                ' order.
                Me.codGddTipoDestinoFieldSpecified = value
                Me.RaisePropertyChanged("codGddTipoDestinoSpecified")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=2)>  _
        Public Property controlePropriedades() As controlePropriedades
            Get
                Return Me.controlePropriedadesField
            End Get
            Set
                ' Element at Order 2. The XmlIgnore'd flag properties take no Order and no
                ' position in the XML.
                Me.controlePropriedadesField = value
                Me.RaisePropertyChanged("controlePropriedades")
            End Set
        End Property
        
        '''<remarks/>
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
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=4)>  _
        Public Property descricao() As String
            Get
                Return Me.descricaoField
            End Get
            Set
                ' Nothing is not turned into an empty string here; it is stored as is, and the
                ' element is then omitted on write.
                Me.descricaoField = value
                Me.RaisePropertyChanged("descricao")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=5)>  _
        Public Property descricaoCriterio() As String
            Get
                Return Me.descricaoCriterioField
            End Get
            Set
                Me.descricaoCriterioField = value
                Me.RaisePropertyChanged("descricaoCriterio")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=6)>  _
        Public Property descricaoGrupoFiscalizado() As String
            Get
                Return Me.descricaoGrupoFiscalizadoField
            End Get
            Set
                Me.descricaoGrupoFiscalizadoField = value
                Me.RaisePropertyChanged("descricaoGrupoFiscalizado")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=7)>  _
        Public Property descricaoItemFiscalizado() As String
            Get
                Return Me.descricaoItemFiscalizadoField
            End Get
            Set
                Me.descricaoItemFiscalizadoField = value
                Me.RaisePropertyChanged("descricaoItemFiscalizado")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=8)>  _
        Public Property descricaoProcesso() As String
            Get
                Return Me.descricaoProcessoField
            End Get
            Set
                Me.descricaoProcessoField = value
                Me.RaisePropertyChanged("descricaoProcesso")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=9)>  _
        Public Property dthLimitePendencia() As Date
            Get
                Return Me.dthLimitePendenciaField
            End Get
            Set
                ' Element at Order 9, written after descricaoProcesso and before midiaED when
                ' dthLimitePendenciaSpecified is True.
                Me.dthLimitePendenciaField = value
                Me.RaisePropertyChanged("dthLimitePendencia")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property dthLimitePendenciaSpecified() As Boolean
            Get
                Return Me.dthLimitePendenciaFieldSpecified
            End Get
            Set
                ' Setting this to False after a date was assigned keeps the date in the field but
                ' drops it from the next serialization.
                Me.dthLimitePendenciaFieldSpecified = value
                Me.RaisePropertyChanged("dthLimitePendenciaSpecified")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=10)>  _
        Public Property midiaED() As midiaED
            Get
                Return Me.midiaEDField
            End Get
            Set
                ' Element at Order 10. A Nothing value omits it just like the other object-typed
                ' properties.
                Me.midiaEDField = value
                Me.RaisePropertyChanged("midiaED")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=11)>  _
        Public Property nroIntAvaliacao() As Integer
            Get
                Return Me.nroIntAvaliacaoField
            End Get
            Set
                Me.nroIntAvaliacaoField = value
                Me.RaisePropertyChanged("nroIntAvaliacao")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property nroIntAvaliacaoSpecified() As Boolean
            Get
                Return Me.nroIntAvaliacaoFieldSpecified
            End Get
            Set
                ' On deserialization XmlSerializer sets this to True only when an nroIntAvaliacao
                ' element was read. Check it before trusting a 0 in nroIntAvaliacao.
                Me.nroIntAvaliacaoFieldSpecified = value
                Me.RaisePropertyChanged("nroIntAvaliacaoSpecified")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=12)>  _
        Public Property nroIntDestino() As Integer
            Get
                Return Me.nroIntDestinoField
            End Get
            Set
                ' Stored without range checks; any Integer, including negatives, is kept and
                ' serialized as given.
                Me.nroIntDestinoField = value
                Me.RaisePropertyChanged("nroIntDestino")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property nroIntDestinoSpecified() As Boolean
            Get
                Return Me.nroIntDestinoFieldSpecified
            End Get
            Set
                Me.nroIntDestinoFieldSpecified = value
                Me.RaisePropertyChanged("nroIntDestinoSpecified")
            End Set
        End Property
        
        ''' <summary>
        ''' VB backs this event with a hidden field named PropertyChangedEvent, which
        ''' RaisePropertyChanged reads directly.
        ''' </summary>
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        ''' <summary>
        ''' Shared sink for every setter of destinoED. The name passed in goes straight into the
        ''' event args, with nothing checking that it names a real property.
        ''' </summary>
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            ' Copies the delegate into a local first. A handler removed on another thread between
            ' the Nothing check and the call then cannot cause a NullReferenceException.
            Dim propertyChanged As System.ComponentModel.PropertyChangedEventHandler = Me.PropertyChangedEvent
            ' With no subscribers the delegate is Nothing, and the notification is skipped without
            ' error.
            If (Not (propertyChanged) Is Nothing) Then
                ' Handlers run synchronously on the setter's thread, in subscription order. An
                ' exception in one stops the rest and leaves the setter after the field already
                ' holds the new value.
                propertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
            End If
        End Sub
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.8009"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://credenciado.caf.teltalix.com/")>  _
    Partial Public Class criterioFiscalizacaoHabED
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' Element at Order 0 of criterioFiscalizacaoHabED; omitted while Nothing.
        ''' </summary>
        Private ajudaField As String
        
        ''' <summary>
        ''' SByte holds -128..127. Under Option Strict Off, assigning an Integer such as 200
        ''' compiles but throws OverflowException in the conversion, before the setter runs.
        ''' </summary>
        Private codGddNaturezaInfrField As SByte
        
        ''' <summary>
        ''' Must be True for codGddNaturezaInfr to be written. XmlSerializer sets it to True when it
        ''' reads the element.
        ''' </summary>
        Private codGddNaturezaInfrFieldSpecified As Boolean
        
        ''' <summary>
        ''' Short-typed like destinoED.codGddTipoDestino, with the same -32768..32767 range and its
        ''' own Specified flag.
        ''' </summary>
        Private codGddTipoAvaliacaoField As Short
        
        Private codGddTipoAvaliacaoFieldSpecified As Boolean
        
        Private dadosSessaoField As sessionED
        
        Private descricaoField As String
        
        ''' <summary>
        ''' Holds the items of the habTipoDestinoCriterioED list. Nothing and an empty array both
        ''' produce no elements when written.
        ''' </summary>
        Private habTipoDestinoCriterioEDField() As habTipoDestinoCriterioED
        
        ''' <summary>
        ''' Plain string with no Specified flag; Nothing omits the element at Order 6.
        ''' </summary>
        Private indHomologacaoCafField As String
        
        Private indRelatorioProcessoFisicoField As String
        
        Private nroIntCritFiscHabField As Integer
        
        Private nroIntCritFiscHabFieldSpecified As Boolean
        
        ''' <summary>
        ''' Boolean element. With the flag False it is omitted; with the flag True it is written
        ''' even when the value is False.
        ''' </summary>
        Private temAvaliacaoField As Boolean
        
        ''' <summary>
        ''' Readers need this flag to tell an explicit false from an absent temAvaliacao, since both
        ''' leave temAvaliacaoField False.
        ''' </summary>
        Private temAvaliacaoFieldSpecified As Boolean
        
        ''' <summary>
        ''' SByte like codGddNaturezaInfr, so values outside -128..127 fail at conversion. It is the
        ''' last element (Order 10).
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
        Public Property codGddNaturezaInfr() As SByte
            Get
                Return Me.codGddNaturezaInfrField
            End Get
            Set
                Me.codGddNaturezaInfrField = value
                ' Assigning the value alone leaves codGddNaturezaInfrSpecified unchanged, so a new
                ' object still omits the element until the flag is set.
                Me.RaisePropertyChanged("codGddNaturezaInfr")
            End Set
        End Property
        
        '''<remarks/>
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
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=2)>  _
        Public Property codGddTipoAvaliacao() As Short
            Get
                Return Me.codGddTipoAvaliacaoField
            End Get
            Set
                ' The value is kept even while codGddTipoAvaliacaoSpecified is False; it is simply
                ' not serialized.
                Me.codGddTipoAvaliacaoField = value
                Me.RaisePropertyChanged("codGddTipoAvaliacao")
            End Set
        End Property
        
        '''<remarks/>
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
        
        '''<remarks/>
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
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=4)>  _
        Public Property descricao() As String
            Get
                Return Me.descricaoField
            End Get
            Set
                ' Same element name as destinoED.descricao, but each class's property is
                ' independent and serialized under its own type.
                Me.descricaoField = value
                Me.RaisePropertyChanged("descricao")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute("habTipoDestinoCriterioED", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, IsNullable:=true, Order:=5)>  _
        Public Property habTipoDestinoCriterioED() As habTipoDestinoCriterioED()
            Get
                ' Returns the array itself. Writing an item, such as habTipoDestinoCriterioED(0) =
                ' x, changes this object's data without raising PropertyChanged; only replacing
                ' the whole array notifies.
                Return Me.habTipoDestinoCriterioEDField
            End Get
            Set
                ' The attribute names each item element habTipoDestinoCriterioED, with no wrapper
                ' around the list. IsNullable:=true makes a Nothing entry come out as an element
                ' with xsi:nil="true" instead of being skipped. For example, {a, Nothing} yields
                ' two elements.
                Me.habTipoDestinoCriterioEDField = value
                Me.RaisePropertyChanged("habTipoDestinoCriterioED")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=6)>  _
        Public Property indHomologacaoCaf() As String
            Get
                Return Me.indHomologacaoCafField
            End Get
            Set
                ' Single string, written as is at Order 6 when not Nothing.
                Me.indHomologacaoCafField = value
                Me.RaisePropertyChanged("indHomologacaoCaf")
            End Set
        End Property
        
        '''<remarks/>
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

        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=8)>  _
        Public Property nroIntCritFiscHab() As Integer
            Get
                Return Me.nroIntCritFiscHabField
            End Get
            Set
                ' This is the criterion's own number. The items in habTipoDestinoCriterioED carry
                ' their own nroIntCritFiscHab, and nothing here copies this value into them.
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
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=9)>  _
        Public Property temAvaliacao() As Boolean
            Get
                Return Me.temAvaliacaoField
            End Get
            Set
                ' Setting False here does not clear temAvaliacaoSpecified. A previously sent flag
                ' keeps writing false.
                Me.temAvaliacaoField = value
                Me.RaisePropertyChanged("temAvaliacao")
            End Set
        End Property
        
        '''<remarks/>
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
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=10)>  _
        Public Property tpSituacao() As SByte
            Get
                Return Me.tpSituacaoField
            End Get
            Set
                ' Under Option Strict Off an out-of-range Integer fails in the conversion before
                ' this line runs, so the field never holds a truncated value.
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
                ' Setting tpSituacaoSpecified alone, without assigning tpSituacao, sends the SByte
                ' default of 0.
                Me.tpSituacaoFieldSpecified = value
                Me.RaisePropertyChanged("tpSituacaoSpecified")
            End Set
        End Property
        
        ''' <summary>
        ''' Separate event from destinoED's; subscribing to one class's instance hears nothing from
        ''' another.
        ''' </summary>
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        ''' <summary>
        ''' Same pattern as in destinoED: each setter of criterioFiscalizacaoHabED calls this once
        ''' per assignment.
        ''' </summary>
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            ' The local copy guards against the event being emptied by another thread between the
            ' check and the invoke.
            Dim propertyChanged As System.ComponentModel.PropertyChangedEventHandler = Me.PropertyChangedEvent
            If (Not (propertyChanged) Is Nothing) Then
                ' The sender is this criterion. Handlers that track several items from the array
                ' must use their own sender to tell which one changed.
                propertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
            End If
        End Sub
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.8009"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://credenciado.caf.teltalix.com/")>  _
    Partial Public Class habTipoDestinoCriterioED
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' First element of habTipoDestinoCriterioED (Order 0). It is written only when
        ''' codGddTipoDestinoSpecified is True.
        ''' </summary>
        Private codGddTipoDestinoField As Short
        
        ''' <summary>
        ''' Independent of destinoED's flag of the same name; each object tracks presence for
        ''' itself.
        ''' </summary>
        Private codGddTipoDestinoFieldSpecified As Boolean
        
        Private dadosSessaoField As sessionED
        
        ''' <summary>
        ''' Same name and type as criterioFiscalizacaoHabED.nroIntCritFiscHab. An item inside a
        ''' criterion's array keeps whatever value it was given here.
        ''' </summary>
        Private nroIntCritFiscHabField As Integer
        
        Private nroIntCritFiscHabFieldSpecified As Boolean
        
        ''' <summary>
        ''' Element at Order 3, after nroIntCritFiscHab. Its flag starts False, so a fresh item
        ''' writes neither number.
        ''' </summary>
        Private nroIntTipoDestinoCritHabField As Integer
        
        Private nroIntTipoDestinoCritHabFieldSpecified As Boolean
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=0)>  _
        Public Property codGddTipoDestino() As Short
            Get
                ' Returns 0 both when the value was set to 0 and when it was never set.
                ' codGddTipoDestinoSpecified is what tells them apart.
                Return Me.codGddTipoDestinoField
            End Get
            Set
                Me.codGddTipoDestinoField = value
                ' Notifies only listeners of this item; the criterion holding it in its array
                ' raises nothing.
                Me.RaisePropertyChanged("codGddTipoDestino")
            End Set
        End Property
        
        '''<remarks/>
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
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=1)>  _
        Public Property dadosSessao() As sessionED
            Get
                Return Me.dadosSessaoField
            End Get
            Set
                ' Each item can carry its own sessionED, separate from the one on the criterion
                ' that contains it.
                Me.dadosSessaoField = value
                Me.RaisePropertyChanged("dadosSessao")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=2)>  _
        Public Property nroIntCritFiscHab() As Integer
            Get
                Return Me.nroIntCritFiscHabField
            End Get
            Set
                ' No check links this to the owning criterion; any Integer is accepted and stored.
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
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=3)>  _
        Public Property nroIntTipoDestinoCritHab() As Integer
            Get
                Return Me.nroIntTipoDestinoCritHabField
            End Get
            Set
                ' Stored and notified like the other Integer elements; serialization still depends
                ' on nroIntTipoDestinoCritHabSpecified.
                Me.nroIntTipoDestinoCritHabField = value
                Me.RaisePropertyChanged("nroIntTipoDestinoCritHab")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property nroIntTipoDestinoCritHabSpecified() As Boolean
            Get
                Return Me.nroIntTipoDestinoCritHabFieldSpecified
            End Get
            Set
                ' On read, XmlSerializer sets this flag to True only when nroIntTipoDestinoCritHab
                ' is present in the item element.
                Me.nroIntTipoDestinoCritHabFieldSpecified = value
                Me.RaisePropertyChanged("nroIntTipoDestinoCritHabSpecified")
            End Set
        End Property
        
        ''' <summary>
        ''' Subscribers here hear about changes to this item only.
        ''' </summary>
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            ' The delegate is captured into a local so the Nothing check and the invocation use
            ' the same value.
            Dim propertyChanged As System.ComponentModel.PropertyChangedEventHandler = Me.PropertyChangedEvent
            If (Not (propertyChanged) Is Nothing) Then
                ' Synchronous call. A throwing handler prevents later handlers from running, but
                ' the field is already updated.
                propertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
            End If
        End Sub
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.8009"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://credenciado.caf.teltalix.com/")>  _
    Partial Public Class historicoAvaliacaoED
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' First element of historicoAvaliacaoED (Order 0). Like every value-type field of this
        ''' class, it has a paired Specified flag.
        ''' </summary>
        Private anoCodFiscOrigemField As Integer
        
        ''' <summary>
        ''' Defaults to False, so a new historicoAvaliacaoED writes only the elements whose flags
        ''' callers turn on.
        ''' </summary>
        Private anoCodFiscOrigemFieldSpecified As Boolean
        
        ''' <summary>
        ''' Element at Order 1. A Nothing session omits it.
        ''' </summary>
        Private dadosSessaoField As sessionED
        
        Private nroIntAvaliacaoField As Integer
        
        Private nroIntAvaliacaoFieldSpecified As Boolean
        
        ''' <summary>
        ''' Element at Order 3, right after nroIntAvaliacao. The two are stored and flagged
        ''' separately, so either can be sent without the other.
        ''' </summary>
        Private nroIntAvaliacaoOrigemField As Integer
        
        Private nroIntAvaliacaoOrigemFieldSpecified As Boolean
        
        ''' <summary>
        ''' Element at Order 4, between nroIntAvaliacaoOrigem and nroIntHistoricoAvaliacao.
        ''' </summary>
        Private nroIntFiscalizacaoOrigemField As Integer
        
        Private nroIntFiscalizacaoOrigemFieldSpecified As Boolean
        
        ''' <summary>
        ''' Element at Order 5, whose presence is controlled by nroIntHistoricoAvaliacaoSpecified.
        ''' </summary>
        Private nroIntHistoricoAvaliacaoField As Integer
        
        Private nroIntHistoricoAvaliacaoFieldSpecified As Boolean
        
        ''' <summary>
        ''' Last element (Order 6), paired with anoCodFiscOrigem only by name; nothing in the code
        ''' ties the two values.
        ''' </summary>
        Private seqCodFiscOrigemField As Integer
        
        Private seqCodFiscOrigemFieldSpecified As Boolean
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=0)>  _
        Public Property anoCodFiscOrigem() As Integer
            Get
                ' Returns the stored Integer whether or not anoCodFiscOrigemSpecified is True.
                Return Me.anoCodFiscOrigemField
            End Get
            Set
                ' The value is stored before RaisePropertyChanged, so handlers see it already
                ' updated.
                Me.anoCodFiscOrigemField = value
                Me.RaisePropertyChanged("anoCodFiscOrigem")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property anoCodFiscOrigemSpecified() As Boolean
            Get
                Return Me.anoCodFiscOrigemFieldSpecified
            End Get
            Set
                ' Turning this on writes anoCodFiscOrigem even if it was never assigned, sending
                ' 0.
                Me.anoCodFiscOrigemFieldSpecified = value
                Me.RaisePropertyChanged("anoCodFiscOrigemSpecified")
            End Set
        End Property
        
        '''<remarks/>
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
        
        '''<remarks/>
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
        
        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property nroIntAvaliacaoSpecified() As Boolean
            Get
                Return Me.nroIntAvaliacaoFieldSpecified
            End Get
            Set
                Me.nroIntAvaliacaoFieldSpecified = value
                Me.RaisePropertyChanged("nroIntAvaliacaoSpecified")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=3)>  _
        Public Property nroIntAvaliacaoOrigem() As Integer
            Get
                Return Me.nroIntAvaliacaoOrigemField
            End Get
            Set
                ' Assigning 0 here and leaving nroIntAvaliacaoOrigemSpecified False sends nothing.
                ' Setting the flag True sends an explicit 0.
                Me.nroIntAvaliacaoOrigemField = value
                Me.RaisePropertyChanged("nroIntAvaliacaoOrigem")
            End Set
        End Property
        
        '''<remarks/>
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
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=4)>  _
        Public Property nroIntFiscalizacaoOrigem() As Integer
            Get
                Return Me.nroIntFiscalizacaoOrigemField
            End Get
            Set
                ' Notifies under the name "nroIntFiscalizacaoOrigem". Listeners matching on names
                ' must use that exact text.
                Me.nroIntFiscalizacaoOrigemField = value
                Me.RaisePropertyChanged("nroIntFiscalizacaoOrigem")
            End Set
        End Property
        
        '''<remarks/>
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
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=5)>  _
        Public Property nroIntHistoricoAvaliacao() As Integer
            Get
                Return Me.nroIntHistoricoAvaliacaoField
            End Get
            Set
                ' Any Integer is accepted; the setter performs no validation before notifying.
                Me.nroIntHistoricoAvaliacaoField = value
                Me.RaisePropertyChanged("nroIntHistoricoAvaliacao")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property nroIntHistoricoAvaliacaoSpecified() As Boolean
            Get
                Return Me.nroIntHistoricoAvaliacaoFieldSpecified
            End Get
            Set
                Me.nroIntHistoricoAvaliacaoFieldSpecified = value
                Me.RaisePropertyChanged("nroIntHistoricoAvaliacaoSpecified")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=6)>  _
        Public Property seqCodFiscOrigem() As Integer
            Get
                Return Me.seqCodFiscOrigemField
            End Get
            Set
                ' Stored like the other origin numbers. It is written at Order 6 when
                ' seqCodFiscOrigemSpecified is True.
                Me.seqCodFiscOrigemField = value
                Me.RaisePropertyChanged("seqCodFiscOrigem")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property seqCodFiscOrigemSpecified() As Boolean
            Get
                Return Me.seqCodFiscOrigemFieldSpecified
            End Get
            Set
                ' After deserialization this is True only if a seqCodFiscOrigem element was read.
                Me.seqCodFiscOrigemFieldSpecified = value
                Me.RaisePropertyChanged("seqCodFiscOrigemSpecified")
            End Set
        End Property
        
        ''' <summary>
        ''' Fourth independent PropertyChanged event; each class raises only its own.
        ''' </summary>
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            ' The local copy keeps the check and the call consistent if handlers are removed
            ' concurrently.
            Dim propertyChanged As System.ComponentModel.PropertyChangedEventHandler = Me.PropertyChangedEvent
            ' No subscribers means Nothing, and the setter completes without notifying.
            If (Not (propertyChanged) Is Nothing) Then
                ' Passes this historicoAvaliacaoED as sender and the caller-supplied name as the
                ' changed property.
                propertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
            End If
        End Sub
    End Class
    
End Namespace
