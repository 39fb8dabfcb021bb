' Defines two XML data classes, a credentialed-party record and a penalty record, that
' XmlSerializer maps to and from elements of the service namespace. The larger record holds scalar
' details and several repeated lists, one of which is a sequence of penalidadeED items, so
' penalties travel nested inside it. Each value-type member is paired with a Boolean Specified
' switch that decides whether its element is written and reports whether it was read. Strings,
' arrays and the sessionED members have no such switch and are written whenever they are not
' Nothing. Each setter stores its value and then raises PropertyChanged through the class's
' RaisePropertyChanged, so bound views see every assignment, including those the serializer makes
' while reading.
Option Strict Off
Option Explicit On

Imports System.ComponentModel
Imports System.Xml.Serialization

Namespace CredenciadoProfissionalWS

    ''' <summary>
    ''' XmlType places this type in the service namespace, while every member below uses Form
    ''' Unqualified, so the child elements themselves carry no namespace. DebuggerStepThrough makes
    ''' the debugger step over these accessors, so stopping inside one needs a breakpoint set in
    ''' that setter. Serializable also allows runtime binary serialization of the private fields,
    ''' which is separate from the XML mapping.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.8009"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://credenciadoprofissional.caf.procergs.com/")>  _
    Public Class dadosCredenciadoED
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged

        ''' <summary>
        ''' As an Integer this defaults to 0, which cannot be told apart from a real zero;
        ''' cepFieldSpecified is what separates "not sent" from "sent as 0".
        ''' </summary>
        Private cepField As Integer

        ''' <summary>
        ''' Starts False, so a freshly built instance leaves cep out of the XML until a caller sets
        ''' cepSpecified to True; the cep setter never touches this flag, so both must be set.
        ''' </summary>
        Private cepFieldSpecified As Boolean

        Private codMunicipioField As Integer

        Private codMunicipioFieldSpecified As Boolean

        Private codMunicipioSedeField As Integer

        Private codMunicipioSedeFieldSpecified As Boolean

        Private codRegionalField As Short

        Private codRegionalFieldSpecified As Boolean

        ''' <summary>
        ''' Reference-typed, so it needs no Specified flag: Nothing leaves the dadosSessao element
        ''' out entirely.
        ''' </summary>
        Private dadosSessaoField As sessionED

        Private dthValidadeCredenField As Date

        Private dthValidadeCredenFieldSpecified As Boolean

        Private enderecoField As String

        Private indResponsavelPresenteField As String

        ''' <summary>
        ''' The seven list fields below are plain arrays that start as Nothing and are replaced
        ''' whole through their setters; changing one item in place goes through no setter and
        ''' raises no PropertyChanged.
        ''' </summary>
        Private listaPenalidadeEDField() As penalidadeED

        Private listaProfisVincDesvincEDField() As profisVincDesvincED

        Private listaProfissionaisDesvinculadosField() As profisVincDesvincED

        Private listaProfissionaisVinculadosField() As profisVincDesvincED

        Private listaVeicVincDesvincEDField() As veicVincDesvincED

        Private listaVeiculosDesvinculadosField() As veicVincDesvincED

        Private listaVeiculosVinculadosField() As veicVincDesvincED

        Private nomeField As String

        Private nomeFantasiaField As String

        Private nomeMunicipioField As String

        Private nomeMunicipioSedeField As String

        Private nomeRegionalField As String

        Private nroIntDadosCredenciadoField As Integer

        Private nroIntDadosCredenciadoFieldSpecified As Boolean

        Private nroIntFiscalizacaoField As Integer

        Private nroIntFiscalizacaoFieldSpecified As Boolean

        ''' <summary>
        ''' Held as a Long, so only the digits' numeric value is kept; a leading zero or any
        ''' punctuation in a phone string cannot be represented here.
        ''' </summary>
        Private telefoneField As Long

        Private telefoneFieldSpecified As Boolean

        ''' <summary>
        ''' Order fixes this element's place in the written sequence. XmlSerializer rejects the type
        ''' if some serialized members declare Order and others do not, so a new property in this
        ''' class needs an Order too, the next free number being 23.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=0)>  _
        Public Property cep() As Integer
            Get
                Return Me.cepField
            End Get
            Set
                Me.cepField = value
                Me.RaisePropertyChanged("cep")
            End Set
        End Property

        ''' <summary>
        ''' XmlIgnore keeps this switch from becoming an element; XmlSerializer instead finds it by
        ''' name (member name plus Specified). When False, cep is skipped on write; on read it
        ''' becomes True only if a cep element was present. Example: cep = 12345 with cepSpecified
        ''' False produces no cep element at all.
        ''' </summary>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property cepSpecified() As Boolean
            Get
                Return Me.cepFieldSpecified
            End Get
            Set
                Me.cepFieldSpecified = value
                Me.RaisePropertyChanged("cepSpecified")
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=1)>  _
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
        ''' Kept apart from codMunicipio, each with its own Specified flag, so either can be sent
        ''' without the other.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=2)>  _
        Public Property codMunicipioSede() As Integer
            Get
                Return Me.codMunicipioSedeField
            End Get
            Set
                Me.codMunicipioSedeField = value
                Me.RaisePropertyChanged("codMunicipioSede")
            End Set
        End Property

        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property codMunicipioSedeSpecified() As Boolean
            Get
                Return Me.codMunicipioSedeFieldSpecified
            End Get
            Set
                Me.codMunicipioSedeFieldSpecified = value
                Me.RaisePropertyChanged("codMunicipioSedeSpecified")
            End Set
        End Property

        ''' <summary>
        ''' A Short, so only -32768 to 32767 fits; an incoming codRegional of 40000 makes
        ''' deserialization fail instead of wrapping.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=3)>  _
        Public Property codRegional() As Short
            Get
                Return Me.codRegionalField
            End Get
            Set
                Me.codRegionalField = value
                Me.RaisePropertyChanged("codRegional")
            End Set
        End Property

        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property codRegionalSpecified() As Boolean
            Get
                Return Me.codRegionalFieldSpecified
            End Get
            Set
                Me.codRegionalFieldSpecified = value
                Me.RaisePropertyChanged("codRegionalSpecified")
            End Set
        End Property

        ''' <summary>
        ''' Position 4 places dadosSessao between codRegional and dthValidadeCreden, and the
        ''' elements are written in that Order.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=4)>  _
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
        ''' A Date is written as an xs:dateTime value; since a Date defaults to its minimum value
        ''' and is never Nothing, dthValidadeCredenSpecified alone decides whether it appears.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=5)>  _
        Public Property dthValidadeCreden() As Date
            Get
                Return Me.dthValidadeCredenField
            End Get
            Set
                Me.dthValidadeCredenField = value
                Me.RaisePropertyChanged("dthValidadeCreden")
            End Set
        End Property

        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property dthValidadeCredenSpecified() As Boolean
            Get
                Return Me.dthValidadeCredenFieldSpecified
            End Get
            Set
                Me.dthValidadeCredenFieldSpecified = value
                Me.RaisePropertyChanged("dthValidadeCredenSpecified")
            End Set
        End Property

        ''' <summary>
        ''' Strings carry no Specified switch: Nothing omits the element, while an empty string
        ''' still writes an empty endereco element.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=6)>  _
        Public Property endereco() As String
            Get
                Return Me.enderecoField
            End Get
            Set
                Me.enderecoField = value
                Me.RaisePropertyChanged("endereco")
            End Set
        End Property

        ''' <summary>
        ''' Kept as free text; nothing in this class restricts its length or the values it may hold.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=7)>  _
        Public Property indResponsavelPresente() As String
            Get
                Return Me.indResponsavelPresenteField
            End Get
            Set
                Me.indResponsavelPresenteField = value
                Me.RaisePropertyChanged("indResponsavelPresente")
            End Set
        End Property

        ''' <summary>
        ''' Because this array carries XmlElement rather than XmlArray, its items are written as
        ''' repeated sibling listaPenalidadeED elements with no wrapping list element. IsNullable
        ''' True means a Nothing entry inside the array is written as an empty element marked
        ''' xsi:nil instead of being dropped, so an array of three items whose second is Nothing
        ''' still yields three elements.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute("listaPenalidadeED", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, IsNullable:=true, Order:=8)>  _
        Public Property listaPenalidadeED() As penalidadeED()
            Get
                Return Me.listaPenalidadeEDField
            End Get
            Set
                Me.listaPenalidadeEDField = value
                Me.RaisePropertyChanged("listaPenalidadeED")
            End Set
        End Property

        ''' <summary>
        ''' This list and the two profissionais lists below share the element type
        ''' profisVincDesvincED and are told apart only by element name, so renaming one changes
        ''' which list incoming items land in.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute("listaProfisVincDesvincED", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, IsNullable:=true, Order:=9)>  _
        Public Property listaProfisVincDesvincED() As profisVincDesvincED()
            Get
                Return Me.listaProfisVincDesvincEDField
            End Get
            Set
                Me.listaProfisVincDesvincEDField = value
                Me.RaisePropertyChanged("listaProfisVincDesvincED")
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute("listaProfissionaisDesvinculados", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, IsNullable:=true, Order:=10)>  _
        Public Property listaProfissionaisDesvinculados() As profisVincDesvincED()
            Get
                Return Me.listaProfissionaisDesvinculadosField
            End Get
            Set
                Me.listaProfissionaisDesvinculadosField = value
                Me.RaisePropertyChanged("listaProfissionaisDesvinculados")
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute("listaProfissionaisVinculados", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, IsNullable:=true, Order:=11)>  _
        Public Property listaProfissionaisVinculados() As profisVincDesvincED()
            Get
                Return Me.listaProfissionaisVinculadosField
            End Get
            Set
                Me.listaProfissionaisVinculadosField = value
                Me.RaisePropertyChanged("listaProfissionaisVinculados")
            End Set
        End Property

        ''' <summary>
        ''' Same arrangement as the professional lists: three arrays of veicVincDesvincED
        ''' distinguished solely by their element names listaVeicVincDesvincED,
        ''' listaVeiculosDesvinculados and listaVeiculosVinculados.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute("listaVeicVincDesvincED", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, IsNullable:=true, Order:=12)>  _
        Public Property listaVeicVincDesvincED() As veicVincDesvincED()
            Get
                Return Me.listaVeicVincDesvincEDField
            End Get
            Set
                Me.listaVeicVincDesvincEDField = value
                Me.RaisePropertyChanged("listaVeicVincDesvincED")
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute("listaVeiculosDesvinculados", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, IsNullable:=true, Order:=13)>  _
        Public Property listaVeiculosDesvinculados() As veicVincDesvincED()
            Get
                Return Me.listaVeiculosDesvinculadosField
            End Get
            Set
                Me.listaVeiculosDesvinculadosField = value
                Me.RaisePropertyChanged("listaVeiculosDesvinculados")
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute("listaVeiculosVinculados", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, IsNullable:=true, Order:=14)>  _
        Public Property listaVeiculosVinculados() As veicVincDesvincED()
            Get
                Return Me.listaVeiculosVinculadosField
            End Get
            Set
                Me.listaVeiculosVinculadosField = value
                Me.RaisePropertyChanged("listaVeiculosVinculados")
            End Set
        End Property

        ''' <summary>
        ''' Order 15 follows the last list, so every list item is written before any of the name
        ''' fields.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=15)>  _
        Public Property nome() As String
            Get
                Return Me.nomeField
            End Get
            Set
                Me.nomeField = value
                Me.RaisePropertyChanged("nome")
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=16)>  _
        Public Property nomeFantasia() As String
            Get
                Return Me.nomeFantasiaField
            End Get
            Set
                Me.nomeFantasiaField = value
                Me.RaisePropertyChanged("nomeFantasia")
            End Set
        End Property

        ''' <summary>
        ''' Neither name here is derived from codMunicipio or codMunicipioSede; a caller that
        ''' changes a code must update the matching name itself.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=17)>  _
        Public Property nomeMunicipio() As String
            Get
                Return Me.nomeMunicipioField
            End Get
            Set
                Me.nomeMunicipioField = value
                Me.RaisePropertyChanged("nomeMunicipio")
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=18)>  _
        Public Property nomeMunicipioSede() As String
            Get
                Return Me.nomeMunicipioSedeField
            End Get
            Set
                Me.nomeMunicipioSedeField = value
                Me.RaisePropertyChanged("nomeMunicipioSede")
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=19)>  _
        Public Property nomeRegional() As String
            Get
                Return Me.nomeRegionalField
            End Get
            Set
                Me.nomeRegionalField = value
                Me.RaisePropertyChanged("nomeRegional")
            End Set
        End Property

        ''' <summary>
        ''' Also present on each penalidadeED, but nothing in either class keeps the two values
        ''' equal; the parent's setter does not touch the penalties in its list.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=20)>  _
        Public Property nroIntDadosCredenciado() As Integer
            Get
                Return Me.nroIntDadosCredenciadoField
            End Get
            Set
                Me.nroIntDadosCredenciadoField = value
                Me.RaisePropertyChanged("nroIntDadosCredenciado")
            End Set
        End Property

        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property nroIntDadosCredenciadoSpecified() As Boolean
            Get
                Return Me.nroIntDadosCredenciadoFieldSpecified
            End Get
            Set
                Me.nroIntDadosCredenciadoFieldSpecified = value
                Me.RaisePropertyChanged("nroIntDadosCredenciadoSpecified")
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=21)>  _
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

        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=22)>  _
        Public Property telefone() As Long
            Get
                Return Me.telefoneField
            End Get
            Set
                Me.telefoneField = value
                Me.RaisePropertyChanged("telefone")
            End Set
        End Property

        ''' <summary>
        ''' Same convention as cepSpecified: telefone = 0 with this flag True is written as 0, while
        ''' False omits the element whatever the value.
        ''' </summary>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property telefoneSpecified() As Boolean
            Get
                Return Me.telefoneFieldSpecified
            End Get
            Set
                Me.telefoneFieldSpecified = value
                Me.RaisePropertyChanged("telefoneSpecified")
            End Set
        End Property

        ''' <summary>
        ''' Declared to satisfy INotifyPropertyChanged; VB's RaiseEvent does nothing when no handler
        ''' is attached, so the setters behave the same with or without listeners.
        ''' </summary>
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged

        ''' <summary>
        ''' Every setter calls this after storing its value, so the event fires on each assignment,
        ''' even when the new value equals the old, and handlers run synchronously on the setter's
        ''' thread. Each setter passes its property name as a string literal, so renaming a property
        ''' means editing that string too, or bindings listening for the old name stop updating.
        ''' </summary>
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class

    ''' <summary>
    ''' The penalty record carried in dadosCredenciadoED.listaPenalidadeED, mapped in the same
    ''' namespace with the same Specified and notification conventions; its Order numbering restarts
    ''' at 0 and runs to 13.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.8009"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://credenciadoprofissional.caf.procergs.com/")>  _
    Public Class penalidadeED
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged

        ''' <summary>
        ''' Each penalty carries its own dadosSessao reference, separate from the one on the
        ''' enclosing dadosCredenciadoED; the two may point to different objects or be Nothing
        ''' independently.
        ''' </summary>
        Private dadosSessaoField As sessionED

        Private descricaoField As String

        ''' <summary>
        ''' The Integer members from here down are each paired with a Specified flag; this class
        ''' only stores and transports their values and interprets none of them.
        ''' </summary>
        Private hmsTransKgid228Field As Integer

        Private hmsTransKgid228FieldSpecified As Boolean

        Private nroIntDadosCredenciadoField As Integer

        Private nroIntDadosCredenciadoFieldSpecified As Boolean

        Private nroIntPenalidadeField As Integer

        Private nroIntPenalidadeFieldSpecified As Boolean

        Private samdEncvincKgid228Field As Integer

        Private samdEncvincKgid228FieldSpecified As Boolean

        Private samdImposicKgid228Field As Integer

        Private samdImposicKgid228FieldSpecified As Boolean

        Private samdTransKgid228Field As Integer

        Private samdTransKgid228FieldSpecified As Boolean

        Private samdValidKgid228dField As Integer

        Private samdValidKgid228dFieldSpecified As Boolean

        Private seqTextoKgid228Field As Integer

        Private seqTextoKgid228FieldSpecified As Boolean

        Private seqTextoKgid260Field As Integer

        Private seqTextoKgid260FieldSpecified As Boolean

        ''' <summary>
        ''' Unlike its numbered neighbours this has no Specified flag, so setting it to Nothing is
        ''' what leaves it out.
        ''' </summary>
        Private textoKgid260Field As String

        Private tpHistK528Field As Short

        Private tpHistK528FieldSpecified As Boolean

        ''' <summary>
        ''' Held as a Long, so values above the Integer limit of 2147483647 still fit; the class
        ''' applies no scaling or rounding to it.
        ''' </summary>
        Private valorMultaKgid228dField As Long

        Private valorMultaKgid228dFieldSpecified As Boolean

        ''' <summary>
        ''' Order 0 puts dadosSessao first inside each penalidadeED element; a new serialized member
        ''' here must take an Order too, the next free number being 14.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=0)>  _
        Public Property dadosSessao() As sessionED
            Get
                Return Me.dadosSessaoField
            End Get
            Set
                Me.dadosSessaoField = value
                Me.RaisePropertyChanged("dadosSessao")
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=1)>  _
        Public Property descricao() As String
            Get
                Return Me.descricaoField
            End Get
            Set
                Me.descricaoField = value
                Me.RaisePropertyChanged("descricao")
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=2)>  _
        Public Property hmsTransKgid228() As Integer
            Get
                Return Me.hmsTransKgid228Field
            End Get
            Set
                Me.hmsTransKgid228Field = value
                Me.RaisePropertyChanged("hmsTransKgid228")
            End Set
        End Property

        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property hmsTransKgid228Specified() As Boolean
            Get
                Return Me.hmsTransKgid228FieldSpecified
            End Get
            Set
                Me.hmsTransKgid228FieldSpecified = value
                Me.RaisePropertyChanged("hmsTransKgid228Specified")
            End Set
        End Property

        ''' <summary>
        ''' Written for each penalty on its own, even when the enclosing dadosCredenciadoED carries
        ''' a number; the setter makes no comparison with any parent.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=3)>  _
        Public Property nroIntDadosCredenciado() As Integer
            Get
                Return Me.nroIntDadosCredenciadoField
            End Get
            Set
                Me.nroIntDadosCredenciadoField = value
                Me.RaisePropertyChanged("nroIntDadosCredenciado")
            End Set
        End Property

        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property nroIntDadosCredenciadoSpecified() As Boolean
            Get
                Return Me.nroIntDadosCredenciadoFieldSpecified
            End Get
            Set
                Me.nroIntDadosCredenciadoFieldSpecified = value
                Me.RaisePropertyChanged("nroIntDadosCredenciadoSpecified")
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=4)>  _
        Public Property nroIntPenalidade() As Integer
            Get
                Return Me.nroIntPenalidadeField
            End Get
            Set
                Me.nroIntPenalidadeField = value
                Me.RaisePropertyChanged("nroIntPenalidade")
            End Set
        End Property

        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property nroIntPenalidadeSpecified() As Boolean
            Get
                Return Me.nroIntPenalidadeFieldSpecified
            End Get
            Set
                Me.nroIntPenalidadeFieldSpecified = value
                Me.RaisePropertyChanged("nroIntPenalidadeSpecified")
            End Set
        End Property

        ''' <summary>
        ''' This member and the other Kgid228 members below are independent: setting one neither
        ''' sets nor clears any other value or Specified flag.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=5)>  _
        Public Property samdEncvincKgid228() As Integer
            Get
                Return Me.samdEncvincKgid228Field
            End Get
            Set
                Me.samdEncvincKgid228Field = value
                Me.RaisePropertyChanged("samdEncvincKgid228")
            End Set
        End Property

        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property samdEncvincKgid228Specified() As Boolean
            Get
                Return Me.samdEncvincKgid228FieldSpecified
            End Get
            Set
                Me.samdEncvincKgid228FieldSpecified = value
                Me.RaisePropertyChanged("samdEncvincKgid228Specified")
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=6)>  _
        Public Property samdImposicKgid228() As Integer
            Get
                Return Me.samdImposicKgid228Field
            End Get
            Set
                Me.samdImposicKgid228Field = value
                Me.RaisePropertyChanged("samdImposicKgid228")
            End Set
        End Property

        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property samdImposicKgid228Specified() As Boolean
            Get
                Return Me.samdImposicKgid228FieldSpecified
            End Get
            Set
                Me.samdImposicKgid228FieldSpecified = value
                Me.RaisePropertyChanged("samdImposicKgid228Specified")
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=7)>  _
        Public Property samdTransKgid228() As Integer
            Get
                Return Me.samdTransKgid228Field
            End Get
            Set
                Me.samdTransKgid228Field = value
                Me.RaisePropertyChanged("samdTransKgid228")
            End Set
        End Property

        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property samdTransKgid228Specified() As Boolean
            Get
                Return Me.samdTransKgid228FieldSpecified
            End Get
            Set
                Me.samdTransKgid228FieldSpecified = value
                Me.RaisePropertyChanged("samdTransKgid228Specified")
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=8)>  _
        Public Property samdValidKgid228d() As Integer
            Get
                Return Me.samdValidKgid228dField
            End Get
            Set
                Me.samdValidKgid228dField = value
                Me.RaisePropertyChanged("samdValidKgid228d")
            End Set
        End Property

        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property samdValidKgid228dSpecified() As Boolean
            Get
                Return Me.samdValidKgid228dFieldSpecified
            End Get
            Set
                Me.samdValidKgid228dFieldSpecified = value
                Me.RaisePropertyChanged("samdValidKgid228dSpecified")
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=9)>  _
        Public Property seqTextoKgid228() As Integer
            Get
                Return Me.seqTextoKgid228Field
            End Get
            Set
                Me.seqTextoKgid228Field = value
                Me.RaisePropertyChanged("seqTextoKgid228")
            End Set
        End Property

        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property seqTextoKgid228Specified() As Boolean
            Get
                Return Me.seqTextoKgid228FieldSpecified
            End Get
            Set
                Me.seqTextoKgid228FieldSpecified = value
                Me.RaisePropertyChanged("seqTextoKgid228Specified")
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=10)>  _
        Public Property seqTextoKgid260() As Integer
            Get
                Return Me.seqTextoKgid260Field
            End Get
            Set
                Me.seqTextoKgid260Field = value
                Me.RaisePropertyChanged("seqTextoKgid260")
            End Set
        End Property

        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property seqTextoKgid260Specified() As Boolean
            Get
                Return Me.seqTextoKgid260FieldSpecified
            End Get
            Set
                Me.seqTextoKgid260FieldSpecified = value
                Me.RaisePropertyChanged("seqTextoKgid260Specified")
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=11)>  _
        Public Property textoKgid260() As String
            Get
                Return Me.textoKgid260Field
            End Get
            Set
                Me.textoKgid260Field = value
                Me.RaisePropertyChanged("textoKgid260")
            End Set
        End Property

        ''' <summary>
        ''' A Short like codRegional, so an incoming value outside -32768 to 32767 makes
        ''' deserialization fail.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=12)>  _
        Public Property tpHistK528() As Short
            Get
                Return Me.tpHistK528Field
            End Get
            Set
                Me.tpHistK528Field = value
                Me.RaisePropertyChanged("tpHistK528")
            End Set
        End Property

        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property tpHistK528Specified() As Boolean
            Get
                Return Me.tpHistK528FieldSpecified
            End Get
            Set
                Me.tpHistK528FieldSpecified = value
                Me.RaisePropertyChanged("tpHistK528Specified")
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=13)>  _
        Public Property valorMultaKgid228d() As Long
            Get
                Return Me.valorMultaKgid228dField
            End Get
            Set
                Me.valorMultaKgid228dField = value
                Me.RaisePropertyChanged("valorMultaKgid228d")
            End Set
        End Property

        ''' <summary>
        ''' When False the value is left out even if nonzero, so a receiver cannot tell it from a
        ''' penalty that never had one.
        ''' </summary>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property valorMultaKgid228dSpecified() As Boolean
            Get
                Return Me.valorMultaKgid228dFieldSpecified
            End Get
            Set
                Me.valorMultaKgid228dFieldSpecified = value
                Me.RaisePropertyChanged("valorMultaKgid228dSpecified")
            End Set
        End Property

        ''' <summary>
        ''' Each class owns its own event, so a handler on a dadosCredenciadoED does not hear
        ''' changes made to the penalidadeED items inside its list; those need handlers of their
        ''' own.
        ''' </summary>
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged

        ''' <summary>
        ''' Same pattern as the parent class: runs after every assignment, including those made by
        ''' XmlSerializer while it builds a penalty from XML.
        ''' </summary>
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class

End Namespace
