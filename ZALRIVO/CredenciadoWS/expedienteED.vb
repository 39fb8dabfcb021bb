' Holds one record that the service exchanges as XML. Each datum sits in a private field behind a
' public property, and the property's attributes tell XmlSerializer how that value maps to an
' unqualified child element, in a fixed position. Most value-typed members have a companion
' Boolean flag that XmlSerializer reads to decide whether the element is written, and that it sets
' to True when the element is read. Other members hold nested records or arrays. Every setter
' stores the new value and then raises PropertyChanged under the name of the property it belongs
' to, so bound views can follow edits. Nothing checks or links the values to each other: callers
' must keep the flags in step with the data.
Imports System.ComponentModel
Imports System.Xml
Imports System.Xml.Serialization

Namespace CredenciadoWS
    
    ''' <summary>
    ''' The XmlType attribute puts the type in the service's XML namespace, while each property is
    ''' marked Unqualified, so child elements are written without a namespace prefix. The
    ''' debugger-step-through attribute makes the debugger step over these accessors. The
    ''' designer-category attribute makes design tools open the class as code. The Serializable
    ''' attribute allows runtime serialization in addition to the XML mapping.
    ''' INotifyPropertyChanged is implemented through the event and helper at the end of the class.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.8009"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://credenciado.caf.teltalix.com/")>  _
    Public Class expedienteED
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' Backing store for anoNroExp. As an Integer it cannot be Nothing, so a new instance holds
        ''' 0. That 0 looks the same as a real 0 unless the paired Specified flag is checked.
        ''' </summary>
        Private anoNroExpField As Integer
        
        ''' <summary>
        ''' Paired flag for anoNroExpField. It starts False, so a freshly built record omits the
        ''' element until the caller sets the flag. Every Integer, Short, Long, Date and Boolean
        ''' field below with the same stem follows this pairing.
        ''' </summary>
        Private anoNroExpFieldSpecified As Boolean
        
        Private anoRegiaoField As Integer
        
        Private anoRegiaoFieldSpecified As Boolean
        
        ''' <summary>
        ''' Reference-typed fields such as this one have no Specified flag. With the default
        ''' IsNullable of False, XmlSerializer omits the element when the field is Nothing, and
        ''' leaves the field Nothing when the element is missing on input.
        ''' </summary>
        Private cancelamentoExpedienteEDField As cancelamentoExpedienteED
        
        ''' <summary>
        ''' String fields work the same way: Nothing means the element is left out. An empty string
        ''' is still written, as an empty element.
        ''' </summary>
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
        
        ''' <summary>
        ''' Holds a single distribuicaoExpedienteED, which is separate from the distribuicoes array
        ''' below. Changing one does not touch the other.
        ''' </summary>
        Private distribuicaoExpedienteDevolNullField As distribuicaoExpedienteED
        
        ''' <summary>
        ''' The array reference is kept as handed in, and no copy is made here. Code holding the
        ''' same array can change its items without raising any notification.
        ''' </summary>
        Private distribuicoesField() As distribuicaoExpedienteED
        
        Private docIdentKgid205Field As String
        
        ''' <summary>
        ''' Date fields start at Date.MinValue. Because the element name carries no DataType,
        ''' XmlSerializer writes the value as an xs:dateTime, time portion included, whenever the
        ''' matching Specified flag is True.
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
        
        Private nroProtocoloField As Long
        
        Private nroProtocoloFieldSpecified As Boolean
        
        ''' <summary>
        ''' A Boolean with its own Specified flag can encode three states: the element absent,
        ''' present as false, or present as true. Reading origemCargaOnline alone loses the
        ''' difference between the first two.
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
        
        ''' <summary>
        ''' Same three-state arrangement as origemCargaOnline. Test temAlteracaoMidiasFieldSpecified
        ''' before treating False as a real answer.
        ''' </summary>
        Private temAlteracaoMidiasField As Boolean
        
        Private temAlteracaoMidiasFieldSpecified As Boolean
        
        Private tpCredenKgid213Field As Short
        
        Private tpCredenKgid213FieldSpecified As Boolean
        
        Private tpProfisKgid206Field As Short
        
        Private tpProfisKgid206FieldSpecified As Boolean
        
        Private ufDocIdentKgid205Field As String
        
        ''' <summary>
        ''' Order fixes this element's position in the output sequence. Every serialized property
        ''' here carries an Order, and XmlSerializer refuses a type that mixes members with and
        ''' without Order. Any new serialized property therefore needs a value too, for example 43
        ''' after ufDocIdentKgid205, or the type stops serializing.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=0)>  _
        Public Property anoNroExp() As Integer
            Get
                ' Returns the stored number whether or not anoNroExpSpecified is set. A caller
                ' reading 0 cannot tell an absent element from a real 0 without the flag.
                Return Me.anoNroExpField
            End Get
            Set
                ' Assigning the value does not set anoNroExpSpecified. For example, setting
                ' anoNroExp = 2015 while the flag is False still produces XML with no anoNroExp
                ' element.
                Me.anoNroExpField = value
                ' Raised after the field is written, so a handler that reads anoNroExp inside the
                ' event sees the new value. It is raised even when the new value equals the old
                ' one.
                Me.RaisePropertyChanged("anoNroExp")
            End Set
        End Property
        
        ''' <summary>
        ''' XmlIgnore keeps the flag itself out of the XML. XmlSerializer still finds it by its name
        ''' suffix, consults it when writing anoNroExp, and sets it to True when anoNroExp is read
        ''' from input.
        ''' </summary>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property anoNroExpSpecified() As Boolean
            Get
                Return Me.anoNroExpFieldSpecified
            End Get
            Set
                ' Setting the flag raises its own notification, named anoNroExpSpecified, separate
                ' from the one for anoNroExp. A listener watching only the value will miss a
                ' change that only toggles whether the value is sent.
                Me.anoNroExpFieldSpecified = value
                Me.RaisePropertyChanged("anoNroExpSpecified")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=1)>  _
        Public Property anoRegiao() As Integer
            Get
                ' Same pattern as anoNroExp: the getter ignores anoRegiaoSpecified, so 0 is
                ' returned both for an absent element and for a real 0.
                Return Me.anoRegiaoField
            End Get
            Set
                Me.anoRegiaoField = value
                Me.RaisePropertyChanged("anoRegiao")
            End Set
        End Property
        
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
        ''' The property shares its name with its type, cancelamentoExpedienteED. Within this class
        ''' the bare name resolves to the property, so code that needs the type must qualify it
        ''' through the namespace.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=2)>  _
        Public Property cancelamentoExpedienteED() As cancelamentoExpedienteED
            Get
                Return Me.cancelamentoExpedienteEDField
            End Get
            Set
                ' The object reference is stored as given. Later edits to that object's own
                ' properties raise events on that object, not on this record.
                Me.cancelamentoExpedienteEDField = value
                Me.RaisePropertyChanged("cancelamentoExpedienteED")
            End Set
        End Property
        
        ''' <summary>
        ''' Strings need no Specified flag. XmlSerializer writes the element when the value is not
        ''' Nothing and skips it when it is Nothing.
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
        ''' Short-typed code: the element is written only while codGddSituacaoExpedienteSpecified is
        ''' True. A value outside the Short range cannot be assigned, because a narrowing conversion
        ''' fails at run time.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=6)>  _
        Public Property codGddSituacaoExpediente() As Short
            Get
                Return Me.codGddSituacaoExpedienteField
            End Get
            Set
                Me.codGddSituacaoExpedienteField = value
                Me.RaisePropertyChanged("codGddSituacaoExpediente")
            End Set
        End Property
        
        ''' <summary>
        ''' On deserialization this flag becomes True only when the codGddSituacaoExpediente element
        ''' is present. A record read from XML without that element keeps False, and the Short stays
        ''' at 0.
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
        ''' Handled the same way as codGddSituacaoExpediente, with codGddTipoExpedienteSpecified
        ''' gating output. Both share the same Short range limits.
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
        ''' Same Short-with-flag pattern. Setting codGddTipoProtocolo alone is not enough for it to
        ''' reach the XML.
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
        ''' Integer code whose element is written only when codMunicipioSpecified is True. It is
        ''' stored independently of municipioED at Order 24, and nothing here keeps the two
        ''' consistent.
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
        ''' Free-text string. Setting it to Nothing makes the element disappear from the next
        ''' serialization.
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
        ''' Named after its type, like cancelamentoExpedienteED. Inside the class the bare name
        ''' means this property, not the type.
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
        ''' Nested record, serialized as a child element with its own children when it is not
        ''' Nothing.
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
        ''' Holds a sessionED object. Like the other nested records, it is written only when the
        ''' reference is not Nothing.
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
        ''' A single distribuicaoExpedienteED serialized at Order 14, independent of the
        ''' distribuicoes array that follows at Order 15.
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
        ''' Because the XmlElement attribute sits on an array, the items are written as repeated
        ''' distribuicoes elements directly inside the parent, with no wrapper element. Both a
        ''' Nothing array and an empty array produce no elements at all. IsNullable applies to each
        ''' item: a Nothing entry is written as an empty element marked xsi:nil.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute("distribuicoes", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, IsNullable:=True, Order:=15)>  _
        Public Property distribuicoes() As distribuicaoExpedienteED()
            Get
                Return Me.distribuicoesField
            End Get
            Set
                ' Only replacing the whole array raises distribuicoes. Assigning to an index of
                ' the existing array goes unnoticed by listeners.
                Me.distribuicoesField = value
                Me.RaisePropertyChanged("distribuicoes")
            End Set
        End Property
        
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
        ''' Date value written only while dthCancelamentoSpecified is True. Until it is set, the
        ''' getter returns Date.MinValue.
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
        ''' Flag for dthCancelamento. Setting it True without assigning a date sends Date.MinValue
        ''' in the XML.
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
        ''' Same Date-with-flag pattern as dthCancelamento. The element is sent only when
        ''' dthDenunciaSpecified is True.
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
        ''' Date-with-flag pattern again. Nothing relates this value to dthDenuncia or dthInclusao
        ''' or checks their order.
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
        ''' Date-with-flag pattern, gated by dthInclusaoSpecified. It is unrelated in code to the
        ''' periodoInclusao pair below.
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
        ''' Date-with-flag pattern, gated by dthPrevFiscalizComplSpecified.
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
        ''' Holds a fiscalizacaoED object, written as a nested element when it is not Nothing.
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
        ''' Flattened array like distribuicoes. Each item becomes a repeated midia element, and
        ''' Nothing items are written with xsi:nil because IsNullable is True.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute("midia", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, IsNullable:=True, Order:=23)>  _
        Public Property midia() As midiaED()
            Get
                Return Me.midiaField
            End Get
            Set
                ' Stores the caller's array reference. A raised midia event means the array was
                ' swapped, not that its contents changed.
                Me.midiaField = value
                Me.RaisePropertyChanged("midia")
            End Set
        End Property
        
        ''' <summary>
        ''' Nested municipioED record. It is independent of the codMunicipio integer at Order 9.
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
        ''' Plain string element, omitted when Nothing.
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
        ''' Integer count whose element appears only with nroFolhasSpecified True. Negative values
        ''' are accepted, since the setter has no range check.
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
        ''' Integer with a Specified flag. Deserialization sets nroIntExpedienteSpecified to True
        ''' whenever this element is present, including when its value is 0.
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
        ''' Same Integer-with-flag pattern, gated by nroIntFiscalizacaoOrigemSpecified.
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
        ''' Same Integer-with-flag pattern, gated by nroIntMeioRecDenunciaSpecified.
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
        ''' Integer with a Specified flag. Nothing here ties it to anoRegiao at Order 1.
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
        ''' Same Integer-with-flag pattern, gated by nroIntTipoDenunciaSpecified.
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
        ''' Long rather than Integer, so values beyond the Integer range, such as 3000000000, fit
        ''' here. The element is written only while nroProtocoloSpecified is True.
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
        ''' Three-state Boolean. Setting it to False with the flag True writes an explicit false
        ''' element, whereas the flag False omits the element entirely.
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
        ''' Upper end of a date pair, with its own flag. The setter does not compare it with
        ''' periodoInclusaoInicial, so an end date earlier than the start is accepted as is.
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
        ''' Lower end of the pair. Its Order, 36, places it after periodoInclusaoFinal at 35 in the
        ''' output, even though it is the start of the range.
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
        ''' Integer with a Specified flag. The setter does not derive or update codAnoSeq from it,
        ''' or from anoNroExp.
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
        ''' String with no Specified flag, so Nothing is the only way to leave the element out.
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
        ''' Three-state Boolean gated by temAlteracaoMidiasSpecified. Replacing the midia array does
        ''' not change this flag.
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
        ''' Short with a flag, following the same Short-range and Specified rules as
        ''' codGddTipoExpediente.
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
        ''' Short with a flag. Its element is written only when tpProfisKgid206Specified is True.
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
        ''' Last serialized member, at Order 42. A new serialized property must take an Order value
        ''' too, or XmlSerializer rejects the type.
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
        ''' Carries every change notification this class raises. Subscribers receive the record as
        ''' sender and the property name in the event arguments.
        ''' </summary>
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        ''' <summary>
        ''' Protected, so derived classes can raise notifications for members they add. It passes
        ''' the name through unchecked, so a misspelled name reaches listeners as it stands.
        ''' </summary>
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            ' In Visual Basic, RaiseEvent does nothing when no handler is attached, so no null
            ' check is needed. Handlers run synchronously on the setter's thread, before the
            ' setter returns.
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    
End Namespace
