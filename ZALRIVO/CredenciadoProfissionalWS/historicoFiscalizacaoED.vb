' Declares three XML-serializable data classes in the namespace named by their XmlType attributes:
' a record of 36 ordered child elements, a holder of two ordered arguments, and a holder of a
' single element named return. Each class keeps every value in a private backing field behind a
' public property. Each setter stores the value and then calls RaisePropertyChanged with that
' property's name, so bound listeners learn of every assignment. On write, XmlSerializer emits the
' properties in their Order sequence. For value-typed members, the serializer reads the paired
' Specified flags to decide whether an element appears at all. No member validates, converts or
' derives data.
Imports System.ComponentModel
Imports System.Xml.Serialization

Namespace CredenciadoProfissionalWS
    
    ''' <summary>
    ''' Flat record of 36 child elements numbered Order 0 to 35. Twenty-four of them are value-typed
    ''' (Short, Integer, Long, Date, Boolean) and each has a companion Specified flag. The other
    ''' twelve are strings, one sessionED and one array of historicoAvaliacaoED, and have no flag.
    ''' XmlType puts the type in the service namespace, while Unqualified writes each child name
    ''' without it. Because Order is used, XmlSerializer requires it on every serialized member, so
    ''' a new property needs its own Order value or the serializer rejects the type.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.8009"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://credenciadoprofissional.caf.teltalix.com/")>  _
    Public Class historicoFiscalizacaoED
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' Like every value-typed field here, this starts at its type's default: 0 for numbers,
        ''' False for Boolean, DateTime.MinValue for Date. An untouched field and a real zero
        ''' therefore look alike, and only the matching Specified field tells them apart.
        ''' </summary>
        Private anoCodFiscField As Integer
        
        ''' <summary>
        ''' The value setters never touch these flags. After anoCodFisc = 15, the element is still
        ''' omitted until anoCodFiscSpecified = True is also assigned. When reading XML, the
        ''' serializer sets the flag True only if the element was present.
        ''' </summary>
        Private anoCodFiscFieldSpecified As Boolean
        
        ''' <summary>
        ''' Reference-typed fields have no Specified partner. XmlSerializer leaves the element out
        ''' when the value is Nothing, but an empty string is still written as an empty element, so
        ''' Nothing and "" differ on the wire.
        ''' </summary>
        Private codAnoSeqField As String
        
        Private codClienteKgid200Field As String
        
        ''' <summary>
        ''' The three codGdd fields are Short, limited to -32768 through 32767. An incoming element
        ''' holding 40000 cannot be read into them, and deserialization fails instead of truncating.
        ''' </summary>
        Private codGddTipoDestinoField As Short
        
        Private codGddTipoDestinoFieldSpecified As Boolean
        
        Private codGddTipoExpedienteField As Short
        
        Private codGddTipoExpedienteFieldSpecified As Boolean
        
        Private codGddTipoFiscalizacaoField As Short
        
        Private codGddTipoFiscalizacaoFieldSpecified As Boolean
        
        ''' <summary>
        ''' A nested sessionED object written as a child element with its own members inside;
        ''' Nothing leaves the whole element out.
        ''' </summary>
        Private dadosSessaoField As sessionED
        
        Private descricaoField As String
        
        Private descricaoAvaliacaoField As String
        
        Private descricaoCriterioField As String
        
        Private descricaoItemFiscalizadoField As String
        
        Private descricaoNomeGrupoField As String
        
        Private docIdentKgid205Field As String
        
        ''' <summary>
        ''' The three Date fields each carry a flag so that DateTime.MinValue, the unset default, is
        ''' not sent as if it were a real timestamp while the flag is False.
        ''' </summary>
        Private dthAberturaField As Date
        
        Private dthAberturaFieldSpecified As Boolean
        
        Private dthEncerramentoField As Date
        
        Private dthEncerramentoFieldSpecified As Boolean
        
        Private dthLimitePendenciaField As Date
        
        Private dthLimitePendenciaFieldSpecified As Boolean
        
        Private formRenachKgid161CfcField As String
        
        ''' <summary>
        ''' Both Nothing and a zero-length array write no historicoAvaliacaoED elements, so the two
        ''' states are indistinguishable in the XML.
        ''' </summary>
        Private historicoAvaliacaoEDField() As historicoAvaliacaoED
        
        ''' <summary>
        ''' False is both the default and a meaningful value here, so only
        ''' indNaoExibirHistoricoFieldSpecified decides whether a False is transmitted or left out.
        ''' </summary>
        Private indNaoExibirHistoricoField As Boolean
        
        Private indNaoExibirHistoricoFieldSpecified As Boolean
        
        ''' <summary>
        ''' This is one of four Long fields, together with nroProcessoFpt, nroProcessoKvin80Crva and
        ''' nsuKCrd100Crd. They hold 64-bit values, so a number such as 3000000000, above Integer
        ''' range, round-trips intact.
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
        
        Private ufDocIdentKgid205Field As String
        
        ''' <summary>
        ''' Order 0 makes this the first child element written. The setter stores the value before
        ''' notifying, so a PropertyChanged handler that reads anoCodFisc back sees the new value.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=0)>  _
        Public Property anoCodFisc() As Integer
            Get
                Return Me.anoCodFiscField
            End Get
            Set
                Me.anoCodFiscField = value
                ' Raised on every assignment, including one that repeats the current value, so
                ' listeners get a notification per set rather than per change.
                Me.RaisePropertyChanged("anoCodFisc")
            End Set
        End Property
        
        ''' <summary>
        ''' XmlIgnore keeps the flag itself out of the XML. XmlSerializer pairs it with anoCodFisc
        ''' purely by the name pattern &lt;member&gt;Specified, so renaming either property without
        ''' the other breaks the pairing.
        ''' </summary>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property anoCodFiscSpecified() As Boolean
            Get
                Return Me.anoCodFiscFieldSpecified
            End Get
            Set
                Me.anoCodFiscFieldSpecified = value
                ' The flag notifies under its own name, separate from anoCodFisc, so a listener
                ' that tracks both presence and value must watch both names.
                Me.RaisePropertyChanged("anoCodFiscSpecified")
            End Set
        End Property
        
        ''' <summary>
        ''' Order numbers follow the property sequence in the class, 0 through 35 with no gaps.
        ''' String, object and array members are interleaved with value members rather than grouped.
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
        ''' Worked example: with codGddTipoDestino = 5 and codGddTipoDestinoSpecified = True, the
        ''' serializer writes &lt;codGddTipoDestino&gt;5&lt;/codGddTipoDestino&gt; as the fourth
        ''' child (Order 3). With the flag False nothing is written and the 5 stays only in memory.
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
                Me.codGddTipoDestinoFieldSpecified = value
                Me.RaisePropertyChanged("codGddTipoDestinoSpecified")
            End Set
        End Property
        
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
        ''' Order 6 places the nested session object between the codGdd codes and the description
        ''' strings. It has no flag because Nothing already omits it.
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
        ''' Assigning a Date here does not mark it present; set dthAberturaSpecified = True as well,
        ''' or the timestamp is dropped on write.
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
        ''' The opening, closing and pending-limit dates are stored independently. Nothing in this
        ''' class checks how they relate to each other, so any ordering between them is up to
        ''' callers.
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
        ''' The element name is fixed explicitly and there is no wrapper element: each array entry
        ''' becomes a sibling &lt;historicoAvaliacaoED&gt; at position 17. IsNullable=true means a
        ''' Nothing entry inside the array is written as an element marked xsi:nil instead of being
        ''' skipped.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute("historicoAvaliacaoED", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, IsNullable:=true, Order:=17)>  _
        Public Property historicoAvaliacaoED() As historicoAvaliacaoED()
            Get
                Return Me.historicoAvaliacaoEDField
            End Get
            Set
                ' The setter keeps the caller's array reference, so replacing an entry in that
                ' array later changes this object without raising PropertyChanged; only assigning
                ' a new array notifies.
                Me.historicoAvaliacaoEDField = value
                Me.RaisePropertyChanged("historicoAvaliacaoED")
            End Set
        End Property
        
        ''' <summary>
        ''' Order 18. Assigning True or False here takes effect on the wire only when
        ''' indNaoExibirHistoricoSpecified is True.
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
        ''' Worked example: nroAutorizaKvin245Fpt = 3000000000 with its flag True serializes as that
        ''' exact digit string at position 19; with the flag False the element is absent even though
        ''' the value is nonzero.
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
        
        ''' <summary>
        ''' Order 20. Like the other nroInt members this is a 32-bit Integer whose presence is
        ''' governed only by its flag.
        ''' </summary>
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
        ''' Six nroIntCritFisc members follow at Orders 21 to 26, each an Integer with its own flag.
        ''' The class does not require any particular number of them to be present, so zero, one or
        ''' all six may be written.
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
        ''' Reading XML that lacks this element leaves nroIntFiscalizacao at 0 and
        ''' nroIntFiscalizacaoSpecified False. Code that tests only the value would take the missing
        ''' identifier as 0, so check the flag first.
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
        
        ''' <summary>
        ''' Order 29. Independent of nroIntFiscalizacao at 27; the class keeps no link between the
        ''' two numbers.
        ''' </summary>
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
        ''' The two nroProcesso members at Orders 31 and 32 are separate Long values, each with its
        ''' own flag, so either may be sent without the other.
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
        
        ''' <summary>
        ''' Order 33. As with every value member, assigning it and setting nsuKCrd100CrdSpecified
        ''' are two separate notifications.
        ''' </summary>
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
        ''' seqCodFisc (Order 34), anoCodFisc (Order 0) and the string codAnoSeq (Order 1) are
        ''' stored separately. Nothing here builds one from the others, so a caller must keep them
        ''' consistent.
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
        ''' Last element, at Order 35. A member added after it would take Order 36 to keep the
        ''' sequence unique.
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
        ''' XmlSerializer ignores events, so subscribers attached here never appear in the XML.
        ''' </summary>
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        ''' <summary>
        ''' Shared by every setter in the class. It builds a new PropertyChangedEventArgs carrying
        ''' the literal name passed in, so that string must match the property's name for bindings
        ''' to react. RaiseEvent does nothing when no handler is attached. Being Protected, derived
        ''' classes can reuse it for their own properties.
        ''' </summary>
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            ' Handlers run synchronously on the thread that called the setter, before the setter
            ' returns. During deserialization that is the serializer's own thread, once for each
            ' element read.
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    
    ''' <summary>
    ''' Holds two values written as unqualified child elements, arg0 then arg1 (Orders 0 and 1). The
    ''' property names become the element names, so renaming either property changes the XML this
    ''' type produces and accepts.
    ''' </summary>
    <System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://credenciadoprofissional.caf.teltalix.com/"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.8009"),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class listaProfissionaisAFiscalizar
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' First argument, a credenciadoProfissionalED. Nothing omits the element, so no Specified
        ''' flag is needed.
        ''' </summary>
        Private arg0Field As credenciadoProfissionalED
        
        ''' <summary>
        ''' Second argument, a fiscalizacaoED, held independently of arg0; neither field is checked
        ''' against the other.
        ''' </summary>
        Private arg1Field As fiscalizacaoED
        
        ''' <summary>
        ''' Order 0 fixes arg0 ahead of arg1. Because Order is used, both members must keep an Order
        ''' value.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=0)>  _
        Public Property arg0() As credenciadoProfissionalED
            Get
                Return Me.arg0Field
            End Get
            Set
                Me.arg0Field = value
                Me.RaisePropertyChanged("arg0")
            End Set
        End Property
        
        ''' <summary>
        ''' Order 1. Assigning arg1 raises PropertyChanged with "arg1" even when the same object is
        ''' assigned again.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=1)>  _
        Public Property arg1() As fiscalizacaoED
            Get
                Return Me.arg1Field
            End Get
            Set
                Me.arg1Field = value
                Me.RaisePropertyChanged("arg1")
            End Set
        End Property
        
        ''' <summary>
        ''' Declared separately in each class because each class implements INotifyPropertyChanged
        ''' on its own, with no shared base beyond Object.
        ''' </summary>
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        ''' <summary>
        ''' Same pattern as the record class: each new args object carries the literal name, and
        ''' nothing is raised when no handler is attached.
        ''' </summary>
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    
    ''' <summary>
    ''' Holds exactly one child element named return, of type credenciadoProfissionalED. If the XML
    ''' read has no such element, [return] stays Nothing, so callers must test it before use.
    ''' </summary>
    <System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://credenciadoprofissional.caf.teltalix.com/"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.8009"),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class consultaResponse
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' The only state in the class; it starts as Nothing until assigned or filled by the
        ''' serializer.
        ''' </summary>
        Private returnField As credenciadoProfissionalED
        
        ''' <summary>
        ''' The brackets escape the VB keyword Return. XmlElement gives no explicit name, so the
        ''' element name is taken from the property and is written as plain return.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=0)>  _
        Public Property [return]() As credenciadoProfissionalED
            Get
                Return Me.returnField
            End Get
            Set
                Me.returnField = value
                ' The notification name is "return" without brackets, matching the property name
                ' as reflection reports it, which is the name bindings compare against.
                Me.RaisePropertyChanged("return")
            End Set
        End Property
        
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    
End Namespace
