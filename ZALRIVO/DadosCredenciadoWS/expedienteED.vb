' Holds one expediente record as a data object that XmlSerializer can read and write and that
' listeners can observe through INotifyPropertyChanged. Each public property wraps a private
' backing field, and its setter stores the value before calling RaisePropertyChanged with that
' property's own name. Each value-typed element has a Boolean ...Specified companion.
' XmlSerializer reads that companion to decide whether to write the element, and sets it when it
' reads the element back. Callers must therefore set both the value and its flag for the element
' to appear. Strings, nested records and arrays have no flag: they are left out when they are
' Nothing. The Order values fix the sequence in which elements are written and expected.
Imports System.ComponentModel
Imports System.Xml.Serialization

Namespace DadosCredenciadoWS

    ''' <summary>
    ''' XmlType puts the type in the given XML namespace, while every child element is marked
    ''' Unqualified, so child element names are written without that namespace. DebuggerStepThrough
    ''' makes the debugger step over these accessors, and DesignerCategory "code" makes the IDE open
    ''' the class as code rather than in a designer.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.8009"), _
     System.SerializableAttribute(), _
     System.Diagnostics.DebuggerStepThroughAttribute(), _
     System.ComponentModel.DesignerCategoryAttribute("code"), _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://dadoscredenciado.caf.teltalix.com/")> _
    Public Class expedienteED
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged

        ''' <summary>
        ''' Backing field for anoNroExp. It starts at 0, but the serializer writes it only while
        ''' anoNroExpFieldSpecified is True, so a default 0 never reaches the XML by itself.
        ''' </summary>
        Private anoNroExpField As Integer

        ''' <summary>
        ''' Presence flag for anoNroExpField. It is False on a new instance and changes only through
        ''' anoNroExpSpecified or when the serializer reads an anoNroExp element.
        ''' </summary>
        Private anoNroExpFieldSpecified As Boolean

        Private anoRegiaoField As Integer

        Private anoRegiaoFieldSpecified As Boolean

        ''' <summary>
        ''' Holds a reference to a nested record. PropertyChanged fires only from this class's own
        ''' setters, so changing fields inside this object is not reported here.
        ''' </summary>
        Private cancelamentoExpedienteEDField As cancelamentoExpedienteED

        ''' <summary>
        ''' Strings have no presence flag. Nothing leaves the element out, while an empty string is
        ''' written as an empty element.
        ''' </summary>
        Private codAnoSeqField As String

        Private codClienteKgid200Field As String

        Private codFiscalizacaoFormatadoField As String

        ''' <summary>
        ''' Short backing field, limited to -32768 through 32767, paired with
        ''' codGddSituacaoExpedienteFieldSpecified.
        ''' </summary>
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
        ''' Array of distribution records. Both Nothing and a zero-length array produce no
        ''' distribuicoes elements on output.
        ''' </summary>
        Private distribuicoesField() As distribuicaoExpedienteED

        Private docIdentKgid205Field As String

        ''' <summary>
        ''' Date fields default to Date.MinValue. That default is only written if
        ''' dthCancelamentoFieldSpecified is set True.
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
        ''' Long backing field, the only 64-bit number in the record, so it can hold values beyond
        ''' the Integer range.
        ''' </summary>
        Private nroProtocoloField As Long

        Private nroProtocoloFieldSpecified As Boolean

        ''' <summary>
        ''' With its flag, this Boolean has three outcomes on the wire: element omitted, written as
        ''' false, or written as true.
        ''' </summary>
        Private origemCargaOnlineField As Boolean

        Private origemCargaOnlineFieldSpecified As Boolean

        Private periodoInclusaoFinalField As Date

        Private periodoInclusaoFinalFieldSpecified As Boolean

        Private periodoInclusaoInicialField As Date

        Private periodoInclusaoInicialFieldSpecified As Boolean

        Private seqNroExpField As Integer

        Private seqNroExpFieldSpecified As Boolean

        Private sinteseExpedienteField As String

        Private temAlteracaoMidiasField As Boolean

        Private temAlteracaoMidiasFieldSpecified As Boolean

        Private tpCredenKgid213Field As Short

        Private tpCredenKgid213FieldSpecified As Boolean

        Private tpProfisKgid206Field As Short

        Private tpProfisKgid206FieldSpecified As Boolean

        Private ufDocIdentKgid205Field As String

        ''' <summary>
        ''' Order 0 makes this the first child element. Orders 0 through 42 are each used once.
        ''' XmlSerializer rejects a type where some serialized members have an Order and others do
        ''' not, so any added member needs one, placed to match the expected sequence.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=0)> _
        Public Property anoNroExp() As Integer
            Get
                Return Me.anoNroExpField
            End Get
            Set(value As Integer)
                ' The setter has no equality check. Assigning the current value again still raises
                ' PropertyChanged, and assigning here leaves anoNroExpSpecified unchanged.
                Me.anoNroExpField = value
                Me.RaisePropertyChanged("anoNroExp")
            End Set
        End Property

        ''' <summary>
        ''' XmlIgnore keeps the flag itself out of the XML. Example: with anoNroExp = 7 and this
        ''' flag False, no anoNroExp element is written; with the flag True,
        ''' &lt;anoNroExp&gt;7&lt;/anoNroExp&gt; is written. On reading, the serializer sets the
        ''' flag True only when the element is present.
        ''' </summary>
        <System.Xml.Serialization.XmlIgnoreAttribute()> _
        Public Property anoNroExpSpecified() As Boolean
            Get
                Return Me.anoNroExpFieldSpecified
            End Get
            Set(value As Boolean)
                Me.anoNroExpFieldSpecified = value
                Me.RaisePropertyChanged("anoNroExpSpecified")
            End Set
        End Property

        ''' <summary>
        ''' Integer element, range -2147483648 through 2147483647. An out-of-range value in incoming
        ''' XML makes deserialization fail.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=1)> _
        Public Property anoRegiao() As Integer
            Get
                Return Me.anoRegiaoField
            End Get
            Set(value As Integer)
                Me.anoRegiaoField = value
                Me.RaisePropertyChanged("anoRegiao")
            End Set
        End Property

        ''' <summary>
        ''' Works the same way as anoNroExpSpecified. Setting it raises its own PropertyChanged,
        ''' separate from the one for anoRegiao.
        ''' </summary>
        <System.Xml.Serialization.XmlIgnoreAttribute()> _
        Public Property anoRegiaoSpecified() As Boolean
            Get
                Return Me.anoRegiaoFieldSpecified
            End Get
            Set(value As Boolean)
                Me.anoRegiaoFieldSpecified = value
                Me.RaisePropertyChanged("anoRegiaoSpecified")
            End Set
        End Property

        ''' <summary>
        ''' The property name matches its type name, which VB allows. The element is named after the
        ''' property and is left out when Nothing.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=2)> _
        Public Property cancelamentoExpedienteED() As cancelamentoExpedienteED
            Get
                Return Me.cancelamentoExpedienteEDField
            End Get
            Set(value As cancelamentoExpedienteED)
                Me.cancelamentoExpedienteEDField = value
                Me.RaisePropertyChanged("cancelamentoExpedienteED")
            End Set
        End Property

        ''' <summary>
        ''' Example: Nothing omits codAnoSeq, while "" is written as &lt;codAnoSeq /&gt;, and
        ''' reading that empty element back yields "" rather than Nothing.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=3)> _
        Public Property codAnoSeq() As String
            Get
                Return Me.codAnoSeqField
            End Get
            Set(value As String)
                Me.codAnoSeqField = value
                Me.RaisePropertyChanged("codAnoSeq")
            End Set
        End Property

        ''' <summary>
        ''' Another optional string, carried as given with no format check in this class.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=4)> _
        Public Property codClienteKgid200() As String
            Get
                Return Me.codClienteKgid200Field
            End Get
            Set(value As String)
                Me.codClienteKgid200Field = value
                Me.RaisePropertyChanged("codClienteKgid200")
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=5)> _
        Public Property codFiscalizacaoFormatado() As String
            Get
                Return Me.codFiscalizacaoFormatadoField
            End Get
            Set(value As String)
                Me.codFiscalizacaoFormatadoField = value
                Me.RaisePropertyChanged("codFiscalizacaoFormatado")
            End Set
        End Property

        ''' <summary>
        ''' Short element. An incoming value such as 40000 does not fit a Short, so deserialization
        ''' fails instead of truncating.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=6)> _
        Public Property codGddSituacaoExpediente() As Short
            Get
                Return Me.codGddSituacaoExpedienteField
            End Get
            Set(value As Short)
                Me.codGddSituacaoExpedienteField = value
                Me.RaisePropertyChanged("codGddSituacaoExpediente")
            End Set
        End Property

        ''' <summary>
        ''' Must be set True alongside codGddSituacaoExpediente. Setting only the value leaves the
        ''' element out of the output.
        ''' </summary>
        <System.Xml.Serialization.XmlIgnoreAttribute()> _
        Public Property codGddSituacaoExpedienteSpecified() As Boolean
            Get
                Return Me.codGddSituacaoExpedienteFieldSpecified
            End Get
            Set(value As Boolean)
                Me.codGddSituacaoExpedienteFieldSpecified = value
                Me.RaisePropertyChanged("codGddSituacaoExpedienteSpecified")
            End Set
        End Property

        ''' <summary>
        ''' Short element with its own flag at codGddTipoExpedienteSpecified, written at position 7.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=7)> _
        Public Property codGddTipoExpediente() As Short
            Get
                Return Me.codGddTipoExpedienteField
            End Get
            Set(value As Short)
                Me.codGddTipoExpedienteField = value
                Me.RaisePropertyChanged("codGddTipoExpediente")
            End Set
        End Property

        <System.Xml.Serialization.XmlIgnoreAttribute()> _
        Public Property codGddTipoExpedienteSpecified() As Boolean
            Get
                Return Me.codGddTipoExpedienteFieldSpecified
            End Get
            Set(value As Boolean)
                Me.codGddTipoExpedienteFieldSpecified = value
                Me.RaisePropertyChanged("codGddTipoExpedienteSpecified")
            End Set
        End Property

        ''' <summary>
        ''' Short element written at position 8. Its flag follows the same rule as the other Short
        ''' elements.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=8)> _
        Public Property codGddTipoProtocolo() As Short
            Get
                Return Me.codGddTipoProtocoloField
            End Get
            Set(value As Short)
                Me.codGddTipoProtocoloField = value
                Me.RaisePropertyChanged("codGddTipoProtocolo")
            End Set
        End Property

        <System.Xml.Serialization.XmlIgnoreAttribute()> _
        Public Property codGddTipoProtocoloSpecified() As Boolean
            Get
                Return Me.codGddTipoProtocoloFieldSpecified
            End Get
            Set(value As Boolean)
                Me.codGddTipoProtocoloFieldSpecified = value
                Me.RaisePropertyChanged("codGddTipoProtocoloSpecified")
            End Set
        End Property

        ''' <summary>
        ''' Nothing in the class links codMunicipio to the nested municipioED at Order 24. Setting
        ''' one leaves the other unchanged, so callers must keep them consistent.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=9)> _
        Public Property codMunicipio() As Integer
            Get
                Return Me.codMunicipioField
            End Get
            Set(value As Integer)
                Me.codMunicipioField = value
                Me.RaisePropertyChanged("codMunicipio")
            End Set
        End Property

        <System.Xml.Serialization.XmlIgnoreAttribute()> _
        Public Property codMunicipioSpecified() As Boolean
            Get
                Return Me.codMunicipioFieldSpecified
            End Get
            Set(value As Boolean)
                Me.codMunicipioFieldSpecified = value
                Me.RaisePropertyChanged("codMunicipioSpecified")
            End Set
        End Property

        ''' <summary>
        ''' Optional string with no flag. Nothing is the only way to leave it out.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=10)> _
        Public Property contatoDenunciante() As String
            Get
                Return Me.contatoDenuncianteField
            End Get
            Set(value As String)
                Me.contatoDenuncianteField = value
                Me.RaisePropertyChanged("contatoDenunciante")
            End Set
        End Property

        ''' <summary>
        ''' Nested record element. It is serialized in full, using that type's own members, whenever
        ''' it is not Nothing.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=11)> _
        Public Property credenciadoED() As credenciadoED
            Get
                Return Me.credenciadoEDField
            End Get
            Set(value As credenciadoED)
                Me.credenciadoEDField = value
                Me.RaisePropertyChanged("credenciadoED")
            End Set
        End Property

        ''' <summary>
        ''' A separate nested record from credenciadoED. Either, both or neither may be set.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=12)> _
        Public Property credenciadoProfissionalED() As credenciadoProfissionalED
            Get
                Return Me.credenciadoProfissionalEDField
            End Get
            Set(value As credenciadoProfissionalED)
                Me.credenciadoProfissionalEDField = value
                Me.RaisePropertyChanged("credenciadoProfissionalED")
            End Set
        End Property

        ''' <summary>
        ''' The element is named dadosSessao even though its type is sessionED, because the name
        ''' comes from the property.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=13)> _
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
        ''' A single record of the same type as the distribuicoes items. It is not marked nullable,
        ''' so Nothing omits it.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=14)> _
        Public Property distribuicaoExpedienteDevolNull() As distribuicaoExpedienteED
            Get
                Return Me.distribuicaoExpedienteDevolNullField
            End Get
            Set(value As distribuicaoExpedienteED)
                Me.distribuicaoExpedienteDevolNullField = value
                Me.RaisePropertyChanged("distribuicaoExpedienteDevolNull")
            End Set
        End Property

        ''' <summary>
        ''' The array is unwrapped: each item becomes its own distribuicoes element directly inside
        ''' this record, with no wrapper element. IsNullable applies to the items. Example: an array
        ''' of three with the middle entry Nothing is written as three distribuicoes elements, the
        ''' second carrying xsi:nil="true".
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute("distribuicoes", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, IsNullable:=True, Order:=15)> _
        Public Property distribuicoes() As distribuicaoExpedienteED()
            Get
                Return Me.distribuicoesField
            End Get
            Set(value As distribuicaoExpedienteED())
                ' Stores the array reference as given. Replacing an item inside the array later
                ' raises no PropertyChanged here; only assigning a new array does.
                Me.distribuicoesField = value
                Me.RaisePropertyChanged("distribuicoes")
            End Set
        End Property

        ''' <summary>
        ''' The element lies at Order 16 while ufDocIdentKgid205 is last at Order 42. The class does
        ''' not tie the two strings together.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=16)> _
        Public Property docIdentKgid205() As String
            Get
                Return Me.docIdentKgid205Field
            End Get
            Set(value As String)
                Me.docIdentKgid205Field = value
                Me.RaisePropertyChanged("docIdentKgid205")
            End Set
        End Property

        ''' <summary>
        ''' XmlSerializer writes a Date as xs:dateTime, and its Kind decides the suffix: Utc adds Z,
        ''' Local adds the machine's offset, Unspecified adds none.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=17)> _
        Public Property dthCancelamento() As Date
            Get
                Return Me.dthCancelamentoField
            End Get
            Set(value As Date)
                Me.dthCancelamentoField = value
                Me.RaisePropertyChanged("dthCancelamento")
            End Set
        End Property

        ''' <summary>
        ''' Date flags work like the numeric ones. Without this set True, even a real date is left
        ''' out.
        ''' </summary>
        <System.Xml.Serialization.XmlIgnoreAttribute()> _
        Public Property dthCancelamentoSpecified() As Boolean
            Get
                Return Me.dthCancelamentoFieldSpecified
            End Get
            Set(value As Boolean)
                Me.dthCancelamentoFieldSpecified = value
                Me.RaisePropertyChanged("dthCancelamentoSpecified")
            End Set
        End Property

        ''' <summary>
        ''' Date element with its own flag at dthDenunciaSpecified. It is independent of dthFato.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=18)> _
        Public Property dthDenuncia() As Date
            Get
                Return Me.dthDenunciaField
            End Get
            Set(value As Date)
                Me.dthDenunciaField = value
                Me.RaisePropertyChanged("dthDenuncia")
            End Set
        End Property

        <System.Xml.Serialization.XmlIgnoreAttribute()> _
        Public Property dthDenunciaSpecified() As Boolean
            Get
                Return Me.dthDenunciaFieldSpecified
            End Get
            Set(value As Boolean)
                Me.dthDenunciaFieldSpecified = value
                Me.RaisePropertyChanged("dthDenunciaSpecified")
            End Set
        End Property

        ''' <summary>
        ''' The class does not check how dthFato relates to any other date; any value of the Date
        ''' type is accepted.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=19)> _
        Public Property dthFato() As Date
            Get
                Return Me.dthFatoField
            End Get
            Set(value As Date)
                Me.dthFatoField = value
                Me.RaisePropertyChanged("dthFato")
            End Set
        End Property

        <System.Xml.Serialization.XmlIgnoreAttribute()> _
        Public Property dthFatoSpecified() As Boolean
            Get
                Return Me.dthFatoFieldSpecified
            End Get
            Set(value As Boolean)
                Me.dthFatoFieldSpecified = value
                Me.RaisePropertyChanged("dthFatoSpecified")
            End Set
        End Property

        ''' <summary>
        ''' Same Date rules as above. Reading an element back sets both the value and
        ''' dthInclusaoSpecified.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=20)> _
        Public Property dthInclusao() As Date
            Get
                Return Me.dthInclusaoField
            End Get
            Set(value As Date)
                Me.dthInclusaoField = value
                Me.RaisePropertyChanged("dthInclusao")
            End Set
        End Property

        <System.Xml.Serialization.XmlIgnoreAttribute()> _
        Public Property dthInclusaoSpecified() As Boolean
            Get
                Return Me.dthInclusaoFieldSpecified
            End Get
            Set(value As Boolean)
                Me.dthInclusaoFieldSpecified = value
                Me.RaisePropertyChanged("dthInclusaoSpecified")
            End Set
        End Property

        ''' <summary>
        ''' Date element at position 21, paired with dthPrevFiscalizComplSpecified.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=21)> _
        Public Property dthPrevFiscalizCompl() As Date
            Get
                Return Me.dthPrevFiscalizComplField
            End Get
            Set(value As Date)
                Me.dthPrevFiscalizComplField = value
                Me.RaisePropertyChanged("dthPrevFiscalizCompl")
            End Set
        End Property

        ''' <summary>
        ''' Clearing this flag drops the element on the next serialization but leaves the stored
        ''' date as it was.
        ''' </summary>
        <System.Xml.Serialization.XmlIgnoreAttribute()> _
        Public Property dthPrevFiscalizComplSpecified() As Boolean
            Get
                Return Me.dthPrevFiscalizComplFieldSpecified
            End Get
            Set(value As Boolean)
                Me.dthPrevFiscalizComplFieldSpecified = value
                Me.RaisePropertyChanged("dthPrevFiscalizComplSpecified")
            End Set
        End Property

        ''' <summary>
        ''' Nested record, omitted when Nothing, with no presence flag.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=22)> _
        Public Property fiscalizacaoAux() As fiscalizacaoED
            Get
                Return Me.fiscalizacaoAuxField
            End Get
            Set(value As fiscalizacaoED)
                Me.fiscalizacaoAuxField = value
                Me.RaisePropertyChanged("fiscalizacaoAux")
            End Set
        End Property

        ''' <summary>
        ''' Follows the same unwrapped, nullable-item rules as distribuicoes. The temAlteracaoMidias
        ''' flag at Order 39 is not updated when this array changes.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute("midia", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, IsNullable:=True, Order:=23)> _
        Public Property midia() As midiaED()
            Get
                Return Me.midiaField
            End Get
            Set(value As midiaED())
                Me.midiaField = value
                Me.RaisePropertyChanged("midia")
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=24)> _
        Public Property municipioED() As municipioED
            Get
                Return Me.municipioEDField
            End Get
            Set(value As municipioED)
                Me.municipioEDField = value
                Me.RaisePropertyChanged("municipioED")
            End Set
        End Property

        ''' <summary>
        ''' Optional string, omitted when Nothing.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=25)> _
        Public Property nomeDenunciante() As String
            Get
                Return Me.nomeDenuncianteField
            End Get
            Set(value As String)
                Me.nomeDenuncianteField = value
                Me.RaisePropertyChanged("nomeDenunciante")
            End Set
        End Property

        ''' <summary>
        ''' Optional string, omitted when Nothing. It is written at position 26.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=26)> _
        Public Property nomeEquipeOuFiscal() As String
            Get
                Return Me.nomeEquipeOuFiscalField
            End Get
            Set(value As String)
                Me.nomeEquipeOuFiscalField = value
                Me.RaisePropertyChanged("nomeEquipeOuFiscal")
            End Set
        End Property

        ''' <summary>
        ''' Integer element. The class accepts negative values and zero; no range is enforced beyond
        ''' Integer itself.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=27)> _
        Public Property nroFolhas() As Integer
            Get
                Return Me.nroFolhasField
            End Get
            Set(value As Integer)
                Me.nroFolhasField = value
                Me.RaisePropertyChanged("nroFolhas")
            End Set
        End Property

        <System.Xml.Serialization.XmlIgnoreAttribute()> _
        Public Property nroFolhasSpecified() As Boolean
            Get
                Return Me.nroFolhasFieldSpecified
            End Get
            Set(value As Boolean)
                Me.nroFolhasFieldSpecified = value
                Me.RaisePropertyChanged("nroFolhasSpecified")
            End Set
        End Property

        ''' <summary>
        ''' Integer element paired with nroIntExpedienteSpecified. A value of 0 is sent only when
        ''' that flag is True.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=28)> _
        Public Property nroIntExpediente() As Integer
            Get
                Return Me.nroIntExpedienteField
            End Get
            Set(value As Integer)
                Me.nroIntExpedienteField = value
                Me.RaisePropertyChanged("nroIntExpediente")
            End Set
        End Property

        <System.Xml.Serialization.XmlIgnoreAttribute()> _
        Public Property nroIntExpedienteSpecified() As Boolean
            Get
                Return Me.nroIntExpedienteFieldSpecified
            End Get
            Set(value As Boolean)
                Me.nroIntExpedienteFieldSpecified = value
                Me.RaisePropertyChanged("nroIntExpedienteSpecified")
            End Set
        End Property

        ''' <summary>
        ''' Integer element at position 29 with its own flag.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=29)> _
        Public Property nroIntFiscalizacaoOrigem() As Integer
            Get
                Return Me.nroIntFiscalizacaoOrigemField
            End Get
            Set(value As Integer)
                Me.nroIntFiscalizacaoOrigemField = value
                Me.RaisePropertyChanged("nroIntFiscalizacaoOrigem")
            End Set
        End Property

        <System.Xml.Serialization.XmlIgnoreAttribute()> _
        Public Property nroIntFiscalizacaoOrigemSpecified() As Boolean
            Get
                Return Me.nroIntFiscalizacaoOrigemFieldSpecified
            End Get
            Set(value As Boolean)
                Me.nroIntFiscalizacaoOrigemFieldSpecified = value
                Me.RaisePropertyChanged("nroIntFiscalizacaoOrigemSpecified")
            End Set
        End Property

        ''' <summary>
        ''' Integer element at position 30, set and flagged like the others.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=30)> _
        Public Property nroIntMeioRecDenuncia() As Integer
            Get
                Return Me.nroIntMeioRecDenunciaField
            End Get
            Set(value As Integer)
                Me.nroIntMeioRecDenunciaField = value
                Me.RaisePropertyChanged("nroIntMeioRecDenuncia")
            End Set
        End Property

        <System.Xml.Serialization.XmlIgnoreAttribute()> _
        Public Property nroIntMeioRecDenunciaSpecified() As Boolean
            Get
                Return Me.nroIntMeioRecDenunciaFieldSpecified
            End Get
            Set(value As Boolean)
                Me.nroIntMeioRecDenunciaFieldSpecified = value
                Me.RaisePropertyChanged("nroIntMeioRecDenunciaSpecified")
            End Set
        End Property

        ''' <summary>
        ''' Integer element. It is not linked to anoRegiao, which is a separate member.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=31)> _
        Public Property nroIntRegiao() As Integer
            Get
                Return Me.nroIntRegiaoField
            End Get
            Set(value As Integer)
                Me.nroIntRegiaoField = value
                Me.RaisePropertyChanged("nroIntRegiao")
            End Set
        End Property

        <System.Xml.Serialization.XmlIgnoreAttribute()> _
        Public Property nroIntRegiaoSpecified() As Boolean
            Get
                Return Me.nroIntRegiaoFieldSpecified
            End Get
            Set(value As Boolean)
                Me.nroIntRegiaoFieldSpecified = value
                Me.RaisePropertyChanged("nroIntRegiaoSpecified")
            End Set
        End Property

        ''' <summary>
        ''' Integer element at position 32 with its own flag.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=32)> _
        Public Property nroIntTipoDenuncia() As Integer
            Get
                Return Me.nroIntTipoDenunciaField
            End Get
            Set(value As Integer)
                Me.nroIntTipoDenunciaField = value
                Me.RaisePropertyChanged("nroIntTipoDenuncia")
            End Set
        End Property

        <System.Xml.Serialization.XmlIgnoreAttribute()> _
        Public Property nroIntTipoDenunciaSpecified() As Boolean
            Get
                Return Me.nroIntTipoDenunciaFieldSpecified
            End Get
            Set(value As Boolean)
                Me.nroIntTipoDenunciaFieldSpecified = value
                Me.RaisePropertyChanged("nroIntTipoDenunciaSpecified")
            End Set
        End Property

        ''' <summary>
        ''' Written as xs:long. Values up to 9223372036854775807 fit, unlike the Integer elements.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=33)> _
        Public Property nroProtocolo() As Long
            Get
                Return Me.nroProtocoloField
            End Get
            Set(value As Long)
                Me.nroProtocoloField = value
                Me.RaisePropertyChanged("nroProtocolo")
            End Set
        End Property

        ''' <summary>
        ''' Example: nroProtocolo = 0 with this flag True writes
        ''' &lt;nroProtocolo&gt;0&lt;/nroProtocolo&gt;; with it False, nothing is written.
        ''' </summary>
        <System.Xml.Serialization.XmlIgnoreAttribute()> _
        Public Property nroProtocoloSpecified() As Boolean
            Get
                Return Me.nroProtocoloFieldSpecified
            End Get
            Set(value As Boolean)
                Me.nroProtocoloFieldSpecified = value
                Me.RaisePropertyChanged("nroProtocoloSpecified")
            End Set
        End Property

        ''' <summary>
        ''' Boolean element, written as the text true or false when its flag is set.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=34)> _
        Public Property origemCargaOnline() As Boolean
            Get
                Return Me.origemCargaOnlineField
            End Get
            Set(value As Boolean)
                Me.origemCargaOnlineField = value
                Me.RaisePropertyChanged("origemCargaOnline")
            End Set
        End Property

        ''' <summary>
        ''' Example: origemCargaOnline False with this flag True writes
        ''' &lt;origemCargaOnline&gt;false&lt;/origemCargaOnline&gt;. With the flag False, the
        ''' element is absent, which a reader cannot tell apart from never having been set.
        ''' </summary>
        <System.Xml.Serialization.XmlIgnoreAttribute()> _
        Public Property origemCargaOnlineSpecified() As Boolean
            Get
                Return Me.origemCargaOnlineFieldSpecified
            End Get
            Set(value As Boolean)
                Me.origemCargaOnlineFieldSpecified = value
                Me.RaisePropertyChanged("origemCargaOnlineSpecified")
            End Set
        End Property

        ''' <summary>
        ''' Order 35 puts periodoInclusaoFinal ahead of periodoInclusaoInicial on the wire. The
        ''' class does not check that the start date is at or before the end date.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=35)> _
        Public Property periodoInclusaoFinal() As Date
            Get
                Return Me.periodoInclusaoFinalField
            End Get
            Set(value As Date)
                Me.periodoInclusaoFinalField = value
                Me.RaisePropertyChanged("periodoInclusaoFinal")
            End Set
        End Property

        <System.Xml.Serialization.XmlIgnoreAttribute()> _
        Public Property periodoInclusaoFinalSpecified() As Boolean
            Get
                Return Me.periodoInclusaoFinalFieldSpecified
            End Get
            Set(value As Boolean)
                Me.periodoInclusaoFinalFieldSpecified = value
                Me.RaisePropertyChanged("periodoInclusaoFinalSpecified")
            End Set
        End Property

        ''' <summary>
        ''' Date element at position 36. Both period dates need their own flags set to be sent.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=36)> _
        Public Property periodoInclusaoInicial() As Date
            Get
                Return Me.periodoInclusaoInicialField
            End Get
            Set(value As Date)
                Me.periodoInclusaoInicialField = value
                Me.RaisePropertyChanged("periodoInclusaoInicial")
            End Set
        End Property

        <System.Xml.Serialization.XmlIgnoreAttribute()> _
        Public Property periodoInclusaoInicialSpecified() As Boolean
            Get
                Return Me.periodoInclusaoInicialFieldSpecified
            End Get
            Set(value As Boolean)
                Me.periodoInclusaoInicialFieldSpecified = value
                Me.RaisePropertyChanged("periodoInclusaoInicialSpecified")
            End Set
        End Property

        ''' <summary>
        ''' Integer element. Nothing here derives codAnoSeq from anoNroExp and seqNroExp, so all
        ''' three are set separately.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=37)> _
        Public Property seqNroExp() As Integer
            Get
                Return Me.seqNroExpField
            End Get
            Set(value As Integer)
                Me.seqNroExpField = value
                Me.RaisePropertyChanged("seqNroExp")
            End Set
        End Property

        <System.Xml.Serialization.XmlIgnoreAttribute()> _
        Public Property seqNroExpSpecified() As Boolean
            Get
                Return Me.seqNroExpFieldSpecified
            End Get
            Set(value As Boolean)
                Me.seqNroExpFieldSpecified = value
                Me.RaisePropertyChanged("seqNroExpSpecified")
            End Set
        End Property

        ''' <summary>
        ''' Free-text string, omitted when Nothing and written as an empty element when "".
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=38)> _
        Public Property sinteseExpediente() As String
            Get
                Return Me.sinteseExpedienteField
            End Get
            Set(value As String)
                Me.sinteseExpedienteField = value
                Me.RaisePropertyChanged("sinteseExpediente")
            End Set
        End Property

        ''' <summary>
        ''' Boolean element that callers set on their own. Assigning midia does not change it.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=39)> _
        Public Property temAlteracaoMidias() As Boolean
            Get
                Return Me.temAlteracaoMidiasField
            End Get
            Set(value As Boolean)
                Me.temAlteracaoMidiasField = value
                Me.RaisePropertyChanged("temAlteracaoMidias")
            End Set
        End Property

        <System.Xml.Serialization.XmlIgnoreAttribute()> _
        Public Property temAlteracaoMidiasSpecified() As Boolean
            Get
                Return Me.temAlteracaoMidiasFieldSpecified
            End Get
            Set(value As Boolean)
                Me.temAlteracaoMidiasFieldSpecified = value
                Me.RaisePropertyChanged("temAlteracaoMidiasSpecified")
            End Set
        End Property

        ''' <summary>
        ''' Short element at position 40 with its own flag.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=40)> _
        Public Property tpCredenKgid213() As Short
            Get
                Return Me.tpCredenKgid213Field
            End Get
            Set(value As Short)
                Me.tpCredenKgid213Field = value
                Me.RaisePropertyChanged("tpCredenKgid213")
            End Set
        End Property

        <System.Xml.Serialization.XmlIgnoreAttribute()> _
        Public Property tpCredenKgid213Specified() As Boolean
            Get
                Return Me.tpCredenKgid213FieldSpecified
            End Get
            Set(value As Boolean)
                Me.tpCredenKgid213FieldSpecified = value
                Me.RaisePropertyChanged("tpCredenKgid213Specified")
            End Set
        End Property

        ''' <summary>
        ''' Short element at position 41, paired with tpProfisKgid206Specified.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=41)> _
        Public Property tpProfisKgid206() As Short
            Get
                Return Me.tpProfisKgid206Field
            End Get
            Set(value As Short)
                Me.tpProfisKgid206Field = value
                Me.RaisePropertyChanged("tpProfisKgid206")
            End Set
        End Property

        <System.Xml.Serialization.XmlIgnoreAttribute()> _
        Public Property tpProfisKgid206Specified() As Boolean
            Get
                Return Me.tpProfisKgid206FieldSpecified
            End Get
            Set(value As Boolean)
                Me.tpProfisKgid206FieldSpecified = value
                Me.RaisePropertyChanged("tpProfisKgid206Specified")
            End Set
        End Property

        ''' <summary>
        ''' The last element, at Order 42. Any element added after it needs Order 43 or a renumbered
        ''' sequence.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=42)> _
        Public Property ufDocIdentKgid205() As String
            Get
                Return Me.ufDocIdentKgid205Field
            End Get
            Set(value As String)
                Me.ufDocIdentKgid205Field = value
                Me.RaisePropertyChanged("ufDocIdentKgid205")
            End Set
        End Property

        ''' <summary>
        ''' This event is raised for every property assignment. XmlSerializer only handles public
        ''' fields and properties, so the event never appears in the XML.
        ''' </summary>
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged

        ''' <summary>
        ''' Protected, so derived classes can raise the notification too. The name is passed on
        ''' unchanged, so renaming a property means also changing its string literal, or listeners
        ''' will see the old name.
        ''' </summary>
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            ' Runs synchronously on the caller's thread with Me as sender. With no handlers
            ' attached, RaiseEvent does nothing. A handler that throws passes the exception to the
            ' setter's caller after the field has already been updated. XmlSerializer also calls
            ' these setters while reading, so the event fires for each element read.
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class

End Namespace
