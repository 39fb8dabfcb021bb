Imports System.ComponentModel
Imports System.Xml.Serialization

Namespace DadosCredenciadoWS

    ''' <summary>
    ''' Data record for one applicant's licence process, exchanged with the web service as XML.
    ''' XmlSerializer reads and writes it through the public properties, in the sequence fixed by
    ''' each element's Order. Value-typed elements use a paired Specified flag to mark whether they
    ''' are present. Strings and nested records are left out of the XML when they are Nothing. Every
    ''' setter raises PropertyChanged so bound screens pick up the change.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.8009"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(Namespace:="http://dadoscredenciado.caf.teltalix.com/")>  _
    Public Class habRenachED
        Implements System.ComponentModel.INotifyPropertyChanged

        ''' <summary>
        ''' Set by XmlSerializer only when the dadosSessao element is present in the response.
        ''' Otherwise it stays Nothing.
        ''' </summary>
        Private dadosSessaoField As sessionED

        ''' <summary>
        ''' The nested record for the individual is held here and written at Order 1. XmlSerializer
        ''' reads only the public property and never this private field, so the field's name has no
        ''' effect on the XML. The property's name is what becomes the element name.
        ''' </summary>
        Private individuoEDField As individuoED

        ''' <summary>
        ''' The class declares no constructor, so XmlSerializer creates instances through the
        ''' implicit public parameterless one. Adding a constructor that takes parameters, without
        ''' also declaring a parameterless one, removes the implicit constructor and leaves the type
        ''' unusable by XmlSerializer.
        ''' </summary>
        Private k161AguardaCpfField As SByte

        ''' <summary>
        ''' A value type cannot be Nothing, so each numeric field has a Boolean partner. The partner
        ''' is the only thing that tells an absent element apart from an explicit 0. Both start out
        ''' False and 0, so a new instance sends none of these elements.
        ''' </summary>
        Private k161AguardaCpfFieldSpecified As Boolean

        ''' <summary>
        ''' The order in which these private fields are declared plays no part in the XML. Element
        ''' sequence comes only from the Order values on the public properties, so fields can be
        ''' regrouped without changing the wire format.
        ''' </summary>
        Private k161AprovFotoField As SByte

        ''' <summary>
        ''' Starts False like every flag here. Inside the class it changes only through the
        ''' k161AprovFotoSpecified setter, which XmlSerializer also calls with True when a response
        ''' carries the k161AprovFoto element.
        ''' </summary>
        Private k161AprovFotoFieldSpecified As Boolean

        ''' <summary>
        ''' An SByte element is written as plain decimal text with an optional minus sign. For
        ''' example -128 is written as -128 and 127 as 127, and those two are the limits of what
        ''' this field can hold.
        ''' </summary>
        Private k161AtivRemunField As SByte

        Private k161AtivRemunFieldSpecified As Boolean

        Private k161AutorJudicField As SByte

        Private k161AutorJudicFieldSpecified As Boolean

        ''' <summary>
        ''' This and the other String fields have no Specified partner. Their state is carried by
        ''' whether they are Nothing.
        ''' </summary>
        Private k161CategAntField As String

        ''' <summary>
        ''' Starts as Nothing, so a new record writes no k161CategPret element until some string is
        ''' assigned to the property.
        ''' </summary>
        Private k161CategPretField As String

        ''' <summary>
        ''' A response carrying &lt;k161CodApreen&gt;42&lt;/k161CodApreen&gt; stores 42 here and
        ''' sets the partner flag below to True in the same read.
        ''' </summary>
        Private k161CodApreenField As Integer

        Private k161CodApreenFieldSpecified As Boolean

        ''' <summary>
        ''' First of three adjacent client-code strings. None of them has a flag, so Nothing is
        ''' their only way to stay out of the XML.
        ''' </summary>
        Private k161CodCliAtuField As String

        Private k161CodCliIniField As String

        Private k161CodClienteField As String

        Private k161CodIndivField As Integer

        Private k161CodIndivFieldSpecified As Boolean

        ''' <summary>
        ''' Long is 64 bits and holds up to 9223372036854775807. This is the only Long field in the
        ''' record; every other numeric field is SByte, Short or Integer.
        ''' </summary>
        Private k161CodOperadorField As Long

        Private k161CodOperadorFieldSpecified As Boolean

        Private k161CodPagtoField As Integer

        Private k161CodPagtoFieldSpecified As Boolean

        Private k161CodTarifaField As Integer

        Private k161CodTarifaFieldSpecified As Boolean

        ''' <summary>
        ''' Integer field for Order 16. Its default 0 cannot be told apart from a received 0 except
        ''' through k161CombServFieldSpecified.
        ''' </summary>
        Private k161CombServField As Integer

        Private k161CombServFieldSpecified As Boolean

        Private k161CursoAtuField As SByte

        Private k161CursoAtuFieldSpecified As Boolean

        Private k161DesabilitadoField As SByte

        Private k161DesabilitadoFieldSpecified As Boolean

        Private k161EmiteCnhField As SByte

        Private k161EmiteCnhFieldSpecified As Boolean

        Private k161EncVencField As SByte

        Private k161EncVencFieldSpecified As Boolean

        Private k161EnderCorrField As SByte

        Private k161EnderCorrFieldSpecified As Boolean

        ''' <summary>
        ''' Integer backing for Order 22, the element that sits just before the string
        ''' k161FRenachAnt.
        ''' </summary>
        Private k161ExercPagtoField As Integer

        Private k161ExercPagtoFieldSpecified As Boolean

        ''' <summary>
        ''' Another string that is Nothing by default. When set, it is written at Order 23, between
        ''' k161ExercPagto and k161Filler.
        ''' </summary>
        Private k161FRenachAntField As String

        ''' <summary>
        ''' An SByte at Order 24. Like the other SByte fields it starts at 0 and stays out of the
        ''' XML until its flag is raised.
        ''' </summary>
        Private k161FillerField As SByte

        Private k161FillerFieldSpecified As Boolean

        Private k161FormRenachField As String

        Private k161HmsInscrField As Integer

        Private k161HmsInscrFieldSpecified As Boolean

        Private k161HmsTransField As Integer

        Private k161HmsTransFieldSpecified As Boolean

        Private k161IndRemunField As SByte

        Private k161IndRemunFieldSpecified As Boolean

        Private k161LoteGraficaField As Integer

        Private k161LoteGraficaFieldSpecified As Boolean

        ''' <summary>
        ''' One of only two Short fields, the other being k161OrigemPagtoField. An Integer source
        ''' therefore needs a narrowing conversion before it can be assigned to either of these two.
        ''' </summary>
        Private k161MotivoDispField As Short

        Private k161MotivoDispFieldSpecified As Boolean

        Private k161OrigemPagtoField As Short

        Private k161OrigemPagtoFieldSpecified As Boolean

        Private k161PendPagtoField As SByte

        Private k161PendPagtoFieldSpecified As Boolean

        Private k161PgEmissaoField As SByte

        Private k161PgEmissaoFieldSpecified As Boolean

        Private k161RenachAprovField As String

        ''' <summary>
        ''' First of eight consecutive Integer fields whose elements occupy Orders 35 through 42.
        ''' </summary>
        Private k161SamdBloqField As Integer

        Private k161SamdBloqFieldSpecified As Boolean

        Private k161SamdEncerField As Integer

        Private k161SamdEncerFieldSpecified As Boolean

        Private k161SamdGraficaField As Integer

        Private k161SamdGraficaFieldSpecified As Boolean

        Private k161SamdInscrField As Integer

        Private k161SamdInscrFieldSpecified As Boolean

        Private k161SamdRemAbnField As Integer

        Private k161SamdRemAbnFieldSpecified As Boolean

        Private k161SamdRemunField As Integer

        Private k161SamdRemunFieldSpecified As Boolean

        Private k161SamdTransField As Integer

        Private k161SamdTransFieldSpecified As Boolean

        Private k161SamdUltAltField As Integer

        Private k161SamdUltAltFieldSpecified As Boolean

        ''' <summary>
        ''' First of four Integer fields for Orders 43 to 46.
        ''' </summary>
        Private k161SeqBenefField As Integer

        Private k161SeqBenefFieldSpecified As Boolean

        Private k161SeqEtapaField As Integer

        Private k161SeqEtapaFieldSpecified As Boolean

        Private k161SeqTextoField As Integer

        Private k161SeqTextoFieldSpecified As Boolean

        Private k161SeqUniPenaField As Integer

        Private k161SeqUniPenaFieldSpecified As Boolean

        Private k161SituacaoField As SByte

        Private k161SituacaoFieldSpecified As Boolean

        Private k161SolEmissaoField As SByte

        Private k161SolEmissaoFieldSpecified As Boolean

        ''' <summary>
        ''' Backing field for the last element in the sequence, Order 49.
        ''' </summary>
        Private k161Venc10anosField As SByte

        Private k161Venc10anosFieldSpecified As Boolean

        ''' <summary>
        ''' Once one member carries an Order, XmlSerializer requires an Order on every serialised
        ''' member, or it throws InvalidOperationException when it builds the serializer. Orders run
        ''' 0 to 49 with no gaps. A new element needs its own Order, and the number chosen decides
        ''' where the element falls in the XML sequence. Swapping two numbers changes the element
        ''' order on the wire.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=0)>  _
        Public Property dadosSessao() As sessionED
            Get
                ' The getter hands back exactly what was last assigned or read, with no
                ' defaulting. A record built in code and never given a session returns the field's
                ' initial value here.
                Return Me.dadosSessaoField
            End Get
            Set
                ' There is no Specified flag for a class-typed member. Leaving dadosSessao as
                ' Nothing omits its element entirely, and an incoming XML without it leaves this
                ' property as Nothing.
                Me.dadosSessaoField = value
                ' The event is raised only after the field holds the new value, so a handler that
                ' reads dadosSessao back sees the assigned record rather than the previous one.
                ' Moving this call above the assignment would give handlers stale data.
                Me.RaisePropertyChanged("dadosSessao")
            End Set
        End Property

        ''' <summary>
        ''' Unqualified form writes this and every sibling element without a namespace. The
        ''' namespace in XmlTypeAttribute applies to the type, not to these child elements. Changing
        ''' Form on one member changes only how that element is named in the XML.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=1)>  _
        Public Property individuoED() As individuoED
            Get
                ' Reading a property never raises PropertyChanged; only setters do. Code that
                ' polls values receives no notifications from its own reads.
                Return Me.individuoEDField
            End Get
            Set
                Me.individuoEDField = value
                ' During Deserialize, XmlSerializer calls this setter like any other, so
                ' PropertyChanged fires once per element read. Nothing can be subscribed to a
                ' freshly created instance at that point.
                Me.RaisePropertyChanged("individuoED")
            End Set
        End Property

        ''' <summary>
        ''' SByte holds -128 to 127 and is written as xs:byte. Assigning an Integer 200 through an
        ''' implicit or CSByte conversion throws OverflowException in Visual Basic, because the
        ''' conversion is range-checked. During Deserialize, element text outside that range makes
        ''' the whole call fail with InvalidOperationException rather than clip the value.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=2)>  _
        Public Property k161AguardaCpf() As SByte
            Get
                ' For a response holding <k161AguardaCpf>3</k161AguardaCpf>, this returns 3 and
                ' k161AguardaCpfSpecified reads True. For a response without the element, it
                ' returns 0 and the flag reads False.
                Return Me.k161AguardaCpfField
            End Get
            Set
                ' Only the field changes here. k161AguardaCpfSpecified keeps its previous state,
                ' so whether this value is written still depends on that flag.
                Me.k161AguardaCpfField = value
                ' The notification fires even while k161AguardaCpfSpecified is False. A bound
                ' screen can therefore show a value that the next Serialize call will not send.
                Me.RaisePropertyChanged("k161AguardaCpf")
            End Set
        End Property

        ''' <summary>
        ''' XmlSerializer pairs this flag with k161AguardaCpf because of the "Specified" suffix.
        ''' While the flag is False, the k161AguardaCpf element is left out of the outgoing XML,
        ''' whatever the value holds. After a response is read, the flag is True only if that
        ''' element was present. Setting k161AguardaCpf does not touch this flag, so a caller that
        ''' sets only the value never sends it. The same rule holds for every other ...Specified
        ''' property in this class.
        ''' </summary>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property k161AguardaCpfSpecified() As Boolean
            Get
                ' XmlSerializer links this flag to its value purely by name. Renaming either
                ' property without the other breaks the pairing, after which k161AguardaCpf is
                ' written on every Serialize, 0 included.
                Return Me.k161AguardaCpfFieldSpecified
            End Get
            Set
                ' Setting this flag to True while k161AguardaCpf is still 0 sends an explicit 0
                ' element. Setting it to False after a value was assigned keeps the value in
                ' memory but stops it being written.
                Me.k161AguardaCpfFieldSpecified = value
                ' XmlSerializer sets this flag to True through this setter when it reads the
                ' element. Deserialising a record therefore also raises a PropertyChanged for
                ' "k161AguardaCpfSpecified".
                Me.RaisePropertyChanged("k161AguardaCpfSpecified")
            End Set
        End Property

        ''' <summary>
        ''' Order 3 places this element straight after k161AguardaCpf. Suppose only
        ''' k161AguardaCpfSpecified and k161AprovFotoSpecified are True and every string and nested
        ''' record is Nothing. The body then holds exactly two elements, Order 2 followed by Order
        ''' 3.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=3)>  _
        Public Property k161AprovFoto() As SByte
            Get
                ' Returns the stored SByte as is. A value of -5 set earlier reads back as -5
                ' whether or not its flag is set.
                Return Me.k161AprovFotoField
            End Get
            Set
                Me.k161AprovFotoField = value
                Me.RaisePropertyChanged("k161AprovFoto")
            End Set
        End Property

        ''' <summary>
        ''' The value and the flag can be assigned in either order, because the flag is consulted
        ''' only when Serialize runs. Setting k161AprovFoto to 1 and this flag to True produces
        ''' &lt;k161AprovFoto&gt;1&lt;/k161AprovFoto&gt;.
        ''' </summary>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property k161AprovFotoSpecified() As Boolean
            Get
                Return Me.k161AprovFotoFieldSpecified
            End Get
            Set
                Me.k161AprovFotoFieldSpecified = value
                Me.RaisePropertyChanged("k161AprovFotoSpecified")
            End Set
        End Property

        ''' <summary>
        ''' With Order 4, k161AtivRemun is written after k161AprovFoto and before k161AutorJudic
        ''' whenever those neighbours are also present.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=4)>  _
        Public Property k161AtivRemun() As SByte
            Get
                Return Me.k161AtivRemunField
            End Get
            Set
                Me.k161AtivRemunField = value
                Me.RaisePropertyChanged("k161AtivRemun")
            End Set
        End Property

        ''' <summary>
        ''' A response that omits k161AtivRemun leaves this flag False. On a freshly deserialised
        ''' instance, the value is then also 0.
        ''' </summary>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property k161AtivRemunSpecified() As Boolean
            Get
                Return Me.k161AtivRemunFieldSpecified
            End Get
            Set
                Me.k161AtivRemunFieldSpecified = value
                Me.RaisePropertyChanged("k161AtivRemunSpecified")
            End Set
        End Property

        ''' <summary>
        ''' Order 5 is the last of the four SByte elements that open the numeric part of the
        ''' sequence; Order 6 switches to a string.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=5)>  _
        Public Property k161AutorJudic() As SByte
            Get
                Return Me.k161AutorJudicField
            End Get
            Set
                Me.k161AutorJudicField = value
                Me.RaisePropertyChanged("k161AutorJudic")
            End Set
        End Property

        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property k161AutorJudicSpecified() As Boolean
            Get
                Return Me.k161AutorJudicFieldSpecified
            End Get
            Set
                Me.k161AutorJudicFieldSpecified = value
                Me.RaisePropertyChanged("k161AutorJudicSpecified")
            End Set
        End Property

        ''' <summary>
        ''' String elements have no Specified partner. Nothing leaves the element out. Any other
        ''' string, including an empty one, writes the element.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=6)>  _
        Public Property k161CategAnt() As String
            Get
                ' A response that lacks the element reads back here as Nothing. A response with an
                ' empty <k161CategAnt/> reads back as "". A check for Nothing therefore tells the
                ' two cases apart.
                Return Me.k161CategAntField
            End Get
            Set
                Me.k161CategAntField = value
                Me.RaisePropertyChanged("k161CategAnt")
            End Set
        End Property

        ''' <summary>
        ''' Order 7 follows k161CategAnt at Order 6. Setting both strings produces the two elements
        ''' in that order, regardless of which was assigned first.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=7)>  _
        Public Property k161CategPret() As String
            Get
                Return Me.k161CategPretField
            End Get
            Set
                Me.k161CategPretField = value
                Me.RaisePropertyChanged("k161CategPret")
            End Set
        End Property

        ''' <summary>
        ''' Integer holds -2147483648 to 2147483647. Text outside that range in an incoming element
        ''' fails the whole Deserialize call.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=8)>  _
        Public Property k161CodApreen() As Integer
            Get
                ' Before any value is set this returns 0 and k161CodApreenSpecified is False. Code
                ' that treats 0 as a real code has to check the flag first.
                Return Me.k161CodApreenField
            End Get
            Set
                Me.k161CodApreenField = value
                Me.RaisePropertyChanged("k161CodApreen")
            End Set
        End Property

        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property k161CodApreenSpecified() As Boolean
            Get
                Return Me.k161CodApreenFieldSpecified
            End Get
            Set
                Me.k161CodApreenFieldSpecified = value
                Me.RaisePropertyChanged("k161CodApreenSpecified")
            End Set
        End Property

        ''' <summary>
        ''' k161CodCliAtu, k161CodCliIni and k161CodCliente sit at Orders 9, 10 and 11 and are
        ''' omitted independently. Any one of them can be Nothing without affecting whether the
        ''' others are written.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=9)>  _
        Public Property k161CodCliAtu() As String
            Get
                Return Me.k161CodCliAtuField
            End Get
            Set
                Me.k161CodCliAtuField = value
                Me.RaisePropertyChanged("k161CodCliAtu")
            End Set
        End Property

        ''' <summary>
        ''' k161CodCliIni is at Order 10. A response that carries only k161CodCliAtu leaves this one
        ''' Nothing.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=10)>  _
        Public Property k161CodCliIni() As String
            Get
                Return Me.k161CodCliIniField
            End Get
            Set
                Me.k161CodCliIniField = value
                Me.RaisePropertyChanged("k161CodCliIni")
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=11)>  _
        Public Property k161CodCliente() As String
            Get
                Return Me.k161CodClienteField
            End Get
            Set
                Me.k161CodClienteField = value
                Me.RaisePropertyChanged("k161CodCliente")
            End Set
        End Property

        ''' <summary>
        ''' Order 12 comes after the three client strings, so an Integer element follows string ones
        ''' here. The sequence mixes types freely and depends only on the Order numbers.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=12)>  _
        Public Property k161CodIndiv() As Integer
            Get
                Return Me.k161CodIndivField
            End Get
            Set
                Me.k161CodIndivField = value
                Me.RaisePropertyChanged("k161CodIndiv")
            End Set
        End Property

        ''' <summary>
        ''' Incoming &lt;k161CodIndiv&gt;12&lt;/k161CodIndiv&gt; stores 12 and sets this flag True.
        ''' Text such as 12.5 or abc is not a valid Integer and makes the whole Deserialize call
        ''' fail.
        ''' </summary>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property k161CodIndivSpecified() As Boolean
            Get
                Return Me.k161CodIndivFieldSpecified
            End Get
            Set
                Me.k161CodIndivFieldSpecified = value
                Me.RaisePropertyChanged("k161CodIndivSpecified")
            End Set
        End Property

        ''' <summary>
        ''' Long allows values beyond the Integer range. Reading this into an Integer variable
        ''' throws OverflowException once the value passes 2147483647.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=13)>  _
        Public Property k161CodOperador() As Long
            Get
                ' The getter returns the full 64-bit value. No narrowing happens here, only in
                ' caller code that stores the value in a smaller type.
                Return Me.k161CodOperadorField
            End Get
            Set
                Me.k161CodOperadorField = value
                Me.RaisePropertyChanged("k161CodOperador")
            End Set
        End Property

        ''' <summary>
        ''' This flag pairs with the only Long element and behaves exactly as the flags for the
        ''' smaller types do: the element is written only when the flag is True.
        ''' </summary>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property k161CodOperadorSpecified() As Boolean
            Get
                Return Me.k161CodOperadorFieldSpecified
            End Get
            Set
                Me.k161CodOperadorFieldSpecified = value
                Me.RaisePropertyChanged("k161CodOperadorSpecified")
            End Set
        End Property

        ''' <summary>
        ''' Orders 14 to 16 are three consecutive Integer elements: k161CodPagto, k161CodTarifa and
        ''' k161CombServ. Each one is gated by its own flag.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=14)>  _
        Public Property k161CodPagto() As Integer
            Get
                Return Me.k161CodPagtoField
            End Get
            Set
                Me.k161CodPagtoField = value
                Me.RaisePropertyChanged("k161CodPagto")
            End Set
        End Property

        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property k161CodPagtoSpecified() As Boolean
            Get
                Return Me.k161CodPagtoFieldSpecified
            End Get
            Set
                Me.k161CodPagtoFieldSpecified = value
                Me.RaisePropertyChanged("k161CodPagtoSpecified")
            End Set
        End Property

        ''' <summary>
        ''' With k161CodPagtoSpecified False and k161CodTarifaSpecified True, only
        ''' &lt;k161CodTarifa&gt; appears, and it follows whatever Order 13 or lower element was
        ''' written last.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=15)>  _
        Public Property k161CodTarifa() As Integer
            Get
                Return Me.k161CodTarifaField
            End Get
            Set
                Me.k161CodTarifaField = value
                Me.RaisePropertyChanged("k161CodTarifa")
            End Set
        End Property

        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property k161CodTarifaSpecified() As Boolean
            Get
                Return Me.k161CodTarifaFieldSpecified
            End Get
            Set
                Me.k161CodTarifaFieldSpecified = value
                Me.RaisePropertyChanged("k161CodTarifaSpecified")
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=16)>  _
        Public Property k161CombServ() As Integer
            Get
                Return Me.k161CombServField
            End Get
            Set
                Me.k161CombServField = value
                Me.RaisePropertyChanged("k161CombServ")
            End Set
        End Property

        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property k161CombServSpecified() As Boolean
            Get
                Return Me.k161CombServFieldSpecified
            End Get
            Set
                Me.k161CombServFieldSpecified = value
                Me.RaisePropertyChanged("k161CombServSpecified")
            End Set
        End Property

        ''' <summary>
        ''' Orders 17 to 21 are five SByte elements in a row: k161CursoAtu, k161Desabilitado,
        ''' k161EmiteCnh, k161EncVenc and k161EnderCorr.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=17)>  _
        Public Property k161CursoAtu() As SByte
            Get
                Return Me.k161CursoAtuField
            End Get
            Set
                Me.k161CursoAtuField = value
                Me.RaisePropertyChanged("k161CursoAtu")
            End Set
        End Property

        ''' <summary>
        ''' Each of the five flags for Orders 17 to 21 is separate. Raising one never raises its
        ''' neighbours, so a caller filling the group must set every flag it wants sent.
        ''' </summary>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property k161CursoAtuSpecified() As Boolean
            Get
                Return Me.k161CursoAtuFieldSpecified
            End Get
            Set
                Me.k161CursoAtuFieldSpecified = value
                Me.RaisePropertyChanged("k161CursoAtuSpecified")
            End Set
        End Property

        ''' <summary>
        ''' A negative SByte such as -1 is accepted here and written as -1. The property does not
        ''' restrict values to any smaller set.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=18)>  _
        Public Property k161Desabilitado() As SByte
            Get
                Return Me.k161DesabilitadoField
            End Get
            Set
                Me.k161DesabilitadoField = value
                Me.RaisePropertyChanged("k161Desabilitado")
            End Set
        End Property

        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property k161DesabilitadoSpecified() As Boolean
            Get
                Return Me.k161DesabilitadoFieldSpecified
            End Get
            Set
                Me.k161DesabilitadoFieldSpecified = value
                Me.RaisePropertyChanged("k161DesabilitadoSpecified")
            End Set
        End Property

        ''' <summary>
        ''' If only this flag is True among all the flags, the output carries &lt;k161EmiteCnh&gt;
        ''' plus any strings and nested records that are not Nothing.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=19)>  _
        Public Property k161EmiteCnh() As SByte
            Get
                Return Me.k161EmiteCnhField
            End Get
            Set
                Me.k161EmiteCnhField = value
                Me.RaisePropertyChanged("k161EmiteCnh")
            End Set
        End Property

        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property k161EmiteCnhSpecified() As Boolean
            Get
                Return Me.k161EmiteCnhFieldSpecified
            End Get
            Set
                Me.k161EmiteCnhFieldSpecified = value
                Me.RaisePropertyChanged("k161EmiteCnhSpecified")
            End Set
        End Property

        ''' <summary>
        ''' At Order 20, when k161EmiteCnhSpecified and k161EncVencSpecified are both True,
        ''' &lt;k161EmiteCnh&gt; is written immediately before &lt;k161EncVenc&gt;.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=20)>  _
        Public Property k161EncVenc() As SByte
            Get
                Return Me.k161EncVencField
            End Get
            Set
                Me.k161EncVencField = value
                Me.RaisePropertyChanged("k161EncVenc")
            End Set
        End Property

        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property k161EncVencSpecified() As Boolean
            Get
                Return Me.k161EncVencFieldSpecified
            End Get
            Set
                Me.k161EncVencFieldSpecified = value
                Me.RaisePropertyChanged("k161EncVencSpecified")
            End Set
        End Property

        ''' <summary>
        ''' Order 21 closes the run of SByte elements; the next element, at Order 22, is an Integer.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=21)>  _
        Public Property k161EnderCorr() As SByte
            Get
                Return Me.k161EnderCorrField
            End Get
            Set
                Me.k161EnderCorrField = value
                Me.RaisePropertyChanged("k161EnderCorr")
            End Set
        End Property

        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property k161EnderCorrSpecified() As Boolean
            Get
                Return Me.k161EnderCorrFieldSpecified
            End Get
            Set
                Me.k161EnderCorrFieldSpecified = value
                Me.RaisePropertyChanged("k161EnderCorrSpecified")
            End Set
        End Property

        ''' <summary>
        ''' Stored as an Integer element. Its Specified partner follows the same present or absent
        ''' rule as the others.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=22)>  _
        Public Property k161ExercPagto() As Integer
            Get
                ' The getter returns the Integer as stored. Nothing here limits it to a narrower
                ' range than Integer itself.
                Return Me.k161ExercPagtoField
            End Get
            Set
                Me.k161ExercPagtoField = value
                Me.RaisePropertyChanged("k161ExercPagto")
            End Set
        End Property

        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property k161ExercPagtoSpecified() As Boolean
            Get
                Return Me.k161ExercPagtoFieldSpecified
            End Get
            Set
                Me.k161ExercPagtoFieldSpecified = value
                Me.RaisePropertyChanged("k161ExercPagtoSpecified")
            End Set
        End Property

        ''' <summary>
        ''' At Order 23, this string is written between the Integer k161ExercPagto and the SByte
        ''' k161Filler.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=23)>  _
        Public Property k161FRenachAnt() As String
            Get
                Return Me.k161FRenachAntField
            End Get
            Set
                Me.k161FRenachAntField = value
                Me.RaisePropertyChanged("k161FRenachAnt")
            End Set
        End Property

        ''' <summary>
        ''' k161Filler takes part in the element sequence at Order 24 like any other member. It is
        ''' written whenever k161FillerSpecified is True.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=24)>  _
        Public Property k161Filler() As SByte
            Get
                ' Returns 0 until a value is assigned or read from a response, like every SByte
                ' here.
                Return Me.k161FillerField
            End Get
            Set
                Me.k161FillerField = value
                Me.RaisePropertyChanged("k161Filler")
            End Set
        End Property

        ''' <summary>
        ''' This flag works like the other Specified flags. XmlIgnore keeps it out of the XML as an
        ''' element of its own.
        ''' </summary>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property k161FillerSpecified() As Boolean
            Get
                Return Me.k161FillerFieldSpecified
            End Get
            Set
                Me.k161FillerFieldSpecified = value
                Me.RaisePropertyChanged("k161FillerSpecified")
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=25)>  _
        Public Property k161FormRenach() As String
            Get
                ' k161FormRenach, at Order 25, is the seventh of the eight String elements. It
                ' follows k161Filler and has no flag of its own.
                Return Me.k161FormRenachField
            End Get
            Set
                Me.k161FormRenachField = value
                Me.RaisePropertyChanged("k161FormRenach")
            End Set
        End Property

        ''' <summary>
        ''' Orders 26 and 27 hold two Integer elements, k161HmsInscr and k161HmsTrans, each with its
        ''' own flag.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=26)>  _
        Public Property k161HmsInscr() As Integer
            Get
                Return Me.k161HmsInscrField
            End Get
            Set
                Me.k161HmsInscrField = value
                Me.RaisePropertyChanged("k161HmsInscr")
            End Set
        End Property

        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property k161HmsInscrSpecified() As Boolean
            Get
                Return Me.k161HmsInscrFieldSpecified
            End Get
            Set
                Me.k161HmsInscrFieldSpecified = value
                Me.RaisePropertyChanged("k161HmsInscrSpecified")
            End Set
        End Property

        ''' <summary>
        ''' Setting k161HmsTrans does not alter k161HmsInscr or either flag. The two elements are
        ''' filled and gated one at a time.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=27)>  _
        Public Property k161HmsTrans() As Integer
            Get
                Return Me.k161HmsTransField
            End Get
            Set
                Me.k161HmsTransField = value
                Me.RaisePropertyChanged("k161HmsTrans")
            End Set
        End Property

        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property k161HmsTransSpecified() As Boolean
            Get
                Return Me.k161HmsTransFieldSpecified
            End Get
            Set
                Me.k161HmsTransFieldSpecified = value
                Me.RaisePropertyChanged("k161HmsTransSpecified")
            End Set
        End Property

        ''' <summary>
        ''' An SByte at Order 28, which sits between the Integer k161HmsTrans and the Integer
        ''' k161LoteGrafica.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=28)>  _
        Public Property k161IndRemun() As SByte
            Get
                Return Me.k161IndRemunField
            End Get
            Set
                Me.k161IndRemunField = value
                Me.RaisePropertyChanged("k161IndRemun")
            End Set
        End Property

        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property k161IndRemunSpecified() As Boolean
            Get
                Return Me.k161IndRemunFieldSpecified
            End Get
            Set
                Me.k161IndRemunFieldSpecified = value
                Me.RaisePropertyChanged("k161IndRemunSpecified")
            End Set
        End Property

        ''' <summary>
        ''' An Integer at Order 29, directly before the two Short elements at Orders 30 and 31.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=29)>  _
        Public Property k161LoteGrafica() As Integer
            Get
                Return Me.k161LoteGraficaField
            End Get
            Set
                Me.k161LoteGraficaField = value
                Me.RaisePropertyChanged("k161LoteGrafica")
            End Set
        End Property

        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property k161LoteGraficaSpecified() As Boolean
            Get
                Return Me.k161LoteGraficaFieldSpecified
            End Get
            Set
                Me.k161LoteGraficaFieldSpecified = value
                Me.RaisePropertyChanged("k161LoteGraficaSpecified")
            End Set
        End Property

        ''' <summary>
        ''' Short holds -32768 to 32767 and is written as xs:short. A value such as 40000 coming
        ''' from an Integer source throws OverflowException on conversion.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=30)>  _
        Public Property k161MotivoDisp() As Short
            Get
                ' The getter returns a Short. Widening it to Integer or Long in caller code is
                ' implicit and never fails.
                Return Me.k161MotivoDispField
            End Get
            Set
                Me.k161MotivoDispField = value
                Me.RaisePropertyChanged("k161MotivoDisp")
            End Set
        End Property

        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property k161MotivoDispSpecified() As Boolean
            Get
                Return Me.k161MotivoDispFieldSpecified
            End Get
            Set
                Me.k161MotivoDispFieldSpecified = value
                Me.RaisePropertyChanged("k161MotivoDispSpecified")
            End Set
        End Property

        ''' <summary>
        ''' Order 31 is the second and last Short element.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=31)>  _
        Public Property k161OrigemPagto() As Short
            Get
                Return Me.k161OrigemPagtoField
            End Get
            Set
                ' Under Option Strict On, assigning an Integer variable here needs an explicit
                ' CShort, because Integer to Short is a narrowing conversion.
                Me.k161OrigemPagtoField = value
                Me.RaisePropertyChanged("k161OrigemPagto")
            End Set
        End Property

        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property k161OrigemPagtoSpecified() As Boolean
            Get
                Return Me.k161OrigemPagtoFieldSpecified
            End Get
            Set
                Me.k161OrigemPagtoFieldSpecified = value
                Me.RaisePropertyChanged("k161OrigemPagtoSpecified")
            End Set
        End Property

        ''' <summary>
        ''' Orders 32 and 33 hold two SByte elements, k161PendPagto and k161PgEmissao.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=32)>  _
        Public Property k161PendPagto() As SByte
            Get
                Return Me.k161PendPagtoField
            End Get
            Set
                Me.k161PendPagtoField = value
                Me.RaisePropertyChanged("k161PendPagto")
            End Set
        End Property

        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property k161PendPagtoSpecified() As Boolean
            Get
                Return Me.k161PendPagtoFieldSpecified
            End Get
            Set
                Me.k161PendPagtoFieldSpecified = value
                Me.RaisePropertyChanged("k161PendPagtoSpecified")
            End Set
        End Property

        ''' <summary>
        ''' At Order 33, this element is written after k161PendPagto and before the string
        ''' k161RenachAprov whenever all three are present.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=33)>  _
        Public Property k161PgEmissao() As SByte
            Get
                Return Me.k161PgEmissaoField
            End Get
            Set
                Me.k161PgEmissaoField = value
                Me.RaisePropertyChanged("k161PgEmissao")
            End Set
        End Property

        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property k161PgEmissaoSpecified() As Boolean
            Get
                Return Me.k161PgEmissaoFieldSpecified
            End Get
            Set
                Me.k161PgEmissaoFieldSpecified = value
                Me.RaisePropertyChanged("k161PgEmissaoSpecified")
            End Set
        End Property

        ''' <summary>
        ''' k161RenachAprov, at Order 34, is the last of the eight String elements. Every member
        ''' after it is a numeric element gated by a Specified flag.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=34)>  _
        Public Property k161RenachAprov() As String
            Get
                Return Me.k161RenachAprovField
            End Get
            Set
                Me.k161RenachAprovField = value
                Me.RaisePropertyChanged("k161RenachAprov")
            End Set
        End Property

        ''' <summary>
        ''' Orders 35 to 42 are eight Integer elements. If only k161SamdBloqSpecified and
        ''' k161SamdUltAltSpecified are True, the XML holds &lt;k161SamdBloq&gt; followed directly
        ''' by &lt;k161SamdUltAlt&gt;, because the six elements between them are left out.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=35)>  _
        Public Property k161SamdBloq() As Integer
            Get
                Return Me.k161SamdBloqField
            End Get
            Set
                Me.k161SamdBloqField = value
                Me.RaisePropertyChanged("k161SamdBloq")
            End Set
        End Property

        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property k161SamdBloqSpecified() As Boolean
            Get
                Return Me.k161SamdBloqFieldSpecified
            End Get
            Set
                Me.k161SamdBloqFieldSpecified = value
                Me.RaisePropertyChanged("k161SamdBloqSpecified")
            End Set
        End Property

        ''' <summary>
        ''' Incoming text is read as an xs:int, so a value written with a group separator, such as
        ''' 1,000, is not valid and fails the read.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=36)>  _
        Public Property k161SamdEncer() As Integer
            Get
                Return Me.k161SamdEncerField
            End Get
            Set
                Me.k161SamdEncerField = value
                Me.RaisePropertyChanged("k161SamdEncer")
            End Set
        End Property

        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property k161SamdEncerSpecified() As Boolean
            Get
                Return Me.k161SamdEncerFieldSpecified
            End Get
            Set
                Me.k161SamdEncerFieldSpecified = value
                Me.RaisePropertyChanged("k161SamdEncerSpecified")
            End Set
        End Property

        ''' <summary>
        ''' Order 37 sits in the middle of the Integer run. Omitting it changes nothing about where
        ''' Orders 36 and 38 fall.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=37)>  _
        Public Property k161SamdGrafica() As Integer
            Get
                Return Me.k161SamdGraficaField
            End Get
            Set
                Me.k161SamdGraficaField = value
                Me.RaisePropertyChanged("k161SamdGrafica")
            End Set
        End Property

        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property k161SamdGraficaSpecified() As Boolean
            Get
                Return Me.k161SamdGraficaFieldSpecified
            End Get
            Set
                Me.k161SamdGraficaFieldSpecified = value
                Me.RaisePropertyChanged("k161SamdGraficaSpecified")
            End Set
        End Property

        ''' <summary>
        ''' Order 38. Like its neighbours in the Integer run, only its own flag decides whether it
        ''' is written; the values of k161SamdGrafica and k161SamdRemAbn play no part.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=38)>  _
        Public Property k161SamdInscr() As Integer
            Get
                Return Me.k161SamdInscrField
            End Get
            Set
                Me.k161SamdInscrField = value
                Me.RaisePropertyChanged("k161SamdInscr")
            End Set
        End Property

        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property k161SamdInscrSpecified() As Boolean
            Get
                Return Me.k161SamdInscrFieldSpecified
            End Get
            Set
                Me.k161SamdInscrFieldSpecified = value
                Me.RaisePropertyChanged("k161SamdInscrSpecified")
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=39)>  _
        Public Property k161SamdRemAbn() As Integer
            Get
                Return Me.k161SamdRemAbnField
            End Get
            Set
                Me.k161SamdRemAbnField = value
                Me.RaisePropertyChanged("k161SamdRemAbn")
            End Set
        End Property

        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property k161SamdRemAbnSpecified() As Boolean
            Get
                Return Me.k161SamdRemAbnFieldSpecified
            End Get
            Set
                Me.k161SamdRemAbnFieldSpecified = value
                Me.RaisePropertyChanged("k161SamdRemAbnSpecified")
            End Set
        End Property

        ''' <summary>
        ''' Order 40. Reading &lt;k161SamdRemun&gt;-1&lt;/k161SamdRemun&gt; stores -1, since Integer
        ''' accepts a sign.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=40)>  _
        Public Property k161SamdRemun() As Integer
            Get
                Return Me.k161SamdRemunField
            End Get
            Set
                Me.k161SamdRemunField = value
                Me.RaisePropertyChanged("k161SamdRemun")
            End Set
        End Property

        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property k161SamdRemunSpecified() As Boolean
            Get
                Return Me.k161SamdRemunFieldSpecified
            End Get
            Set
                Me.k161SamdRemunFieldSpecified = value
                Me.RaisePropertyChanged("k161SamdRemunSpecified")
            End Set
        End Property

        ''' <summary>
        ''' Order 41 is the second-to-last element of the Integer run and is written only while
        ''' k161SamdTransSpecified is True.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=41)>  _
        Public Property k161SamdTrans() As Integer
            Get
                Return Me.k161SamdTransField
            End Get
            Set
                Me.k161SamdTransField = value
                Me.RaisePropertyChanged("k161SamdTrans")
            End Set
        End Property

        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property k161SamdTransSpecified() As Boolean
            Get
                Return Me.k161SamdTransFieldSpecified
            End Get
            Set
                Me.k161SamdTransFieldSpecified = value
                Me.RaisePropertyChanged("k161SamdTransSpecified")
            End Set
        End Property

        ''' <summary>
        ''' An incoming element whose name matches no property is skipped by XmlSerializer by
        ''' default. A differently capitalised name such as K161SamdUltAlt is one example, and it
        ''' leaves this value at 0 with its flag False.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=42)>  _
        Public Property k161SamdUltAlt() As Integer
            Get
                Return Me.k161SamdUltAltField
            End Get
            Set
                Me.k161SamdUltAltField = value
                Me.RaisePropertyChanged("k161SamdUltAlt")
            End Set
        End Property

        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property k161SamdUltAltSpecified() As Boolean
            Get
                Return Me.k161SamdUltAltFieldSpecified
            End Get
            Set
                Me.k161SamdUltAltFieldSpecified = value
                Me.RaisePropertyChanged("k161SamdUltAltSpecified")
            End Set
        End Property

        ''' <summary>
        ''' A response that carries k161SeqBenef but not k161SeqEtapa sets only this property's
        ''' flag. The read leaves k161SeqEtapa at 0 with its flag False.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=43)>  _
        Public Property k161SeqBenef() As Integer
            Get
                Return Me.k161SeqBenefField
            End Get
            Set
                Me.k161SeqBenefField = value
                Me.RaisePropertyChanged("k161SeqBenef")
            End Set
        End Property

        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property k161SeqBenefSpecified() As Boolean
            Get
                Return Me.k161SeqBenefFieldSpecified
            End Get
            Set
                Me.k161SeqBenefFieldSpecified = value
                Me.RaisePropertyChanged("k161SeqBenefSpecified")
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=44)>  _
        Public Property k161SeqEtapa() As Integer
            Get
                Return Me.k161SeqEtapaField
            End Get
            Set
                Me.k161SeqEtapaField = value
                Me.RaisePropertyChanged("k161SeqEtapa")
            End Set
        End Property

        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property k161SeqEtapaSpecified() As Boolean
            Get
                Return Me.k161SeqEtapaFieldSpecified
            End Get
            Set
                Me.k161SeqEtapaFieldSpecified = value
                Me.RaisePropertyChanged("k161SeqEtapaSpecified")
            End Set
        End Property

        ''' <summary>
        ''' At Order 45, the element is named exactly k161SeqTexto. The name is taken from the
        ''' property because the attribute sets no ElementName.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=45)>  _
        Public Property k161SeqTexto() As Integer
            Get
                Return Me.k161SeqTextoField
            End Get
            Set
                Me.k161SeqTextoField = value
                Me.RaisePropertyChanged("k161SeqTexto")
            End Set
        End Property

        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property k161SeqTextoSpecified() As Boolean
            Get
                Return Me.k161SeqTextoFieldSpecified
            End Get
            Set
                Me.k161SeqTextoFieldSpecified = value
                Me.RaisePropertyChanged("k161SeqTextoSpecified")
            End Set
        End Property

        ''' <summary>
        ''' Order 46 closes the group of four Integer elements; the next element, at Order 47, is an
        ''' SByte again.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=46)>  _
        Public Property k161SeqUniPena() As Integer
            Get
                Return Me.k161SeqUniPenaField
            End Get
            Set
                Me.k161SeqUniPenaField = value
                Me.RaisePropertyChanged("k161SeqUniPena")
            End Set
        End Property

        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property k161SeqUniPenaSpecified() As Boolean
            Get
                Return Me.k161SeqUniPenaFieldSpecified
            End Get
            Set
                Me.k161SeqUniPenaFieldSpecified = value
                Me.RaisePropertyChanged("k161SeqUniPenaSpecified")
            End Set
        End Property

        ''' <summary>
        ''' Order 47 begins the final three SByte elements, at Orders 47, 48 and 49.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=47)>  _
        Public Property k161Situacao() As SByte
            Get
                Return Me.k161SituacaoField
            End Get
            Set
                Me.k161SituacaoField = value
                Me.RaisePropertyChanged("k161Situacao")
            End Set
        End Property

        ''' <summary>
        ''' Written only when k161SituacaoSpecified is True. An incoming record without the element
        ''' leaves k161Situacao at 0 with this flag False, so a 0 here must be read together with
        ''' the flag.
        ''' </summary>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property k161SituacaoSpecified() As Boolean
            Get
                Return Me.k161SituacaoFieldSpecified
            End Get
            Set
                Me.k161SituacaoFieldSpecified = value
                Me.RaisePropertyChanged("k161SituacaoSpecified")
            End Set
        End Property

        ''' <summary>
        ''' Order 48 sits between k161Situacao and k161Venc10anos.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=48)>  _
        Public Property k161SolEmissao() As SByte
            Get
                Return Me.k161SolEmissaoField
            End Get
            Set
                Me.k161SolEmissaoField = value
                Me.RaisePropertyChanged("k161SolEmissao")
            End Set
        End Property

        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property k161SolEmissaoSpecified() As Boolean
            Get
                ' This flag for Order 48 reads True after a read only when the response carried
                ' k161SolEmissao.
                Return Me.k161SolEmissaoFieldSpecified
            End Get
            Set
                Me.k161SolEmissaoFieldSpecified = value
                Me.RaisePropertyChanged("k161SolEmissaoSpecified")
            End Set
        End Property

        ''' <summary>
        ''' This is the highest Order and so the last element written. An element added after it
        ''' needs Order 50.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=49)>  _
        Public Property k161Venc10anos() As SByte
            Get
                ' Serialize reads values only through getters like this one, so writing a record
                ' to XML raises no PropertyChanged at all.
                Return Me.k161Venc10anosField
            End Get
            Set
                ' XmlSerializer reads and writes only public properties that have both a getter
                ' and a setter. Removing a setter from any serialised property here would drop
                ' that element from output and input alike.
                Me.k161Venc10anosField = value
                ' The event is raised after the store, as in every setter here, so a handler that
                ' reads k161Venc10anos gets the assigned number.
                Me.RaisePropertyChanged("k161Venc10anos")
            End Set
        End Property

        ''' <summary>
        ''' When this flag is False, the sequence ends at k161SituacaoSpecified's pair or earlier,
        ''' depending on which flags are set. Omitted elements leave no placeholder in the XML.
        ''' </summary>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property k161Venc10anosSpecified() As Boolean
            Get
                ' XmlSerializer builds a fresh instance on every Deserialize call. Handlers
                ' attached to an older instance see none of a response's values, so the caller
                ' must bind the returned object instead.
                Return Me.k161Venc10anosFieldSpecified
            End Get
            Set
                ' A read sets this to True when the response includes <k161Venc10anos>. A caller
                ' sets it before Serialize to make the Order 49 element the final one written.
                Me.k161Venc10anosFieldSpecified = value
                ' The name passed here is the flag's own, so a binding on k161Venc10anosSpecified
                ' refreshes separately from a binding on k161Venc10anos.
                Me.RaisePropertyChanged("k161Venc10anosSpecified")
            End Set
        End Property

        ''' <summary>
        ''' Handlers run synchronously on the thread that called the setter, before the setter
        ''' returns. A setter called off the UI thread therefore reaches any bound Windows Forms
        ''' control on that same thread.
        ''' </summary>
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged

        ''' <summary>
        ''' This runs on every set, even when the new value equals the old one, so bound controls
        ''' refresh each time. The string passed in must match the property name exactly. If a
        ''' property is renamed without updating its string, bindings on it stop refreshing, and
        ''' nothing reports the mismatch.
        ''' </summary>
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            ' RaiseEvent does nothing when no handler is attached, so a setter called on an
            ' unbound instance costs only the event-args allocation. The sender is always this
            ' instance.
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class

End Namespace
