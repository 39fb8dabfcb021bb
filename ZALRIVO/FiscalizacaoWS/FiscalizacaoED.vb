' Holds one record of the fiscalizacao web service and converts it to and from XML through
' XmlSerializer, raising a change event on every property write. Each private field has a public
' property whose setter stores the value and then calls RaisePropertyChanged, so XML reading, data
' binding and code all go through the same path. Value-typed members (numbers, dates, booleans)
' each have an XmlIgnore'd companion "Specified" property, which decides whether their element is
' written and records whether it was present when read. Reference members (strings, nested
' objects, arrays) have no companion: Nothing leaves their element out. The Order values fix the
' element sequence within the type's XML namespace, and the child elements themselves are
' unqualified.
Imports System.Xml.Serialization
Imports System.ComponentModel

Namespace FiscalizacaoWS
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.4260"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://fiscalizacao.caf.teltalix.com/")>  _
    Public Class fiscalizacaoED
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' Backing store for ano; an Integer starts at 0, so only anoFieldSpecified tells a real
        ''' zero apart from "no ano element".
        ''' </summary>
        Private anoField As Integer
        
        ''' <summary>
        ''' Companion flag for anoField. XmlSerializer writes the ano element only while this is
        ''' True and sets it True when it reads an ano element; it starts False.
        ''' </summary>
        Private anoFieldSpecified As Boolean
        
        ''' <summary>
        ''' Independent of anoField: each numeric member has its own flag, so setting one year-like
        ''' value never marks another as present.
        ''' </summary>
        Private anoCodFiscField As Integer
        
        Private anoCodFiscFieldSpecified As Boolean
        
        Private anoRegiaoField As Integer
        
        Private anoRegiaoFieldSpecified As Boolean
        
        ''' <summary>
        ''' Reference-typed member with no Specified partner; a Nothing value simply drops the
        ''' element from the XML.
        ''' </summary>
        Private cancelamentoFiscalizacaoField As cancelamentoFiscalizacaoED
        
        ''' <summary>
        ''' Strings carry no flag either: Nothing omits the element, and any assigned string is
        ''' written as the element's text.
        ''' </summary>
        Private codAnoSeqField As String
        
        Private codClienteKgid200Field As String
        
        ''' <summary>
        ''' SByte maps to xs:byte, so this value must fit -128..127; converting an Integer such as
        ''' 200 into it throws an OverflowException before the setter is reached.
        ''' </summary>
        Private codGddSituacaoFiscalizField As SByte
        
        ''' <summary>
        ''' Shared by codGddSituacaoFiscaliz only. Because SByte defaults to 0, a status of 0 is
        ''' sent only when this flag is True.
        ''' </summary>
        Private codGddSituacaoFiscalizFieldSpecified As Boolean
        
        ''' <summary>
        ''' Short maps to xs:short, range -32768..32767.
        ''' </summary>
        Private codGddTipoFiscalizacaoField As Short
        
        Private codGddTipoFiscalizacaoFieldSpecified As Boolean
        
        ''' <summary>
        ''' Integer member with the usual default of 0; its presence in XML rests on
        ''' codMunicipioPesquisaFieldSpecified.
        ''' </summary>
        Private codMunicipioPesquisaField As Integer
        
        Private codMunicipioPesquisaFieldSpecified As Boolean
        
        ''' <summary>
        ''' Nested object written as a child element holding that type's own serialized members;
        ''' Nothing omits it entirely.
        ''' </summary>
        Private controlePropriedadesField As controlePropriedades
        
        Private credenciadoEDField As credenciadoED
        
        Private credenciadoProfissionalEDField As credenciadoProfissionalED
        
        Private dadosCredenciadoEDField As dadosCredenciadoED
        
        ''' <summary>
        ''' Typed as sessionED although the property is named dadosSessao; the XML element takes the
        ''' property name, not the type name.
        ''' </summary>
        Private dadosSessaoField As sessionED
        
        Private distribuicaoExpedienteEDOrigemFiscalizacaoField As distribuicaoExpedienteED
        
        Private docIdentKgid205Field As String
        
        ''' <summary>
        ''' Date defaults to Date.MinValue, so dthAberturaFieldSpecified is what separates an actual
        ''' opening timestamp from "not set".
        ''' </summary>
        Private dthAberturaField As Date
        
        Private dthAberturaFieldSpecified As Boolean
        
        ''' <summary>
        ''' Has its own flag; assigning dthAbertura does not affect whether dthAberturaFinal is
        ''' written, and nothing here checks any ordering between the two.
        ''' </summary>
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
        ''' Array backing store. XmlSerializer writes each entry as its own sibling element named
        ''' encaminhamentos, with no wrapping element, and builds a new array from those elements on
        ''' read.
        ''' </summary>
        Private encaminhamentosField() As encaminhamentoED
        
        Private equipeEDField As equipeED
        
        Private expedientesField() As expedienteED
        
        Private fiscalizacaoExpedienteEDField() As fiscalizacaoExpedienteED
        
        ''' <summary>
        ''' Same unwrapped array layout as the other array members: each fiscalizacaoPdfED becomes
        ''' one fiscalizacaoPDF element in sequence.
        ''' </summary>
        Private fiscalizacaoPDFField() As fiscalizacaoPdfED
        
        Private gruposFiscalizadosField() As grupoFiscalizadoED
        
        Private historicoFiscalizacaoField() As historicoFiscalizacaoED
        
        ''' <summary>
        ''' For a Boolean, False is both a real value and the default, so an explicit False reaches
        ''' the XML only when indNaoValidaCredenAtivoFieldSpecified is True.
        ''' </summary>
        Private indNaoValidaCredenAtivoField As Boolean
        
        Private indNaoValidaCredenAtivoFieldSpecified As Boolean
        
        ''' <summary>
        ''' Indicator kept as a String rather than Boolean, so any text is accepted and nothing here
        ''' restricts it to particular values.
        ''' </summary>
        Private indProfisDesvincField As String
        
        Private indProfisVincField As String
        
        Private indVeicDesvincField As String
        
        Private indVeicVincField As String
        
        ''' <summary>
        ''' Array of fiscEncerradaEncam entries, serialized unwrapped as repeated
        ''' listaFiscEncerradasEncam elements.
        ''' </summary>
        Private listaFiscEncerradasEncamField() As fiscEncerradaEncam
        
        Private msgConfirmaAberturaNPField As String
        
        Private nroIntEquipeField As Integer
        
        Private nroIntEquipeFieldSpecified As Boolean
        
        Private nroIntFiscalAuxiliarField As Integer
        
        Private nroIntFiscalAuxiliarFieldSpecified As Boolean
        
        ''' <summary>
        ''' Integer whose presence, like the other nroInt members, depends on its own Specified flag
        ''' rather than on being non-zero.
        ''' </summary>
        Private nroIntFiscalizacaoField As Integer
        
        Private nroIntFiscalizacaoFieldSpecified As Boolean
        
        Private nroIntRegiaoField As Integer
        
        Private nroIntRegiaoFieldSpecified As Boolean
        
        Private nroIntTipoDenunciaField As Integer
        
        Private nroIntTipoDenunciaFieldSpecified As Boolean
        
        ''' <summary>
        ''' Boolean paired with possuiDestinoInfrPendApontSimultFieldSpecified; an unflagged False
        ''' and an absent element look the same after reading.
        ''' </summary>
        Private possuiDestinoInfrPendApontSimultField As Boolean
        
        Private possuiDestinoInfrPendApontSimultFieldSpecified As Boolean
        
        Private profRespPresenteField As String
        
        ''' <summary>
        ''' Short with range -32768..32767; unlike most members its name carries no suffix, but it
        ''' follows the same flag rule.
        ''' </summary>
        Private regionalField As Short
        
        Private regionalFieldSpecified As Boolean
        
        Private seqCodFiscField As Integer
        
        Private seqCodFiscFieldSpecified As Boolean
        
        Private tpCredenKgid213Field As Short
        
        Private tpCredenKgid213FieldSpecified As Boolean
        
        Private tpProfisKgid206Field As Short
        
        Private tpProfisKgid206FieldSpecified As Boolean
        
        ''' <summary>
        ''' SByte again, limited to -128..127 and written as xs:byte.
        ''' </summary>
        Private trimestreField As SByte
        
        Private trimestreFieldSpecified As Boolean
        
        Private ufDocIdentKgid205Field As String
        
        ''' <summary>
        ''' Last member in element order (Order 51); Date.MinValue until set, and only written when
        ''' its flag is True.
        ''' </summary>
        Private ultimaDataEncerrFiscOrigemField As Date
        
        Private ultimaDataEncerrFiscOrigemFieldSpecified As Boolean
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=0)>  _
        Public Property ano() As Integer
            Get
                ' Returns the stored value regardless of anoSpecified, so a reader must check the
                ' flag to know whether 0 came from the XML or is the default.
                Return Me.anoField
            End Get
            Set
                ' Does not touch anoSpecified: setting ano to 7 while the flag stays False
                ' produces no ano element on serialization.
                Me.anoField = value
                ' Runs after the field update so a handler that reads ano back already sees the
                ' new value; it fires even when the value is unchanged.
                Me.RaisePropertyChanged("ano")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property anoSpecified() As Boolean
            Get
                ' Excluded from the XML itself by XmlIgnore; it is consulted only to decide
                ' whether ano is emitted.
                Return Me.anoFieldSpecified
            End Get
            Set
                ' During deserialization XmlSerializer sets this to True when an ano element is
                ' found, which also raises a change notification.
                Me.anoFieldSpecified = value
                ' Notifies under the companion's own name, so setting both ano and anoSpecified
                ' produces two separate events.
                Me.RaisePropertyChanged("anoSpecified")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=1)>  _
        Public Property anoCodFisc() As Integer
            Get
                Return Me.anoCodFiscField
            End Get
            Set
                ' Same write-then-notify order as ano; the event carries the name anoCodFisc
                ' exactly as written in the string.
                Me.anoCodFiscField = value
                Me.RaisePropertyChanged("anoCodFisc")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property anoCodFiscSpecified() As Boolean
            Get
                Return Me.anoCodFiscFieldSpecified
            End Get
            Set
                ' Must be set True alongside anoCodFisc for that value to appear in outgoing XML.
                Me.anoCodFiscFieldSpecified = value
                Me.RaisePropertyChanged("anoCodFiscSpecified")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=2)>  _
        Public Property anoRegiao() As Integer
            Get
                Return Me.anoRegiaoField
            End Get
            Set
                ' Assigning anoRegiao leaves anoRegiaoSpecified as it was, so a previously cleared
                ' flag keeps the element out.
                Me.anoRegiaoField = value
                Me.RaisePropertyChanged("anoRegiao")
            End Set
        End Property
        
        '''<remarks/>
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
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=3)>  _
        Public Property cancelamentoFiscalizacao() As cancelamentoFiscalizacaoED
            Get
                ' Returns Nothing until assigned or read from XML, and nothing here creates a
                ' default instance.
                Return Me.cancelamentoFiscalizacaoField
            End Get
            Set
                ' Assigning Nothing is allowed and removes the cancelamentoFiscalizacao element
                ' from the next serialization.
                Me.cancelamentoFiscalizacaoField = value
                Me.RaisePropertyChanged("cancelamentoFiscalizacao")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=4)>  _
        Public Property codAnoSeq() As String
            Get
                ' A Nothing result means either the element was absent or the value was never set;
                ' the two cases cannot be distinguished.
                Return Me.codAnoSeqField
            End Get
            Set
                Me.codAnoSeqField = value
                Me.RaisePropertyChanged("codAnoSeq")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=5)>  _
        Public Property codClienteKgid200() As String
            Get
                Return Me.codClienteKgid200Field
            End Get
            Set
                ' No format or length check; whatever string is assigned is stored and serialized
                ' as is.
                Me.codClienteKgid200Field = value
                Me.RaisePropertyChanged("codClienteKgid200")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=6)>  _
        Public Property codGddSituacaoFiscaliz() As SByte
            Get
                Return Me.codGddSituacaoFiscalizField
            End Get
            Set
                ' The SByte type bounds accepted values; out-of-range conversions fail in the
                ' caller, not in this setter.
                Me.codGddSituacaoFiscalizField = value
                Me.RaisePropertyChanged("codGddSituacaoFiscaliz")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property codGddSituacaoFiscalizSpecified() As Boolean
            Get
                Return Me.codGddSituacaoFiscalizFieldSpecified
            End Get
            Set
                ' Flag for the SByte status; it must be True for a status of 0 to be transmitted.
                Me.codGddSituacaoFiscalizFieldSpecified = value
                Me.RaisePropertyChanged("codGddSituacaoFiscalizSpecified")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=7)>  _
        Public Property codGddTipoFiscalizacao() As Short
            Get
                Return Me.codGddTipoFiscalizacaoField
            End Get
            Set
                ' Stores the Short as given, with no validation against any set of known codes.
                Me.codGddTipoFiscalizacaoField = value
                Me.RaisePropertyChanged("codGddTipoFiscalizacao")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property codGddTipoFiscalizacaoSpecified() As Boolean
            Get
                Return Me.codGddTipoFiscalizacaoFieldSpecified
            End Get
            Set
                ' Cleared by default, so a new instance sends no codGddTipoFiscalizacao element
                ' until this becomes True.
                Me.codGddTipoFiscalizacaoFieldSpecified = value
                Me.RaisePropertyChanged("codGddTipoFiscalizacaoSpecified")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=8)>  _
        Public Property codMunicipioPesquisa() As Integer
            Get
                Return Me.codMunicipioPesquisaField
            End Get
            Set
                ' Raises with the literal string; renaming the property without updating it would
                ' leave listeners keyed on the old name.
                Me.codMunicipioPesquisaField = value
                Me.RaisePropertyChanged("codMunicipioPesquisa")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property codMunicipioPesquisaSpecified() As Boolean
            Get
                Return Me.codMunicipioPesquisaFieldSpecified
            End Get
            Set
                Me.codMunicipioPesquisaFieldSpecified = value
                Me.RaisePropertyChanged("codMunicipioPesquisaSpecified")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=9)>  _
        Public Property controlePropriedades() As controlePropriedades
            Get
                Return Me.controlePropriedadesField
            End Get
            Set
                ' The property and its type share the name controlePropriedades; the element name
                ' comes from the property.
                Me.controlePropriedadesField = value
                Me.RaisePropertyChanged("controlePropriedades")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=10)>  _
        Public Property credenciadoED() As credenciadoED
            Get
                Return Me.credenciadoEDField
            End Get
            Set
                ' Stores the given reference without validation, and the event fires even when the
                ' same instance is assigned again.
                Me.credenciadoEDField = value
                Me.RaisePropertyChanged("credenciadoED")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=11)>  _
        Public Property credenciadoProfissionalED() As credenciadoProfissionalED
            Get
                Return Me.credenciadoProfissionalEDField
            End Get
            Set
                Me.credenciadoProfissionalEDField = value
                Me.RaisePropertyChanged("credenciadoProfissionalED")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=12)>  _
        Public Property dadosCredenciadoED() As dadosCredenciadoED
            Get
                Return Me.dadosCredenciadoEDField
            End Get
            Set
                Me.dadosCredenciadoEDField = value
                Me.RaisePropertyChanged("dadosCredenciadoED")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=13)>  _
        Public Property dadosSessao() As sessionED
            Get
                Return Me.dadosSessaoField
            End Get
            Set
                ' The element is written as dadosSessao, so renaming this property changes the XML
                ' contract.
                Me.dadosSessaoField = value
                Me.RaisePropertyChanged("dadosSessao")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=14)>  _
        Public Property distribuicaoExpedienteEDOrigemFiscalizacao() As distribuicaoExpedienteED
            Get
                Return Me.distribuicaoExpedienteEDOrigemFiscalizacaoField
            End Get
            Set
                ' Nested object of the distribuicaoExpedienteED type, emitted at position 14 in
                ' the element sequence.
                Me.distribuicaoExpedienteEDOrigemFiscalizacaoField = value
                Me.RaisePropertyChanged("distribuicaoExpedienteEDOrigemFiscalizacao")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=15)>  _
        Public Property docIdentKgid205() As String
            Get
                Return Me.docIdentKgid205Field
            End Get
            Set
                ' String member paired by name with ufDocIdentKgid205 further down, though the
                ' class itself does not link or check them together.
                Me.docIdentKgid205Field = value
                Me.RaisePropertyChanged("docIdentKgid205")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=16)>  _
        Public Property dthAbertura() As Date
            Get
                Return Me.dthAberturaField
            End Get
            Set
                ' Writing dthAbertura leaves dthAberturaSpecified unchanged; both must be set for
                ' the date to be sent.
                Me.dthAberturaField = value
                Me.RaisePropertyChanged("dthAbertura")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property dthAberturaSpecified() As Boolean
            Get
                Return Me.dthAberturaFieldSpecified
            End Get
            Set
                ' Set True by XmlSerializer when a dthAbertura element is read, so after
                ' deserialization it shows whether the date came from the XML.
                Me.dthAberturaFieldSpecified = value
                Me.RaisePropertyChanged("dthAberturaSpecified")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=17)>  _
        Public Property dthAberturaFinal() As Date
            Get
                Return Me.dthAberturaFinalField
            End Get
            Set
                ' Independent of dthAbertura; no ordering between the two dates is checked here.
                Me.dthAberturaFinalField = value
                Me.RaisePropertyChanged("dthAberturaFinal")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property dthAberturaFinalSpecified() As Boolean
            Get
                Return Me.dthAberturaFinalFieldSpecified
            End Get
            Set
                ' Without this flag an assigned dthAberturaFinal stays out of the XML even though
                ' the getter returns it.
                Me.dthAberturaFinalFieldSpecified = value
                Me.RaisePropertyChanged("dthAberturaFinalSpecified")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=18)>  _
        Public Property dthCancelamento() As Date
            Get
                Return Me.dthCancelamentoField
            End Get
            Set
                ' Date.MinValue is returned until a value is set, and is not written while
                ' dthCancelamentoSpecified is False.
                Me.dthCancelamentoField = value
                Me.RaisePropertyChanged("dthCancelamento")
            End Set
        End Property
        
        '''<remarks/>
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
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=19)>  _
        Public Property dthCargaOffline() As Date
            Get
                Return Me.dthCargaOfflineField
            End Get
            Set
                ' Stored as a plain Date value, so nothing here records or converts its time zone.
                Me.dthCargaOfflineField = value
                Me.RaisePropertyChanged("dthCargaOffline")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property dthCargaOfflineSpecified() As Boolean
            Get
                Return Me.dthCargaOfflineFieldSpecified
            End Get
            Set
                ' Companion flag; clearing it to False stops dthCargaOffline from being written
                ' without discarding the stored Date.
                Me.dthCargaOfflineFieldSpecified = value
                Me.RaisePropertyChanged("dthCargaOfflineSpecified")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=20)>  _
        Public Property dthCargaOnline() As Date
            Get
                Return Me.dthCargaOnlineField
            End Get
            Set
                ' Same pattern: a value and a separate presence flag, both of which must be set
                ' for output.
                Me.dthCargaOnlineField = value
                Me.RaisePropertyChanged("dthCargaOnline")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property dthCargaOnlineSpecified() As Boolean
            Get
                Return Me.dthCargaOnlineFieldSpecified
            End Get
            Set
                Me.dthCargaOnlineFieldSpecified = value
                Me.RaisePropertyChanged("dthCargaOnlineSpecified")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=21)>  _
        Public Property dthEncerramento() As Date
            Get
                Return Me.dthEncerramentoField
            End Get
            Set
                ' Does not alter dthEncerramentoSpecified or any other date; each timestamp is
                ' managed on its own.
                Me.dthEncerramentoField = value
                Me.RaisePropertyChanged("dthEncerramento")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property dthEncerramentoSpecified() As Boolean
            Get
                Return Me.dthEncerramentoFieldSpecified
            End Get
            Set
                Me.dthEncerramentoFieldSpecified = value
                Me.RaisePropertyChanged("dthEncerramentoSpecified")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=22)>  _
        Public Property dthEncerramentoFinal() As Date
            Get
                Return Me.dthEncerramentoFinalField
            End Get
            Set
                ' Paired with dthEncerramento by name only; the class keeps no relationship
                ' between them.
                Me.dthEncerramentoFinalField = value
                Me.RaisePropertyChanged("dthEncerramentoFinal")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property dthEncerramentoFinalSpecified() As Boolean
            Get
                Return Me.dthEncerramentoFinalFieldSpecified
            End Get
            Set
                Me.dthEncerramentoFinalFieldSpecified = value
                Me.RaisePropertyChanged("dthEncerramentoFinalSpecified")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=23)>  _
        Public Property dthInicio() As Date
            Get
                Return Me.dthInicioField
            End Get
            Set
                ' Write-then-notify, like every other setter in the class.
                Me.dthInicioField = value
                Me.RaisePropertyChanged("dthInicio")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property dthInicioSpecified() As Boolean
            Get
                Return Me.dthInicioFieldSpecified
            End Get
            Set
                ' XmlIgnore'd flag; it appears only as the presence or absence of the dthInicio
                ' element, never as its own element.
                Me.dthInicioFieldSpecified = value
                Me.RaisePropertyChanged("dthInicioSpecified")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute("encaminhamentos", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, IsNullable:=true, Order:=24)>  _
        Public Property encaminhamentos() As encaminhamentoED()
            Get
                ' Returns the array reference itself, so changing an entry in place raises no
                ' PropertyChanged event; only replacing the whole array does.
                Return Me.encaminhamentosField
            End Get
            Set
                ' Nothing produces no encaminhamentos elements at all, while IsNullable:=true
                ' makes a Nothing entry inside the array be written with xsi:nil.
                Me.encaminhamentosField = value
                Me.RaisePropertyChanged("encaminhamentos")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=25)>  _
        Public Property equipeED() As equipeED
            Get
                Return Me.equipeEDField
            End Get
            Set
                Me.equipeEDField = value
                Me.RaisePropertyChanged("equipeED")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute("expedientes", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, IsNullable:=true, Order:=26)>  _
        Public Property expedientes() As expedienteED()
            Get
                ' Unwrapped: an array of three expedienteED produces three consecutive expedientes
                ' elements at position 26.
                Return Me.expedientesField
            End Get
            Set
                Me.expedientesField = value
                Me.RaisePropertyChanged("expedientes")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute("fiscalizacaoExpedienteED", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, IsNullable:=true, Order:=27)>  _
        Public Property fiscalizacaoExpedienteED() As fiscalizacaoExpedienteED()
            Get
                Return Me.fiscalizacaoExpedienteEDField
            End Get
            Set
                ' Property, element and element type all share the name fiscalizacaoExpedienteED;
                ' the attribute's first argument fixes the element name.
                Me.fiscalizacaoExpedienteEDField = value
                Me.RaisePropertyChanged("fiscalizacaoExpedienteED")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute("fiscalizacaoPDF", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, IsNullable:=true, Order:=28)>  _
        Public Property fiscalizacaoPDF() As fiscalizacaoPdfED()
            Get
                Return Me.fiscalizacaoPDFField
            End Get
            Set
                ' Each fiscalizacaoPdfED in the array becomes one fiscalizacaoPDF element; a
                ' replaced array fires one event, not one per item.
                Me.fiscalizacaoPDFField = value
                Me.RaisePropertyChanged("fiscalizacaoPDF")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute("gruposFiscalizados", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, IsNullable:=true, Order:=29)>  _
        Public Property gruposFiscalizados() As grupoFiscalizadoED()
            Get
                Return Me.gruposFiscalizadosField
            End Get
            Set
                ' Replacing this array raises a single notification no matter how many
                ' grupoFiscalizadoED entries it holds.
                Me.gruposFiscalizadosField = value
                Me.RaisePropertyChanged("gruposFiscalizados")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute("historicoFiscalizacao", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, IsNullable:=true, Order:=30)>  _
        Public Property historicoFiscalizacao() As historicoFiscalizacaoED()
            Get
                Return Me.historicoFiscalizacaoField
            End Get
            Set
                ' On read, XmlSerializer gathers every historicoFiscalizacao element into one
                ' array and passes it to this setter once.
                Me.historicoFiscalizacaoField = value
                Me.RaisePropertyChanged("historicoFiscalizacao")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=31)>  _
        Public Property indNaoValidaCredenAtivo() As Boolean
            Get
                Return Me.indNaoValidaCredenAtivoField
            End Get
            Set
                ' Storing False is legitimate, but it reaches the XML only if
                ' indNaoValidaCredenAtivoSpecified is also True.
                Me.indNaoValidaCredenAtivoField = value
                Me.RaisePropertyChanged("indNaoValidaCredenAtivo")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property indNaoValidaCredenAtivoSpecified() As Boolean
            Get
                Return Me.indNaoValidaCredenAtivoFieldSpecified
            End Get
            Set
                Me.indNaoValidaCredenAtivoFieldSpecified = value
                Me.RaisePropertyChanged("indNaoValidaCredenAtivoSpecified")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=32)>  _
        Public Property indProfisDesvinc() As String
            Get
                Return Me.indProfisDesvincField
            End Get
            Set
                ' No Specified flag: a String indicator is omitted only when Nothing.
                Me.indProfisDesvincField = value
                Me.RaisePropertyChanged("indProfisDesvinc")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=33)>  _
        Public Property indProfisVinc() As String
            Get
                Return Me.indProfisVincField
            End Get
            Set
                ' Same unchecked String storage as indProfisDesvinc; the two are written as
                ' separate elements at positions 32 and 33.
                Me.indProfisVincField = value
                Me.RaisePropertyChanged("indProfisVinc")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=34)>  _
        Public Property indVeicDesvinc() As String
            Get
                Return Me.indVeicDesvincField
            End Get
            Set
                ' Positions 34 and 35 carry the vehicle pair of indicators; each is independent of
                ' the other.
                Me.indVeicDesvincField = value
                Me.RaisePropertyChanged("indVeicDesvinc")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=35)>  _
        Public Property indVeicVinc() As String
            Get
                Return Me.indVeicVincField
            End Get
            Set
                Me.indVeicVincField = value
                Me.RaisePropertyChanged("indVeicVinc")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute("listaFiscEncerradasEncam", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, IsNullable:=true, Order:=36)>  _
        Public Property listaFiscEncerradasEncam() As fiscEncerradaEncam()
            Get
                Return Me.listaFiscEncerradasEncamField
            End Get
            Set
                ' Nothing omits every listaFiscEncerradasEncam element; a Nothing entry inside the
                ' array is written as a nil element.
                Me.listaFiscEncerradasEncamField = value
                Me.RaisePropertyChanged("listaFiscEncerradasEncam")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=37)>  _
        Public Property msgConfirmaAberturaNP() As String
            Get
                Return Me.msgConfirmaAberturaNPField
            End Get
            Set
                ' Plain text member with no flag, written at position 37 when not Nothing.
                Me.msgConfirmaAberturaNPField = value
                Me.RaisePropertyChanged("msgConfirmaAberturaNP")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=38)>  _
        Public Property nroIntEquipe() As Integer
            Get
                Return Me.nroIntEquipeField
            End Get
            Set
                ' Integer with default 0; nroIntEquipeSpecified decides whether even a zero is
                ' sent.
                Me.nroIntEquipeField = value
                Me.RaisePropertyChanged("nroIntEquipe")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property nroIntEquipeSpecified() As Boolean
            Get
                Return Me.nroIntEquipeFieldSpecified
            End Get
            Set
                ' Starts False, so an instance built in code sends no nroIntEquipe until this is
                ' set.
                Me.nroIntEquipeFieldSpecified = value
                Me.RaisePropertyChanged("nroIntEquipeSpecified")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=39)>  _
        Public Property nroIntFiscalAuxiliar() As Integer
            Get
                Return Me.nroIntFiscalAuxiliarField
            End Get
            Set
                ' Does not affect nroIntEquipe or any other numeric member, each of which has its
                ' own flag.
                Me.nroIntFiscalAuxiliarField = value
                Me.RaisePropertyChanged("nroIntFiscalAuxiliar")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property nroIntFiscalAuxiliarSpecified() As Boolean
            Get
                Return Me.nroIntFiscalAuxiliarFieldSpecified
            End Get
            Set
                Me.nroIntFiscalAuxiliarFieldSpecified = value
                Me.RaisePropertyChanged("nroIntFiscalAuxiliarSpecified")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=40)>  _
        Public Property nroIntFiscalizacao() As Integer
            Get
                Return Me.nroIntFiscalizacaoField
            End Get
            Set
                ' Storing the number alone is not enough for output; nroIntFiscalizacaoSpecified
                ' must be True too.
                Me.nroIntFiscalizacaoField = value
                Me.RaisePropertyChanged("nroIntFiscalizacao")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property nroIntFiscalizacaoSpecified() As Boolean
            Get
                Return Me.nroIntFiscalizacaoFieldSpecified
            End Get
            Set
                ' After deserialization this shows whether the incoming XML contained a
                ' nroIntFiscalizacao element.
                Me.nroIntFiscalizacaoFieldSpecified = value
                Me.RaisePropertyChanged("nroIntFiscalizacaoSpecified")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=41)>  _
        Public Property nroIntRegiao() As Integer
            Get
                Return Me.nroIntRegiaoField
            End Get
            Set
                ' Same Integer-plus-flag pattern; 0 is sent only with the flag set.
                Me.nroIntRegiaoField = value
                Me.RaisePropertyChanged("nroIntRegiao")
            End Set
        End Property
        
        '''<remarks/>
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
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=42)>  _
        Public Property nroIntTipoDenuncia() As Integer
            Get
                Return Me.nroIntTipoDenunciaField
            End Get
            Set
                ' No range check on the Integer; any value is stored and raises a notification.
                Me.nroIntTipoDenunciaField = value
                Me.RaisePropertyChanged("nroIntTipoDenuncia")
            End Set
        End Property
        
        '''<remarks/>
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
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=43)>  _
        Public Property possuiDestinoInfrPendApontSimult() As Boolean
            Get
                Return Me.possuiDestinoInfrPendApontSimultField
            End Get
            Set
                ' Because the default is False, leaving the flag clear means the receiver sees no
                ' element rather than an explicit False.
                Me.possuiDestinoInfrPendApontSimultField = value
                Me.RaisePropertyChanged("possuiDestinoInfrPendApontSimult")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property possuiDestinoInfrPendApontSimultSpecified() As Boolean
            Get
                Return Me.possuiDestinoInfrPendApontSimultFieldSpecified
            End Get
            Set
                Me.possuiDestinoInfrPendApontSimultFieldSpecified = value
                Me.RaisePropertyChanged("possuiDestinoInfrPendApontSimultSpecified")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=44)>  _
        Public Property profRespPresente() As String
            Get
                Return Me.profRespPresenteField
            End Get
            Set
                ' String member, omitted when Nothing.
                Me.profRespPresenteField = value
                Me.RaisePropertyChanged("profRespPresente")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=45)>  _
        Public Property regional() As Short
            Get
                Return Me.regionalField
            End Get
            Set
                ' The Short type limits the value to -32768..32767 before it reaches this setter.
                Me.regionalField = value
                Me.RaisePropertyChanged("regional")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property regionalSpecified() As Boolean
            Get
                Return Me.regionalFieldSpecified
            End Get
            Set
                Me.regionalFieldSpecified = value
                Me.RaisePropertyChanged("regionalSpecified")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=46)>  _
        Public Property seqCodFisc() As Integer
            Get
                Return Me.seqCodFiscField
            End Get
            Set
                ' Stored independently of anoCodFisc even though the names suggest they belong
                ' together; no combined check is made here.
                Me.seqCodFiscField = value
                Me.RaisePropertyChanged("seqCodFisc")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property seqCodFiscSpecified() As Boolean
            Get
                Return Me.seqCodFiscFieldSpecified
            End Get
            Set
                Me.seqCodFiscFieldSpecified = value
                Me.RaisePropertyChanged("seqCodFiscSpecified")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=47)>  _
        Public Property tpCredenKgid213() As Short
            Get
                Return Me.tpCredenKgid213Field
            End Get
            Set
                ' Short code stored without validation against any list.
                Me.tpCredenKgid213Field = value
                Me.RaisePropertyChanged("tpCredenKgid213")
            End Set
        End Property
        
        '''<remarks/>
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
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=48)>  _
        Public Property tpProfisKgid206() As Short
            Get
                Return Me.tpProfisKgid206Field
            End Get
            Set
                ' Same Short handling, written at position 48 when tpProfisKgid206Specified is
                ' True.
                Me.tpProfisKgid206Field = value
                Me.RaisePropertyChanged("tpProfisKgid206")
            End Set
        End Property
        
        '''<remarks/>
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
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=49)>  _
        Public Property trimestre() As SByte
            Get
                Return Me.trimestreField
            End Get
            Set
                ' An SByte: a value of 4 fits, while converting 300 to SByte fails before reaching
                ' this setter.
                Me.trimestreField = value
                Me.RaisePropertyChanged("trimestre")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property trimestreSpecified() As Boolean
            Get
                Return Me.trimestreFieldSpecified
            End Get
            Set
                ' Controls whether trimestre is written; a stored 0 with this False leaves the
                ' element out.
                Me.trimestreFieldSpecified = value
                Me.RaisePropertyChanged("trimestreSpecified")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=50)>  _
        Public Property ufDocIdentKgid205() As String
            Get
                Return Me.ufDocIdentKgid205Field
            End Get
            Set
                ' String, omitted when Nothing; the class does not check it against
                ' docIdentKgid205.
                Me.ufDocIdentKgid205Field = value
                Me.RaisePropertyChanged("ufDocIdentKgid205")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=51)>  _
        Public Property ultimaDataEncerrFiscOrigem() As Date
            Get
                Return Me.ultimaDataEncerrFiscOrigemField
            End Get
            Set
                ' The final element in the sequence; it is written only when
                ' ultimaDataEncerrFiscOrigemSpecified is True.
                Me.ultimaDataEncerrFiscOrigemField = value
                Me.RaisePropertyChanged("ultimaDataEncerrFiscOrigem")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property ultimaDataEncerrFiscOrigemSpecified() As Boolean
            Get
                Return Me.ultimaDataEncerrFiscOrigemFieldSpecified
            End Get
            Set
                ' Last of the presence flags; like the others it is set True by XmlSerializer when
                ' the element is read.
                Me.ultimaDataEncerrFiscOrigemFieldSpecified = value
                Me.RaisePropertyChanged("ultimaDataEncerrFiscOrigemSpecified")
            End Set
        End Property
        
        ''' <summary>
        ''' Subscribers are notified of every property write, including the Specified companions and
        ''' writes made while XmlSerializer fills a fresh instance.
        ''' </summary>
        Public Event PropertyChanged As PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        ''' <summary>
        ''' Single funnel used by every setter; a new property must call it with its exact name for
        ''' bindings to refresh.
        ''' </summary>
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            ' A fresh PropertyChangedEventArgs is built per call with the sender set to this
            ' instance; when no handler is attached, VB's RaiseEvent does nothing.
            RaiseEvent PropertyChanged(Me, New PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    
End Namespace
