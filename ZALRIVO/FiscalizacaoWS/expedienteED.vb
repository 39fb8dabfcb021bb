' Holds one expediente record as a data object that XmlSerializer reads and writes under the XML
' type namespace named on the class. Its child elements are unqualified and appear in the fixed
' sequence set by each property's Order. Every public property wraps one private field, and each
' setter stores the value and then calls RaisePropertyChanged, which raises the
' INotifyPropertyChanged event for any subscribers. Each value-typed member has a companion
' ...Specified flag that XmlSerializer checks to decide whether the element is written at all.
' Reference-typed members are simply left out when they are Nothing. The class does no validation
' and derives nothing, so callers must set both a value and its flag for that value to appear in
' the XML.
Option Strict Off
Option Explicit On

Imports System
Imports System.ComponentModel
Imports System.Diagnostics
Imports System.Xml.Serialization

Namespace FiscalizacaoWS
    
    ''' <summary>
    ''' These attributes tag the type for tooling, allow runtime serialization, make the debugger
    ''' step over its members, and open it in code view rather than a designer. XmlType sets the
    ''' namespace that XmlSerializer uses to qualify the type. Inheriting Object adds nothing.
    ''' INotifyPropertyChanged is satisfied by the single PropertyChanged event declared at the end
    ''' of the class.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.4260"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://fiscalizacao.caf.teltalix.com/")>  _
    Public Class expedienteED
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' Each value-typed field pairs with a ...FieldSpecified Boolean. Both start at their
        ''' defaults (0, False or Date's default value), so a new instance writes none of these
        ''' elements until the matching flag is set to True.
        ''' </summary>
        Private anoNroExpField As Integer
        
        Private anoNroExpFieldSpecified As Boolean
        
        Private anoRegiaoField As Integer
        
        Private anoRegiaoFieldSpecified As Boolean
        
        ''' <summary>
        ''' Reference-typed fields like this one have no Specified partner. Nothing means the
        ''' element is omitted when writing, and the field stays Nothing when the element is absent
        ''' on read.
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
        ''' Holds the repeated distribuicoes elements as a plain array. It starts as Nothing, and
        ''' the class never allocates or resizes it, so callers add or remove items by assigning a
        ''' whole new array.
        ''' </summary>
        Private distribuicoesField() As distribuicaoExpedienteED
        
        Private docIdentKgid205Field As String
        
        ''' <summary>
        ''' Date is a value type, so assigning Nothing stores its default value instead of clearing
        ''' the field. For every Date member here, absence can only be expressed through its
        ''' Specified flag.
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
        ''' Long is 64-bit, so this field can hold protocol numbers beyond the Integer range that
        ''' the other numeric fields in this class use.
        ''' </summary>
        Private nroProtocoloField As Long
        
        Private nroProtocoloFieldSpecified As Boolean
        
        ''' <summary>
        ''' Together with its Specified flag, this Boolean has three states: absent, False and True.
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
        
        ''' <summary>
        ''' Both Short fields map to xs:short, which limits their values to the range -32768 to
        ''' 32767.
        ''' </summary>
        Private tpCredenKgid213Field As Short
        
        Private tpCredenKgid213FieldSpecified As Boolean
        
        Private tpProfisKgid206Field As Short
        
        Private tpProfisKgid206FieldSpecified As Boolean
        
        Private ufDocIdentKgid205Field As String
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=0)>  _
        Public Property anoNroExp() As Integer
            Get
                ' Order 0 makes this the first child element. XmlSerializer writes elements in
                ' ascending Order, and once any member uses Order, every serialized member must
                ' carry one. Any new property therefore needs its own unique Order value.
                Return Me.anoNroExpField
            End Get
            Set
                ' The setter stores the value only and leaves anoNroExpSpecified untouched. For
                ' example, anoNroExp = 7 with the flag still False writes no element. Setting the
                ' flag to True writes the element with 7.
                Me.anoNroExpField = value
                ' PropertyChanged fires on every assignment, even when the new value equals the
                ' old one. The string passed must match the property name exactly for listeners
                ' that filter by name, so renaming a property means updating its literal too.
                Me.RaisePropertyChanged("anoNroExp")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property anoNroExpSpecified() As Boolean
            Get
                ' XmlIgnore keeps this flag from becoming an element itself. XmlSerializer finds
                ' it by the name+Specified convention to decide whether anoNroExp is written. On
                ' deserialization it sets the flag to True when the element is present.
                Return Me.anoNroExpFieldSpecified
            End Get
            Set
                ' Setting this to False suppresses the element even if anoNroExp holds a nonzero
                ' value. The stored value is kept and is written again once the flag goes back to
                ' True.
                Me.anoNroExpFieldSpecified = value
                Me.RaisePropertyChanged("anoNroExpSpecified")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=1)>  _
        Public Property anoRegiao() As Integer
            Get
                ' This follows the same value/flag pairing as anoNroExp, at Order 1. Assigning
                ' anoRegiao never changes anoNroExp or any other member.
                Return Me.anoRegiaoField
            End Get
            Set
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
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=2)>  _
        Public Property cancelamentoExpedienteED() As cancelamentoExpedienteED
            Get
                ' The getter returns the held object reference itself. Changes made through that
                ' reference alter this record's data without raising PropertyChanged here.
                Return Me.cancelamentoExpedienteEDField
            End Get
            Set
                ' Nothing is accepted. Because IsNullable is not set for this element, Nothing
                ' causes the element to be left out entirely rather than written as nil.
                Me.cancelamentoExpedienteEDField = value
                Me.RaisePropertyChanged("cancelamentoExpedienteED")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=3)>  _
        Public Property codAnoSeq() As String
            Get
                ' Strings are stored exactly as given, with no trimming, length or format check.
                ' Nothing omits the element, while an empty string writes an empty codAnoSeq
                ' element that reads back as an empty string.
                Return Me.codAnoSeqField
            End Get
            Set
                Me.codAnoSeqField = value
                Me.RaisePropertyChanged("codAnoSeq")
            End Set
        End Property
        
        '''<remarks/>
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
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=5)>  _
        Public Property codFiscalizacaoFormatado() As String
            Get
                ' This string is stored only as assigned. The class computes it from nothing and
                ' does not keep it in step with anoNroExp, seqNroExp or any other member.
                Return Me.codFiscalizacaoFormatadoField
            End Get
            Set
                Me.codFiscalizacaoFormatadoField = value
                Me.RaisePropertyChanged("codFiscalizacaoFormatado")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=6)>  _
        Public Property codGddSituacaoExpediente() As Short
            Get
                ' Option Strict is Off in this file, so an Integer assigned here compiles without
                ' a cast. A value outside the Short range, such as 40000, then throws
                ' OverflowException at run time inside the caller's conversion.
                Return Me.codGddSituacaoExpedienteField
            End Get
            Set
                Me.codGddSituacaoExpedienteField = value
                Me.RaisePropertyChanged("codGddSituacaoExpediente")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property codGddSituacaoExpedienteSpecified() As Boolean
            Get
                Return Me.codGddSituacaoExpedienteFieldSpecified
            End Get
            Set
                ' As with every Specified setter, this raises its own PropertyChanged
                ' notification. The event for codGddSituacaoExpediente itself is not repeated.
                Me.codGddSituacaoExpedienteFieldSpecified = value
                Me.RaisePropertyChanged("codGddSituacaoExpedienteSpecified")
            End Set
        End Property
        
        '''<remarks/>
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
        
        '''<remarks/>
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
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=9)>  _
        Public Property codMunicipio() As Integer
            Get
                ' The class does not link this code to the municipioED object at Order 24. Setting
                ' one leaves the other unchanged, and the two can disagree.
                Return Me.codMunicipioField
            End Get
            Set
                Me.codMunicipioField = value
                Me.RaisePropertyChanged("codMunicipio")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property codMunicipioSpecified() As Boolean
            Get
                Return Me.codMunicipioFieldSpecified
            End Get
            Set
                ' Zero is a legal value once the flag is True. codMunicipio = 0 with the flag True
                ' writes the element containing 0, while the flag False writes nothing, so a
                ' reader can tell an absent code from zero.
                Me.codMunicipioFieldSpecified = value
                Me.RaisePropertyChanged("codMunicipioSpecified")
            End Set
        End Property
        
        '''<remarks/>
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
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=11)>  _
        Public Property credenciadoED() As credenciadoED
            Get
                ' The credenciadoED and credenciadoProfissionalED members (Orders 11 and 12) are
                ' independent references. Setting one does not populate or clear the other.
                Return Me.credenciadoEDField
            End Get
            Set
                Me.credenciadoEDField = value
                Me.RaisePropertyChanged("credenciadoED")
            End Set
        End Property
        
        '''<remarks/>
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
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=13)>  _
        Public Property dadosSessao() As sessionED
            Get
                ' The sessionED object is written as a nested element in the same document as the
                ' rest of the record. Whatever it holds is serialized along with it whenever this
                ' record is written.
                Return Me.dadosSessaoField
            End Get
            Set
                Me.dadosSessaoField = value
                Me.RaisePropertyChanged("dadosSessao")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=14)>  _
        Public Property distribuicaoExpedienteDevolNull() As distribuicaoExpedienteED
            Get
                ' This is a single distribuicaoExpedienteED, stored separately from the
                ' distribuicoes array at Order 15. Neither member reads or updates the other.
                Return Me.distribuicaoExpedienteDevolNullField
            End Get
            Set
                Me.distribuicaoExpedienteDevolNullField = value
                Me.RaisePropertyChanged("distribuicaoExpedienteDevolNull")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute("distribuicoes", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, IsNullable:=true, Order:=15)>  _
        Public Property distribuicoes() As distribuicaoExpedienteED()
            Get
                ' XmlElement on an array, rather than XmlArray, writes each item as its own
                ' sibling distribuicoes element with no wrapper. For example, three items produce
                ' three consecutive distribuicoes elements between distribuicaoExpedienteDevolNull
                ' and docIdentKgid205.
                Return Me.distribuicoesField
            End Get
            Set
                ' IsNullable True makes a Nothing slot inside the array serialize as an element
                ' marked xsi:nil instead of being skipped. An array that is itself Nothing writes
                ' no elements. Only assigning a new array through this setter raises
                ' PropertyChanged; writing into a slot of the returned array does not.
                Me.distribuicoesField = value
                Me.RaisePropertyChanged("distribuicoes")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=16)>  _
        Public Property docIdentKgid205() As String
            Get
                ' The identity document text and its companion ufDocIdentKgid205 (Order 42) are
                ' stored separately. The class checks neither against the other.
                Return Me.docIdentKgid205Field
            End Get
            Set
                Me.docIdentKgid205Field = value
                Me.RaisePropertyChanged("docIdentKgid205")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=17)>  _
        Public Property dthCancelamento() As Date
            Get
                Return Me.dthCancelamentoField
            End Get
            Set
                ' The value is stored with its DateTimeKind intact. XmlSerializer writes a Local
                ' value with its UTC offset, a Utc value with a Z suffix, and an Unspecified value
                ' with neither.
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
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=18)>  _
        Public Property dthDenuncia() As Date
            Get
                Return Me.dthDenunciaField
            End Get
            Set
                ' Assigning the date does not set dthDenunciaSpecified. A date assigned without
                ' the flag is silently left out of the XML.
                Me.dthDenunciaField = value
                Me.RaisePropertyChanged("dthDenuncia")
            End Set
        End Property
        
        '''<remarks/>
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
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=19)>  _
        Public Property dthFato() As Date
            Get
                Return Me.dthFatoField
            End Get
            Set
                ' This follows the same Date/flag pairing as dthCancelamento at Order 19. A
                ' time-of-day component, if present, is written along with the date.
                Me.dthFatoField = value
                Me.RaisePropertyChanged("dthFato")
            End Set
        End Property
        
        '''<remarks/>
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
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=20)>  _
        Public Property dthInclusao() As Date
            Get
                Return Me.dthInclusaoField
            End Get
            Set
                ' The value is taken as supplied and is not stamped with the current time anywhere
                ' in this class.
                Me.dthInclusaoField = value
                Me.RaisePropertyChanged("dthInclusao")
            End Set
        End Property
        
        '''<remarks/>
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
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=21)>  _
        Public Property dthPrevFiscalizCompl() As Date
            Get
                Return Me.dthPrevFiscalizComplField
            End Get
            Set
                ' No ordering is enforced between this date and any other Date member, and the
                ' class performs no comparison.
                Me.dthPrevFiscalizComplField = value
                Me.RaisePropertyChanged("dthPrevFiscalizCompl")
            End Set
        End Property
        
        '''<remarks/>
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
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=22)>  _
        Public Property fiscalizacaoAux() As fiscalizacaoED
            Get
                ' This nested fiscalizacaoED is serialized in place as a child element. Nothing
                ' stops it from being shared with another record, in which case changes through
                ' either holder affect both.
                Return Me.fiscalizacaoAuxField
            End Get
            Set
                Me.fiscalizacaoAuxField = value
                Me.RaisePropertyChanged("fiscalizacaoAux")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute("midia", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, IsNullable:=true, Order:=23)>  _
        Public Property midia() As midiaED()
            Get
                ' Each midiaED item becomes one midia element at Order 23. With IsNullable True,
                ' Nothing slots are written as nil elements, just as for distribuicoes.
                Return Me.midiaField
            End Get
            Set
                ' Replacing the midia array does not touch temAlteracaoMidias at Order 39. Callers
                ' that track that flag must set it separately.
                Me.midiaField = value
                Me.RaisePropertyChanged("midia")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=24)>  _
        Public Property municipioED() As municipioED
            Get
                ' Like the other object members, this is written only when non-Nothing. It has no
                ' Specified flag, because Nothing already expresses absence.
                Return Me.municipioEDField
            End Get
            Set
                Me.municipioEDField = value
                Me.RaisePropertyChanged("municipioED")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=25)>  _
        Public Property nomeDenunciante() As String
            Get
                Return Me.nomeDenuncianteField
            End Get
            Set
                ' Name and contact strings are stored as given. Empty and Nothing differ only in
                ' whether an empty element is written.
                Me.nomeDenuncianteField = value
                Me.RaisePropertyChanged("nomeDenunciante")
            End Set
        End Property
        
        '''<remarks/>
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
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=27)>  _
        Public Property nroFolhas() As Integer
            Get
                ' nroFolhas is an Integer, so it ranges from -2147483648 to 2147483647. The class
                ' does not reject negative counts.
                Return Me.nroFolhasField
            End Get
            Set
                Me.nroFolhasField = value
                Me.RaisePropertyChanged("nroFolhas")
            End Set
        End Property
        
        '''<remarks/>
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
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=28)>  _
        Public Property nroIntExpediente() As Integer
            Get
                ' This is an integer identifier paired with its own Specified flag. Zero is only
                ' written when nroIntExpedienteSpecified is True.
                Return Me.nroIntExpedienteField
            End Get
            Set
                Me.nroIntExpedienteField = value
                Me.RaisePropertyChanged("nroIntExpediente")
            End Set
        End Property
        
        '''<remarks/>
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
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=29)>  _
        Public Property nroIntFiscalizacaoOrigem() As Integer
            Get
                ' Like nroIntExpediente, this integer is distinguished from an absent value only
                ' by its Specified flag, not by any reserved number.
                Return Me.nroIntFiscalizacaoOrigemField
            End Get
            Set
                Me.nroIntFiscalizacaoOrigemField = value
                Me.RaisePropertyChanged("nroIntFiscalizacaoOrigem")
            End Set
        End Property
        
        '''<remarks/>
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
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=30)>  _
        Public Property nroIntMeioRecDenuncia() As Integer
            Get
                ' Orders 30 to 32 hold three independent integers, each with its own flag. Setting
                ' one flag does not affect the others.
                Return Me.nroIntMeioRecDenunciaField
            End Get
            Set
                Me.nroIntMeioRecDenunciaField = value
                Me.RaisePropertyChanged("nroIntMeioRecDenuncia")
            End Set
        End Property
        
        '''<remarks/>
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
        
        '''<remarks/>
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
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=33)>  _
        Public Property nroProtocolo() As Long
            Get
                ' Because this field is a Long, XmlSerializer writes it as xs:long. Values above
                ' 2147483647, such as 3000000000, fit here but would overflow any Integer member
                ' of this class.
                Return Me.nroProtocoloField
            End Get
            Set
                Me.nroProtocoloField = value
                Me.RaisePropertyChanged("nroProtocolo")
            End Set
        End Property
        
        '''<remarks/>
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
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=34)>  _
        Public Property origemCargaOnline() As Boolean
            Get
                Return Me.origemCargaOnlineField
            End Get
            Set
                ' Writing origemCargaOnline = False with the flag True emits an explicit false
                ' element. Leaving the flag False emits nothing, so a reader sees absent rather
                ' than false.
                Me.origemCargaOnlineField = value
                Me.RaisePropertyChanged("origemCargaOnline")
            End Set
        End Property
        
        '''<remarks/>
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
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=35)>  _
        Public Property periodoInclusaoFinal() As Date
            Get
                Return Me.periodoInclusaoFinalField
            End Get
            Set
                ' periodoInclusaoFinal and periodoInclusaoInicial are stored independently. No
                ' check ensures the final value is not earlier than the initial one, and both are
                ' kept as given.
                Me.periodoInclusaoFinalField = value
                Me.RaisePropertyChanged("periodoInclusaoFinal")
            End Set
        End Property
        
        '''<remarks/>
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
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=36)>  _
        Public Property periodoInclusaoInicial() As Date
            Get
                Return Me.periodoInclusaoInicialField
            End Get
            Set
                ' Order 36 places this element after periodoInclusaoFinal at Order 35, so in the
                ' XML the final value precedes the initial one.
                Me.periodoInclusaoInicialField = value
                Me.RaisePropertyChanged("periodoInclusaoInicial")
            End Set
        End Property
        
        '''<remarks/>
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
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=37)>  _
        Public Property seqNroExp() As Integer
            Get
                Return Me.seqNroExpField
            End Get
            Set
                ' seqNroExp, anoNroExp and codAnoSeq are separate members. Assigning one never
                ' recomputes or updates the others.
                Me.seqNroExpField = value
                Me.RaisePropertyChanged("seqNroExp")
            End Set
        End Property
        
        '''<remarks/>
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
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=38)>  _
        Public Property sinteseExpediente() As String
            Get
                Return Me.sinteseExpedienteField
            End Get
            Set
                ' This free text is stored without any length limit imposed by the class.
                Me.sinteseExpedienteField = value
                Me.RaisePropertyChanged("sinteseExpediente")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=39)>  _
        Public Property temAlteracaoMidias() As Boolean
            Get
                Return Me.temAlteracaoMidiasField
            End Get
            Set
                ' This Boolean has its own Specified flag and is independent of the midia array.
                ' Setting it to True writes nothing unless temAlteracaoMidiasSpecified is also
                ' True.
                Me.temAlteracaoMidiasField = value
                Me.RaisePropertyChanged("temAlteracaoMidias")
            End Set
        End Property
        
        '''<remarks/>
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
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=40)>  _
        Public Property tpCredenKgid213() As Short
            Get
                Return Me.tpCredenKgid213Field
            End Get
            Set
                ' With Option Strict Off, an Integer assigned here narrows at run time. For
                ' example, 70000 throws OverflowException before the field is changed, so no
                ' PropertyChanged is raised.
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
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=41)>  _
        Public Property tpProfisKgid206() As Short
            Get
                Return Me.tpProfisKgid206Field
            End Get
            Set
                ' This follows the same Short/flag pairing as tpCredenKgid213, one position later
                ' at Order 41.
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
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=42)>  _
        Public Property ufDocIdentKgid205() As String
            Get
                ' Order 42 is the highest value, so this is the last child element written for the
                ' type.
                Return Me.ufDocIdentKgid205Field
            End Get
            Set
                Me.ufDocIdentKgid205Field = value
                Me.RaisePropertyChanged("ufDocIdentKgid205")
            End Set
        End Property
        
        ''' <summary>
        ''' Handlers run synchronously on the thread that performs the assignment, before the setter
        ''' returns. A slow or throwing handler therefore delays or aborts the caller's property
        ''' assignment.
        ''' </summary>
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        ''' <summary>
        ''' This is Protected so that a derived class can raise notifications for its own members
        ''' through the same event.
        ''' </summary>
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            ' RaiseEvent does nothing when no handler is attached, so setters work before any
            ' subscriber exists. Each call allocates a new PropertyChangedEventArgs carrying only
            ' the property name, not the old or new value.
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
End Namespace
