' Defines three XML-serializable data classes for exchanging records with a SOAP-style web
' service: a distribution record (distribuicaoExpedienteED), a team (equipeED) and a team
' membership entry (equipeFiscalED). Data nests downward: a distribuicaoExpedienteED holds one
' equipeED, and that equipeED holds an array of equipeFiscalED entries. Every property setter
' stores its value and then raises PropertyChanged, so bound views see each change. Each
' value-type property is paired with an XxxSpecified flag, which decides whether the value is
' written to XML at all. A caller building a request must therefore set both the value and its
' flag. With Option Strict Off, implicit narrowing conversions and late binding are allowed across
' the whole file.
Option Strict Off
Option Explicit On

Imports System
Imports System.ComponentModel
Imports System.Diagnostics
Imports System.Xml.Serialization

Namespace FiscalizacaoWS
    
    ''' <summary>
    ''' XmlType places this class in the service's XML namespace, while Form Unqualified on every
    ''' element means child elements carry no namespace prefix. Serializable allows runtime
    ''' serialization of all private fields, including the Specified flags. DebuggerStepThrough
    ''' makes the debugger step over these trivial accessors. DesignerCategory("code") stops Visual
    ''' Studio from opening a designer surface for the class.
    ''' </summary>
    <System.Xml.Serialization.XmlTypeAttribute(Namespace:="http://fiscalizacao.caf.teltalix.com/"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.4260"),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class distribuicaoExpedienteED
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' A Nothing reference here means XmlSerializer writes no dadosSessao element, because the
        ''' attribute does not set IsNullable. Incoming XML without the element leaves the field as
        ''' Nothing.
        ''' </summary>
        Private dadosSessaoField As sessionED
        
        ''' <summary>
        ''' This field is a reference type, so it has no Specified flag. Nothing omits the element,
        ''' while an empty string is written as an empty element, and receivers can tell the two
        ''' apart.
        ''' </summary>
        Private descricaoField As String
        
        ''' <summary>
        ''' Until set, this field holds Date's default value. That default is sent only if
        ''' dthCancelamentoSpecified is True, so an unset date never reaches the wire by accident.
        ''' </summary>
        Private dthCancelamentoField As Date
        
        ''' <summary>
        ''' XmlSerializer reads this flag by the naming convention fieldname plus Specified. When
        ''' False, dthCancelamento is left out of the output. When parsing, the flag is set to True
        ''' only if the element was present.
        ''' </summary>
        Private dthCancelamentoFieldSpecified As Boolean
        
        Private dthDevolucaoField As Date
        
        Private dthDevolucaoFieldSpecified As Boolean
        
        Private dthDistribuicaoField As Date
        
        Private dthDistribuicaoFieldSpecified As Boolean
        
        Private dthRecebimentoDistribuicaoField As Date
        
        Private dthRecebimentoDistribuicaoFieldSpecified As Boolean
        
        ''' <summary>
        ''' This field holds the nested team object. It is the only link from a distribution record
        ''' to the equipeFiscal membership array further down.
        ''' </summary>
        Private equipeEDField As equipeED
        
        ''' <summary>
        ''' An Integer starts at 0, so the paired flag is the only way to tell "zero sent" from
        ''' "nothing sent". For example, exibeMsg = 0 with the flag False produces no element, but 0
        ''' with the flag True produces an element containing 0.
        ''' </summary>
        Private exibeMsgField As Integer
        
        Private exibeMsgFieldSpecified As Boolean
        
        Private expedienteAuxField As expedienteED
        
        ''' <summary>
        ''' This is a String like descricao, so presence is decided by Nothing rather than by a
        ''' Specified flag.
        ''' </summary>
        Private indCorrecaoField As String
        
        Private motivoDevolExpedienteEDField As motivoDevolExpedienteED
        
        ''' <summary>
        ''' This number and its flag travel as a pair. Its value is kept apart from nroIntEquipe,
        ''' nroIntExpediente and the other numeric keys, and no code here checks any of them against
        ''' the others.
        ''' </summary>
        Private nroIntDistribuicaoExpField As Integer
        
        Private nroIntDistribuicaoExpFieldSpecified As Boolean
        
        Private nroIntEquipeField As Integer
        
        Private nroIntEquipeFieldSpecified As Boolean
        
        Private nroIntExpedienteField As Integer
        
        Private nroIntExpedienteFieldSpecified As Boolean
        
        Private nroIntFiscalField As Integer
        
        Private nroIntFiscalFieldSpecified As Boolean
        
        Private nroIntMotDevolExpedienteField As Integer
        
        Private nroIntMotDevolExpedienteFieldSpecified As Boolean
        
        ''' <summary>
        ''' Nothing in this class checks the order of the two period bounds, so a final date earlier
        ''' than the initial date is stored and serialized as given.
        ''' </summary>
        Private periodoDistribuicaoFinalField As Date
        
        Private periodoDistribuicaoFinalFieldSpecified As Boolean
        
        Private periodoDistribuicaoInicialField As Date
        
        Private periodoDistribuicaoInicialFieldSpecified As Boolean
        
        ''' <summary>
        ''' Order fixes this element's position in the XML sequence, from 0 up to 17 in this class.
        ''' XmlSerializer requires Order either on every serialized member or on none, so a new
        ''' serialized property must also get an Order, or serialization throws.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=0)>  _
        Public Property dadosSessao() As sessionED
            Get
                ' XmlSerializer reads through this getter when writing XML, so any logic added
                ' here changes what is sent.
                Return Me.dadosSessaoField
            End Get
            Set
                ' The field is assigned before the event is raised, so a PropertyChanged handler
                ' that reads the property back already sees the new value.
                Me.dadosSessaoField = value
                ' The event fires on every assignment, even when the new value equals the old one.
                ' Handlers must tolerate repeated notifications.
                Me.RaisePropertyChanged("dadosSessao")
            End Set
        End Property
        
        ''' <summary>
        ''' When XML is parsed, this setter runs on a fresh instance before any handler can
        ''' subscribe, so deserialization raises events that nobody observes.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=1)>  _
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
        ''' A Date is written as an xs:dateTime. Its Kind affects the text: Utc values get a Z
        ''' suffix, Local values get an offset, and Unspecified values get neither.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=2)>  _
        Public Property dthCancelamento() As Date
            Get
                Return Me.dthCancelamentoField
            End Get
            Set
                Me.dthCancelamentoField = value
                Me.RaisePropertyChanged("dthCancelamento")
            End Set
        End Property
        
        ''' <summary>
        ''' XmlIgnore keeps the flag itself out of the XML; it only steers whether dthCancelamento
        ''' is emitted.
        ''' </summary>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property dthCancelamentoSpecified() As Boolean
            Get
                Return Me.dthCancelamentoFieldSpecified
            End Get
            Set
                ' Changing the flag leaves dthCancelamentoField untouched. Clearing it hides the
                ' stored date from serialization without erasing it, and setting it again brings
                ' the same value back.
                Me.dthCancelamentoFieldSpecified = value
                Me.RaisePropertyChanged("dthCancelamentoSpecified")
            End Set
        End Property
        
        ''' <summary>
        ''' Setting dthDevolucao alone does not set dthDevolucaoSpecified. A caller who forgets the
        ''' flag sends a request with no devolution date.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=3)>  _
        Public Property dthDevolucao() As Date
            Get
                Return Me.dthDevolucaoField
            End Get
            Set
                Me.dthDevolucaoField = value
                Me.RaisePropertyChanged("dthDevolucao")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property dthDevolucaoSpecified() As Boolean
            Get
                Return Me.dthDevolucaoFieldSpecified
            End Get
            Set
                ' Like every Specified setter, this raises its own PropertyChanged with the
                ' Specified name, separate from the notification for the date itself.
                Me.dthDevolucaoFieldSpecified = value
                Me.RaisePropertyChanged("dthDevolucaoSpecified")
            End Set
        End Property
        
        ''' <summary>
        ''' This has the same value-plus-flag contract as the other dates; the element appears in
        ''' fourth place (Order 3) only when dthDistribuicaoSpecified is True.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=4)>  _
        Public Property dthDistribuicao() As Date
            Get
                Return Me.dthDistribuicaoField
            End Get
            Set
                Me.dthDistribuicaoField = value
                Me.RaisePropertyChanged("dthDistribuicao")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property dthDistribuicaoSpecified() As Boolean
            Get
                Return Me.dthDistribuicaoFieldSpecified
            End Get
            Set
                Me.dthDistribuicaoFieldSpecified = value
                Me.RaisePropertyChanged("dthDistribuicaoSpecified")
            End Set
        End Property
        
        ''' <summary>
        ''' For incoming XML with a dthRecebimentoDistribuicao element, the serializer sets both
        ''' this property and its Specified flag to True. Each setter raises its own
        ''' PropertyChanged.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=5)>  _
        Public Property dthRecebimentoDistribuicao() As Date
            Get
                Return Me.dthRecebimentoDistribuicaoField
            End Get
            Set
                Me.dthRecebimentoDistribuicaoField = value
                Me.RaisePropertyChanged("dthRecebimentoDistribuicao")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property dthRecebimentoDistribuicaoSpecified() As Boolean
            Get
                Return Me.dthRecebimentoDistribuicaoFieldSpecified
            End Get
            Set
                Me.dthRecebimentoDistribuicaoFieldSpecified = value
                Me.RaisePropertyChanged("dthRecebimentoDistribuicaoSpecified")
            End Set
        End Property
        
        ''' <summary>
        ''' The property shares its name with its type. The As clause still resolves to the type,
        ''' and the XML element is named equipeED.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=6)>  _
        Public Property equipeED() As equipeED
            Get
                Return Me.equipeEDField
            End Get
            Set
                ' Only the reference is stored, so later edits made through a retained reference
                ' to the same team object change this record without raising PropertyChanged here.
                Me.equipeEDField = value
                Me.RaisePropertyChanged("equipeED")
            End Set
        End Property
        
        ''' <summary>
        ''' The value is written as a plain xs:int, and no range is enforced beyond Integer's own
        ''' limits.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=7)>  _
        Public Property exibeMsg() As Integer
            Get
                Return Me.exibeMsgField
            End Get
            Set
                Me.exibeMsgField = value
                Me.RaisePropertyChanged("exibeMsg")
            End Set
        End Property
        
        ''' <summary>
        ''' Reading this flag after parsing tells whether the service actually sent exibeMsg, since
        ''' a missing element and a sent 0 both leave exibeMsg at 0.
        ''' </summary>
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
        ''' A Nothing value omits the element. A set value is written as a nested element whose
        ''' children follow that type's own Order sequence.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=8)>  _
        Public Property expedienteAux() As expedienteED
            Get
                Return Me.expedienteAuxField
            End Get
            Set
                Me.expedienteAuxField = value
                Me.RaisePropertyChanged("expedienteAux")
            End Set
        End Property
        
        ''' <summary>
        ''' Any string is accepted and sent as is; no validation of its content happens here.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=9)>  _
        Public Property indCorrecao() As String
            Get
                Return Me.indCorrecaoField
            End Get
            Set
                Me.indCorrecaoField = value
                Me.RaisePropertyChanged("indCorrecao")
            End Set
        End Property
        
        ''' <summary>
        ''' The nested object and nroIntMotDevolExpediente are independent properties, and nothing
        ''' here keeps them consistent with each other.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=10)>  _
        Public Property motivoDevolExpedienteED() As motivoDevolExpedienteED
            Get
                Return Me.motivoDevolExpedienteEDField
            End Get
            Set
                Me.motivoDevolExpedienteEDField = value
                Me.RaisePropertyChanged("motivoDevolExpedienteED")
            End Set
        End Property
        
        ''' <summary>
        ''' Serialization position 11. When the flag is False, the element is omitted even if the
        ''' field holds a nonzero number.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=11)>  _
        Public Property nroIntDistribuicaoExp() As Integer
            Get
                Return Me.nroIntDistribuicaoExpField
            End Get
            Set
                Me.nroIntDistribuicaoExpField = value
                Me.RaisePropertyChanged("nroIntDistribuicaoExp")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property nroIntDistribuicaoExpSpecified() As Boolean
            Get
                Return Me.nroIntDistribuicaoExpFieldSpecified
            End Get
            Set
                Me.nroIntDistribuicaoExpFieldSpecified = value
                Me.RaisePropertyChanged("nroIntDistribuicaoExpSpecified")
            End Set
        End Property
        
        ''' <summary>
        ''' A value of 0 is a real value once nroIntEquipeSpecified is True, because nothing here
        ''' treats zero as "absent".
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=12)>  _
        Public Property nroIntEquipe() As Integer
            Get
                Return Me.nroIntEquipeField
            End Get
            Set
                Me.nroIntEquipeField = value
                Me.RaisePropertyChanged("nroIntEquipe")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property nroIntEquipeSpecified() As Boolean
            Get
                Return Me.nroIntEquipeFieldSpecified
            End Get
            Set
                Me.nroIntEquipeFieldSpecified = value
                Me.RaisePropertyChanged("nroIntEquipeSpecified")
            End Set
        End Property
        
        ''' <summary>
        ''' The flag pattern applies: setting nroIntExpediente = 42 without
        ''' nroIntExpedienteSpecified = True sends nothing.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=13)>  _
        Public Property nroIntExpediente() As Integer
            Get
                Return Me.nroIntExpedienteField
            End Get
            Set
                Me.nroIntExpedienteField = value
                Me.RaisePropertyChanged("nroIntExpediente")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property nroIntExpedienteSpecified() As Boolean
            Get
                Return Me.nroIntExpedienteFieldSpecified
            End Get
            Set
                Me.nroIntExpedienteFieldSpecified = value
                Me.RaisePropertyChanged("nroIntExpedienteSpecified")
            End Set
        End Property
        
        ''' <summary>
        ''' The name repeats in equipeFiscalED, but the two properties are separate storage and are
        ''' never synchronized.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=14)>  _
        Public Property nroIntFiscal() As Integer
            Get
                Return Me.nroIntFiscalField
            End Get
            Set
                Me.nroIntFiscalField = value
                Me.RaisePropertyChanged("nroIntFiscal")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property nroIntFiscalSpecified() As Boolean
            Get
                Return Me.nroIntFiscalFieldSpecified
            End Get
            Set
                Me.nroIntFiscalFieldSpecified = value
                Me.RaisePropertyChanged("nroIntFiscalSpecified")
            End Set
        End Property
        
        ''' <summary>
        ''' The value sits at serialization position 15, directly after nroIntFiscal.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=15)>  _
        Public Property nroIntMotDevolExpediente() As Integer
            Get
                Return Me.nroIntMotDevolExpedienteField
            End Get
            Set
                Me.nroIntMotDevolExpedienteField = value
                Me.RaisePropertyChanged("nroIntMotDevolExpediente")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property nroIntMotDevolExpedienteSpecified() As Boolean
            Get
                Return Me.nroIntMotDevolExpedienteFieldSpecified
            End Get
            Set
                Me.nroIntMotDevolExpedienteFieldSpecified = value
                Me.RaisePropertyChanged("nroIntMotDevolExpedienteSpecified")
            End Set
        End Property
        
        ''' <summary>
        ''' The periodoDistribuicao pair is written final-before-initial (Order 16 then 17). That
        ''' matches the alphabetical member order the class follows, and receivers validating
        ''' against a sequence schema expect it.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=16)>  _
        Public Property periodoDistribuicaoFinal() As Date
            Get
                Return Me.periodoDistribuicaoFinalField
            End Get
            Set
                Me.periodoDistribuicaoFinalField = value
                Me.RaisePropertyChanged("periodoDistribuicaoFinal")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property periodoDistribuicaoFinalSpecified() As Boolean
            Get
                Return Me.periodoDistribuicaoFinalFieldSpecified
            End Get
            Set
                Me.periodoDistribuicaoFinalFieldSpecified = value
                Me.RaisePropertyChanged("periodoDistribuicaoFinalSpecified")
            End Set
        End Property
        
        ''' <summary>
        ''' This is the last ordered element; a new serialized property must take Order 18 or later
        ''' to avoid reshuffling the existing sequence.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=17)>  _
        Public Property periodoDistribuicaoInicial() As Date
            Get
                Return Me.periodoDistribuicaoInicialField
            End Get
            Set
                Me.periodoDistribuicaoInicialField = value
                Me.RaisePropertyChanged("periodoDistribuicaoInicial")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property periodoDistribuicaoInicialSpecified() As Boolean
            Get
                Return Me.periodoDistribuicaoInicialFieldSpecified
            End Get
            Set
                Me.periodoDistribuicaoInicialFieldSpecified = value
                Me.RaisePropertyChanged("periodoDistribuicaoInicialSpecified")
            End Set
        End Property
        
        ''' <summary>
        ''' This event implements INotifyPropertyChanged. It is raised only through
        ''' RaisePropertyChanged, with the property's name as a string literal, so renaming a
        ''' property also requires updating the string it passes.
        ''' </summary>
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        ''' <summary>
        ''' RaiseEvent does nothing when no handler is attached. Handlers run synchronously on the
        ''' setter's thread, so an exception in a handler escapes from the setter after the field
        ''' has already changed. Protected access lets derived classes notify for their own members.
        ''' </summary>
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    
    ''' <summary>
    ''' This has the same serialization attributes as distribuicaoExpedienteED. Here it describes a
    ''' team with its member list and per-type distribution totals, ordered from 0 to 10.
    ''' </summary>
    <System.Xml.Serialization.XmlTypeAttribute(Namespace:="http://fiscalizacao.caf.teltalix.com/"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.4260"),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class equipeED
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' This is separate from the dadosSessao of the enclosing distribution record; each object
        ''' serializes its own copy or omits it when it is Nothing.
        ''' </summary>
        Private dadosSessaoField As sessionED
        
        Private descricaoField As String
        
        ''' <summary>
        ''' The array is the team's membership list. Nothing leaves the list out entirely, while an
        ''' empty array writes no equipeFiscal elements.
        ''' </summary>
        Private equipeFiscalField() As equipeFiscalED
        
        Private nroIntEquipeField As Integer
        
        Private nroIntEquipeFieldSpecified As Boolean
        
        ''' <summary>
        ''' seqAtu is carried as an opaque number with a presence flag; nothing here increments it
        ''' or compares it.
        ''' </summary>
        Private seqAtuField As Integer
        
        Private seqAtuFieldSpecified As Boolean
        
        ''' <summary>
        ''' Each totDistribExpTipo total is a separate Integer with its own flag, so a response can
        ''' report some totals and omit others.
        ''' </summary>
        Private totDistribExpTipoCriterioSuspField As Integer
        
        Private totDistribExpTipoCriterioSuspFieldSpecified As Boolean
        
        Private totDistribExpTipoDenunciaField As Integer
        
        Private totDistribExpTipoDenunciaFieldSpecified As Boolean
        
        Private totDistribExpTipoFiscalComplemField As Integer
        
        Private totDistribExpTipoFiscalComplemFieldSpecified As Boolean
        
        Private totDistribExpTipoPendenciaField As Integer
        
        Private totDistribExpTipoPendenciaFieldSpecified As Boolean
        
        ''' <summary>
        ''' The code does not tie this total to the sum of the four other totals; each value is
        ''' whatever the sender supplied.
        ''' </summary>
        Private totDistribExpTipoTotGeralField As Integer
        
        Private totDistribExpTipoTotGeralFieldSpecified As Boolean
        
        ''' <summary>
        ''' SByte limits this value to -128 through 127.
        ''' </summary>
        Private tpSituacaoField As SByte
        
        Private tpSituacaoFieldSpecified As Boolean
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=0)>  _
        Public Property dadosSessao() As sessionED
            Get
                Return Me.dadosSessaoField
            End Get
            Set
                Me.dadosSessaoField = value
                Me.RaisePropertyChanged("dadosSessao")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=1)>  _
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
        ''' Without an XmlArray wrapper, each array item becomes a sibling equipeFiscal element.
        ''' IsNullable True writes a Nothing item as an element marked xsi:nil, so array positions
        ''' survive serialization.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute("equipeFiscal", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, IsNullable:=true, Order:=2)>  _
        Public Property equipeFiscal() As equipeFiscalED()
            Get
                Return Me.equipeFiscalField
            End Get
            Set
                ' Arrays are reference types, so replacing an element inside the stored array
                ' changes this team without raising PropertyChanged. Only assigning a new array
                ' notifies.
                Me.equipeFiscalField = value
                Me.RaisePropertyChanged("equipeFiscal")
            End Set
        End Property
        
        ''' <summary>
        ''' This property repeats in each equipeFiscalED, and agreement between the team's number
        ''' and its members' numbers is not enforced here.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=3)>  _
        Public Property nroIntEquipe() As Integer
            Get
                Return Me.nroIntEquipeField
            End Get
            Set
                Me.nroIntEquipeField = value
                Me.RaisePropertyChanged("nroIntEquipe")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property nroIntEquipeSpecified() As Boolean
            Get
                Return Me.nroIntEquipeFieldSpecified
            End Get
            Set
                Me.nroIntEquipeFieldSpecified = value
                Me.RaisePropertyChanged("nroIntEquipeSpecified")
            End Set
        End Property
        
        ''' <summary>
        ''' seqAtu with its flag follows the same presence rule as the other numbers, at position 4.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=4)>  _
        Public Property seqAtu() As Integer
            Get
                Return Me.seqAtuField
            End Get
            Set
                Me.seqAtuField = value
                Me.RaisePropertyChanged("seqAtu")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property seqAtuSpecified() As Boolean
            Get
                Return Me.seqAtuFieldSpecified
            End Get
            Set
                Me.seqAtuFieldSpecified = value
                Me.RaisePropertyChanged("seqAtuSpecified")
            End Set
        End Property
        
        ''' <summary>
        ''' The value is written only when totDistribExpTipoCriterioSuspSpecified is True, even if
        ''' the count is nonzero.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=5)>  _
        Public Property totDistribExpTipoCriterioSusp() As Integer
            Get
                Return Me.totDistribExpTipoCriterioSuspField
            End Get
            Set
                Me.totDistribExpTipoCriterioSuspField = value
                Me.RaisePropertyChanged("totDistribExpTipoCriterioSusp")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property totDistribExpTipoCriterioSuspSpecified() As Boolean
            Get
                Return Me.totDistribExpTipoCriterioSuspFieldSpecified
            End Get
            Set
                Me.totDistribExpTipoCriterioSuspFieldSpecified = value
                Me.RaisePropertyChanged("totDistribExpTipoCriterioSuspSpecified")
            End Set
        End Property
        
        ''' <summary>
        ''' Parsed XML with a totDistribExpTipoDenuncia element sets this and its flag; without the
        ''' element both stay at their defaults, 0 and False.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=6)>  _
        Public Property totDistribExpTipoDenuncia() As Integer
            Get
                Return Me.totDistribExpTipoDenunciaField
            End Get
            Set
                Me.totDistribExpTipoDenunciaField = value
                Me.RaisePropertyChanged("totDistribExpTipoDenuncia")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property totDistribExpTipoDenunciaSpecified() As Boolean
            Get
                Return Me.totDistribExpTipoDenunciaFieldSpecified
            End Get
            Set
                Me.totDistribExpTipoDenunciaFieldSpecified = value
                Me.RaisePropertyChanged("totDistribExpTipoDenunciaSpecified")
            End Set
        End Property
        
        ''' <summary>
        ''' This has the same contract as the other totals: a plain xs:int at position 7, gated by
        ''' its flag.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=7)>  _
        Public Property totDistribExpTipoFiscalComplem() As Integer
            Get
                Return Me.totDistribExpTipoFiscalComplemField
            End Get
            Set
                Me.totDistribExpTipoFiscalComplemField = value
                Me.RaisePropertyChanged("totDistribExpTipoFiscalComplem")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property totDistribExpTipoFiscalComplemSpecified() As Boolean
            Get
                Return Me.totDistribExpTipoFiscalComplemFieldSpecified
            End Get
            Set
                Me.totDistribExpTipoFiscalComplemFieldSpecified = value
                Me.RaisePropertyChanged("totDistribExpTipoFiscalComplemSpecified")
            End Set
        End Property
        
        ''' <summary>
        ''' Negative counts are accepted because Integer allows them and no check is made.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=8)>  _
        Public Property totDistribExpTipoPendencia() As Integer
            Get
                Return Me.totDistribExpTipoPendenciaField
            End Get
            Set
                Me.totDistribExpTipoPendenciaField = value
                Me.RaisePropertyChanged("totDistribExpTipoPendencia")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property totDistribExpTipoPendenciaSpecified() As Boolean
            Get
                Return Me.totDistribExpTipoPendenciaFieldSpecified
            End Get
            Set
                Me.totDistribExpTipoPendenciaFieldSpecified = value
                Me.RaisePropertyChanged("totDistribExpTipoPendenciaSpecified")
            End Set
        End Property
        
        ''' <summary>
        ''' This is positioned after the four specific totals (Order 9) and before tpSituacao.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=9)>  _
        Public Property totDistribExpTipoTotGeral() As Integer
            Get
                Return Me.totDistribExpTipoTotGeralField
            End Get
            Set
                Me.totDistribExpTipoTotGeralField = value
                Me.RaisePropertyChanged("totDistribExpTipoTotGeral")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property totDistribExpTipoTotGeralSpecified() As Boolean
            Get
                Return Me.totDistribExpTipoTotGeralFieldSpecified
            End Get
            Set
                Me.totDistribExpTipoTotGeralFieldSpecified = value
                Me.RaisePropertyChanged("totDistribExpTipoTotGeralSpecified")
            End Set
        End Property
        
        ''' <summary>
        ''' XmlSerializer maps SByte to xs:byte. Incoming text outside -128 to 127, such as 200,
        ''' makes deserialization fail rather than wrap.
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
        
        ''' <summary>
        ''' Like the other flags, this one must be True for tpSituacao to be sent, so a situation
        ''' code of 0 is distinguishable from no code.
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
        
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        ''' <summary>
        ''' This behaves exactly like the method in distribuicaoExpedienteED: it raises the event
        ''' unconditionally and does nothing without subscribers.
        ''' </summary>
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    
    ''' <summary>
    ''' A single team-membership entry, serialized in the same namespace with elements ordered from
    ''' 0 to 7; instances arrive as items of equipeED.equipeFiscal.
    ''' </summary>
    <System.Xml.Serialization.XmlTypeAttribute(Namespace:="http://fiscalizacao.caf.teltalix.com/"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.4260"),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class equipeFiscalED
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' Each entry carries its own optional dadosSessao element, independent of the team's.
        ''' </summary>
        Private dadosSessaoField As sessionED
        
        ''' <summary>
        ''' There is no check that dthFinalVigencia follows dthInicioVigencia. An entry can carry
        ''' either bound alone, depending on which Specified flags are set.
        ''' </summary>
        Private dthFinalVigenciaField As Date
        
        Private dthFinalVigenciaFieldSpecified As Boolean
        
        Private dthInicioVigenciaField As Date
        
        Private dthInicioVigenciaFieldSpecified As Boolean
        
        ''' <summary>
        ''' A Nothing reference omits the nested element; nroIntFiscal is kept separately and is not
        ''' derived from it.
        ''' </summary>
        Private fiscalEDField As fiscalED
        
        Private nroIntEquipeField As Integer
        
        Private nroIntEquipeFieldSpecified As Boolean
        
        ''' <summary>
        ''' This number identifies the entry itself, apart from nroIntEquipe and nroIntFiscal, and
        ''' each has its own flag.
        ''' </summary>
        Private nroIntEquipeFiscalField As Integer
        
        Private nroIntEquipeFiscalFieldSpecified As Boolean
        
        Private nroIntFiscalField As Integer
        
        Private nroIntFiscalFieldSpecified As Boolean
        
        Private seqAtuField As Integer
        
        Private seqAtuFieldSpecified As Boolean
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=0)>  _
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
        ''' The final bound is written before the initial one (Order 1 then 2), following the
        ''' alphabetical member order used throughout.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=1)>  _
        Public Property dthFinalVigencia() As Date
            Get
                Return Me.dthFinalVigenciaField
            End Get
            Set
                Me.dthFinalVigenciaField = value
                Me.RaisePropertyChanged("dthFinalVigencia")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property dthFinalVigenciaSpecified() As Boolean
            Get
                Return Me.dthFinalVigenciaFieldSpecified
            End Get
            Set
                Me.dthFinalVigenciaFieldSpecified = value
                Me.RaisePropertyChanged("dthFinalVigenciaSpecified")
            End Set
        End Property
        
        ''' <summary>
        ''' Date's default value remains stored until assigned, and it is emitted only once
        ''' dthInicioVigenciaSpecified is True.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=2)>  _
        Public Property dthInicioVigencia() As Date
            Get
                Return Me.dthInicioVigenciaField
            End Get
            Set
                Me.dthInicioVigenciaField = value
                Me.RaisePropertyChanged("dthInicioVigencia")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property dthInicioVigenciaSpecified() As Boolean
            Get
                Return Me.dthInicioVigenciaFieldSpecified
            End Get
            Set
                Me.dthInicioVigenciaFieldSpecified = value
                Me.RaisePropertyChanged("dthInicioVigenciaSpecified")
            End Set
        End Property
        
        ''' <summary>
        ''' Storing the reference notifies once; later changes inside the nested object are not
        ''' reported here.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=3)>  _
        Public Property fiscalED() As fiscalED
            Get
                Return Me.fiscalEDField
            End Get
            Set
                Me.fiscalEDField = value
                Me.RaisePropertyChanged("fiscalED")
            End Set
        End Property
        
        ''' <summary>
        ''' Inside the parent's array, each entry can repeat the team number. Nothing here fills it
        ''' in from the owning equipeED.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=4)>  _
        Public Property nroIntEquipe() As Integer
            Get
                Return Me.nroIntEquipeField
            End Get
            Set
                Me.nroIntEquipeField = value
                Me.RaisePropertyChanged("nroIntEquipe")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property nroIntEquipeSpecified() As Boolean
            Get
                Return Me.nroIntEquipeFieldSpecified
            End Get
            Set
                Me.nroIntEquipeFieldSpecified = value
                Me.RaisePropertyChanged("nroIntEquipeSpecified")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=5)>  _
        Public Property nroIntEquipeFiscal() As Integer
            Get
                Return Me.nroIntEquipeFiscalField
            End Get
            Set
                Me.nroIntEquipeFiscalField = value
                Me.RaisePropertyChanged("nroIntEquipeFiscal")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property nroIntEquipeFiscalSpecified() As Boolean
            Get
                Return Me.nroIntEquipeFiscalFieldSpecified
            End Get
            Set
                Me.nroIntEquipeFiscalFieldSpecified = value
                Me.RaisePropertyChanged("nroIntEquipeFiscalSpecified")
            End Set
        End Property
        
        ''' <summary>
        ''' This number and the nested fiscalED object can disagree, since the setters update each
        ''' one independently.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=6)>  _
        Public Property nroIntFiscal() As Integer
            Get
                Return Me.nroIntFiscalField
            End Get
            Set
                Me.nroIntFiscalField = value
                Me.RaisePropertyChanged("nroIntFiscal")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property nroIntFiscalSpecified() As Boolean
            Get
                Return Me.nroIntFiscalFieldSpecified
            End Get
            Set
                Me.nroIntFiscalFieldSpecified = value
                Me.RaisePropertyChanged("nroIntFiscalSpecified")
            End Set
        End Property
        
        ''' <summary>
        ''' This entry's seqAtu is distinct from the team-level seqAtu, and no code here links the
        ''' two counters.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=7)>  _
        Public Property seqAtu() As Integer
            Get
                Return Me.seqAtuField
            End Get
            Set
                Me.seqAtuField = value
                Me.RaisePropertyChanged("seqAtu")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property seqAtuSpecified() As Boolean
            Get
                Return Me.seqAtuFieldSpecified
            End Get
            Set
                Me.seqAtuFieldSpecified = value
                Me.RaisePropertyChanged("seqAtuSpecified")
            End Set
        End Property
        
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        ''' <summary>
        ''' This has the same notification behavior as the other two classes; for an entry stored in
        ''' an array, handlers attached to the team object receive nothing when the entry changes.
        ''' </summary>
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    
End Namespace
