' Defines three XML-serializable data classes that XmlSerializer converts to and from elements of
' one XML type namespace. historicoFiscalizacaoED is a flat record of thirty-six ordered elements,
' and it nests one sessionED and any number of historicoAvaliacaoED items. fiscEncerradaEncam
' pairs one fiscalizacaoED with a list of encaminhamentoED items, and
' incluiFiscalizacaoCoordenador wraps one fiscalizacaoED under the element name arg0. The classes
' share no state: each instance keeps its values in private fields, and every setter stores the
' new value first and then raises PropertyChanged with the property's name. For value-typed
' elements a caller must set both the value and its Specified flag before serializing, or the
' element is left out.
Imports System.ComponentModel
Imports System.Xml.Serialization

Namespace FiscalizacaoWS
    
    ''' <summary>
    ''' The XmlType namespace applies to the type itself. Every member below uses Form Unqualified,
    ''' so its child elements are written without a namespace prefix. Serializable allows runtime
    ''' serialization of the private fields, and DebuggerStepThrough makes the debugger step over
    ''' these trivial members. DesignerCategory code keeps designers from treating the class as a
    ''' component. Implementing INotifyPropertyChanged lets bound controls or other listeners
    ''' refresh whenever any property is assigned.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.4260"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://fiscalizacao.caf.teltalix.com/")>  _
    Public Class historicoFiscalizacaoED
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' Backing store for anoCodFisc. An Integer can never be Nothing, so it starts at 0, and a
        ''' 0 here cannot be told apart from a value that was never received unless the companion
        ''' flag is checked.
        ''' </summary>
        Private anoCodFiscField As Integer
        
        ''' <summary>
        ''' XmlSerializer reads this flag through anoCodFiscSpecified. When it is False, the
        ''' anoCodFisc element is omitted on output, and when an incoming document contains the
        ''' element, the serializer sets it to True. Every value-typed field in this class is paired
        ''' with such a flag. Reference-typed fields have none, because Nothing already means
        ''' absent.
        ''' </summary>
        Private anoCodFiscFieldSpecified As Boolean
        
        ''' <summary>
        ''' String fields have no Specified partner, so leaving this field Nothing suppresses the
        ''' codAnoSeq element entirely.
        ''' </summary>
        Private codAnoSeqField As String
        
        Private codClienteKgid200Field As String
        
        Private codGddTipoDestinoField As Short
        
        Private codGddTipoDestinoFieldSpecified As Boolean
        
        Private codGddTipoExpedienteField As Short
        
        Private codGddTipoExpedienteFieldSpecified As Boolean
        
        Private codGddTipoFiscalizacaoField As Short
        
        Private codGddTipoFiscalizacaoFieldSpecified As Boolean
        
        ''' <summary>
        ''' Nested object serialized as a child element whose content follows sessionED's own
        ''' mapping. When it is Nothing, the dadosSessao element is omitted.
        ''' </summary>
        Private dadosSessaoField As sessionED
        
        Private descricaoField As String
        
        Private descricaoAvaliacaoField As String
        
        Private descricaoCriterioField As String
        
        Private descricaoItemFiscalizadoField As String
        
        Private descricaoNomeGrupoField As String
        
        Private docIdentKgid205Field As String
        
        ''' <summary>
        ''' DateTime fields default to DateTime.MinValue, so the matching Specified flag is the only
        ''' reliable sign of whether the date came in the document.
        ''' </summary>
        Private dthAberturaField As System.DateTime
        
        Private dthAberturaFieldSpecified As Boolean
        
        Private dthEncerramentoField As System.DateTime
        
        Private dthEncerramentoFieldSpecified As Boolean
        
        Private dthLimitePendenciaField As System.DateTime
        
        Private dthLimitePendenciaFieldSpecified As Boolean
        
        Private formRenachKgid161CfcField As String
        
        ''' <summary>
        ''' Holds the repeated historicoAvaliacaoED children. Both Nothing and an array with no
        ''' items produce no elements on output.
        ''' </summary>
        Private historicoAvaliacaoEDField() As historicoAvaliacaoED
        
        ''' <summary>
        ''' Boolean defaults to False, so only indNaoExibirHistoricoSpecified tells an explicit
        ''' false apart from an absent element.
        ''' </summary>
        Private indNaoExibirHistoricoField As Boolean
        
        Private indNaoExibirHistoricoFieldSpecified As Boolean
        
        ''' <summary>
        ''' Long fields map to xs:long, and the record mixes Integer, Long and Short types. The text
        ''' in an incoming element must fit its declared type, or Deserialize fails with an
        ''' InvalidOperationException.
        ''' </summary>
        Private nroAutorizaKvin245FptField As Long
        
        Private nroAutorizaKvin245FptFieldSpecified As Boolean
        
        Private nroIntAvaliacaoField As Integer
        
        Private nroIntAvaliacaoFieldSpecified As Boolean
        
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
        ''' Last field. Unlike the neighbouring numeric fields it is a String, so it has no
        ''' Specified flag.
        ''' </summary>
        Private ufDocIdentKgid205Field As String
        
        ''' <summary>
        ''' Order fixes the element's position in the written sequence: this one is first, and the
        ''' class runs from 0 through 35. Once any member carries Order, XmlSerializer requires
        ''' every serialized member to have one. A new property added here therefore needs an Order
        ''' value too, or the serializer throws when it builds its mapping.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=0)>  _
        Public Property anoCodFisc() As Integer
            Get
                Return Me.anoCodFiscField
            End Get
            Set
                ' The field is assigned before the notification, so any PropertyChanged handler
                ' reading anoCodFisc sees the new value. The setter does not touch
                ' anoCodFiscSpecified, so callers must set that flag separately.
                Me.anoCodFiscField = value
                ' Listeners such as data bindings match on this name string, so it must equal the
                ' property name exactly. Renaming the property without changing this literal
                ' silently stops their updates.
                Me.RaisePropertyChanged("anoCodFisc")
            End Set
        End Property
        
        ''' <summary>
        ''' XmlIgnore keeps the flag from being written as an element of its own. XmlSerializer
        ''' still finds it by the Specified naming convention and uses it to decide whether
        ''' anoCodFisc is emitted.
        ''' </summary>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property anoCodFiscSpecified() As Boolean
            Get
                Return Me.anoCodFiscFieldSpecified
            End Get
            Set
                ' Example: with anoCodFisc = 5 and this flag left False, no anoCodFisc element is
                ' written. Setting the flag to True writes <anoCodFisc>5</anoCodFisc> ahead of
                ' codAnoSeq.
                Me.anoCodFiscFieldSpecified = value
                Me.RaisePropertyChanged("anoCodFiscSpecified")
            End Set
        End Property
        
        ''' <summary>
        ''' At Order 1, codAnoSeq is written right after anoCodFisc when that element is specified,
        ''' and first otherwise.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=1)>  _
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
        ''' codClienteKgid200 is kept as text, so leading zeros or non-digit characters arrive
        ''' unchanged. Nothing here parses or checks its format.
        ''' </summary>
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
        
        ''' <summary>
        ''' Short maps to xs:short, so an incoming value must lie between -32768 and 32767. The same
        ''' range applies to the other two codGdd properties.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=3)>  _
        Public Property codGddTipoDestino() As Short
            Get
                Return Me.codGddTipoDestinoField
            End Get
            Set
                Me.codGddTipoDestinoField = value
                Me.RaisePropertyChanged("codGddTipoDestino")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property codGddTipoDestinoSpecified() As Boolean
            Get
                Return Me.codGddTipoDestinoFieldSpecified
            End Get
            Set
                ' Each flag raises its own PropertyChanged notification, separate from the
                ' value's. A listener watching only codGddTipoDestino is not told when just the
                ' element's presence changes.
                Me.codGddTipoDestinoFieldSpecified = value
                Me.RaisePropertyChanged("codGddTipoDestinoSpecified")
            End Set
        End Property
        
        ''' <summary>
        ''' An out-of-range number in this element makes Deserialize throw rather than truncate the
        ''' value.
        ''' </summary>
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
        
        ''' <summary>
        ''' Each Short element is emitted or skipped on its own flag alone. Setting one codGdd flag
        ''' does not affect the other two.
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
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=5)>  _
        Public Property codGddTipoFiscalizacao() As Short
            Get
                Return Me.codGddTipoFiscalizacaoField
            End Get
            Set
                Me.codGddTipoFiscalizacaoField = value
                Me.RaisePropertyChanged("codGddTipoFiscalizacao")
            End Set
        End Property
        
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
        
        ''' <summary>
        ''' Replacing dadosSessao raises a notification here. Changes made inside the current
        ''' sessionED instance raise none on this object, because it does not subscribe to anything
        ''' on the nested value.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=6)>  _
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
        ''' The five descriptive String elements, descricao through descricaoNomeGrupo (Order 7 to
        ''' 11), are carried as they are. The setters apply no trimming, length check or null check.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=7)>  _
        Public Property descricao() As String
            Get
                Return Me.descricaoField
            End Get
            Set
                Me.descricaoField = value
                Me.RaisePropertyChanged("descricao")
            End Set
        End Property
        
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
        
        ''' <summary>
        ''' docIdentKgid205 and ufDocIdentKgid205 are at Order 12 and 35. They are not adjacent in
        ''' the XML, and nothing here checks that one is present when the other is.
        ''' </summary>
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
        
        ''' <summary>
        ''' DateTime is written as xs:dateTime, and the offset in the text follows the value's Kind.
        ''' A Local value carries the machine's offset, a Utc value ends in Z, and an Unspecified
        ''' value has no offset.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=13)>  _
        Public Property dthAbertura() As Date
            Get
                Return Me.dthAberturaField
            End Get
            Set
                Me.dthAberturaField = value
                Me.RaisePropertyChanged("dthAbertura")
            End Set
        End Property
        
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
        
        ''' <summary>
        ''' Nothing here ties dthEncerramento to dthAbertura. An end earlier than the start, or one
        ''' specified without the other, is stored and serialized unchanged.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=14)>  _
        Public Property dthEncerramento() As Date
            Get
                Return Me.dthEncerramentoField
            End Get
            Set
                Me.dthEncerramentoField = value
                Me.RaisePropertyChanged("dthEncerramento")
            End Set
        End Property
        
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
        
        ''' <summary>
        ''' dthLimitePendencia is likewise independent of the other two dates. The class does not
        ''' check it against either of them.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=15)>  _
        Public Property dthLimitePendencia() As Date
            Get
                Return Me.dthLimitePendenciaField
            End Get
            Set
                Me.dthLimitePendenciaField = value
                Me.RaisePropertyChanged("dthLimitePendencia")
            End Set
        End Property
        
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
        
        ''' <summary>
        ''' At Order 16, formRenachKgid161Cfc is the last element before the run of repeated
        ''' historicoAvaliacaoED items.
        ''' </summary>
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
        
        ''' <summary>
        ''' XmlElement on an array, rather than XmlArray, writes each item as a sibling
        ''' historicoAvaliacaoED element directly inside this record, with no wrapper element. With
        ''' IsNullable True, a Nothing entry in the array is written as an element marked xsi:nil
        ''' instead of being dropped, so item positions survive a round trip.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute("historicoAvaliacaoED", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, IsNullable:=true, Order:=17)>  _
        Public Property historicoAvaliacaoED() As historicoAvaliacaoED()
            Get
                Return Me.historicoAvaliacaoEDField
            End Get
            Set
                ' Assigning the array raises PropertyChanged once. Writing into a slot of the
                ' existing array raises nothing, because only the assignment of the whole
                ' reference passes through this setter.
                Me.historicoAvaliacaoEDField = value
                Me.RaisePropertyChanged("historicoAvaliacaoED")
            End Set
        End Property
        
        ''' <summary>
        ''' Boolean is written as true or false. When reading, the XML Schema boolean type also
        ''' accepts 1 and 0.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=18)>  _
        Public Property indNaoExibirHistorico() As Boolean
            Get
                Return Me.indNaoExibirHistoricoField
            End Get
            Set
                Me.indNaoExibirHistoricoField = value
                Me.RaisePropertyChanged("indNaoExibirHistorico")
            End Set
        End Property
        
        ''' <summary>
        ''' Example: with indNaoExibirHistorico = True and this flag False, nothing is sent, and a
        ''' reader using this class gets the default False. Only with the flag True does
        ''' &lt;indNaoExibirHistorico&gt;true&lt;/indNaoExibirHistorico&gt; appear.
        ''' </summary>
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
        
        ''' <summary>
        ''' Order 19 begins a run of numeric identifiers, each paired with a Specified flag. The run
        ''' ends with seqCodFisc at Order 34.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=19)>  _
        Public Property nroAutorizaKvin245Fpt() As Long
            Get
                Return Me.nroAutorizaKvin245FptField
            End Get
            Set
                Me.nroAutorizaKvin245FptField = value
                Me.RaisePropertyChanged("nroAutorizaKvin245Fpt")
            End Set
        End Property
        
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
        
        ''' <summary>
        ''' The six nroIntCritFisc properties (Order 21 to 26) are independent fields. The class
        ''' does not require exactly one of them, so any combination may be set and serialized,
        ''' including none.
        ''' </summary>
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
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=22)>  _
        Public Property nroIntCritFiscCreden() As Integer
            Get
                Return Me.nroIntCritFiscCredenField
            End Get
            Set
                Me.nroIntCritFiscCredenField = value
                Me.RaisePropertyChanged("nroIntCritFiscCreden")
            End Set
        End Property
        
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
        
        ''' <summary>
        ''' nroIntFiscalizacao, nroIntGrupoFiscalizado, nroIntHistoricoFisc and
        ''' nroIntItemFiscalizado are also separate Integers. The class keeps no cross-check between
        ''' them and the nested historicoAvaliacaoED items.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=27)>  _
        Public Property nroIntFiscalizacao() As Integer
            Get
                Return Me.nroIntFiscalizacaoField
            End Get
            Set
                Me.nroIntFiscalizacaoField = value
                Me.RaisePropertyChanged("nroIntFiscalizacao")
            End Set
        End Property
        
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
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=29)>  _
        Public Property nroIntHistoricoFisc() As Integer
            Get
                Return Me.nroIntHistoricoFiscField
            End Get
            Set
                Me.nroIntHistoricoFiscField = value
                Me.RaisePropertyChanged("nroIntHistoricoFisc")
            End Set
        End Property
        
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
        
        ''' <summary>
        ''' nroProcessoFpt, nroProcessoKvin80Crva and nsuKCrd100Crd are Long. They accept values
        ''' beyond the Integer limit of 2147483647, up to 9223372036854775807.
        ''' </summary>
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
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=32)>  _
        Public Property nroProcessoKvin80Crva() As Long
            Get
                Return Me.nroProcessoKvin80CrvaField
            End Get
            Set
                Me.nroProcessoKvin80CrvaField = value
                Me.RaisePropertyChanged("nroProcessoKvin80Crva")
            End Set
        End Property
        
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
        
        ''' <summary>
        ''' When reading, a True flag only shows that the element appeared. The value beside it may
        ''' still be 0 if the document sent 0.
        ''' </summary>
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
        
        ''' <summary>
        ''' Example: seqCodFisc = 7 with seqCodFiscSpecified True produces
        ''' &lt;seqCodFisc&gt;7&lt;/seqCodFisc&gt; just before ufDocIdentKgid205. With the flag
        ''' False, that element is skipped and ufDocIdentKgid205 follows the previous specified
        ''' element directly.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=34)>  _
        Public Property seqCodFisc() As Integer
            Get
                Return Me.seqCodFiscField
            End Get
            Set
                Me.seqCodFiscField = value
                Me.RaisePropertyChanged("seqCodFisc")
            End Set
        End Property
        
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
        
        ''' <summary>
        ''' This has the highest Order in the class, so whenever it is not Nothing it is the last
        ''' element written.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=35)>  _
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
        ''' Listeners attach here. When no handler is attached, RaiseEvent does nothing and raises
        ''' no error.
        ''' </summary>
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        ''' <summary>
        ''' All notifications in this class go through this helper. Protected access lets a derived
        ''' class raise them for its own properties. It performs no equality test, so assigning the
        ''' same value again still notifies.
        ''' </summary>
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            ' Handlers run synchronously on the thread that called the setter. An exception thrown
            ' by a handler propagates out of the property assignment after the field has already
            ' changed.
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    
    ''' <summary>
    ''' fiscEncerradaEncam carries one fiscalizacaoED together with a list of encaminhamentoED
    ''' items. It uses the same attribute set as the record above, so its elements are also
    ''' unqualified within the same type namespace.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.4260"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://fiscalizacao.caf.teltalix.com/")>  _
    Public Class fiscEncerradaEncam
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' Arrays have fixed length, so adding an item means building a new array and assigning it.
        ''' That assignment is also what raises the notification.
        ''' </summary>
        Private encaminhamentosField() As encaminhamentoED
        
        Private fiscalizacaoEDField As fiscalizacaoED
        
        ''' <summary>
        ''' Each item is written as a repeated sibling element named encaminhamentos, not
        ''' encaminhamentoED, and all of them come before fiscalizacaoED. Because IsNullable is
        ''' True, a Nothing entry is written with xsi:nil.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute("encaminhamentos", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, IsNullable:=true, Order:=0)>  _
        Public Property encaminhamentos() As encaminhamentoED()
            Get
                Return Me.encaminhamentosField
            End Get
            Set
                Me.encaminhamentosField = value
                Me.RaisePropertyChanged("encaminhamentos")
            End Set
        End Property
        
        ''' <summary>
        ''' Order 1 puts this element after every encaminhamentos item. When it is Nothing the
        ''' element is omitted, because IsNullable is not set on this member.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=1)>  _
        Public Property fiscalizacaoED() As fiscalizacaoED
            Get
                Return Me.fiscalizacaoEDField
            End Get
            Set
                Me.fiscalizacaoEDField = value
                Me.RaisePropertyChanged("fiscalizacaoED")
            End Set
        End Property
        
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        ''' <summary>
        ''' This helper is separate from the one in historicoFiscalizacaoED. Each instance raises
        ''' its own event, so a listener must subscribe to each instance it wants to follow.
        ''' </summary>
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    
    ''' <summary>
    ''' incluiFiscalizacaoCoordenador holds a single fiscalizacaoED and nothing else. Its XML form
    ''' is one child element inside the type's own element.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.4260"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://fiscalizacao.caf.teltalix.com/")>  _
    Public Class incluiFiscalizacaoCoordenador
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' Reference-typed, so no Specified flag is needed: leaving it Nothing omits the arg0
        ''' element.
        ''' </summary>
        Private arg0Field As fiscalizacaoED
        
        ''' <summary>
        ''' No element name is given in this XmlElement attribute, so the property name itself
        ''' becomes the element name. Renaming the property would change the XML from arg0 to the
        ''' new name.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=0)>  _
        Public Property arg0() As fiscalizacaoED
            Get
                Return Me.arg0Field
            End Get
            Set
                ' Replacing arg0 raises PropertyChanged. Edits made inside the assigned
                ' fiscalizacaoED are not observed by this wrapper.
                Me.arg0Field = value
                Me.RaisePropertyChanged("arg0")
            End Set
        End Property
        
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    
End Namespace
