' Holds one fiscalizacao record that XmlSerializer reads from and writes to XML, and reports every
' property write through the PropertyChanged event. Each setter stores the value in its backing
' field and then calls RaisePropertyChanged with the property's own name; each getter returns the
' field unchanged. Value-type members come in pairs with a Boolean xxxSpecified property.
' XmlSerializer checks that flag to decide whether to write the element, and sets it when the
' element is present on read, so callers must set both. Elements are written in their Order
' sequence, 0 through 51. Array members become repeated sibling elements with no wrapper element.
Option Strict Off
Option Explicit On

Imports System.ComponentModel
Imports System.Xml.Serialization

Namespace CredenciadoWS
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.8009"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://credenciado.caf.teltalix.com/")>  _
    Partial Public Class fiscalizacaoED
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' Backing value for ano, default 0. Because of the Unqualified form, the element is
        ''' written with no namespace even though the type itself has one. It is written only while
        ''' anoFieldSpecified is True, so a 0 that was never flagged stays off the wire.
        ''' </summary>
        Private anoField As Integer
        
        ''' <summary>
        ''' Presence flag paired with anoField. Nothing in this class sets it on the caller's
        ''' behalf, so setting ano to 5 while this stays False still leaves the ano element out of
        ''' the XML.
        ''' </summary>
        Private anoFieldSpecified As Boolean
        
        ''' <summary>
        ''' Integer store for anoCodFisc, read and written only through anoCodFisc. It follows the
        ''' same rule: it reaches the XML only when its Specified flag below is True.
        ''' </summary>
        Private anoCodFiscField As Integer
        
        ''' <summary>
        ''' Set to True by XmlSerializer when an anoCodFisc element is read. After a read it is the
        ''' only way to tell a received 0 from an absent element.
        ''' </summary>
        Private anoCodFiscFieldSpecified As Boolean
        
        ''' <summary>
        ''' Integer store for anoRegiao. It has no range check here, so any Int32 value is kept and
        ''' serialized as is.
        ''' </summary>
        Private anoRegiaoField As Integer
        
        Private anoRegiaoFieldSpecified As Boolean
        
        ''' <summary>
        ''' Reference-type members like this one have no Specified partner. Nothing means the
        ''' element is omitted on write, and an absent element leaves the field Nothing after a
        ''' read.
        ''' </summary>
        Private cancelamentoFiscalizacaoField As cancelamentoFiscalizacaoED
        
        ''' <summary>
        ''' String member with no Specified flag. A Nothing value is simply not written, and the
        ''' text is kept exactly as assigned, with no trimming or validation in this class.
        ''' </summary>
        Private codAnoSeqField As String
        
        ''' <summary>
        ''' Text store for codClienteKgid200. As a reference type, Nothing is the only way to keep
        ''' it out of the XML.
        ''' </summary>
        Private codClienteKgid200Field As String
        
        ''' <summary>
        ''' SByte store, so it only holds -128 to 127. An incoming element whose number is outside
        ''' that range makes deserialization fail rather than wrap around.
        ''' </summary>
        Private codGddSituacaoFiscalizField As SByte
        
        ''' <summary>
        ''' Presence flag for codGddSituacaoFiscalizField. When it is False, readers should ignore
        ''' the stored 0 default.
        ''' </summary>
        Private codGddSituacaoFiscalizFieldSpecified As Boolean
        
        ''' <summary>
        ''' Short store, range -32768 to 32767. As with the SByte member, a value outside that range
        ''' in the XML raises an error on read.
        ''' </summary>
        Private codGddTipoFiscalizacaoField As Short
        
        Private codGddTipoFiscalizacaoFieldSpecified As Boolean
        
        ''' <summary>
        ''' Integer store for codMunicipioPesquisa. It is written only when
        ''' codMunicipioPesquisaFieldSpecified is True.
        ''' </summary>
        Private codMunicipioPesquisaField As Integer
        
        Private codMunicipioPesquisaFieldSpecified As Boolean
        
        ''' <summary>
        ''' Its field type and its property share the name controlePropriedades. VB tells them apart
        ''' by context, so renaming either needs care.
        ''' </summary>
        Private controlePropriedadesField As controlePropriedades
        
        ''' <summary>
        ''' Nested record, serialized as a child element named credenciadoED that contains that
        ''' type's own elements.
        ''' </summary>
        Private credenciadoEDField As credenciadoED
        
        Private credenciadoProfissionalEDField As credenciadoProfissionalED
        
        Private dadosCredenciadoEDField As dadosCredenciadoED
        
        ''' <summary>
        ''' Typed sessionED but written under the element name dadosSessao, since the element name
        ''' comes from the property, not the type.
        ''' </summary>
        Private dadosSessaoField As sessionED
        
        ''' <summary>
        ''' Nested record written as element distribuicaoExpedienteEDOrigemFiscalizacao. When
        ''' Nothing, no element is produced.
        ''' </summary>
        Private distribuicaoExpedienteEDOrigemFiscalizacaoField As distribuicaoExpedienteED
        
        ''' <summary>
        ''' Text store for docIdentKgid205, kept next to ufDocIdentKgid205Field only in name. This
        ''' class never checks the two against each other.
        ''' </summary>
        Private docIdentKgid205Field As String
        
        ''' <summary>
        ''' Date fields default to Date.MinValue. That is what a reader sees when
        ''' dthAberturaFieldSpecified is False, so test the flag rather than the value.
        ''' </summary>
        Private dthAberturaField As Date
        
        Private dthAberturaFieldSpecified As Boolean
        
        ''' <summary>
        ''' Second Date store, dthAberturaFinal. This class imposes no ordering between it and
        ''' dthAberturaField.
        ''' </summary>
        Private dthAberturaFinalField As Date
        
        Private dthAberturaFinalFieldSpecified As Boolean
        
        ''' <summary>
        ''' Date store for dthCancelamento. It has no link in code to cancelamentoFiscalizacaoField;
        ''' each is set and serialized independently.
        ''' </summary>
        Private dthCancelamentoField As Date
        
        Private dthCancelamentoFieldSpecified As Boolean
        
        ''' <summary>
        ''' Date store for dthCargaOffline. Like every Date here, it needs its Specified flag to
        ''' appear in output.
        ''' </summary>
        Private dthCargaOfflineField As Date
        
        Private dthCargaOfflineFieldSpecified As Boolean
        
        ''' <summary>
        ''' Date store for dthCargaOnline, independent of the offline value above.
        ''' </summary>
        Private dthCargaOnlineField As Date
        
        Private dthCargaOnlineFieldSpecified As Boolean
        
        ''' <summary>
        ''' Date store for dthEncerramento. Its flag below governs whether it is written.
        ''' </summary>
        Private dthEncerramentoField As Date
        
        Private dthEncerramentoFieldSpecified As Boolean
        
        ''' <summary>
        ''' Date store for dthEncerramentoFinal. No check ties it to dthEncerramentoField.
        ''' </summary>
        Private dthEncerramentoFinalField As Date
        
        Private dthEncerramentoFinalFieldSpecified As Boolean
        
        ''' <summary>
        ''' Date store for dthInicio. It stays Date.MinValue until assigned or read.
        ''' </summary>
        Private dthInicioField As Date
        
        Private dthInicioFieldSpecified As Boolean
        
        ''' <summary>
        ''' Array store. Each item is written as its own encaminhamentos element directly inside the
        ''' parent, because the property uses XmlElementAttribute rather than XmlArrayAttribute.
        ''' </summary>
        Private encaminhamentosField() As encaminhamentoED
        
        Private equipeEDField As equipeED
        
        ''' <summary>
        ''' Array of expedienteED items, written as repeated expedientes elements in array order.
        ''' </summary>
        Private expedientesField() As expedienteED
        
        ''' <summary>
        ''' Array whose element name, fiscalizacaoExpedienteED, matches its item type name. Items
        ''' are written in index order.
        ''' </summary>
        Private fiscalizacaoExpedienteEDField() As fiscalizacaoExpedienteED
        
        Private fiscalizacaoPDFField() As fiscalizacaoPdfED
        
        ''' <summary>
        ''' Array of grupoFiscalizadoED, one gruposFiscalizados element per item.
        ''' </summary>
        Private gruposFiscalizadosField() As grupoFiscalizadoED
        
        ''' <summary>
        ''' Array of historicoFiscalizacaoED. The class does not sort it; output order is the array
        ''' order.
        ''' </summary>
        Private historicoFiscalizacaoField() As historicoFiscalizacaoED
        
        ''' <summary>
        ''' Booleans also need their flag. With indNaoValidaCredenAtivoFieldSpecified False, neither
        ''' True nor False is written, so a receiver can tell "not sent" apart from False.
        ''' </summary>
        Private indNaoValidaCredenAtivoField As Boolean
        
        Private indNaoValidaCredenAtivoFieldSpecified As Boolean
        
        ''' <summary>
        ''' Four String indicator stores follow. They have no Specified flags and are written
        ''' whenever they are not Nothing.
        ''' </summary>
        Private indProfisDesvincField As String
        
        Private indProfisVincField As String
        
        Private indVeicDesvincField As String
        
        Private indVeicVincField As String
        
        ''' <summary>
        ''' Array of fiscEncerradaEncam items, written as repeated listaFiscEncerradasEncam
        ''' elements.
        ''' </summary>
        Private listaFiscEncerradasEncamField() As fiscEncerradaEncam
        
        ''' <summary>
        ''' Text store for msgConfirmaAberturaNP, written as is when not Nothing.
        ''' </summary>
        Private msgConfirmaAberturaNPField As String
        
        ''' <summary>
        ''' Integer stores from here to nroIntTipoDenunciaField each have a Specified twin and
        ''' follow the same write-only-when-flagged rule.
        ''' </summary>
        Private nroIntEquipeField As Integer
        
        Private nroIntEquipeFieldSpecified As Boolean
        
        Private nroIntFiscalAuxiliarField As Integer
        
        Private nroIntFiscalAuxiliarFieldSpecified As Boolean
        
        ''' <summary>
        ''' Integer store for nroIntFiscalizacao. With its flag False it is omitted, so a peer
        ''' receives no number at all rather than 0.
        ''' </summary>
        Private nroIntFiscalizacaoField As Integer
        
        Private nroIntFiscalizacaoFieldSpecified As Boolean
        
        Private nroIntRegiaoField As Integer
        
        Private nroIntRegiaoFieldSpecified As Boolean
        
        Private nroIntTipoDenunciaField As Integer
        
        Private nroIntTipoDenunciaFieldSpecified As Boolean
        
        ''' <summary>
        ''' Boolean store with a Specified twin. Its default False is only sent when the flag is
        ''' True.
        ''' </summary>
        Private possuiDestinoInfrPendApontSimultField As Boolean
        
        Private possuiDestinoInfrPendApontSimultFieldSpecified As Boolean
        
        ''' <summary>
        ''' Text store for profRespPresente. It has no Specified flag.
        ''' </summary>
        Private profRespPresenteField As String
        
        ''' <summary>
        ''' Short store for regional. It is omitted unless regionalFieldSpecified is True.
        ''' </summary>
        Private regionalField As Short
        
        Private regionalFieldSpecified As Boolean
        
        ''' <summary>
        ''' Integer store for seqCodFisc, paired like anoCodFiscField with its own flag.
        ''' </summary>
        Private seqCodFiscField As Integer
        
        Private seqCodFiscFieldSpecified As Boolean
        
        ''' <summary>
        ''' Short stores for tpCredenKgid213 and tpProfisKgid206 follow, each limited to the Int16
        ''' range on read.
        ''' </summary>
        Private tpCredenKgid213Field As Short
        
        Private tpCredenKgid213FieldSpecified As Boolean
        
        Private tpProfisKgid206Field As Short
        
        Private tpProfisKgid206FieldSpecified As Boolean
        
        ''' <summary>
        ''' SByte store for trimestre, so only -128 to 127 fit. The class does not narrow the range
        ''' any further.
        ''' </summary>
        Private trimestreField As SByte
        
        Private trimestreFieldSpecified As Boolean
        
        ''' <summary>
        ''' Text store for ufDocIdentKgid205, with no Specified flag.
        ''' </summary>
        Private ufDocIdentKgid205Field As String
        
        ''' <summary>
        ''' Last Date store, at Order 51, so it is the final element written for this type.
        ''' </summary>
        Private ultimaDataEncerrFiscOrigemField As Date
        
        Private ultimaDataEncerrFiscOrigemFieldSpecified As Boolean
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Order:=0, Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public Property ano() As Integer
            Get
                ' Returns the stored number whether or not anoSpecified is set. A 0 here can mean
                ' either never assigned or explicitly zero.
                Return Me.anoField
            End Get
            Set
                ' Plain assignment with no range check. It leaves anoSpecified untouched.
                Me.anoField = value
                ' Fires after the field is written, so handlers see the new value. It fires even
                ' when the value is unchanged, and also for each element XmlSerializer reads,
                ' since reading goes through this setter.
                Me.RaisePropertyChanged("ano")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property anoSpecified() As Boolean
            Get
                Return Me.anoFieldSpecified
            End Get
            Set
                ' Changing the flag raises its own notification, separate from ano. A listener
                ' filtering on "ano" alone misses presence changes.
                Me.anoFieldSpecified = value
                Me.RaisePropertyChanged("anoSpecified")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Order:=1, Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public Property anoCodFisc() As Integer
            Get
                Return Me.anoCodFiscField
            End Get
            Set
                ' Assigning anoCodFisc does not mark it present. Set anoCodFiscSpecified as well,
                ' or the value is dropped on write.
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
                ' Set by XmlSerializer to True when anoCodFisc is read. Callers set it when
                ' building a request.
                Me.anoCodFiscFieldSpecified = value
                Me.RaisePropertyChanged("anoCodFiscSpecified")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Order:=2, Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public Property anoRegiao() As Integer
            Get
                Return Me.anoRegiaoField
            End Get
            Set
                ' Stores anoRegiao as given. For example, 12 is kept and written only if
                ' anoRegiaoSpecified is True.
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
        <System.Xml.Serialization.XmlElementAttribute(Order:=3, Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public Property cancelamentoFiscalizacao() As cancelamentoFiscalizacaoED
            Get
                ' Returns the stored reference. Changes made through it bypass this setter and
                ' raise no PropertyChanged here.
                Return Me.cancelamentoFiscalizacaoField
            End Get
            Set
                ' Replacing the nested record raises one notification. Edits inside the old or new
                ' instance raise none on this object.
                Me.cancelamentoFiscalizacaoField = value
                Me.RaisePropertyChanged("cancelamentoFiscalizacao")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Order:=4, Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public Property codAnoSeq() As String
            Get
                Return Me.codAnoSeqField
            End Get
            Set
                ' Any string, including Nothing, is accepted. Nothing removes the element from the
                ' next write.
                Me.codAnoSeqField = value
                Me.RaisePropertyChanged("codAnoSeq")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Order:=5, Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public Property codClienteKgid200() As String
            Get
                Return Me.codClienteKgid200Field
            End Get
            Set
                Me.codClienteKgid200Field = value
                Me.RaisePropertyChanged("codClienteKgid200")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Order:=6, Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public Property codGddSituacaoFiscaliz() As SByte
            Get
                Return Me.codGddSituacaoFiscalizField
            End Get
            Set
                ' The SByte type already limits the value, so no explicit check is needed. The
                ' Specified flag still has to be set separately.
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
                ' The flag decides output: value 3 with this False produces no
                ' codGddSituacaoFiscaliz element.
                Me.codGddSituacaoFiscalizFieldSpecified = value
                Me.RaisePropertyChanged("codGddSituacaoFiscalizSpecified")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Order:=7, Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public Property codGddTipoFiscalizacao() As Short
            Get
                Return Me.codGddTipoFiscalizacaoField
            End Get
            Set
                ' Short assignment. Values beyond the Int16 range cannot reach here without a
                ' conversion error at the caller.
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
                Me.codGddTipoFiscalizacaoFieldSpecified = value
                Me.RaisePropertyChanged("codGddTipoFiscalizacaoSpecified")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Order:=8, Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public Property codMunicipioPesquisa() As Integer
            Get
                Return Me.codMunicipioPesquisaField
            End Get
            Set
                ' Stores codMunicipioPesquisa. Pair with codMunicipioPesquisaSpecified = True to
                ' send it.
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
        <System.Xml.Serialization.XmlElementAttribute(Order:=9, Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public Property controlePropriedades() As controlePropriedades
            Get
                Return Me.controlePropriedadesField
            End Get
            Set
                ' Replaces the whole controlePropriedades object. It is omitted from output when
                ' Nothing.
                Me.controlePropriedadesField = value
                Me.RaisePropertyChanged("controlePropriedades")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Order:=10, Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public Property credenciadoED() As credenciadoED
            Get
                Return Me.credenciadoEDField
            End Get
            Set
                ' The nested credenciadoED is held by reference. Later edits to it show up in the
                ' next serialization of this record.
                Me.credenciadoEDField = value
                Me.RaisePropertyChanged("credenciadoED")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Order:=11, Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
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
        <System.Xml.Serialization.XmlElementAttribute(Order:=12, Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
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
        <System.Xml.Serialization.XmlElementAttribute(Order:=13, Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public Property dadosSessao() As sessionED
            Get
                Return Me.dadosSessaoField
            End Get
            Set
                ' Stores the sessionED under the dadosSessao element.
                Me.dadosSessaoField = value
                Me.RaisePropertyChanged("dadosSessao")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Order:=14, Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public Property distribuicaoExpedienteEDOrigemFiscalizacao() As distribuicaoExpedienteED
            Get
                Return Me.distribuicaoExpedienteEDOrigemFiscalizacaoField
            End Get
            Set
                Me.distribuicaoExpedienteEDOrigemFiscalizacaoField = value
                Me.RaisePropertyChanged("distribuicaoExpedienteEDOrigemFiscalizacao")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Order:=15, Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public Property docIdentKgid205() As String
            Get
                Return Me.docIdentKgid205Field
            End Get
            Set
                Me.docIdentKgid205Field = value
                Me.RaisePropertyChanged("docIdentKgid205")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Order:=16, Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public Property dthAbertura() As Date
            Get
                Return Me.dthAberturaField
            End Get
            Set
                ' Storing a Date does not set dthAberturaSpecified, so the element stays out of
                ' output until the flag is set too.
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
                ' When a dthAbertura element is read, XmlSerializer sets this True alongside the
                ' value.
                Me.dthAberturaFieldSpecified = value
                Me.RaisePropertyChanged("dthAberturaSpecified")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Order:=17, Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public Property dthAberturaFinal() As Date
            Get
                Return Me.dthAberturaFinalField
            End Get
            Set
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
                Me.dthAberturaFinalFieldSpecified = value
                Me.RaisePropertyChanged("dthAberturaFinalSpecified")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Order:=18, Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public Property dthCancelamento() As Date
            Get
                Return Me.dthCancelamentoField
            End Get
            Set
                ' Assigned independently of cancelamentoFiscalizacao; nothing here keeps the two
                ' in step.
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
        <System.Xml.Serialization.XmlElementAttribute(Order:=19, Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public Property dthCargaOffline() As Date
            Get
                Return Me.dthCargaOfflineField
            End Get
            Set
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
                Me.dthCargaOfflineFieldSpecified = value
                Me.RaisePropertyChanged("dthCargaOfflineSpecified")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Order:=20, Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public Property dthCargaOnline() As Date
            Get
                Return Me.dthCargaOnlineField
            End Get
            Set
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
        <System.Xml.Serialization.XmlElementAttribute(Order:=21, Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public Property dthEncerramento() As Date
            Get
                Return Me.dthEncerramentoField
            End Get
            Set
                ' Writes dthEncerramento. It has no check against dthAbertura or dthInicio.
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
        <System.Xml.Serialization.XmlElementAttribute(Order:=22, Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public Property dthEncerramentoFinal() As Date
            Get
                Return Me.dthEncerramentoFinalField
            End Get
            Set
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
        <System.Xml.Serialization.XmlElementAttribute(Order:=23, Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public Property dthInicio() As Date
            Get
                Return Me.dthInicioField
            End Get
            Set
                ' Stores dthInicio as given, keeping its Kind as assigned.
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
                Me.dthInicioFieldSpecified = value
                Me.RaisePropertyChanged("dthInicioSpecified")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute("encaminhamentos", Order:=24, Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, IsNullable:=true)>  _
        Public Property encaminhamentos() As encaminhamentoED()
            Get
                ' IsNullable:=true means a Nothing item inside the array is written as an element
                ' with xsi:nil="true", so the item count survives a round trip. The getter hands
                ' back the live array, and replacing an item in it raises no event.
                Return Me.encaminhamentosField
            End Get
            Set
                ' Assigning Nothing or an empty array writes no encaminhamentos elements at all.
                ' Only assigning a new array raises the notification.
                Me.encaminhamentosField = value
                Me.RaisePropertyChanged("encaminhamentos")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Order:=25, Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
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
        <System.Xml.Serialization.XmlElementAttribute("expedientes", Order:=26, Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, IsNullable:=true)>  _
        Public Property expedientes() As expedienteED()
            Get
                Return Me.expedientesField
            End Get
            Set
                ' Same pattern as encaminhamentos. Elements with xsi:nil in the XML come back as
                ' Nothing entries.
                Me.expedientesField = value
                Me.RaisePropertyChanged("expedientes")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute("fiscalizacaoExpedienteED", Order:=27, Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, IsNullable:=true)>  _
        Public Property fiscalizacaoExpedienteED() As fiscalizacaoExpedienteED()
            Get
                Return Me.fiscalizacaoExpedienteEDField
            End Get
            Set
                Me.fiscalizacaoExpedienteEDField = value
                Me.RaisePropertyChanged("fiscalizacaoExpedienteED")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute("fiscalizacaoPDF", Order:=28, Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, IsNullable:=true)>  _
        Public Property fiscalizacaoPDF() As fiscalizacaoPdfED()
            Get
                Return Me.fiscalizacaoPDFField
            End Get
            Set
                ' The fiscalizacaoPdfED items are written as repeated fiscalizacaoPDF elements,
                ' with nil kept for Nothing entries.
                Me.fiscalizacaoPDFField = value
                Me.RaisePropertyChanged("fiscalizacaoPDF")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute("gruposFiscalizados", Order:=29, Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, IsNullable:=true)>  _
        Public Property gruposFiscalizados() As grupoFiscalizadoED()
            Get
                Return Me.gruposFiscalizadosField
            End Get
            Set
                Me.gruposFiscalizadosField = value
                Me.RaisePropertyChanged("gruposFiscalizados")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute("historicoFiscalizacao", Order:=30, Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, IsNullable:=true)>  _
        Public Property historicoFiscalizacao() As historicoFiscalizacaoED()
            Get
                Return Me.historicoFiscalizacaoField
            End Get
            Set
                Me.historicoFiscalizacaoField = value
                Me.RaisePropertyChanged("historicoFiscalizacao")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Order:=31, Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public Property indNaoValidaCredenAtivo() As Boolean
            Get
                Return Me.indNaoValidaCredenAtivoField
            End Get
            Set
                ' Stores the Boolean. The value is sent only if indNaoValidaCredenAtivoSpecified
                ' is also True.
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
        <System.Xml.Serialization.XmlElementAttribute(Order:=32, Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public Property indProfisDesvinc() As String
            Get
                Return Me.indProfisDesvincField
            End Get
            Set
                ' String indicator with no Specified pair. Assigning Nothing is the way to leave
                ' it out.
                Me.indProfisDesvincField = value
                Me.RaisePropertyChanged("indProfisDesvinc")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Order:=33, Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public Property indProfisVinc() As String
            Get
                Return Me.indProfisVincField
            End Get
            Set
                Me.indProfisVincField = value
                Me.RaisePropertyChanged("indProfisVinc")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Order:=34, Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public Property indVeicDesvinc() As String
            Get
                Return Me.indVeicDesvincField
            End Get
            Set
                Me.indVeicDesvincField = value
                Me.RaisePropertyChanged("indVeicDesvinc")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Order:=35, Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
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
        <System.Xml.Serialization.XmlElementAttribute("listaFiscEncerradasEncam", Order:=36, Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, IsNullable:=true)>  _
        Public Property listaFiscEncerradasEncam() As fiscEncerradaEncam()
            Get
                Return Me.listaFiscEncerradasEncamField
            End Get
            Set
                ' Replaces the whole array and raises one notification, however many items change.
                Me.listaFiscEncerradasEncamField = value
                Me.RaisePropertyChanged("listaFiscEncerradasEncam")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Order:=37, Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public Property msgConfirmaAberturaNP() As String
            Get
                Return Me.msgConfirmaAberturaNPField
            End Get
            Set
                Me.msgConfirmaAberturaNPField = value
                Me.RaisePropertyChanged("msgConfirmaAberturaNP")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Order:=38, Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public Property nroIntEquipe() As Integer
            Get
                Return Me.nroIntEquipeField
            End Get
            Set
                ' Stores nroIntEquipe. nroIntEquipeSpecified must be True for it to be written.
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
                Me.nroIntEquipeFieldSpecified = value
                Me.RaisePropertyChanged("nroIntEquipeSpecified")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Order:=39, Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public Property nroIntFiscalAuxiliar() As Integer
            Get
                Return Me.nroIntFiscalAuxiliarField
            End Get
            Set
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
        <System.Xml.Serialization.XmlElementAttribute(Order:=40, Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public Property nroIntFiscalizacao() As Integer
            Get
                Return Me.nroIntFiscalizacaoField
            End Get
            Set
                ' Stores nroIntFiscalizacao. Like every setter here, it notifies even when the
                ' same number is assigned again.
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
                Me.nroIntFiscalizacaoFieldSpecified = value
                Me.RaisePropertyChanged("nroIntFiscalizacaoSpecified")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Order:=41, Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public Property nroIntRegiao() As Integer
            Get
                Return Me.nroIntRegiaoField
            End Get
            Set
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
        <System.Xml.Serialization.XmlElementAttribute(Order:=42, Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public Property nroIntTipoDenuncia() As Integer
            Get
                Return Me.nroIntTipoDenunciaField
            End Get
            Set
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
        <System.Xml.Serialization.XmlElementAttribute(Order:=43, Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public Property possuiDestinoInfrPendApontSimult() As Boolean
            Get
                Return Me.possuiDestinoInfrPendApontSimultField
            End Get
            Set
                ' Boolean value with a separate presence flag, as for indNaoValidaCredenAtivo.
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
        <System.Xml.Serialization.XmlElementAttribute(Order:=44, Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public Property profRespPresente() As String
            Get
                Return Me.profRespPresenteField
            End Get
            Set
                Me.profRespPresenteField = value
                Me.RaisePropertyChanged("profRespPresente")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Order:=45, Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public Property regional() As Short
            Get
                Return Me.regionalField
            End Get
            Set
                ' Short store for regional. It notifies under the name "regional".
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
        <System.Xml.Serialization.XmlElementAttribute(Order:=46, Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public Property seqCodFisc() As Integer
            Get
                Return Me.seqCodFiscField
            End Get
            Set
                ' Stores seqCodFisc. It is written only with seqCodFiscSpecified True.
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
        <System.Xml.Serialization.XmlElementAttribute(Order:=47, Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public Property tpCredenKgid213() As Short
            Get
                Return Me.tpCredenKgid213Field
            End Get
            Set
                ' Stores tpCredenKgid213 unchanged. The notification name must match the property
                ' name exactly for bound listeners.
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
        <System.Xml.Serialization.XmlElementAttribute(Order:=48, Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public Property tpProfisKgid206() As Short
            Get
                Return Me.tpProfisKgid206Field
            End Get
            Set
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
        <System.Xml.Serialization.XmlElementAttribute(Order:=49, Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public Property trimestre() As SByte
            Get
                Return Me.trimestreField
            End Get
            Set
                ' Accepts any SByte, including negatives. This class does not restrict trimestre
                ' to a smaller range.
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
                Me.trimestreFieldSpecified = value
                Me.RaisePropertyChanged("trimestreSpecified")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Order:=50, Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public Property ufDocIdentKgid205() As String
            Get
                Return Me.ufDocIdentKgid205Field
            End Get
            Set
                ' Stores the text. Nothing omits ufDocIdentKgid205 from the next write.
                Me.ufDocIdentKgid205Field = value
                Me.RaisePropertyChanged("ufDocIdentKgid205")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Order:=51, Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public Property ultimaDataEncerrFiscOrigem() As Date
            Get
                Return Me.ultimaDataEncerrFiscOrigemField
            End Get
            Set
                ' Last value in element order. Its Specified flag still controls whether it
                ' appears.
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
                ' Presence flag for the final element. It is set by XmlSerializer on read and by
                ' callers on write.
                Me.ultimaDataEncerrFiscOrigemFieldSpecified = value
                Me.RaisePropertyChanged("ultimaDataEncerrFiscOrigemSpecified")
            End Set
        End Property
        
        ''' <summary>
        ''' Raised only from RaisePropertyChanged. Handlers run synchronously on the thread doing
        ''' the write, including during XmlSerializer reads.
        ''' </summary>
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        ''' <summary>
        ''' Single notification path for every property. The name passed is the literal property
        ''' name, so renaming a property without updating its string breaks listeners that filter by
        ''' name. Being Protected, derived classes can raise it too.
        ''' </summary>
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            ' RaiseEvent does nothing when no handler is attached, so no null check is needed. A
            ' new PropertyChangedEventArgs is created on each call.
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
End Namespace
