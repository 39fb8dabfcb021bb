' Holds five data classes that carry records to and from an XML web service, converted to and from
' XML elements by XmlSerializer. Each class keeps its data in private fields reached only through
' properties. Each setter first stores the new value and then calls the class's own
' RaisePropertyChanged, so listeners see the change after it is in place. Every numeric or Boolean
' member has a companion Specified flag, and that flag, not the value, decides whether the element
' is written. The Order numbers fix the sequence of child elements, and criterioFiscalizacaoVeiED
' nests an array of veiTipoDestinoCriterioED rows.
Option Strict Off
Option Explicit On

Imports System
Imports System.ComponentModel
Imports System.Diagnostics
Imports System.Xml.Serialization

Namespace CredenciadoProfissionalWS
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.8009"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://credenciadoprofissional.caf.teltalix.example/")>  _
    Partial Public Class tipoProcessoCriterioFptED
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' Backing fields for tipoProcessoCriterioFptED, each read and written only through its
        ''' matching property so that every change raises PropertyChanged. Reference members such as
        ''' ajuda are left out of the XML when they are Nothing, because none of their elements is
        ''' marked nullable.
        ''' </summary>
        Private ajudaField As String
        
        Private controlePropriedadesField As controlePropriedades
        
        Private criterioFiscFptEDField As criterioFiscFptED
        
        Private dadosSessaoField As sessionED
        
        ''' <summary>
        ''' Integer key whose default of 0 is also a legal value, which is why
        ''' nroIntCritFiscFptFieldSpecified, not the number itself, decides whether it is sent.
        ''' </summary>
        Private nroIntCritFiscFptField As Integer
        
        ''' <summary>
        ''' Read by XmlSerializer through nroIntCritFiscFptSpecified. False omits the
        ''' nroIntCritFiscFpt element on output, and on input the serializer sets it to True when
        ''' the element is present.
        ''' </summary>
        Private nroIntCritFiscFptFieldSpecified As Boolean
        
        Private nroIntTpProcCritFptField As Integer
        
        Private nroIntTpProcCritFptFieldSpecified As Boolean
        
        Private tipoProcessoEDField As tipoProcessoED
        
        ''' <summary>
        ''' Same value-plus-flag pair as nroIntCritFiscFpt, kept under the name tipoProcessoKvin83d.
        ''' </summary>
        Private tipoProcessoKvin83dField As Integer
        
        Private tipoProcessoKvin83dFieldSpecified As Boolean
        
        ''' <summary>
        ''' SByte, so only -128 to 127 fit; an incoming XML value outside that range makes
        ''' deserialization fail instead of wrapping.
        ''' </summary>
        Private tpSituacaoField As SByte
        
        Private tpSituacaoFieldSpecified As Boolean
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=0)>  _
        Public Property ajuda() As String
            Get
                ' Returns the stored string as is and creates no default, so it reads Nothing
                ' until it is assigned or filled from XML.
                Return Me.ajudaField
            End Get
            Set
                ' Store first, then notify, so handlers that read ajuda back during the event see
                ' the new text. No comparison with the old value is made, so assigning the same
                ' string again still raises the event.
                Me.ajudaField = value
                ' The name is a literal string; renaming the property without changing it would
                ' notify listeners under a name that no longer exists.
                Me.RaisePropertyChanged("ajuda")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=1)>  _
        Public Property controlePropriedades() As controlePropriedades
            Get
                Return Me.controlePropriedadesField
            End Get
            Set
                ' Replacing the object raises one event under this property's name. Nothing in
                ' this class subscribes to the object, so changes made inside it later do not
                ' reach this class's listeners.
                Me.controlePropriedadesField = value
                Me.RaisePropertyChanged("controlePropriedades")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=2)>  _
        Public Property criterioFiscFptED() As criterioFiscFptED
            Get
                Return Me.criterioFiscFptEDField
            End Get
            Set
                ' Nothing here checks that this object agrees with nroIntCritFiscFpt; the two are
                ' set and serialized independently.
                Me.criterioFiscFptEDField = value
                Me.RaisePropertyChanged("criterioFiscFptED")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=3)>  _
        Public Property dadosSessao() As sessionED
            Get
                Return Me.dadosSessaoField
            End Get
            Set
                ' Each of the five classes has its own dadosSessao slot, so setting it on one
                ' record does not carry over to nested or related records.
                Me.dadosSessaoField = value
                Me.RaisePropertyChanged("dadosSessao")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=4)>  _
        Public Property nroIntCritFiscFpt() As Integer
            Get
                Return Me.nroIntCritFiscFptField
            End Get
            Set
                ' Setting the number leaves nroIntCritFiscFptSpecified untouched. After only
                ' nroIntCritFiscFpt = 42, the element is still left out of the XML; the flag must
                ' also be set to True for 42 to be sent.
                Me.nroIntCritFiscFptField = value
                Me.RaisePropertyChanged("nroIntCritFiscFpt")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property nroIntCritFiscFptSpecified() As Boolean
            Get
                Return Me.nroIntCritFiscFptFieldSpecified
            End Get
            Set
                ' Raises its own change event under the flag's name, separate from the value's, so
                ' setting both the value and the flag raises two events.
                Me.nroIntCritFiscFptFieldSpecified = value
                Me.RaisePropertyChanged("nroIntCritFiscFptSpecified")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=5)>  _
        Public Property nroIntTpProcCritFpt() As Integer
            Get
                Return Me.nroIntTpProcCritFptField
            End Get
            Set
                ' On output, elements come out in ascending Order, so this one follows
                ' nroIntCritFiscFpt (4) and precedes tipoProcessoED (6); the ignored flags carry
                ' no Order and take no place in that sequence.
                Me.nroIntTpProcCritFptField = value
                Me.RaisePropertyChanged("nroIntTpProcCritFpt")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property nroIntTpProcCritFptSpecified() As Boolean
            Get
                ' Marked XmlIgnore, so the flag itself never appears as an element; it only
                ' switches nroIntTpProcCritFpt on or off in the XML.
                Return Me.nroIntTpProcCritFptFieldSpecified
            End Get
            Set
                Me.nroIntTpProcCritFptFieldSpecified = value
                Me.RaisePropertyChanged("nroIntTpProcCritFptSpecified")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=6)>  _
        Public Property tipoProcessoED() As tipoProcessoED
            Get
                Return Me.tipoProcessoEDField
            End Get
            Set
                Me.tipoProcessoEDField = value
                Me.RaisePropertyChanged("tipoProcessoED")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=7)>  _
        Public Property tipoProcessoKvin83d() As Integer
            Get
                Return Me.tipoProcessoKvin83dField
            End Get
            Set
                ' A value of 0 with the flag True is written as 0, while any value, even a nonzero
                ' one, is dropped while the flag is False.
                Me.tipoProcessoKvin83dField = value
                Me.RaisePropertyChanged("tipoProcessoKvin83d")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property tipoProcessoKvin83dSpecified() As Boolean
            Get
                Return Me.tipoProcessoKvin83dFieldSpecified
            End Get
            Set
                Me.tipoProcessoKvin83dFieldSpecified = value
                Me.RaisePropertyChanged("tipoProcessoKvin83dSpecified")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=8)>  _
        Public Property tpSituacao() As SByte
            Get
                Return Me.tpSituacaoField
            End Get
            Set
                ' Negative values are legal for this signed byte and are written as they stand,
                ' for example -1 as the text -1.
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
                ' The same flag is set to True by the serializer when tpSituacao arrives, so after
                ' a round trip it tells whether the element was present rather than whether the
                ' value is nonzero.
                Me.tpSituacaoFieldSpecified = value
                Me.RaisePropertyChanged("tpSituacaoSpecified")
            End Set
        End Property
        
        ''' <summary>
        ''' Raised by every setter in this class, including the setters of the Specified flags.
        ''' </summary>
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        ''' <summary>
        ''' Passes Me as sender together with the given name. RaiseEvent does nothing when no
        ''' handler is attached, so instances with no listeners simply store values. Handlers run
        ''' synchronously inside the setter, so an exception thrown by a handler surfaces from the
        ''' property assignment after the field already holds the new value.
        ''' </summary>
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.8009"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://credenciadoprofissional.caf.teltalix.example/")>  _
    Partial Public Class criterioFiscalizacaoVeiED
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' Backing fields for criterioFiscalizacaoVeiED, following the same rule: reference members
        ''' are omitted from XML when Nothing, and value members are omitted when their Specified
        ''' flag is False.
        ''' </summary>
        Private ajudaField As String
        
        ''' <summary>
        ''' SByte, limited to -128 through 127.
        ''' </summary>
        Private codGddNaturezaInfrField As SByte
        
        Private codGddNaturezaInfrFieldSpecified As Boolean
        
        ''' <summary>
        ''' Short, limited to -32768 through 32767, wider than the SByte codes beside it.
        ''' </summary>
        Private codGddTipoAvaliacaoField As Short
        
        Private codGddTipoAvaliacaoFieldSpecified As Boolean
        
        Private dadosSessaoField As sessionED
        
        Private descricaoField As String
        
        ''' <summary>
        ''' Held as free text. No code here limits it to any set of codes, so whatever string is
        ''' stored is sent verbatim.
        ''' </summary>
        Private indHomologacaoCafField As String
        
        Private indRelProcFisField As String
        
        Private nroIntCritFiscVeiField As Integer
        
        Private nroIntCritFiscVeiFieldSpecified As Boolean
        
        ''' <summary>
        ''' Even this Boolean has a Specified flag, which gives three states in the XML: element
        ''' absent, false, or true. While the flag is False, neither True nor False is sent.
        ''' </summary>
        Private temAvaliacaoField As Boolean
        
        Private temAvaliacaoFieldSpecified As Boolean
        
        Private tpSituacaoField As SByte
        
        Private tpSituacaoFieldSpecified As Boolean
        
        ''' <summary>
        ''' Child rows of this record. Nothing and an empty array both write no child elements.
        ''' </summary>
        Private veiTipoDestinoCriterioEDField() As veiTipoDestinoCriterioED
        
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
                ' Example: assigning 5 and setting codGddNaturezaInfrSpecified to True writes the
                ' element with the text 5; assigning 5 alone writes nothing for it.
                Me.codGddNaturezaInfrField = value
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
                ' Assigning a number directly into this field does not pass through SByte, so
                ' codes up to 32767 are accepted here even though codGddNaturezaInfr stops at 127.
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
                ' Stored as given; no code here fills it in automatically before the record is
                ' sent.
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
                ' A Nothing description is omitted from the XML, while an empty string is written
                ' as an empty element, so the two differ on the wire.
                Me.descricaoField = value
                Me.RaisePropertyChanged("descricao")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=5)>  _
        Public Property indHomologacaoCaf() As String
            Get
                Return Me.indHomologacaoCafField
            End Get
            Set
                ' Like indRelProcFis below, this is a plain string; any validation of its content
                ' has to happen in the caller.
                Me.indHomologacaoCafField = value
                Me.RaisePropertyChanged("indHomologacaoCaf")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=6)>  _
        Public Property indRelProcFis() As String
            Get
                Return Me.indRelProcFisField
            End Get
            Set
                Me.indRelProcFisField = value
                Me.RaisePropertyChanged("indRelProcFis")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=7)>  _
        Public Property nroIntCritFiscVei() As Integer
            Get
                Return Me.nroIntCritFiscVeiField
            End Get
            Set
                ' veiTipoDestinoCriterioED has a member with the same name. Nothing here copies
                ' this value into the child rows or checks that they match.
                Me.nroIntCritFiscVeiField = value
                Me.RaisePropertyChanged("nroIntCritFiscVei")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property nroIntCritFiscVeiSpecified() As Boolean
            Get
                Return Me.nroIntCritFiscVeiFieldSpecified
            End Get
            Set
                Me.nroIntCritFiscVeiFieldSpecified = value
                Me.RaisePropertyChanged("nroIntCritFiscVeiSpecified")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=8)>  _
        Public Property temAvaliacao() As Boolean
            Get
                Return Me.temAvaliacaoField
            End Get
            Set
                ' Assigning False raises the event and stores False, but temAvaliacaoSpecified
                ' decides whether that False is written at all.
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
                ' The serializer sets this to True when temAvaliacao is read from XML, which is
                ' the only way to tell an explicit false from a missing element.
                Me.temAvaliacaoFieldSpecified = value
                Me.RaisePropertyChanged("temAvaliacaoSpecified")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=9)>  _
        Public Property tpSituacao() As SByte
            Get
                Return Me.tpSituacaoField
            End Get
            Set
                ' Order 9 places this after temAvaliacao and just before the child rows, which
                ' come last with Order 10.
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
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute("veiTipoDestinoCriterioED", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, IsNullable:=true, Order:=10)>  _
        Public Property veiTipoDestinoCriterioED() As veiTipoDestinoCriterioED()
            Get
                ' Returns the array itself, not a copy, so callers can change items in place. Such
                ' changes raise no event, because only replacing the whole array goes through the
                ' setter.
                Return Me.veiTipoDestinoCriterioEDField
            End Get
            Set
                ' Each item is written as its own veiTipoDestinoCriterioED element directly under
                ' this record, with no wrapping element. Because IsNullable is true, a Nothing
                ' slot, for example the middle one of three, is written as an element marked
                ' xsi:nil rather than skipped, so all three positions appear in the XML.
                Me.veiTipoDestinoCriterioEDField = value
                Me.RaisePropertyChanged("veiTipoDestinoCriterioED")
            End Set
        End Property
        
        ''' <summary>
        ''' Raised by each of this class's setters, including the setter that replaces the whole
        ''' child array.
        ''' </summary>
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            ' The sender is the parent record; a change made inside a child row is raised by that
            ' row's own event, not here.
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    
    '''<remarks/>
    <System.Serializable(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.8009"),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://credenciadoprofissional.caf.teltalix.example/")>  _
    Partial Public Class veiTipoDestinoCriterioED
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' Backing fields for one child row of criterioFiscalizacaoVeiED. All three numeric members
        ''' have their own Specified flags, so a row can be sent with any mix of them present.
        ''' </summary>
        Private codGddTipoDestinoField As Short
        
        Private codGddTipoDestinoFieldSpecified As Boolean
        
        ''' <summary>
        ''' A child row carries its own session slot, independent of the parent record's
        ''' dadosSessao.
        ''' </summary>
        Private dadosSessaoField As sessionED
        
        ''' <summary>
        ''' Same name as the parent's key, but stored separately; a row's value is whatever was
        ''' assigned to it or read from its own element.
        ''' </summary>
        Private nroIntCritFiscVeiField As Integer
        
        Private nroIntCritFiscVeiFieldSpecified As Boolean
        
        ''' <summary>
        ''' Integer identifying this row. As with the other numbers, its value alone does not put it
        ''' in the XML.
        ''' </summary>
        Private nroIntTipoDestinoCritVeiField As Integer
        
        Private nroIntTipoDestinoCritVeiFieldSpecified As Boolean
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=0)>  _
        Public Property codGddTipoDestino() As Short
            Get
                Return Me.codGddTipoDestinoField
            End Get
            Set
                ' Short, so codes run from -32768 to 32767; whether the code is sent depends on
                ' codGddTipoDestinoSpecified.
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
                ' Flipping this to False after a value was set keeps the stored number but removes
                ' the element from the next serialization.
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
                ' Replacing the session object raises one event for dadosSessao; nothing here
                ' subscribes to the session object itself.
                Me.dadosSessaoField = value
                Me.RaisePropertyChanged("dadosSessao")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=2)>  _
        Public Property nroIntCritFiscVei() As Integer
            Get
                Return Me.nroIntCritFiscVeiField
            End Get
            Set
                ' Setting this on a row raises only the row's event; the parent record raises
                ' nothing.
                Me.nroIntCritFiscVeiField = value
                Me.RaisePropertyChanged("nroIntCritFiscVei")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property nroIntCritFiscVeiSpecified() As Boolean
            Get
                Return Me.nroIntCritFiscVeiFieldSpecified
            End Get
            Set
                ' Only the serializer sets this flag on its own, when it reads the row's
                ' nroIntCritFiscVei element; otherwise it stays False until a caller sets it.
                Me.nroIntCritFiscVeiFieldSpecified = value
                Me.RaisePropertyChanged("nroIntCritFiscVeiSpecified")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=3)>  _
        Public Property nroIntTipoDestinoCritVei() As Integer
            Get
                Return Me.nroIntTipoDestinoCritVeiField
            End Get
            Set
                ' Order 3 makes this the last element of the row.
                Me.nroIntTipoDestinoCritVeiField = value
                Me.RaisePropertyChanged("nroIntTipoDestinoCritVei")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property nroIntTipoDestinoCritVeiSpecified() As Boolean
            Get
                Return Me.nroIntTipoDestinoCritVeiFieldSpecified
            End Get
            Set
                ' Raises a separate event named after the flag, in addition to the one raised when
                ' the number itself is set.
                Me.nroIntTipoDestinoCritVeiFieldSpecified = value
                Me.RaisePropertyChanged("nroIntTipoDestinoCritVeiSpecified")
            End Set
        End Property
        
        ''' <summary>
        ''' Raised by every setter of the row, including the Specified flags.
        ''' </summary>
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            ' Same synchronous raise as the other classes; the row is the sender, so listeners on
            ' a parent record do not receive it.
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.8009"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://credenciadoprofissional.caf.teltalix.example/")>  _
    Partial Public Class tipoGrauED
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' tipoGrauED and tipoResultadoED have the same kinds of members in the same Order, but
        ''' they are separate classes and XML types, so an instance of one cannot stand in for the
        ''' other.
        ''' </summary>
        Private dadosSessaoField As sessionED
        
        Private descricaoField As String
        
        ''' <summary>
        ''' Free-text indicator with no check on its content; Nothing omits the element and an empty
        ''' string writes an empty one.
        ''' </summary>
        Private indDestinoObrigatorioField As String
        
        Private nroIntTipoGrauField As Integer
        
        Private nroIntTipoGrauFieldSpecified As Boolean
        
        ''' <summary>
        ''' Like nroIntTipoGrau, this number has its own Specified flag and is sent only when that
        ''' flag is True.
        ''' </summary>
        Private seqAtuField As Integer
        
        Private seqAtuFieldSpecified As Boolean
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=0)>  _
        Public Property dadosSessao() As sessionED
            Get
                Return Me.dadosSessaoField
            End Get
            Set
                Me.dadosSessaoField = value
                ' Order 0 makes the session the first element of this record, unlike
                ' criterioFiscalizacaoVeiED, where it comes fourth.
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
                ' Stored and written verbatim, with no trimming or length check.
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
                ' Setting this raises the event even when the same indicator text is assigned
                ' again.
                Me.RaisePropertyChanged("indDestinoObrigatorio")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=3)>  _
        Public Property nroIntTipoGrau() As Integer
            Get
                Return Me.nroIntTipoGrauField
            End Get
            Set
                Me.nroIntTipoGrauField = value
                ' Example: nroIntTipoGrau = 3 with nroIntTipoGrauSpecified = True writes 3;
                ' leaving the flag False writes nothing, and a reader then sees the default 0.
                Me.RaisePropertyChanged("nroIntTipoGrau")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property nroIntTipoGrauSpecified() As Boolean
            Get
                Return Me.nroIntTipoGrauFieldSpecified
            End Get
            Set
                Me.nroIntTipoGrauFieldSpecified = value
                ' Set to True by the serializer when the element is read, so it records whether
                ' the number was present in the incoming XML.
                Me.RaisePropertyChanged("nroIntTipoGrauSpecified")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=4)>  _
        Public Property seqAtu() As Integer
            Get
                Return Me.seqAtuField
            End Get
            Set
                Me.seqAtuField = value
                ' A plain Integer with no range check, so any value from Integer.MinValue to
                ' Integer.MaxValue is stored and sent as given.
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
                Me.seqAtuFieldSpecified = value
                ' Separate from the seqAtu value, so both must be set for a sequence number to
                ' reach the XML.
                Me.RaisePropertyChanged("seqAtuSpecified")
            End Set
        End Property
        
        ''' <summary>
        ''' Raised by every setter of tipoGrauED.
        ''' </summary>
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            ' Listeners receive the literal names used by the setters, such as seqAtuSpecified for
            ' the flag.
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.8009"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://credenciadoprofissional.caf.teltalix.example/")>  _
    Partial Public Class tipoResultadoED
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' Backing fields for tipoResultadoED, laid out like tipoGrauED, with nroIntTipoResultado
        ''' in place of nroIntTipoGrau.
        ''' </summary>
        Private dadosSessaoField As sessionED
        
        Private descricaoField As String
        
        ''' <summary>
        ''' Free-text indicator; its content is not checked here.
        ''' </summary>
        Private indDestinoObrigatorioField As String
        
        Private nroIntTipoResultadoField As Integer
        
        Private nroIntTipoResultadoFieldSpecified As Boolean
        
        ''' <summary>
        ''' Paired with seqAtuFieldSpecified below; the number alone never decides whether it is
        ''' written.
        ''' </summary>
        Private seqAtuField As Integer
        
        Private seqAtuFieldSpecified As Boolean
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=0)>  _
        Public Property dadosSessao() As sessionED
            Get
                Return Me.dadosSessaoField
            End Get
            Set
                Me.dadosSessaoField = value
                ' Raised under dadosSessao whenever the session object is replaced, including when
                ' it is set to Nothing.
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
                ' Nothing omits the element, while an empty string writes an empty element.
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
                ' Stored as given; no code here ties this indicator to the value of any other
                ' member.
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
                Me.nroIntTipoResultadoField = value
                ' The key is sent only together with nroIntTipoResultadoSpecified set to True; 0
                ' with the flag set is sent as 0.
                Me.RaisePropertyChanged("nroIntTipoResultado")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property nroIntTipoResultadoSpecified() As Boolean
            Get
                Return Me.nroIntTipoResultadoFieldSpecified
            End Get
            Set
                Me.nroIntTipoResultadoFieldSpecified = value
                ' On input, the serializer sets this when the element is present, so callers can
                ' tell a missing key from a real 0.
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
                Me.seqAtuField = value
                ' No comparison with the previous value, so reassigning the same number still
                ' raises the event.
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
                Me.seqAtuFieldSpecified = value
                ' Changing the flag raises its own event, separate from the one for seqAtu.
                Me.RaisePropertyChanged("seqAtuSpecified")
            End Set
        End Property
        
        ''' <summary>
        ''' Raised by every setter of tipoResultadoED.
        ''' </summary>
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            ' Runs handlers synchronously; an exception thrown by a handler comes back through the
            ' setter after the field has already changed.
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    
End Namespace
