' Defines the XML shapes for talking to a SOAP service through WCF: one large record type, one
' two-argument payload type, and four wrapped message contracts for the
' listaCredenciadosAFiscalizar and consultaSimples operations. A caller fills a request object's
' arg0, and arg1 where present. WCF writes the request inside the wrapper element named by its
' MessageContractAttribute, and the reply is read into the matching response object's return
' member. The two data classes keep each value in a private backing field and raise
' PropertyChanged from every setter. Each of their value-type members has a Boolean Specified
' partner that decides whether its element is written at all.
Namespace CredenciadoWS
    
    ''' <summary>
    ''' Data record with 36 serialized members, Order 0 through 35. XmlSerializer writes them as
    ''' unqualified child elements in that sequence, so renumbering an Order changes the element
    ''' layout on the wire. Any new serialized member also needs an Order, because XmlSerializer
    ''' rejects a type in which only some serialized members are ordered.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.8009"),  _
     System.SerializableAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://credenciado.caf.example/")>  _
    Public Class historicoFiscalizacaoED
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' Backing store for anoCodFisc. As an Integer it starts at 0, so 0 alone cannot show
        ''' whether the element was absent or really carried 0. The companion flag below records
        ''' that difference.
        ''' </summary>
        Private anoCodFiscField As Integer
        
        ''' <summary>
        ''' XmlSerializer sets this to True when it reads an anoCodFisc element, and checks it when
        ''' writing. While it is False the element is left out, even if anoCodFiscField holds a
        ''' non-zero value.
        ''' </summary>
        Private anoCodFiscFieldSpecified As Boolean
        
        ''' <summary>
        ''' String members have no Specified partner. Nothing means the element is omitted on write,
        ''' and the field stays Nothing when the element is absent on read.
        ''' </summary>
        Private codAnoSeqField As String
        
        Private codClienteKgid200Field As String
        
        ''' <summary>
        ''' Short is 16-bit, so this field holds only -32768 to 32767. An incoming value outside
        ''' that range cannot be converted, and reading the message fails instead of wrapping the
        ''' number.
        ''' </summary>
        Private codGddTipoDestinoField As Short
        
        Private codGddTipoDestinoFieldSpecified As Boolean
        
        Private codGddTipoExpedienteField As Short
        
        Private codGddTipoExpedienteFieldSpecified As Boolean
        
        Private codGddTipoFiscalizacaoField As Short
        
        Private codGddTipoFiscalizacaoFieldSpecified As Boolean
        
        ''' <summary>
        ''' Nested sessionED object written as a child element tree at position 6. Being a reference
        ''' type it needs no Specified flag; Nothing simply leaves the element out.
        ''' </summary>
        Private dadosSessaoField As sessionED
        
        Private descricaoField As String
        
        Private descricaoAvaliacaoField As String
        
        Private descricaoCriterioField As String
        
        Private descricaoItemFiscalizadoField As String
        
        Private descricaoNomeGrupoField As String
        
        Private docIdentKgid205Field As String
        
        ''' <summary>
        ''' A Date field starts at Date.MinValue. That default is never sent unless
        ''' dthAberturaFieldSpecified is also True, so a caller setting a real value must set both.
        ''' </summary>
        Private dthAberturaField As Date
        
        Private dthAberturaFieldSpecified As Boolean
        
        Private dthEncerramentoField As Date
        
        Private dthEncerramentoFieldSpecified As Boolean
        
        Private dthLimitePendenciaField As Date
        
        Private dthLimitePendenciaFieldSpecified As Boolean
        
        Private formRenachKgid161CfcField As String
        
        ''' <summary>
        ''' Holds whatever array reference the setter was given; VB array assignment never copies.
        ''' Each entry is written as its own historicoAvaliacaoED sibling element, with no enclosing
        ''' list element.
        ''' </summary>
        Private historicoAvaliacaoEDField() As historicoAvaliacaoED
        
        ''' <summary>
        ''' Because this Boolean has its own Specified flag, the wire allows three states: element
        ''' absent, explicit false, and explicit true. Reading only indNaoExibirHistorico merges
        ''' "absent" and "false" into False.
        ''' </summary>
        Private indNaoExibirHistoricoField As Boolean
        
        Private indNaoExibirHistoricoFieldSpecified As Boolean
        
        ''' <summary>
        ''' Long is 64-bit, so values above Integer.MaxValue (2147483647) fit here. The same values
        ''' would overflow the Integer members of this class.
        ''' </summary>
        Private nroAutorizaKvin245FptField As Long
        
        Private nroAutorizaKvin245FptFieldSpecified As Boolean
        
        Private nroIntAvaliacaoField As Integer
        
        Private nroIntAvaliacaoFieldSpecified As Boolean
        
        ''' <summary>
        ''' nroIntCritFiscCrd, Creden, Denuncia, Fpt, Hab and Vei are six separate Integer fields,
        ''' each with its own flag. Nothing in this class limits how many of them are set at once.
        ''' </summary>
        Private nroIntCritFiscCrdField As Integer
        
        Private nroIntCritFiscCrdFieldSpecified As Boolean
        
        Private nroIntCritFiscCredenField As Integer
        
        Private nroIntCritFiscCredenFieldSpecified As Boolean
        
        Private nroIntCritFiscDenunciaField As Integer
        
        Private nroIntCritFiscDenunciaFieldSpecified As Boolean
        
        Private nroIntCritFiscFptField As Integer
        
        Private nroIntCritFiscFptFieldSpecified As Boolean
        
        Private nroIntCritFiscHabField As Integer
        
        Private nroIntCritFiscHabFieldSpecified As Boolean
        
        Private nroIntCritFiscVeiField As Integer
        
        Private nroIntCritFiscVeiFieldSpecified As Boolean
        
        Private nroIntFiscalizacaoField As Integer
        
        Private nroIntFiscalizacaoFieldSpecified As Boolean
        
        Private nroIntGrupoFiscalizadoField As Integer
        
        Private nroIntGrupoFiscalizadoFieldSpecified As Boolean
        
        Private nroIntHistoricoFiscField As Integer
        
        Private nroIntHistoricoFiscFieldSpecified As Boolean
        
        Private nroIntItemFiscalizadoField As Integer
        
        Private nroIntItemFiscalizadoFieldSpecified As Boolean
        
        Private nroProcessoFptField As Long
        
        Private nroProcessoFptFieldSpecified As Boolean
        
        Private nroProcessoKvin80CrvaField As Long
        
        Private nroProcessoKvin80CrvaFieldSpecified As Boolean
        
        Private nsuKCrd100CrdField As Long
        
        Private nsuKCrd100CrdFieldSpecified As Boolean
        
        Private seqCodFiscField As Integer
        
        Private seqCodFiscFieldSpecified As Boolean
        
        ''' <summary>
        ''' This is the last serialized member, Order 35. docIdentKgid205 sits far earlier at Order
        ''' 12, and no code here keeps the two values consistent.
        ''' </summary>
        Private ufDocIdentKgid205Field As String
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=0)>  _
        Public Property anoCodFisc() As Integer
            Get
                ' The getter returns the backing field as is and never looks at
                ' anoCodFiscSpecified. A caller must check that flag to know whether the value
                ' actually came from the message.
                Return Me.anoCodFiscField
            End Get
            Set
                ' Assigning here does not touch anoCodFiscSpecified. For example, setting
                ' anoCodFisc = 2 while the flag is still False produces no anoCodFisc element on
                ' serialization.
                Me.anoCodFiscField = value
                ' The setter does not compare the new value with the old one, so the event fires
                ' on every assignment, even when nothing changed.
                Me.RaisePropertyChanged("anoCodFisc")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property anoCodFiscSpecified() As Boolean
            Get
                ' XmlIgnore keeps this flag out of the XML itself. XmlSerializer pairs it with
                ' anoCodFisc by the Specified suffix on the member name, so renaming either one
                ' breaks the pairing.
                Return Me.anoCodFiscFieldSpecified
            End Get
            Set
                Me.anoCodFiscFieldSpecified = value
                ' Changing the flag raises its own notification under the Specified name. A
                ' listener that watches only anoCodFisc is not told when the element is switched
                ' on or off.
                Me.RaisePropertyChanged("anoCodFiscSpecified")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=1)>  _
        Public Property codAnoSeq() As String
            Get
                Return Me.codAnoSeqField
            End Get
            Set
                ' Storing Nothing is the only way to drop this element on the next write, since a
                ' String member has no flag to clear.
                Me.codAnoSeqField = value
                Me.RaisePropertyChanged("codAnoSeq")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=2)>  _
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
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=3)>  _
        Public Property codGddTipoDestino() As Short
            Get
                Return Me.codGddTipoDestinoField
            End Get
            Set
                ' The value is not range-checked here. Any Short is accepted and sent as is once
                ' codGddTipoDestinoSpecified is True.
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
                Me.codGddTipoDestinoFieldSpecified = value
                Me.RaisePropertyChanged("codGddTipoDestinoSpecified")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=4)>  _
        Public Property codGddTipoExpediente() As Short
            Get
                Return Me.codGddTipoExpedienteField
            End Get
            Set
                Me.codGddTipoExpedienteField = value
                Me.RaisePropertyChanged("codGddTipoExpediente")
            End Set
        End Property
        
        '''<remarks/>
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
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=5)>  _
        Public Property codGddTipoFiscalizacao() As Short
            Get
                Return Me.codGddTipoFiscalizacaoField
            End Get
            Set
                ' codGddTipoDestino, codGddTipoExpediente and codGddTipoFiscalizacao are three
                ' separate Short codes at Orders 3 to 5. Setting one never updates the others or
                ' their flags.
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
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=6)>  _
        Public Property dadosSessao() As sessionED
            Get
                Return Me.dadosSessaoField
            End Get
            Set
                ' Stores the given object reference. Later edits made directly on that sessionED
                ' instance will be serialized, but they raise no PropertyChanged on this object.
                Me.dadosSessaoField = value
                Me.RaisePropertyChanged("dadosSessao")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=7)>  _
        Public Property descricao() As String
            Get
                Return Me.descricaoField
            End Get
            Set
                ' The five descricao strings at Orders 7 to 11 are plain text elements.
                ' XmlSerializer escapes characters such as < and & when writing, so values can be
                ' stored here unescaped.
                Me.descricaoField = value
                Me.RaisePropertyChanged("descricao")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=8)>  _
        Public Property descricaoAvaliacao() As String
            Get
                Return Me.descricaoAvaliacaoField
            End Get
            Set
                Me.descricaoAvaliacaoField = value
                Me.RaisePropertyChanged("descricaoAvaliacao")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=9)>  _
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
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=10)>  _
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
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=11)>  _
        Public Property descricaoNomeGrupo() As String
            Get
                Return Me.descricaoNomeGrupoField
            End Get
            Set
                Me.descricaoNomeGrupoField = value
                Me.RaisePropertyChanged("descricaoNomeGrupo")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=12)>  _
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
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=13)>  _
        Public Property dthAbertura() As Date
            Get
                Return Me.dthAberturaField
            End Get
            Set
                ' XmlSerializer writes a Date as xs:dateTime text that keeps the time part. The
                ' value's Kind decides the zone marker: a Utc value ends in Z and a Local value
                ' gets an offset, so callers should set Kind on purpose.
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
                Me.dthAberturaFieldSpecified = value
                Me.RaisePropertyChanged("dthAberturaSpecified")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=14)>  _
        Public Property dthEncerramento() As Date
            Get
                Return Me.dthEncerramentoField
            End Get
            Set
                ' dthEncerramento and dthAbertura are set independently. Nothing here checks that
                ' dthEncerramento is not earlier than dthAbertura.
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
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=15)>  _
        Public Property dthLimitePendencia() As Date
            Get
                Return Me.dthLimitePendenciaField
            End Get
            Set
                ' Example: if the element was absent on read, the value stays at Date.MinValue
                ' with the flag False. A later write omits the element again, so the absence
                ' survives a round trip.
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
                Me.dthLimitePendenciaFieldSpecified = value
                Me.RaisePropertyChanged("dthLimitePendenciaSpecified")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=16)>  _
        Public Property formRenachKgid161Cfc() As String
            Get
                Return Me.formRenachKgid161CfcField
            End Get
            Set
                Me.formRenachKgid161CfcField = value
                Me.RaisePropertyChanged("formRenachKgid161Cfc")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute("historicoAvaliacaoED", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, IsNullable:=true, Order:=17)>  _
        Public Property historicoAvaliacaoED() As historicoAvaliacaoED()
            Get
                ' Returns the stored array itself, not a copy. A caller that changes its entries
                ' changes this object's data directly.
                Return Me.historicoAvaliacaoEDField
            End Get
            Set
                ' Replacing the whole array raises PropertyChanged. Assigning into an existing
                ' entry, such as historicoAvaliacaoED(0) = x, goes straight to the array and
                ' raises nothing. A Nothing entry is written as an element marked xsi:nil, because
                ' IsNullable is true.
                Me.historicoAvaliacaoEDField = value
                Me.RaisePropertyChanged("historicoAvaliacaoED")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=18)>  _
        Public Property indNaoExibirHistorico() As Boolean
            Get
                Return Me.indNaoExibirHistoricoField
            End Get
            Set
                ' Setting False while indNaoExibirHistoricoSpecified is True still writes an
                ' explicit false element. A reader can tell that apart from an absent element
                ' through the flag.
                Me.indNaoExibirHistoricoField = value
                Me.RaisePropertyChanged("indNaoExibirHistorico")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property indNaoExibirHistoricoSpecified() As Boolean
            Get
                Return Me.indNaoExibirHistoricoFieldSpecified
            End Get
            Set
                Me.indNaoExibirHistoricoFieldSpecified = value
                Me.RaisePropertyChanged("indNaoExibirHistoricoSpecified")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=19)>  _
        Public Property nroAutorizaKvin245Fpt() As Long
            Get
                Return Me.nroAutorizaKvin245FptField
            End Get
            Set
                ' Accepts any Long without checking. The element appears on the wire only after
                ' nroAutorizaKvin245FptSpecified is set to True.
                Me.nroAutorizaKvin245FptField = value
                Me.RaisePropertyChanged("nroAutorizaKvin245Fpt")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property nroAutorizaKvin245FptSpecified() As Boolean
            Get
                Return Me.nroAutorizaKvin245FptFieldSpecified
            End Get
            Set
                Me.nroAutorizaKvin245FptFieldSpecified = value
                Me.RaisePropertyChanged("nroAutorizaKvin245FptSpecified")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=20)>  _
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
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=21)>  _
        Public Property nroIntCritFiscCrd() As Integer
            Get
                Return Me.nroIntCritFiscCrdField
            End Get
            Set
                Me.nroIntCritFiscCrdField = value
                Me.RaisePropertyChanged("nroIntCritFiscCrd")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property nroIntCritFiscCrdSpecified() As Boolean
            Get
                Return Me.nroIntCritFiscCrdFieldSpecified
            End Get
            Set
                Me.nroIntCritFiscCrdFieldSpecified = value
                Me.RaisePropertyChanged("nroIntCritFiscCrdSpecified")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=22)>  _
        Public Property nroIntCritFiscCreden() As Integer
            Get
                Return Me.nroIntCritFiscCredenField
            End Get
            Set
                ' Each criterion number must be enabled through its own Specified property.
                ' Setting nroIntCritFiscCreden alone leaves its element out, just like the other
                ' five.
                Me.nroIntCritFiscCredenField = value
                Me.RaisePropertyChanged("nroIntCritFiscCreden")
            End Set
        End Property
        
        '''<remarks/>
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
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=23)>  _
        Public Property nroIntCritFiscDenuncia() As Integer
            Get
                Return Me.nroIntCritFiscDenunciaField
            End Get
            Set
                Me.nroIntCritFiscDenunciaField = value
                Me.RaisePropertyChanged("nroIntCritFiscDenuncia")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property nroIntCritFiscDenunciaSpecified() As Boolean
            Get
                Return Me.nroIntCritFiscDenunciaFieldSpecified
            End Get
            Set
                Me.nroIntCritFiscDenunciaFieldSpecified = value
                Me.RaisePropertyChanged("nroIntCritFiscDenunciaSpecified")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=24)>  _
        Public Property nroIntCritFiscFpt() As Integer
            Get
                Return Me.nroIntCritFiscFptField
            End Get
            Set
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
                Me.nroIntCritFiscFptFieldSpecified = value
                Me.RaisePropertyChanged("nroIntCritFiscFptSpecified")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=25)>  _
        Public Property nroIntCritFiscHab() As Integer
            Get
                Return Me.nroIntCritFiscHabField
            End Get
            Set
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
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=26)>  _
        Public Property nroIntCritFiscVei() As Integer
            Get
                Return Me.nroIntCritFiscVeiField
            End Get
            Set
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
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=27)>  _
        Public Property nroIntFiscalizacao() As Integer
            Get
                Return Me.nroIntFiscalizacaoField
            End Get
            Set
                ' Example: a message carrying nroIntFiscalizacao 0 reads back as 0 with
                ' nroIntFiscalizacaoSpecified True. A message without the element also reads 0,
                ' but with the flag False.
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
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=28)>  _
        Public Property nroIntGrupoFiscalizado() As Integer
            Get
                Return Me.nroIntGrupoFiscalizadoField
            End Get
            Set
                Me.nroIntGrupoFiscalizadoField = value
                Me.RaisePropertyChanged("nroIntGrupoFiscalizado")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property nroIntGrupoFiscalizadoSpecified() As Boolean
            Get
                Return Me.nroIntGrupoFiscalizadoFieldSpecified
            End Get
            Set
                Me.nroIntGrupoFiscalizadoFieldSpecified = value
                Me.RaisePropertyChanged("nroIntGrupoFiscalizadoSpecified")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=29)>  _
        Public Property nroIntHistoricoFisc() As Integer
            Get
                Return Me.nroIntHistoricoFiscField
            End Get
            Set
                ' This Integer follows the same rule as its siblings: assigning it leaves
                ' nroIntHistoricoFiscSpecified unchanged.
                Me.nroIntHistoricoFiscField = value
                Me.RaisePropertyChanged("nroIntHistoricoFisc")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property nroIntHistoricoFiscSpecified() As Boolean
            Get
                Return Me.nroIntHistoricoFiscFieldSpecified
            End Get
            Set
                Me.nroIntHistoricoFiscFieldSpecified = value
                Me.RaisePropertyChanged("nroIntHistoricoFiscSpecified")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=30)>  _
        Public Property nroIntItemFiscalizado() As Integer
            Get
                Return Me.nroIntItemFiscalizadoField
            End Get
            Set
                Me.nroIntItemFiscalizadoField = value
                Me.RaisePropertyChanged("nroIntItemFiscalizado")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property nroIntItemFiscalizadoSpecified() As Boolean
            Get
                Return Me.nroIntItemFiscalizadoFieldSpecified
            End Get
            Set
                Me.nroIntItemFiscalizadoFieldSpecified = value
                Me.RaisePropertyChanged("nroIntItemFiscalizadoSpecified")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=31)>  _
        Public Property nroProcessoFpt() As Long
            Get
                Return Me.nroProcessoFptField
            End Get
            Set
                Me.nroProcessoFptField = value
                Me.RaisePropertyChanged("nroProcessoFpt")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property nroProcessoFptSpecified() As Boolean
            Get
                Return Me.nroProcessoFptFieldSpecified
            End Get
            Set
                Me.nroProcessoFptFieldSpecified = value
                Me.RaisePropertyChanged("nroProcessoFptSpecified")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=32)>  _
        Public Property nroProcessoKvin80Crva() As Long
            Get
                Return Me.nroProcessoKvin80CrvaField
            End Get
            Set
                ' Long, like nroProcessoFpt just before it. Numbers beyond the Integer range
                ' arrive intact here.
                Me.nroProcessoKvin80CrvaField = value
                Me.RaisePropertyChanged("nroProcessoKvin80Crva")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property nroProcessoKvin80CrvaSpecified() As Boolean
            Get
                Return Me.nroProcessoKvin80CrvaFieldSpecified
            End Get
            Set
                Me.nroProcessoKvin80CrvaFieldSpecified = value
                Me.RaisePropertyChanged("nroProcessoKvin80CrvaSpecified")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=33)>  _
        Public Property nsuKCrd100Crd() As Long
            Get
                Return Me.nsuKCrd100CrdField
            End Get
            Set
                Me.nsuKCrd100CrdField = value
                Me.RaisePropertyChanged("nsuKCrd100Crd")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property nsuKCrd100CrdSpecified() As Boolean
            Get
                Return Me.nsuKCrd100CrdFieldSpecified
            End Get
            Set
                Me.nsuKCrd100CrdFieldSpecified = value
                Me.RaisePropertyChanged("nsuKCrd100CrdSpecified")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=34)>  _
        Public Property seqCodFisc() As Integer
            Get
                Return Me.seqCodFiscField
            End Get
            Set
                ' seqCodFisc and anoCodFisc (Order 0) are separate Integer elements, and codAnoSeq
                ' is a separate String. No code in this class derives any one of them from the
                ' others.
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
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=35)>  _
        Public Property ufDocIdentKgid205() As String
            Get
                Return Me.ufDocIdentKgid205Field
            End Get
            Set
                ' Last setter in the sequence. A member added after this one needs Order 36 to be
                ' written after this element.
                Me.ufDocIdentKgid205Field = value
                Me.RaisePropertyChanged("ufDocIdentKgid205")
            End Set
        End Property
        
        ''' <summary>
        ''' The INotifyPropertyChanged event that bindings or other listeners subscribe to. With no
        ''' subscriber, RaiseEvent does nothing, so the setters behave the same outside any UI.
        ''' </summary>
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        ''' <summary>
        ''' Protected, so a derived class can raise notifications too. Each setter passes a string
        ''' literal, so renaming a property without updating that string leaves listeners watching
        ''' the old name.
        ''' </summary>
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            ' Sender is this instance, and the event arguments carry only the name, not the old or
            ' new value. A listener must read the property again to see what changed.
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    
    ''' <summary>
    ''' XML type with the same members as listaCredenciadosAFiscalizarRequest: a credenciadoED as
    ''' arg0, then a fiscalizacaoED as arg1. It follows the same store-then-notify pattern, but with
    ''' only reference-type members it needs no Specified flags.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.8009"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://credenciado.caf.example/")>  _
    Public Class listaCredenciadosAFiscalizar
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' Nothing leaves arg0 out of the output entirely.
        ''' </summary>
        Private arg0Field As credenciadoED
        
        Private arg1Field As fiscalizacaoED
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=0)>  _
        Public Property arg0() As credenciadoED
            Get
                Return Me.arg0Field
            End Get
            Set
                ' Storing a new reference raises PropertyChanged. Edits made inside the existing
                ' credenciadoED do not.
                Me.arg0Field = value
                Me.RaisePropertyChanged("arg0")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=1)>  _
        Public Property arg1() As fiscalizacaoED
            Get
                Return Me.arg1Field
            End Get
            Set
                ' Same behaviour for arg1: the reference is stored as given, and Nothing leaves
                ' the element out.
                Me.arg1Field = value
                Me.RaisePropertyChanged("arg1")
            End Set
        End Property
        
        ''' <summary>
        ''' Each data class declares its own event. Subscribing on one instance observes only that
        ''' instance's setters.
        ''' </summary>
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    
    ''' <summary>
    ''' WCF message contract whose body is wrapped in a listaCredenciadosAFiscalizar element in the
    ''' service namespace, with arg0 and arg1 as its children. Unlike the data classes above, its
    ''' members are public fields, and changing them raises no notification.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="listaCredenciadosAFiscalizar", WrapperNamespace:="http://credenciado.caf.example/", IsWrapped:=true)>  _
    Public Class listaCredenciadosAFiscalizarRequest
        
        ''' <summary>
        ''' MessageBodyMember Order, not field declaration order, places arg0 first inside the
        ''' wrapper. The XmlElement attributes take effect when the message is formatted by
        ''' XmlSerializer.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://credenciado.caf.example/", Order:=0),  _
         System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public arg0 As credenciadoED
        
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://credenciado.caf.example/", Order:=1),  _
         System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public arg1 As fiscalizacaoED
        
        ''' <summary>
        ''' Leaves both arguments Nothing, so unless they are assigned the wrapper element is sent
        ''' with no children.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Fills both body parts in one step. The parameters have the same names as the fields,
        ''' which is why the left-hand sides use Me.
        ''' </summary>
        Public Sub New(ByVal arg0 As credenciadoED, ByVal arg1 As fiscalizacaoED)
            MyBase.New
            Me.arg0 = arg0
            Me.arg1 = arg1
        End Sub
    End Class
    
    ''' <summary>
    ''' Reply contract read from a listaCredenciadosAFiscalizarResponse wrapper element in the
    ''' service namespace.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="listaCredenciadosAFiscalizarResponse", WrapperNamespace:="http://credenciado.caf.example/", IsWrapped:=true)>  _
    Public Class listaCredenciadosAFiscalizarResponse
        
        ''' <summary>
        ''' An array with XmlElement("return") makes each credenciadoED its own return element
        ''' directly under the wrapper, with no list container. For example, three sibling return
        ''' elements fill a three-entry array. The brackets are needed because Return is a VB
        ''' keyword.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://credenciado.caf.example/", Order:=0),  _
         System.Xml.Serialization.XmlElementAttribute("return", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public [return]() As credenciadoED
        
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' The array reference passed in is stored as is; VB array assignment does not copy it.
        ''' </summary>
        Public Sub New(ByVal [return]() As credenciadoED)
            MyBase.New
            ' No brackets are needed after Me., because VB treats a keyword after the dot as a
            ' member name.
            Me.return = [return]
        End Sub
    End Class
    
    ''' <summary>
    ''' Single-argument request wrapped in a consultaSimples element. arg0 is its only body part, at
    ''' Order 0.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="consultaSimples", WrapperNamespace:="http://credenciado.caf.example/", IsWrapped:=true)>  _
    Public Class consultaSimplesRequest
        
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://credenciado.caf.example/", Order:=0),  _
         System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public arg0 As credenciadoED
        
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Sets the only body part. Passing Nothing sends an empty consultaSimples wrapper.
        ''' </summary>
        Public Sub New(ByVal arg0 As credenciadoED)
            MyBase.New
            Me.arg0 = arg0
        End Sub
    End Class
    
    ''' <summary>
    ''' WrapperName sets the wrapper element read here to consultaSimplesResponse, so the class
    ''' name's trailing 1 has no effect on the wire.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="consultaSimplesResponse", WrapperNamespace:="http://credenciado.caf.example/", IsWrapped:=true)>  _
    Public Class consultaSimplesResponse1
        
        ''' <summary>
        ''' Unlike the listaCredenciadosAFiscalizar reply, return here is a single credenciadoED
        ''' rather than an array.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://credenciado.caf.example/", Order:=0),  _
         System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public [return] As credenciadoED
        
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Builds the reply with its one body part already set. The brackets on the parameter are
        ''' needed for the same keyword reason as on the field.
        ''' </summary>
        Public Sub New(ByVal [return] As credenciadoED)
            MyBase.New
            Me.return = [return]
        End Sub
    End Class
End Namespace
