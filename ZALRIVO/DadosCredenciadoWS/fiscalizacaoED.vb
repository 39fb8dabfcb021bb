' Holds one inspection record as a data object exchanged as XML with a web service, under the
' namespace given by the XmlType attribute below. Each value lives in a private backing field
' exposed through a public property, and every setter stores the value and then calls
' RaisePropertyChanged, which raises PropertyChanged so bound listeners see the change. Each
' value-type member is paired with a Boolean Specified property that XmlSerializer consults before
' writing the element and sets when it reads one. Element sequence on the wire is fixed by the
' Order values 0 through 51, and collections are flattened into repeated sibling elements.
Namespace DadosCredenciadoWS

    ''' <summary>
    ''' Serializable permits runtime serialization of the fields, DebuggerStepThrough makes the
    ''' debugger step over these members, and DesignerCategory("code") makes designers open the file
    ''' as plain code. XmlType places the complex type in the stated XML namespace, while every
    ''' element below is marked Unqualified and so is written with no namespace. Changing that
    ''' namespace string changes the qualified name the serializer matches, so XML from the service
    ''' would stop binding to this type.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.8009"), _
     System.SerializableAttribute(), _
     System.Diagnostics.DebuggerStepThroughAttribute(), _
     System.ComponentModel.DesignerCategoryAttribute("code"), _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://dadoscredenciado.caf.teltalix.com/")> _
    Public Class fiscalizacaoED
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged

        ''' <summary>
        ''' Backing field for ano. It holds 0 until assigned or read from XML, and that value is
        ''' written only when anoFieldSpecified is True.
        ''' </summary>
        Private anoField As Integer

        ''' <summary>
        ''' Presence flag for ano. XmlSerializer writes the ano element only when this is True and
        ''' sets it to True when it reads that element, so a 0 in anoField with this flag False
        ''' means the element was absent rather than zero.
        ''' </summary>
        Private anoFieldSpecified As Boolean

        Private anoCodFiscField As Integer

        Private anoCodFiscFieldSpecified As Boolean

        Private anoRegiaoField As Integer

        Private anoRegiaoFieldSpecified As Boolean

        ''' <summary>
        ''' Reference-type fields such as this one have no presence flag: Nothing means the element
        ''' is left out on write, and the field stays Nothing on read when the element is missing.
        ''' </summary>
        Private cancelamentoFiscalizacaoField As cancelamentoFiscalizacaoED

        ''' <summary>
        ''' String fields have no Specified partner either; Nothing omits the element, while an
        ''' empty string still writes an empty element.
        ''' </summary>
        Private codAnoSeqField As String

        Private codClienteKgid200Field As String

        ''' <summary>
        ''' SByte maps to xs:byte, so only -128 to 127 fit; converting a wider value such as 200
        ''' into this field overflows before the setter runs.
        ''' </summary>
        Private codGddSituacaoFiscalizField As SByte

        Private codGddSituacaoFiscalizFieldSpecified As Boolean

        ''' <summary>
        ''' Short maps to xs:short, covering -32768 to 32767; the paired flag below decides whether
        ''' the element is sent at all.
        ''' </summary>
        Private codGddTipoFiscalizacaoField As Short

        Private codGddTipoFiscalizacaoFieldSpecified As Boolean

        Private codMunicipioPesquisaField As Integer

        Private codMunicipioPesquisaFieldSpecified As Boolean

        ''' <summary>
        ''' Field type and property share the name controlePropriedades; the XML element takes the
        ''' property name.
        ''' </summary>
        Private controlePropriedadesField As controlePropriedades

        Private credenciadoEDField As credenciadoED

        Private credenciadoProfissionalEDField As credenciadoProfissionalED

        Private dadosCredenciadoEDField As dadosCredenciadoED

        Private dadosSessaoField As sessionED

        Private distribuicaoExpedienteEDOrigemFiscalizacaoField As distribuicaoExpedienteED

        Private docIdentKgid205Field As String

        ''' <summary>
        ''' Date fields default to Date.MinValue (year 1, midnight) when never assigned, which is
        ''' why the paired flag, not the value, tells whether a date was supplied.
        ''' </summary>
        Private dthAberturaField As Date

        Private dthAberturaFieldSpecified As Boolean

        Private dthAberturaFinalField As Date

        Private dthAberturaFinalFieldSpecified As Boolean

        Private dthCancelamentoField As Date

        Private dthCancelamentoFieldSpecified As Boolean

        Private dthCargaOfflineField As Date

        Private dthCargaOfflineFieldSpecified As Boolean

        Private dthCargaOnlineField As Date

        Private dthCargaOnlineFieldSpecified As Boolean

        Private dthEncerramentoField As Date

        Private dthEncerramentoFieldSpecified As Boolean

        Private dthEncerramentoFinalField As Date

        Private dthEncerramentoFinalFieldSpecified As Boolean

        Private dthInicioField As Date

        Private dthInicioFieldSpecified As Boolean

        ''' <summary>
        ''' Array fields stay Nothing until assigned; nothing is written for them until they hold
        ''' items.
        ''' </summary>
        Private encaminhamentosField() As encaminhamentoED

        Private equipeEDField As equipeED

        Private expedientesField() As expedienteED

        Private fiscalizacaoExpedienteEDField() As fiscalizacaoExpedienteED

        Private fiscalizacaoPDFField() As fiscalizacaoPdfED

        Private gruposFiscalizadosField() As grupoFiscalizadoED

        Private historicoFiscalizacaoField() As historicoFiscalizacaoED

        ''' <summary>
        ''' A Boolean alone cannot tell False from absent, so indNaoValidaCredenAtivoFieldSpecified
        ''' carries that distinction.
        ''' </summary>
        Private indNaoValidaCredenAtivoField As Boolean

        Private indNaoValidaCredenAtivoFieldSpecified As Boolean

        ''' <summary>
        ''' These indicator fields are strings rather than Booleans, so they have no presence flag
        ''' and Nothing simply omits them.
        ''' </summary>
        Private indProfisDesvincField As String

        Private indProfisVincField As String

        Private indVeicDesvincField As String

        Private indVeicVincField As String

        ''' <summary>
        ''' Array of fiscEncerradaEncam items, serialized the same flattened way as the other
        ''' arrays.
        ''' </summary>
        Private listaFiscEncerradasEncamField() As fiscEncerradaEncam

        Private msgConfirmaAberturaNPField As String

        Private nroIntEquipeField As Integer

        Private nroIntEquipeFieldSpecified As Boolean

        Private nroIntFiscalAuxiliarField As Integer

        Private nroIntFiscalAuxiliarFieldSpecified As Boolean

        Private nroIntFiscalizacaoField As Integer

        Private nroIntFiscalizacaoFieldSpecified As Boolean

        Private nroIntRegiaoField As Integer

        Private nroIntRegiaoFieldSpecified As Boolean

        Private nroIntTipoDenunciaField As Integer

        Private nroIntTipoDenunciaFieldSpecified As Boolean

        ''' <summary>
        ''' Another Boolean paired with its own flag, so a received False is only meaningful when
        ''' the flag is True.
        ''' </summary>
        Private possuiDestinoInfrPendApontSimultField As Boolean

        Private possuiDestinoInfrPendApontSimultFieldSpecified As Boolean

        Private profRespPresenteField As String

        Private regionalField As Short

        Private regionalFieldSpecified As Boolean

        Private seqCodFiscField As Integer

        Private seqCodFiscFieldSpecified As Boolean

        Private tpCredenKgid213Field As Short

        Private tpCredenKgid213FieldSpecified As Boolean

        Private tpProfisKgid206Field As Short

        Private tpProfisKgid206FieldSpecified As Boolean

        ''' <summary>
        ''' SByte like codGddSituacaoFiscalizField, limited to -128 to 127 and written as xs:byte.
        ''' </summary>
        Private trimestreField As SByte

        Private trimestreFieldSpecified As Boolean

        Private ufDocIdentKgid205Field As String

        ''' <summary>
        ''' Last value-type member; its flag below is the last presence flag consulted during
        ''' serialization.
        ''' </summary>
        Private ultimaDataEncerrFiscOrigemField As Date

        Private ultimaDataEncerrFiscOrigemFieldSpecified As Boolean

        ''' <summary>
        ''' Form Unqualified writes the ano element with no namespace, and Order 0 puts it first in
        ''' the sequence. Once any member carries Order, XmlSerializer requires every serialized
        ''' member of the type to carry one, so a new property also needs an Order, and its number
        ''' decides where its element appears relative to the others.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=0)> _
        Public Property ano() As Integer
            Get
                ' Returns the stored value even when anoSpecified is False, so callers must check
                ' the flag to know whether 0 was really received.
                Return Me.anoField
            End Get
            Set
                ' Stores first and notifies afterwards, so a listener that reads ano inside its
                ' handler sees the new value. There is no equality check: assigning the same value
                ' again still raises PropertyChanged.
                Me.anoField = value
                ' The property name is passed as a literal string; renaming the property without
                ' updating this literal leaves listeners that filter on the name watching the old
                ' one.
                Me.RaisePropertyChanged("ano")
            End Set
        End Property

        ''' <summary>
        ''' XmlIgnore keeps the flag itself out of the XML. The serializer finds it only by the name
        ''' pattern ano plus Specified, so renaming either property breaks the pairing and ano is
        ''' then always written.
        ''' </summary>
        <System.Xml.Serialization.XmlIgnoreAttribute()> _
        Public Property anoSpecified() As Boolean
            Get
                Return Me.anoFieldSpecified
            End Get
            Set
                ' Setting ano does not touch this flag. To send ano = 5 a caller must assign both
                ' ano and anoSpecified = True, and each assignment raises its own PropertyChanged
                ' event; with only ano set, the element is omitted and the service sees no value.
                Me.anoFieldSpecified = value
                Me.RaisePropertyChanged("anoSpecified")
            End Set
        End Property

        ''' <summary>
        ''' Order 1 places anoCodFisc right after ano; the numbers rise by one per element, so
        ''' inserting a member in the middle means renumbering every later Order to keep the
        ''' sequence the service expects.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=1)> _
        Public Property anoCodFisc() As Integer
            Get
                Return Me.anoCodFiscField
            End Get
            Set
                ' Same store-then-notify pattern as ano; anoCodFiscSpecified must also be set for
                ' this value to reach the XML.
                Me.anoCodFiscField = value
                Me.RaisePropertyChanged("anoCodFisc")
            End Set
        End Property

        <System.Xml.Serialization.XmlIgnoreAttribute()> _
        Public Property anoCodFiscSpecified() As Boolean
            Get
                Return Me.anoCodFiscFieldSpecified
            End Get
            Set
                Me.anoCodFiscFieldSpecified = value
                Me.RaisePropertyChanged("anoCodFiscSpecified")
            End Set
        End Property

        ''' <summary>
        ''' Integer element at Order 2, written only when anoRegiaoSpecified is True.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=2)> _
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
        ''' Presence flag for anoRegiao, found by name and kept out of the XML by XmlIgnore.
        ''' </summary>
        <System.Xml.Serialization.XmlIgnoreAttribute()> _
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
        ''' Nested complex element; the serializer recurses into cancelamentoFiscalizacaoED using
        ''' that type's own mapping. Only assigning this property raises PropertyChanged here;
        ''' changes made inside the nested object do not.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=3)> _
        Public Property cancelamentoFiscalizacao() As cancelamentoFiscalizacaoED
            Get
                Return Me.cancelamentoFiscalizacaoField
            End Get
            Set
                Me.cancelamentoFiscalizacaoField = value
                Me.RaisePropertyChanged("cancelamentoFiscalizacao")
            End Set
        End Property

        ''' <summary>
        ''' No Specified partner exists for strings: Nothing omits codAnoSeq, while an empty string
        ''' writes an empty element.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=4)> _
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
        ''' String element at Order 5, omitted when Nothing.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=5)> _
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
        ''' Order 6 SByte element; only -128 to 127 can be held, and the element is written only
        ''' when codGddSituacaoFiscalizSpecified is True.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=6)> _
        Public Property codGddSituacaoFiscaliz() As SByte
            Get
                Return Me.codGddSituacaoFiscalizField
            End Get
            Set
                Me.codGddSituacaoFiscalizField = value
                Me.RaisePropertyChanged("codGddSituacaoFiscaliz")
            End Set
        End Property

        ''' <summary>
        ''' Presence flag for codGddSituacaoFiscaliz; a received 0 with this flag False means the
        ''' element was absent.
        ''' </summary>
        <System.Xml.Serialization.XmlIgnoreAttribute()> _
        Public Property codGddSituacaoFiscalizSpecified() As Boolean
            Get
                Return Me.codGddSituacaoFiscalizFieldSpecified
            End Get
            Set
                Me.codGddSituacaoFiscalizFieldSpecified = value
                Me.RaisePropertyChanged("codGddSituacaoFiscalizSpecified")
            End Set
        End Property

        ''' <summary>
        ''' Short element at Order 7, written as xs:short when its flag is set.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=7)> _
        Public Property codGddTipoFiscalizacao() As Short
            Get
                Return Me.codGddTipoFiscalizacaoField
            End Get
            Set
                Me.codGddTipoFiscalizacaoField = value
                Me.RaisePropertyChanged("codGddTipoFiscalizacao")
            End Set
        End Property

        ''' <summary>
        ''' Presence flag for codGddTipoFiscalizacao; assigning the value alone leaves this False.
        ''' </summary>
        <System.Xml.Serialization.XmlIgnoreAttribute()> _
        Public Property codGddTipoFiscalizacaoSpecified() As Boolean
            Get
                Return Me.codGddTipoFiscalizacaoFieldSpecified
            End Get
            Set
                Me.codGddTipoFiscalizacaoFieldSpecified = value
                Me.RaisePropertyChanged("codGddTipoFiscalizacaoSpecified")
            End Set
        End Property

        ''' <summary>
        ''' Integer element at Order 8, written only when codMunicipioPesquisaSpecified is True.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=8)> _
        Public Property codMunicipioPesquisa() As Integer
            Get
                Return Me.codMunicipioPesquisaField
            End Get
            Set
                Me.codMunicipioPesquisaField = value
                Me.RaisePropertyChanged("codMunicipioPesquisa")
            End Set
        End Property

        ''' <summary>
        ''' Presence flag for codMunicipioPesquisa.
        ''' </summary>
        <System.Xml.Serialization.XmlIgnoreAttribute()> _
        Public Property codMunicipioPesquisaSpecified() As Boolean
            Get
                Return Me.codMunicipioPesquisaFieldSpecified
            End Get
            Set
                Me.codMunicipioPesquisaFieldSpecified = value
                Me.RaisePropertyChanged("codMunicipioPesquisaSpecified")
            End Set
        End Property

        ''' <summary>
        ''' Nested element whose name comes from the property, which here matches the type name
        ''' controlePropriedades.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=9)> _
        Public Property controlePropriedades() As controlePropriedades
            Get
                Return Me.controlePropriedadesField
            End Get
            Set
                Me.controlePropriedadesField = value
                Me.RaisePropertyChanged("controlePropriedades")
            End Set
        End Property

        ''' <summary>
        ''' Nested credenciadoED element at Order 10; Nothing omits it because IsNullable is left at
        ''' its default of False.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=10)> _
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
        ''' Nested element at Order 11; as with the other object members, replacing it notifies but
        ''' editing inside it does not.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=11)> _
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
        ''' Nested dadosCredenciadoED element at Order 12, omitted when Nothing.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=12)> _
        Public Property dadosCredenciadoED() As dadosCredenciadoED
            Get
                Return Me.dadosCredenciadoEDField
            End Get
            Set
                Me.dadosCredenciadoEDField = value
                Me.RaisePropertyChanged("dadosCredenciadoED")
            End Set
        End Property

        ''' <summary>
        ''' The element name comes from the property name dadosSessao, not from its type sessionED,
        ''' so the XML carries a dadosSessao element.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=13)> _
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
        ''' Nested distribuicaoExpedienteED element named after this long property name.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=14)> _
        Public Property distribuicaoExpedienteEDOrigemFiscalizacao() As distribuicaoExpedienteED
            Get
                Return Me.distribuicaoExpedienteEDOrigemFiscalizacaoField
            End Get
            Set
                Me.distribuicaoExpedienteEDOrigemFiscalizacaoField = value
                Me.RaisePropertyChanged("distribuicaoExpedienteEDOrigemFiscalizacao")
            End Set
        End Property

        ''' <summary>
        ''' String element at Order 15; ufDocIdentKgid205 at Order 50 is a separate element with no
        ''' link enforced here.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=15)> _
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
        ''' Dates are written as xs:dateTime including the time. With the serializer's default
        ''' handling, the Date's Kind affects the text: a Utc value gains a Z suffix, a Local one
        ''' gains an offset, and an Unspecified one gets neither.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=16)> _
        Public Property dthAbertura() As Date
            Get
                Return Me.dthAberturaField
            End Get
            Set
                Me.dthAberturaField = value
                Me.RaisePropertyChanged("dthAbertura")
            End Set
        End Property

        ''' <summary>
        ''' Presence flag for dthAbertura; without it an unset date would otherwise be
        ''' indistinguishable from Date.MinValue.
        ''' </summary>
        <System.Xml.Serialization.XmlIgnoreAttribute()> _
        Public Property dthAberturaSpecified() As Boolean
            Get
                Return Me.dthAberturaFieldSpecified
            End Get
            Set
                Me.dthAberturaFieldSpecified = value
                Me.RaisePropertyChanged("dthAberturaSpecified")
            End Set
        End Property

        ''' <summary>
        ''' Separate element from dthAbertura with its own flag; setting one date of the pair does
        ''' not change or validate the other.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=17)> _
        Public Property dthAberturaFinal() As Date
            Get
                Return Me.dthAberturaFinalField
            End Get
            Set
                Me.dthAberturaFinalField = value
                Me.RaisePropertyChanged("dthAberturaFinal")
            End Set
        End Property

        ''' <summary>
        ''' Presence flag for dthAberturaFinal.
        ''' </summary>
        <System.Xml.Serialization.XmlIgnoreAttribute()> _
        Public Property dthAberturaFinalSpecified() As Boolean
            Get
                Return Me.dthAberturaFinalFieldSpecified
            End Get
            Set
                Me.dthAberturaFinalFieldSpecified = value
                Me.RaisePropertyChanged("dthAberturaFinalSpecified")
            End Set
        End Property

        ''' <summary>
        ''' Date element at Order 18, written only when dthCancelamentoSpecified is True.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=18)> _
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
        ''' Presence flag for dthCancelamento.
        ''' </summary>
        <System.Xml.Serialization.XmlIgnoreAttribute()> _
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
        ''' Date element at Order 19 with its own presence flag.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=19)> _
        Public Property dthCargaOffline() As Date
            Get
                Return Me.dthCargaOfflineField
            End Get
            Set
                Me.dthCargaOfflineField = value
                Me.RaisePropertyChanged("dthCargaOffline")
            End Set
        End Property

        ''' <summary>
        ''' Presence flag for dthCargaOffline.
        ''' </summary>
        <System.Xml.Serialization.XmlIgnoreAttribute()> _
        Public Property dthCargaOfflineSpecified() As Boolean
            Get
                Return Me.dthCargaOfflineFieldSpecified
            End Get
            Set
                Me.dthCargaOfflineFieldSpecified = value
                Me.RaisePropertyChanged("dthCargaOfflineSpecified")
            End Set
        End Property

        ''' <summary>
        ''' Date element at Order 20 with its own presence flag.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=20)> _
        Public Property dthCargaOnline() As Date
            Get
                Return Me.dthCargaOnlineField
            End Get
            Set
                Me.dthCargaOnlineField = value
                Me.RaisePropertyChanged("dthCargaOnline")
            End Set
        End Property

        ''' <summary>
        ''' Presence flag for dthCargaOnline.
        ''' </summary>
        <System.Xml.Serialization.XmlIgnoreAttribute()> _
        Public Property dthCargaOnlineSpecified() As Boolean
            Get
                Return Me.dthCargaOnlineFieldSpecified
            End Get
            Set
                Me.dthCargaOnlineFieldSpecified = value
                Me.RaisePropertyChanged("dthCargaOnlineSpecified")
            End Set
        End Property

        ''' <summary>
        ''' Date element at Order 21; like the other dates it carries the time part as well.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=21)> _
        Public Property dthEncerramento() As Date
            Get
                Return Me.dthEncerramentoField
            End Get
            Set
                Me.dthEncerramentoField = value
                Me.RaisePropertyChanged("dthEncerramento")
            End Set
        End Property

        ''' <summary>
        ''' Presence flag for dthEncerramento.
        ''' </summary>
        <System.Xml.Serialization.XmlIgnoreAttribute()> _
        Public Property dthEncerramentoSpecified() As Boolean
            Get
                Return Me.dthEncerramentoFieldSpecified
            End Get
            Set
                Me.dthEncerramentoFieldSpecified = value
                Me.RaisePropertyChanged("dthEncerramentoSpecified")
            End Set
        End Property

        ''' <summary>
        ''' Separate from dthEncerramento; nothing here orders or compares the two dates.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=22)> _
        Public Property dthEncerramentoFinal() As Date
            Get
                Return Me.dthEncerramentoFinalField
            End Get
            Set
                Me.dthEncerramentoFinalField = value
                Me.RaisePropertyChanged("dthEncerramentoFinal")
            End Set
        End Property

        ''' <summary>
        ''' Presence flag for dthEncerramentoFinal.
        ''' </summary>
        <System.Xml.Serialization.XmlIgnoreAttribute()> _
        Public Property dthEncerramentoFinalSpecified() As Boolean
            Get
                Return Me.dthEncerramentoFinalFieldSpecified
            End Get
            Set
                Me.dthEncerramentoFinalFieldSpecified = value
                Me.RaisePropertyChanged("dthEncerramentoFinalSpecified")
            End Set
        End Property

        ''' <summary>
        ''' Date element at Order 23, last of the consecutive date members.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=23)> _
        Public Property dthInicio() As Date
            Get
                Return Me.dthInicioField
            End Get
            Set
                Me.dthInicioField = value
                Me.RaisePropertyChanged("dthInicio")
            End Set
        End Property

        ''' <summary>
        ''' Presence flag for dthInicio.
        ''' </summary>
        <System.Xml.Serialization.XmlIgnoreAttribute()> _
        Public Property dthInicioSpecified() As Boolean
            Get
                Return Me.dthInicioFieldSpecified
            End Get
            Set
                Me.dthInicioFieldSpecified = value
                Me.RaisePropertyChanged("dthInicioSpecified")
            End Set
        End Property

        ''' <summary>
        ''' XmlElement on an array, rather than XmlArray, flattens it: items appear as repeated
        ''' encaminhamentos elements directly inside the parent, with no wrapper. IsNullable True
        ''' makes a Nothing item be written as an element with xsi:nil="true"; an array of three
        ''' with the middle item Nothing yields three elements, the second one nil.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute("encaminhamentos", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, IsNullable:=True, Order:=24)> _
        Public Property encaminhamentos() As encaminhamentoED()
            Get
                Return Me.encaminhamentosField
            End Get
            Set
                ' Replacing the whole array raises PropertyChanged, but assigning an item in
                ' place, as in encaminhamentos(0) = x, runs only the getter and raises nothing.
                Me.encaminhamentosField = value
                Me.RaisePropertyChanged("encaminhamentos")
            End Set
        End Property

        ''' <summary>
        ''' Nested equipeED element at Order 25, sitting between two flattened arrays in the
        ''' sequence.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=25)> _
        Public Property equipeED() As equipeED
            Get
                Return Me.equipeEDField
            End Get
            Set
                Me.equipeEDField = value
                Me.RaisePropertyChanged("equipeED")
            End Set
        End Property

        ''' <summary>
        ''' Flattened array like encaminhamentos: one expedientes element per item, with Nothing
        ''' items written as nil elements.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute("expedientes", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, IsNullable:=True, Order:=26)> _
        Public Property expedientes() As expedienteED()
            Get
                Return Me.expedientesField
            End Get
            Set
                Me.expedientesField = value
                Me.RaisePropertyChanged("expedientes")
            End Set
        End Property

        ''' <summary>
        ''' Property, element and item type all use the name fiscalizacaoExpedienteED; the explicit
        ''' element name keeps each item written as a fiscalizacaoExpedienteED element.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute("fiscalizacaoExpedienteED", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, IsNullable:=True, Order:=27)> _
        Public Property fiscalizacaoExpedienteED() As fiscalizacaoExpedienteED()
            Get
                Return Me.fiscalizacaoExpedienteEDField
            End Get
            Set
                Me.fiscalizacaoExpedienteEDField = value
                Me.RaisePropertyChanged("fiscalizacaoExpedienteED")
            End Set
        End Property

        ''' <summary>
        ''' Flattened array of fiscalizacaoPdfED items; note the element is fiscalizacaoPDF while
        ''' the type spells Pdf.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute("fiscalizacaoPDF", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, IsNullable:=True, Order:=28)> _
        Public Property fiscalizacaoPDF() As fiscalizacaoPdfED()
            Get
                Return Me.fiscalizacaoPDFField
            End Get
            Set
                Me.fiscalizacaoPDFField = value
                Me.RaisePropertyChanged("fiscalizacaoPDF")
            End Set
        End Property

        ''' <summary>
        ''' Flattened array; each grupoFiscalizadoED item becomes a gruposFiscalizados element.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute("gruposFiscalizados", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, IsNullable:=True, Order:=29)> _
        Public Property gruposFiscalizados() As grupoFiscalizadoED()
            Get
                Return Me.gruposFiscalizadosField
            End Get
            Set
                Me.gruposFiscalizadosField = value
                Me.RaisePropertyChanged("gruposFiscalizados")
            End Set
        End Property

        ''' <summary>
        ''' Flattened array of historicoFiscalizacaoED items at Order 30.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute("historicoFiscalizacao", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, IsNullable:=True, Order:=30)> _
        Public Property historicoFiscalizacao() As historicoFiscalizacaoED()
            Get
                Return Me.historicoFiscalizacaoField
            End Get
            Set
                Me.historicoFiscalizacaoField = value
                Me.RaisePropertyChanged("historicoFiscalizacao")
            End Set
        End Property

        ''' <summary>
        ''' Boolean element at Order 31; False is written only when indNaoValidaCredenAtivoSpecified
        ''' is True.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=31)> _
        Public Property indNaoValidaCredenAtivo() As Boolean
            Get
                Return Me.indNaoValidaCredenAtivoField
            End Get
            Set
                Me.indNaoValidaCredenAtivoField = value
                Me.RaisePropertyChanged("indNaoValidaCredenAtivo")
            End Set
        End Property

        ''' <summary>
        ''' Presence flag for indNaoValidaCredenAtivo; without it, a missing element and an explicit
        ''' False look the same.
        ''' </summary>
        <System.Xml.Serialization.XmlIgnoreAttribute()> _
        Public Property indNaoValidaCredenAtivoSpecified() As Boolean
            Get
                Return Me.indNaoValidaCredenAtivoFieldSpecified
            End Get
            Set
                Me.indNaoValidaCredenAtivoFieldSpecified = value
                Me.RaisePropertyChanged("indNaoValidaCredenAtivoSpecified")
            End Set
        End Property

        ''' <summary>
        ''' String indicator at Order 32; it has no flag, so Nothing omits it.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=32)> _
        Public Property indProfisDesvinc() As String
            Get
                Return Me.indProfisDesvincField
            End Get
            Set
                Me.indProfisDesvincField = value
                Me.RaisePropertyChanged("indProfisDesvinc")
            End Set
        End Property

        ''' <summary>
        ''' String indicator at Order 33, omitted when Nothing.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=33)> _
        Public Property indProfisVinc() As String
            Get
                Return Me.indProfisVincField
            End Get
            Set
                Me.indProfisVincField = value
                Me.RaisePropertyChanged("indProfisVinc")
            End Set
        End Property

        ''' <summary>
        ''' String indicator at Order 34, omitted when Nothing.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=34)> _
        Public Property indVeicDesvinc() As String
            Get
                Return Me.indVeicDesvincField
            End Get
            Set
                Me.indVeicDesvincField = value
                Me.RaisePropertyChanged("indVeicDesvinc")
            End Set
        End Property

        ''' <summary>
        ''' String indicator at Order 35, omitted when Nothing.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=35)> _
        Public Property indVeicVinc() As String
            Get
                Return Me.indVeicVincField
            End Get
            Set
                Me.indVeicVincField = value
                Me.RaisePropertyChanged("indVeicVinc")
            End Set
        End Property

        ''' <summary>
        ''' Flattened array of fiscEncerradaEncam items, written as repeated
        ''' listaFiscEncerradasEncam elements.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute("listaFiscEncerradasEncam", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, IsNullable:=True, Order:=36)> _
        Public Property listaFiscEncerradasEncam() As fiscEncerradaEncam()
            Get
                Return Me.listaFiscEncerradasEncamField
            End Get
            Set
                Me.listaFiscEncerradasEncamField = value
                Me.RaisePropertyChanged("listaFiscEncerradasEncam")
            End Set
        End Property

        ''' <summary>
        ''' String element at Order 37, omitted when Nothing and written empty when it is an empty
        ''' string.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=37)> _
        Public Property msgConfirmaAberturaNP() As String
            Get
                Return Me.msgConfirmaAberturaNPField
            End Get
            Set
                Me.msgConfirmaAberturaNPField = value
                Me.RaisePropertyChanged("msgConfirmaAberturaNP")
            End Set
        End Property

        ''' <summary>
        ''' Integer element at Order 38, written only when nroIntEquipeSpecified is True.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=38)> _
        Public Property nroIntEquipe() As Integer
            Get
                Return Me.nroIntEquipeField
            End Get
            Set
                Me.nroIntEquipeField = value
                Me.RaisePropertyChanged("nroIntEquipe")
            End Set
        End Property

        ''' <summary>
        ''' Presence flag for nroIntEquipe.
        ''' </summary>
        <System.Xml.Serialization.XmlIgnoreAttribute()> _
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
        ''' Integer element at Order 39 with its own presence flag.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=39)> _
        Public Property nroIntFiscalAuxiliar() As Integer
            Get
                Return Me.nroIntFiscalAuxiliarField
            End Get
            Set
                Me.nroIntFiscalAuxiliarField = value
                Me.RaisePropertyChanged("nroIntFiscalAuxiliar")
            End Set
        End Property

        ''' <summary>
        ''' Presence flag for nroIntFiscalAuxiliar.
        ''' </summary>
        <System.Xml.Serialization.XmlIgnoreAttribute()> _
        Public Property nroIntFiscalAuxiliarSpecified() As Boolean
            Get
                Return Me.nroIntFiscalAuxiliarFieldSpecified
            End Get
            Set
                Me.nroIntFiscalAuxiliarFieldSpecified = value
                Me.RaisePropertyChanged("nroIntFiscalAuxiliarSpecified")
            End Set
        End Property

        ''' <summary>
        ''' Integer element at Order 40; a value here without nroIntFiscalizacaoSpecified set never
        ''' reaches the service.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=40)> _
        Public Property nroIntFiscalizacao() As Integer
            Get
                Return Me.nroIntFiscalizacaoField
            End Get
            Set
                Me.nroIntFiscalizacaoField = value
                Me.RaisePropertyChanged("nroIntFiscalizacao")
            End Set
        End Property

        ''' <summary>
        ''' Presence flag for nroIntFiscalizacao.
        ''' </summary>
        <System.Xml.Serialization.XmlIgnoreAttribute()> _
        Public Property nroIntFiscalizacaoSpecified() As Boolean
            Get
                Return Me.nroIntFiscalizacaoFieldSpecified
            End Get
            Set
                Me.nroIntFiscalizacaoFieldSpecified = value
                Me.RaisePropertyChanged("nroIntFiscalizacaoSpecified")
            End Set
        End Property

        ''' <summary>
        ''' Integer element at Order 41 with its own presence flag.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=41)> _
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
        ''' Presence flag for nroIntRegiao.
        ''' </summary>
        <System.Xml.Serialization.XmlIgnoreAttribute()> _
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
        ''' Integer element at Order 42 with its own presence flag.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=42)> _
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
        ''' Presence flag for nroIntTipoDenuncia.
        ''' </summary>
        <System.Xml.Serialization.XmlIgnoreAttribute()> _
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
        ''' Boolean element at Order 43; as with indNaoValidaCredenAtivo, only the flag
        ''' distinguishes False from absent.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=43)> _
        Public Property possuiDestinoInfrPendApontSimult() As Boolean
            Get
                Return Me.possuiDestinoInfrPendApontSimultField
            End Get
            Set
                Me.possuiDestinoInfrPendApontSimultField = value
                Me.RaisePropertyChanged("possuiDestinoInfrPendApontSimult")
            End Set
        End Property

        ''' <summary>
        ''' Presence flag for possuiDestinoInfrPendApontSimult.
        ''' </summary>
        <System.Xml.Serialization.XmlIgnoreAttribute()> _
        Public Property possuiDestinoInfrPendApontSimultSpecified() As Boolean
            Get
                Return Me.possuiDestinoInfrPendApontSimultFieldSpecified
            End Get
            Set
                Me.possuiDestinoInfrPendApontSimultFieldSpecified = value
                Me.RaisePropertyChanged("possuiDestinoInfrPendApontSimultSpecified")
            End Set
        End Property

        ''' <summary>
        ''' String element at Order 44, omitted when Nothing.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=44)> _
        Public Property profRespPresente() As String
            Get
                Return Me.profRespPresenteField
            End Get
            Set
                Me.profRespPresenteField = value
                Me.RaisePropertyChanged("profRespPresente")
            End Set
        End Property

        ''' <summary>
        ''' Short element at Order 45, limited to -32768 to 32767.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=45)> _
        Public Property regional() As Short
            Get
                Return Me.regionalField
            End Get
            Set
                Me.regionalField = value
                Me.RaisePropertyChanged("regional")
            End Set
        End Property

        ''' <summary>
        ''' Presence flag for regional.
        ''' </summary>
        <System.Xml.Serialization.XmlIgnoreAttribute()> _
        Public Property regionalSpecified() As Boolean
            Get
                Return Me.regionalFieldSpecified
            End Get
            Set
                Me.regionalFieldSpecified = value
                Me.RaisePropertyChanged("regionalSpecified")
            End Set
        End Property

        ''' <summary>
        ''' Integer element at Order 46 with its own presence flag.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=46)> _
        Public Property seqCodFisc() As Integer
            Get
                Return Me.seqCodFiscField
            End Get
            Set
                Me.seqCodFiscField = value
                Me.RaisePropertyChanged("seqCodFisc")
            End Set
        End Property

        ''' <summary>
        ''' Presence flag for seqCodFisc.
        ''' </summary>
        <System.Xml.Serialization.XmlIgnoreAttribute()> _
        Public Property seqCodFiscSpecified() As Boolean
            Get
                Return Me.seqCodFiscFieldSpecified
            End Get
            Set
                Me.seqCodFiscFieldSpecified = value
                Me.RaisePropertyChanged("seqCodFiscSpecified")
            End Set
        End Property

        ''' <summary>
        ''' Short element at Order 47 with its own presence flag.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=47)> _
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
        ''' Presence flag for tpCredenKgid213.
        ''' </summary>
        <System.Xml.Serialization.XmlIgnoreAttribute()> _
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
        ''' Short element at Order 48 with its own presence flag.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=48)> _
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
        ''' Presence flag for tpProfisKgid206.
        ''' </summary>
        <System.Xml.Serialization.XmlIgnoreAttribute()> _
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
        ''' SByte element at Order 49; values outside -128 to 127 cannot be stored.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=49)> _
        Public Property trimestre() As SByte
            Get
                Return Me.trimestreField
            End Get
            Set
                Me.trimestreField = value
                Me.RaisePropertyChanged("trimestre")
            End Set
        End Property

        ''' <summary>
        ''' Presence flag for trimestre; assigning trimestre = 3 alone leaves this False, so the
        ''' element is not written.
        ''' </summary>
        <System.Xml.Serialization.XmlIgnoreAttribute()> _
        Public Property trimestreSpecified() As Boolean
            Get
                Return Me.trimestreFieldSpecified
            End Get
            Set
                Me.trimestreFieldSpecified = value
                Me.RaisePropertyChanged("trimestreSpecified")
            End Set
        End Property

        ''' <summary>
        ''' String element at Order 50, omitted when Nothing.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=50)> _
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
        ''' Date element at Order 51, the last in the sequence; a new member added after it would
        ''' take Order 52.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=51)> _
        Public Property ultimaDataEncerrFiscOrigem() As Date
            Get
                Return Me.ultimaDataEncerrFiscOrigemField
            End Get
            Set
                Me.ultimaDataEncerrFiscOrigemField = value
                Me.RaisePropertyChanged("ultimaDataEncerrFiscOrigem")
            End Set
        End Property

        ''' <summary>
        ''' Last presence flag; like the others it is found by name and never appears in the XML.
        ''' </summary>
        <System.Xml.Serialization.XmlIgnoreAttribute()> _
        Public Property ultimaDataEncerrFiscOrigemSpecified() As Boolean
            Get
                Return Me.ultimaDataEncerrFiscOrigemFieldSpecified
            End Get
            Set
                Me.ultimaDataEncerrFiscOrigemFieldSpecified = value
                Me.RaisePropertyChanged("ultimaDataEncerrFiscOrigemSpecified")
            End Set
        End Property

        ''' <summary>
        ''' Implements INotifyPropertyChanged.PropertyChanged, so code that holds the object only
        ''' through that interface still receives these notifications. Handlers run synchronously on
        ''' the thread that called the setter, including when the serializer fills a new instance
        ''' through the setters, though a fresh instance has no handlers then.
        ''' </summary>
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged

        ''' <summary>
        ''' Protected, so derived types can raise notifications for their own members. Each call
        ''' builds a new PropertyChangedEventArgs and passes Me as the sender.
        ''' </summary>
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            ' RaiseEvent does nothing when no handler is attached, so no Nothing check is needed.
            ' A handler that throws propagates out of the property setter after the field has
            ' already been updated.
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
End Namespace
