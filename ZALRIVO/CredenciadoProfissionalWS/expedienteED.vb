' Holds one expedienteED record as a data object that XmlSerializer reads from and writes to the
' CredenciadoProfissionalWS service messages, and tells bound code when any value changes. Each
' value sits in a private backing field behind a public property. The property's Order attribute
' fixes its place in the XML, so elements come out in that numbered sequence and not grouped by
' meaning. Each Integer, Short, Long, Boolean and Date member has a companion Specified Boolean
' that XmlSerializer checks to decide whether the element exists at all. String, object and array
' members have no such flag and are left out when Nothing. Every setter, flag setters included,
' stores the value first and then calls RaisePropertyChanged, which fires PropertyChanged for
' listeners.
Option Strict On
Option Explicit On


Namespace CredenciadoProfissionalWS
    
    ''' <summary>
    ''' XmlType puts the expedienteED XML type in the service's namespace, while every child element
    ''' is marked Unqualified and so appears without that namespace. Serializable allows runtime
    ''' serialization of the fields, DebuggerStepThrough makes the debugger step over these
    ''' accessors, and DesignerCategory("code") keeps designers from opening the class as a
    ''' component. With Option Strict On, assigning a wider number to a Short or Integer property
    ''' needs an explicit conversion such as CShort, and an out-of-range value then throws
    ''' OverflowException.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.8009"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://credenciadoprofissional.caf.teltalix.com/")>  _
    Public Class expedienteED
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' Like every numeric, Boolean and Date field here, this starts at its type default (0,
        ''' False or the minimum Date). That default can't be told apart from a real value without
        ''' the matching Specified field.
        ''' </summary>
        Private anoNroExpField As Integer
        
        ''' <summary>
        ''' Starts False, so a new object writes no anoNroExp element even after anoNroExpField gets
        ''' a value. When XmlSerializer reads that element, it sets the flag to True.
        ''' </summary>
        Private anoNroExpFieldSpecified As Boolean
        
        Private anoRegiaoField As Integer
        
        Private anoRegiaoFieldSpecified As Boolean
        
        ''' <summary>
        ''' Reference-type fields such as this nested object and the strings have no Specified
        ''' partner, because Nothing already means the element is absent.
        ''' </summary>
        Private cancelamentoExpedienteEDField As cancelamentoExpedienteED
        
        Private codAnoSeqField As String
        
        Private codClienteKgid200Field As String
        
        Private codFiscalizacaoFormatadoField As String
        
        Private codGddSituacaoExpedienteField As Short
        
        Private codGddSituacaoExpedienteFieldSpecified As Boolean
        
        Private codGddTipoExpedienteField As Short
        
        Private codGddTipoExpedienteFieldSpecified As Boolean
        
        Private codGddTipoProtocoloField As Short
        
        Private codGddTipoProtocoloFieldSpecified As Boolean
        
        Private codMunicipioField As Integer
        
        Private codMunicipioFieldSpecified As Boolean
        
        Private contatoDenuncianteField As String
        
        Private credenciadoEDField As credenciadoED
        
        Private credenciadoProfissionalEDField As credenciadoProfissionalED
        
        Private dadosSessaoField As sessionED
        
        Private distribuicaoExpedienteDevolNullField As distribuicaoExpedienteED
        
        ''' <summary>
        ''' Plain array of distribuicaoExpedienteED. Growing it means building a new array and
        ''' assigning it through distribuicoes, since no list operations exist here.
        ''' </summary>
        Private distribuicoesField() As distribuicaoExpedienteED
        
        Private docIdentKgid205Field As String
        
        ''' <summary>
        ''' Date defaults to its minimum value, so if a message lacks the element, dthCancelamento
        ''' keeps that minimum after reading and never becomes Nothing.
        ''' </summary>
        Private dthCancelamentoField As Date
        
        Private dthCancelamentoFieldSpecified As Boolean
        
        Private dthDenunciaField As Date
        
        Private dthDenunciaFieldSpecified As Boolean
        
        Private dthFatoField As Date
        
        Private dthFatoFieldSpecified As Boolean
        
        Private dthInclusaoField As Date
        
        Private dthInclusaoFieldSpecified As Boolean
        
        Private dthPrevFiscalizComplField As Date
        
        Private dthPrevFiscalizComplFieldSpecified As Boolean
        
        Private fiscalizacaoAuxField As fiscalizacaoED
        
        ''' <summary>
        ''' Same pattern as distribuicoesField: a plain array replaced only as a whole through its
        ''' property.
        ''' </summary>
        Private midiaField() As midiaED
        
        Private municipioEDField As municipioED
        
        Private nomeDenuncianteField As String
        
        Private nomeEquipeOuFiscalField As String
        
        Private nroFolhasField As Integer
        
        Private nroFolhasFieldSpecified As Boolean
        
        Private nroIntExpedienteField As Integer
        
        Private nroIntExpedienteFieldSpecified As Boolean
        
        Private nroIntFiscalizacaoOrigemField As Integer
        
        Private nroIntFiscalizacaoOrigemFieldSpecified As Boolean
        
        Private nroIntMeioRecDenunciaField As Integer
        
        Private nroIntMeioRecDenunciaFieldSpecified As Boolean
        
        Private nroIntRegiaoField As Integer
        
        Private nroIntRegiaoFieldSpecified As Boolean
        
        Private nroIntTipoDenunciaField As Integer
        
        Private nroIntTipoDenunciaFieldSpecified As Boolean
        
        ''' <summary>
        ''' Long, unlike the Integer counters, so values above 2,147,483,647 fit. XML text that does
        ''' not parse as a 64-bit integer makes deserialization fail.
        ''' </summary>
        Private nroProtocoloField As Long
        
        Private nroProtocoloFieldSpecified As Boolean
        
        ''' <summary>
        ''' Boolean fields need the Specified flag too. With the flag False, the receiver can't tell
        ''' a False value from a missing element.
        ''' </summary>
        Private origemCargaOnlineField As Boolean
        
        Private origemCargaOnlineFieldSpecified As Boolean
        
        Private periodoInclusaoFinalField As Date
        
        Private periodoInclusaoFinalFieldSpecified As Boolean
        
        Private periodoInclusaoInicialField As Date
        
        Private periodoInclusaoInicialFieldSpecified As Boolean
        
        Private seqNroExpField As Integer
        
        Private seqNroExpFieldSpecified As Boolean
        
        ''' <summary>
        ''' String field with no length or content rule in this class. Whatever the caller stores is
        ''' what gets serialized.
        ''' </summary>
        Private sinteseExpedienteField As String
        
        Private temAlteracaoMidiasField As Boolean
        
        Private temAlteracaoMidiasFieldSpecified As Boolean
        
        ''' <summary>
        ''' Short holds -32768 to 32767, so a code outside that range can't be stored, and XML text
        ''' outside it fails to parse.
        ''' </summary>
        Private tpCredenKgid213Field As Short
        
        Private tpCredenKgid213FieldSpecified As Boolean
        
        Private tpProfisKgid206Field As Short
        
        Private tpProfisKgid206FieldSpecified As Boolean
        
        Private ufDocIdentKgid205Field As String
        
        ''' <summary>
        ''' Order 0 makes this the first child element. Once any member uses Order, XmlSerializer
        ''' requires it on every serialized member, so a new property needs a number too.
        ''' Renumbering changes the element sequence the other side expects.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=0)>  _
        Public Property anoNroExp() As Integer
            Get
                ' Returns the stored value whether or not anoNroExpSpecified is True. Callers that
                ' must tell "absent" from zero read the flag first.
                Return Me.anoNroExpField
            End Get
            Set
                ' Storing the value does not set anoNroExpSpecified. For example, writing 7 here
                ' while the flag stays False sends no anoNroExp element at all.
                Me.anoNroExpField = value
                ' Raised after the field is stored, so handlers that read the property see the new
                ' value. There is no equality check, so assigning the same number again still
                ' notifies.
                Me.RaisePropertyChanged("anoNroExp")
            End Set
        End Property
        
        ''' <summary>
        ''' XmlIgnore keeps the flag itself out of the XML. XmlSerializer still matches the name
        ''' pattern (member name plus Specified) to decide whether anoNroExp is written and to mark
        ''' it True when read.
        ''' </summary>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property anoNroExpSpecified() As Boolean
            Get
                Return Me.anoNroExpFieldSpecified
            End Get
            Set
                ' The flag raises its own notification, separate from anoNroExp's. Setting both
                ' value and flag therefore produces two events, in the order of the assignments.
                Me.anoNroExpFieldSpecified = value
                Me.RaisePropertyChanged("anoNroExpSpecified")
            End Set
        End Property
        
        ''' <summary>
        ''' Order 1, second element. For example, anoRegiao = 5 with anoRegiaoSpecified = True
        ''' writes an anoRegiao element holding 5, while leaving the flag False writes nothing.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=1)>  _
        Public Property anoRegiao() As Integer
            Get
                Return Me.anoRegiaoField
            End Get
            Set
                Me.anoRegiaoField = value
                Me.RaisePropertyChanged("anoRegiao")
            End Set
        End Property
        
        ''' <summary>
        ''' Must be True for anoRegiao to reach the XML; after reading, True means the element was
        ''' present in the message.
        ''' </summary>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property anoRegiaoSpecified() As Boolean
            Get
                Return Me.anoRegiaoFieldSpecified
            End Get
            Set
                Me.anoRegiaoFieldSpecified = value
                Me.RaisePropertyChanged("anoRegiaoSpecified")
            End Set
        End Property
        
        ''' <summary>
        ''' Order 2. IsNullable is not set, so a Nothing value is simply omitted. A non-Nothing
        ''' object is written as a nested element carrying its own members.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=2)>  _
        Public Property cancelamentoExpedienteED() As cancelamentoExpedienteED
            Get
                Return Me.cancelamentoExpedienteEDField
            End Get
            Set
                ' Stores the reference itself. Later changes made inside the nested object raise
                ' no PropertyChanged on this expedienteED.
                Me.cancelamentoExpedienteEDField = value
                Me.RaisePropertyChanged("cancelamentoExpedienteED")
            End Set
        End Property
        
        ''' <summary>
        ''' Order 3. Nothing omits the element, and any other string is written as element text.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=3)>  _
        Public Property codAnoSeq() As String
            Get
                Return Me.codAnoSeqField
            End Get
            Set
                Me.codAnoSeqField = value
                Me.RaisePropertyChanged("codAnoSeq")
            End Set
        End Property
        
        ''' <summary>
        ''' Written exactly as given: this class does no trimming, length or format check.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=4)>  _
        Public Property codClienteKgid200() As String
            Get
                Return Me.codClienteKgid200Field
            End Get
            Set
                Me.codClienteKgid200Field = value
                Me.RaisePropertyChanged("codClienteKgid200")
            End Set
        End Property
        
        ''' <summary>
        ''' Stored as supplied. Nothing here derives it from fiscalizacaoAux or the numeric fields,
        ''' so keeping them in step is up to the caller.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=5)>  _
        Public Property codFiscalizacaoFormatado() As String
            Get
                Return Me.codFiscalizacaoFormatadoField
            End Get
            Set
                Me.codFiscalizacaoFormatadoField = value
                Me.RaisePropertyChanged("codFiscalizacaoFormatado")
            End Set
        End Property
        
        ''' <summary>
        ''' Order 6, a Short code. It only appears in the XML while
        ''' codGddSituacaoExpedienteSpecified is True.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=6)>  _
        Public Property codGddSituacaoExpediente() As Short
            Get
                Return Me.codGddSituacaoExpedienteField
            End Get
            Set
                ' Under Option Strict On, assigning from an Integer variable needs CShort. CShort
                ' of a value above 32767 throws OverflowException before this setter ever runs.
                Me.codGddSituacaoExpedienteField = value
                Me.RaisePropertyChanged("codGddSituacaoExpediente")
            End Set
        End Property
        
        ''' <summary>
        ''' Companion flag for codGddSituacaoExpediente. It is independent of the value, so setting
        ''' the code back to 0 does not clear it.
        ''' </summary>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property codGddSituacaoExpedienteSpecified() As Boolean
            Get
                Return Me.codGddSituacaoExpedienteFieldSpecified
            End Get
            Set
                Me.codGddSituacaoExpedienteFieldSpecified = value
                Me.RaisePropertyChanged("codGddSituacaoExpedienteSpecified")
            End Set
        End Property
        
        ''' <summary>
        ''' Order 7, a Short code with the same value-plus-flag rule as codGddSituacaoExpediente.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=7)>  _
        Public Property codGddTipoExpediente() As Short
            Get
                Return Me.codGddTipoExpedienteField
            End Get
            Set
                Me.codGddTipoExpedienteField = value
                Me.RaisePropertyChanged("codGddTipoExpediente")
            End Set
        End Property
        
        ''' <summary>
        ''' Controls whether codGddTipoExpediente is serialized. Each flag is read only when its own
        ''' member is written, so flags never affect one another.
        ''' </summary>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property codGddTipoExpedienteSpecified() As Boolean
            Get
                Return Me.codGddTipoExpedienteFieldSpecified
            End Get
            Set
                Me.codGddTipoExpedienteFieldSpecified = value
                Me.RaisePropertyChanged("codGddTipoExpedienteSpecified")
            End Set
        End Property
        
        ''' <summary>
        ''' Order 8, another Short code following the same pattern.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=8)>  _
        Public Property codGddTipoProtocolo() As Short
            Get
                Return Me.codGddTipoProtocoloField
            End Get
            Set
                Me.codGddTipoProtocoloField = value
                Me.RaisePropertyChanged("codGddTipoProtocolo")
            End Set
        End Property
        
        ''' <summary>
        ''' Leaving this False drops codGddTipoProtocolo from the message even when a non-zero code
        ''' was assigned.
        ''' </summary>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property codGddTipoProtocoloSpecified() As Boolean
            Get
                Return Me.codGddTipoProtocoloFieldSpecified
            End Get
            Set
                Me.codGddTipoProtocoloFieldSpecified = value
                Me.RaisePropertyChanged("codGddTipoProtocoloSpecified")
            End Set
        End Property
        
        ''' <summary>
        ''' Order 9. Both codMunicipio and municipioED (Order 24) are sent when set, and this class
        ''' does not make them agree.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=9)>  _
        Public Property codMunicipio() As Integer
            Get
                Return Me.codMunicipioField
            End Get
            Set
                Me.codMunicipioField = value
                Me.RaisePropertyChanged("codMunicipio")
            End Set
        End Property
        
        ''' <summary>
        ''' Needed for codMunicipio to be written, because a zero code would otherwise look the same
        ''' as "not given".
        ''' </summary>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property codMunicipioSpecified() As Boolean
            Get
                Return Me.codMunicipioFieldSpecified
            End Get
            Set
                Me.codMunicipioFieldSpecified = value
                Me.RaisePropertyChanged("codMunicipioSpecified")
            End Set
        End Property
        
        ''' <summary>
        ''' Order 10, free text passed through without checks. Nothing omits the element.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=10)>  _
        Public Property contatoDenunciante() As String
            Get
                Return Me.contatoDenuncianteField
            End Get
            Set
                Me.contatoDenuncianteField = value
                Me.RaisePropertyChanged("contatoDenunciante")
            End Set
        End Property
        
        ''' <summary>
        ''' Order 11, nested object written as its own element when not Nothing.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=11)>  _
        Public Property credenciadoED() As credenciadoED
            Get
                Return Me.credenciadoEDField
            End Get
            Set
                Me.credenciadoEDField = value
                Me.RaisePropertyChanged("credenciadoED")
            End Set
        End Property
        
        ''' <summary>
        ''' Order 12. It is held apart from credenciadoED, and both can be present in one message.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=12)>  _
        Public Property credenciadoProfissionalED() As credenciadoProfissionalED
            Get
                Return Me.credenciadoProfissionalEDField
            End Get
            Set
                Me.credenciadoProfissionalEDField = value
                Me.RaisePropertyChanged("credenciadoProfissionalED")
            End Set
        End Property
        
        ''' <summary>
        ''' Order 13. A sessionED travels inside this record, so whatever the caller sets here is
        ''' serialized with it.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=13)>  _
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
        ''' Order 14, a single distribuicaoExpedienteED object, separate from the distribuicoes
        ''' array at Order 15.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=14)>  _
        Public Property distribuicaoExpedienteDevolNull() As distribuicaoExpedienteED
            Get
                Return Me.distribuicaoExpedienteDevolNullField
            End Get
            Set
                Me.distribuicaoExpedienteDevolNullField = value
                Me.RaisePropertyChanged("distribuicaoExpedienteDevolNull")
            End Set
        End Property
        
        ''' <summary>
        ''' Because XmlElement sits on an array, each item is written as its own distribuicoes
        ''' element directly under expedienteED, with no wrapping element. IsNullable True writes a
        ''' Nothing item as an element marked xsi:nil, which keeps item positions. A Nothing array
        ''' writes no elements.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute("distribuicoes", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, IsNullable:=True, Order:=15)>  _
        Public Property distribuicoes() As distribuicaoExpedienteED()
            Get
                Return Me.distribuicoesField
            End Get
            Set
                ' Replaces the whole array reference. Changing an item inside the array returned
                ' by the getter skips this setter, so such edits raise no PropertyChanged.
                Me.distribuicoesField = value
                Me.RaisePropertyChanged("distribuicoes")
            End Set
        End Property
        
        ''' <summary>
        ''' Order 16. ufDocIdentKgid205 is a separate string at Order 42, so in the XML the two are
        ''' far apart and each may be sent without the other.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=16)>  _
        Public Property docIdentKgid205() As String
            Get
                Return Me.docIdentKgid205Field
            End Get
            Set
                Me.docIdentKgid205Field = value
                Me.RaisePropertyChanged("docIdentKgid205")
            End Set
        End Property
        
        ''' <summary>
        ''' Order 17. XmlSerializer writes a Date as xs:dateTime text, and only while
        ''' dthCancelamentoSpecified is True.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=17)>  _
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
        ''' Must be set alongside dthCancelamento. Sending cancelamentoExpedienteED does not set it,
        ''' so the two are independent in the message.
        ''' </summary>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property dthCancelamentoSpecified() As Boolean
            Get
                Return Me.dthCancelamentoFieldSpecified
            End Get
            Set
                Me.dthCancelamentoFieldSpecified = value
                Me.RaisePropertyChanged("dthCancelamentoSpecified")
            End Set
        End Property
        
        ''' <summary>
        ''' Order 18, a Date following the same value-plus-flag rule.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=18)>  _
        Public Property dthDenuncia() As Date
            Get
                Return Me.dthDenunciaField
            End Get
            Set
                Me.dthDenunciaField = value
                Me.RaisePropertyChanged("dthDenuncia")
            End Set
        End Property
        
        ''' <summary>
        ''' Without this flag, dthDenuncia is omitted, and readers of the object would see only the
        ''' minimum Date.
        ''' </summary>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property dthDenunciaSpecified() As Boolean
            Get
                Return Me.dthDenunciaFieldSpecified
            End Get
            Set
                Me.dthDenunciaFieldSpecified = value
                Me.RaisePropertyChanged("dthDenunciaSpecified")
            End Set
        End Property
        
        ''' <summary>
        ''' Order 19, a Date that needs dthFatoSpecified to be sent.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=19)>  _
        Public Property dthFato() As Date
            Get
                Return Me.dthFatoField
            End Get
            Set
                Me.dthFatoField = value
                Me.RaisePropertyChanged("dthFato")
            End Set
        End Property
        
        ''' <summary>
        ''' Set True by XmlSerializer when a dthFato element is read. Otherwise it stays at whatever
        ''' the caller left it.
        ''' </summary>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property dthFatoSpecified() As Boolean
            Get
                Return Me.dthFatoFieldSpecified
            End Get
            Set
                Me.dthFatoFieldSpecified = value
                Me.RaisePropertyChanged("dthFatoSpecified")
            End Set
        End Property
        
        ''' <summary>
        ''' Order 20, a Date. The class does not relate it to dthDenuncia or dthFato, so any order
        ''' among these dates is accepted.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=20)>  _
        Public Property dthInclusao() As Date
            Get
                Return Me.dthInclusaoField
            End Get
            Set
                Me.dthInclusaoField = value
                Me.RaisePropertyChanged("dthInclusao")
            End Set
        End Property
        
        ''' <summary>
        ''' Flag for dthInclusao; it works the same way as the other Date flags.
        ''' </summary>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property dthInclusaoSpecified() As Boolean
            Get
                Return Me.dthInclusaoFieldSpecified
            End Get
            Set
                Me.dthInclusaoFieldSpecified = value
                Me.RaisePropertyChanged("dthInclusaoSpecified")
            End Set
        End Property
        
        ''' <summary>
        ''' Order 21, a Date with no check against the other dates here.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=21)>  _
        Public Property dthPrevFiscalizCompl() As Date
            Get
                Return Me.dthPrevFiscalizComplField
            End Get
            Set
                Me.dthPrevFiscalizComplField = value
                Me.RaisePropertyChanged("dthPrevFiscalizCompl")
            End Set
        End Property
        
        ''' <summary>
        ''' Controls whether dthPrevFiscalizCompl is written.
        ''' </summary>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property dthPrevFiscalizComplSpecified() As Boolean
            Get
                Return Me.dthPrevFiscalizComplFieldSpecified
            End Get
            Set
                Me.dthPrevFiscalizComplFieldSpecified = value
                Me.RaisePropertyChanged("dthPrevFiscalizComplSpecified")
            End Set
        End Property
        
        ''' <summary>
        ''' Order 22, a nested fiscalizacaoED object omitted when Nothing.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=22)>  _
        Public Property fiscalizacaoAux() As fiscalizacaoED
            Get
                Return Me.fiscalizacaoAuxField
            End Get
            Set
                Me.fiscalizacaoAuxField = value
                Me.RaisePropertyChanged("fiscalizacaoAux")
            End Set
        End Property
        
        ''' <summary>
        ''' Order 23. Like distribuicoes, items are written as repeated midia elements with no
        ''' wrapper, and Nothing items are marked xsi:nil.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute("midia", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, IsNullable:=True, Order:=23)>  _
        Public Property midia() As midiaED()
            Get
                Return Me.midiaField
            End Get
            Set
                ' Only assigning a new array raises PropertyChanged. This setter does not touch
                ' temAlteracaoMidias, so that flag must be kept in step by the caller.
                Me.midiaField = value
                Me.RaisePropertyChanged("midia")
            End Set
        End Property
        
        ''' <summary>
        ''' Order 24, the nested counterpart to codMunicipio.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=24)>  _
        Public Property municipioED() As municipioED
            Get
                Return Me.municipioEDField
            End Get
            Set
                Me.municipioEDField = value
                Me.RaisePropertyChanged("municipioED")
            End Set
        End Property
        
        ''' <summary>
        ''' Order 25, text written as given. Nothing omits it.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=25)>  _
        Public Property nomeDenunciante() As String
            Get
                Return Me.nomeDenuncianteField
            End Get
            Set
                Me.nomeDenuncianteField = value
                Me.RaisePropertyChanged("nomeDenunciante")
            End Set
        End Property
        
        ''' <summary>
        ''' Order 26, a single string; this class does not split or validate it.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=26)>  _
        Public Property nomeEquipeOuFiscal() As String
            Get
                Return Me.nomeEquipeOuFiscalField
            End Get
            Set
                Me.nomeEquipeOuFiscalField = value
                Me.RaisePropertyChanged("nomeEquipeOuFiscal")
            End Set
        End Property
        
        ''' <summary>
        ''' Order 27. For example, nroFolhas = 12 with nroFolhasSpecified True writes a nroFolhas
        ''' element holding 12; with the flag False, nothing is written.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=27)>  _
        Public Property nroFolhas() As Integer
            Get
                Return Me.nroFolhasField
            End Get
            Set
                Me.nroFolhasField = value
                Me.RaisePropertyChanged("nroFolhas")
            End Set
        End Property
        
        ''' <summary>
        ''' Flag for nroFolhas; a count of 0 is only sent when this is True.
        ''' </summary>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property nroFolhasSpecified() As Boolean
            Get
                Return Me.nroFolhasFieldSpecified
            End Get
            Set
                Me.nroFolhasFieldSpecified = value
                Me.RaisePropertyChanged("nroFolhasSpecified")
            End Set
        End Property
        
        ''' <summary>
        ''' Order 28, an Integer sent only with its flag.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=28)>  _
        Public Property nroIntExpediente() As Integer
            Get
                Return Me.nroIntExpedienteField
            End Get
            Set
                Me.nroIntExpedienteField = value
                Me.RaisePropertyChanged("nroIntExpediente")
            End Set
        End Property
        
        ''' <summary>
        ''' Without this flag, a nroIntExpediente of 0 and an absent one look identical to the
        ''' receiver.
        ''' </summary>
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
        ''' Order 29, an Integer with its own flag.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=29)>  _
        Public Property nroIntFiscalizacaoOrigem() As Integer
            Get
                Return Me.nroIntFiscalizacaoOrigemField
            End Get
            Set
                Me.nroIntFiscalizacaoOrigemField = value
                Me.RaisePropertyChanged("nroIntFiscalizacaoOrigem")
            End Set
        End Property
        
        ''' <summary>
        ''' Controls whether nroIntFiscalizacaoOrigem is written.
        ''' </summary>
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
        ''' Order 30, an Integer following the same value-plus-flag rule.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=30)>  _
        Public Property nroIntMeioRecDenuncia() As Integer
            Get
                Return Me.nroIntMeioRecDenunciaField
            End Get
            Set
                Me.nroIntMeioRecDenunciaField = value
                Me.RaisePropertyChanged("nroIntMeioRecDenuncia")
            End Set
        End Property
        
        ''' <summary>
        ''' Flag for nroIntMeioRecDenuncia.
        ''' </summary>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property nroIntMeioRecDenunciaSpecified() As Boolean
            Get
                Return Me.nroIntMeioRecDenunciaFieldSpecified
            End Get
            Set
                Me.nroIntMeioRecDenunciaFieldSpecified = value
                Me.RaisePropertyChanged("nroIntMeioRecDenunciaSpecified")
            End Set
        End Property
        
        ''' <summary>
        ''' Order 31, an Integer. It is not tied to anoRegiao in this class.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=31)>  _
        Public Property nroIntRegiao() As Integer
            Get
                Return Me.nroIntRegiaoField
            End Get
            Set
                Me.nroIntRegiaoField = value
                Me.RaisePropertyChanged("nroIntRegiao")
            End Set
        End Property
        
        ''' <summary>
        ''' Flag for nroIntRegiao.
        ''' </summary>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property nroIntRegiaoSpecified() As Boolean
            Get
                Return Me.nroIntRegiaoFieldSpecified
            End Get
            Set
                Me.nroIntRegiaoFieldSpecified = value
                Me.RaisePropertyChanged("nroIntRegiaoSpecified")
            End Set
        End Property
        
        ''' <summary>
        ''' Order 32, an Integer sent only when flagged.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=32)>  _
        Public Property nroIntTipoDenuncia() As Integer
            Get
                Return Me.nroIntTipoDenunciaField
            End Get
            Set
                Me.nroIntTipoDenunciaField = value
                Me.RaisePropertyChanged("nroIntTipoDenuncia")
            End Set
        End Property
        
        ''' <summary>
        ''' Flag for nroIntTipoDenuncia.
        ''' </summary>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property nroIntTipoDenunciaSpecified() As Boolean
            Get
                Return Me.nroIntTipoDenunciaFieldSpecified
            End Get
            Set
                Me.nroIntTipoDenunciaFieldSpecified = value
                Me.RaisePropertyChanged("nroIntTipoDenunciaSpecified")
            End Set
        End Property
        
        ''' <summary>
        ''' Order 33, the only Long member, so it needs CLng or a Long source under Option Strict.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=33)>  _
        Public Property nroProtocolo() As Long
            Get
                Return Me.nroProtocoloField
            End Get
            Set
                Me.nroProtocoloField = value
                Me.RaisePropertyChanged("nroProtocolo")
            End Set
        End Property
        
        ''' <summary>
        ''' Flag for nroProtocolo; leaving it False omits the element whatever the number.
        ''' </summary>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property nroProtocoloSpecified() As Boolean
            Get
                Return Me.nroProtocoloFieldSpecified
            End Get
            Set
                Me.nroProtocoloFieldSpecified = value
                Me.RaisePropertyChanged("nroProtocoloSpecified")
            End Set
        End Property
        
        ''' <summary>
        ''' Order 34. For example, origemCargaOnline = False with the flag True writes an element
        ''' holding false, while the flag False omits it.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=34)>  _
        Public Property origemCargaOnline() As Boolean
            Get
                Return Me.origemCargaOnlineField
            End Get
            Set
                Me.origemCargaOnlineField = value
                Me.RaisePropertyChanged("origemCargaOnline")
            End Set
        End Property
        
        ''' <summary>
        ''' Flag for origemCargaOnline, required because False is also the default.
        ''' </summary>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property origemCargaOnlineSpecified() As Boolean
            Get
                Return Me.origemCargaOnlineFieldSpecified
            End Get
            Set
                Me.origemCargaOnlineFieldSpecified = value
                Me.RaisePropertyChanged("origemCargaOnlineSpecified")
            End Set
        End Property
        
        ''' <summary>
        ''' Order 35 places periodoInclusaoFinal before periodoInclusaoInicial (Order 36) in the
        ''' XML. The class does not check that the initial value comes first.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=35)>  _
        Public Property periodoInclusaoFinal() As Date
            Get
                Return Me.periodoInclusaoFinalField
            End Get
            Set
                Me.periodoInclusaoFinalField = value
                Me.RaisePropertyChanged("periodoInclusaoFinal")
            End Set
        End Property
        
        ''' <summary>
        ''' Flag for periodoInclusaoFinal; it can be set without setting the initial one, so a
        ''' one-sided range may be sent.
        ''' </summary>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property periodoInclusaoFinalSpecified() As Boolean
            Get
                Return Me.periodoInclusaoFinalFieldSpecified
            End Get
            Set
                Me.periodoInclusaoFinalFieldSpecified = value
                Me.RaisePropertyChanged("periodoInclusaoFinalSpecified")
            End Set
        End Property
        
        ''' <summary>
        ''' Order 36, a Date paired by name with periodoInclusaoFinal but stored and flagged
        ''' separately.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=36)>  _
        Public Property periodoInclusaoInicial() As Date
            Get
                Return Me.periodoInclusaoInicialField
            End Get
            Set
                Me.periodoInclusaoInicialField = value
                Me.RaisePropertyChanged("periodoInclusaoInicial")
            End Set
        End Property
        
        ''' <summary>
        ''' Flag for periodoInclusaoInicial.
        ''' </summary>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property periodoInclusaoInicialSpecified() As Boolean
            Get
                Return Me.periodoInclusaoInicialFieldSpecified
            End Get
            Set
                Me.periodoInclusaoInicialFieldSpecified = value
                Me.RaisePropertyChanged("periodoInclusaoInicialSpecified")
            End Set
        End Property
        
        ''' <summary>
        ''' Order 37, an Integer. It is not combined with anoNroExp or codAnoSeq in this class.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=37)>  _
        Public Property seqNroExp() As Integer
            Get
                Return Me.seqNroExpField
            End Get
            Set
                Me.seqNroExpField = value
                Me.RaisePropertyChanged("seqNroExp")
            End Set
        End Property
        
        ''' <summary>
        ''' Flag for seqNroExp.
        ''' </summary>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property seqNroExpSpecified() As Boolean
            Get
                Return Me.seqNroExpFieldSpecified
            End Get
            Set
                Me.seqNroExpFieldSpecified = value
                Me.RaisePropertyChanged("seqNroExpSpecified")
            End Set
        End Property
        
        ''' <summary>
        ''' Order 38, free text with no length limit in this class.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=38)>  _
        Public Property sinteseExpediente() As String
            Get
                Return Me.sinteseExpedienteField
            End Get
            Set
                Me.sinteseExpedienteField = value
                Me.RaisePropertyChanged("sinteseExpediente")
            End Set
        End Property
        
        ''' <summary>
        ''' Order 39, a Boolean set only by callers or by deserialization, never by the midia
        ''' setter.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=39)>  _
        Public Property temAlteracaoMidias() As Boolean
            Get
                Return Me.temAlteracaoMidiasField
            End Get
            Set
                Me.temAlteracaoMidiasField = value
                Me.RaisePropertyChanged("temAlteracaoMidias")
            End Set
        End Property
        
        ''' <summary>
        ''' Flag for temAlteracaoMidias; False omits the element.
        ''' </summary>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property temAlteracaoMidiasSpecified() As Boolean
            Get
                Return Me.temAlteracaoMidiasFieldSpecified
            End Get
            Set
                Me.temAlteracaoMidiasFieldSpecified = value
                Me.RaisePropertyChanged("temAlteracaoMidiasSpecified")
            End Set
        End Property
        
        ''' <summary>
        ''' Order 40, a Short code.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=40)>  _
        Public Property tpCredenKgid213() As Short
            Get
                Return Me.tpCredenKgid213Field
            End Get
            Set
                Me.tpCredenKgid213Field = value
                Me.RaisePropertyChanged("tpCredenKgid213")
            End Set
        End Property
        
        ''' <summary>
        ''' Flag for tpCredenKgid213.
        ''' </summary>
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
        
        ''' <summary>
        ''' Order 41, a Short code following the same rule.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=41)>  _
        Public Property tpProfisKgid206() As Short
            Get
                Return Me.tpProfisKgid206Field
            End Get
            Set
                Me.tpProfisKgid206Field = value
                Me.RaisePropertyChanged("tpProfisKgid206")
            End Set
        End Property
        
        ''' <summary>
        ''' Flag for tpProfisKgid206.
        ''' </summary>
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
        
        ''' <summary>
        ''' Order 42, the last element in the sequence. It has no flag, so Nothing omits it.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=42)>  _
        Public Property ufDocIdentKgid205() As String
            Get
                Return Me.ufDocIdentKgid205Field
            End Get
            Set
                Me.ufDocIdentKgid205Field = value
                Me.RaisePropertyChanged("ufDocIdentKgid205")
            End Set
        End Property
        
        ''' <summary>
        ''' Declared as the INotifyPropertyChanged event, so binding code that knows only the
        ''' interface can subscribe. Handlers run synchronously on the thread that calls a setter.
        ''' </summary>
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        ''' <summary>
        ''' Protected so derived classes can notify for their own members. The name passed in is not
        ''' checked against real properties, so a misspelt name gives listeners a property they
        ''' cannot find.
        ''' </summary>
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            ' RaiseEvent does nothing when no handler is attached, so setters need no Nothing
            ' check. A handler that throws makes the setter throw after the field has already been
            ' stored.
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    
End Namespace
