Option Strict Off
Option Explicit On

Namespace DadosCredenciadoWS
''' <summary>
''' Serializable data record for one case, written to and read from the service by XmlSerializer.
''' XmlSerializer creates it through the implicit public parameterless constructor. Any constructor
''' added here must keep a public one with no parameters, or building a serializer for this type
''' fails. The XmlType namespace applies to the type itself. Every child element is declared
''' Unqualified, so the child elements carry no namespace in the XML. DesignerCategory("code") makes
''' Visual Studio open the file in the code editor rather than a component designer.
''' DebuggerStepThrough makes step-into pass over all of these accessors.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.8009"), _
 System.SerializableAttribute(), _
 System.Diagnostics.DebuggerStepThroughAttribute(), _
 System.ComponentModel.DesignerCategoryAttribute("code"), _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://dadoscredenciado.caf.teltalix.com/")> _
Public Class crdProcessoED
	Inherits Object
	Implements System.ComponentModel.INotifyPropertyChanged

	''' <summary>
	''' Backing fields for the public properties below, one per XML element. Each numeric field has
	''' a partner ...FieldSpecified Boolean. A new instance starts with every number at 0 and every
	''' flag at False, so it writes none of the numeric elements until their flags are set. String
	''' fields have no partner flag and start as Nothing, which XmlSerializer writes as no element
	''' at all.
	''' </summary>
	Private dadosSessaoField As sessionED

	''' <summary>
	''' Within the class only the k100CarDbtSamd setter writes this field, so every change to it is
	''' followed by a PropertyChanged notification for that name.
	''' </summary>
	Private k100CarDbtSamdField As Integer

	''' <summary>
	''' Only the k100CarDbtSamdSpecified setter writes this field. XmlSerializer reaches it only
	''' through that public property and never through the private field.
	''' </summary>
	Private k100CarDbtSamdFieldSpecified As Boolean

	Private k100CarFurSamdField As Integer

	Private k100CarFurSamdFieldSpecified As Boolean

	''' <summary>
	''' k100CepField pairs with k100CepFieldSpecified two lines below. The worked example on the
	''' k100Cep property shows how the two combine when the record is written.
	''' </summary>
	Private k100CepField As Integer

	Private k100CepFieldSpecified As Boolean

	''' <summary>
	''' String fields such as this one have no partner flag, so the field alone decides both the
	''' element's text and whether the element appears at all.
	''' </summary>
	Private k100ChassiOriField As String

	Private k100ClienteField As String

	Private k100CodLogradField As Integer

	Private k100CodLogradFieldSpecified As Boolean

	Private k100CodMunicipField As Integer

	Private k100CodMunicipFieldSpecified As Boolean

	Private k100CodOatBoField As Integer

	Private k100CodOatBoFieldSpecified As Boolean

	Private k100ComplementoField As String

	''' <summary>
	''' k100DevolTipoField is SByte, so any value it can hold already lies in -128 to 127. Any value
	''' stored here can be written into its element without range trouble.
	''' </summary>
	Private k100DevolTipoField As SByte

	Private k100DevolTipoFieldSpecified As Boolean

	Private k100FurtadoField As SByte

	Private k100FurtadoFieldSpecified As Boolean

	''' <summary>
	''' The k100Hms... fields here and the k100Samd... fields further down are plain Integers. The
	''' class stores whatever number is assigned and applies no range or format check to any of
	''' them.
	''' </summary>
	Private k100HmsAltField As Integer

	Private k100HmsAltFieldSpecified As Boolean

	Private k100HmsCriaField As Integer

	Private k100HmsCriaFieldSpecified As Boolean

	Private k100HmsIncField As Integer

	Private k100HmsIncFieldSpecified As Boolean

	Private k100HmsSaidaField As Integer

	Private k100HmsSaidaFieldSpecified As Boolean

	''' <summary>
	''' k100IdAgenteField holds a String exactly as assigned. Nothing in the class trims it, pads it
	''' or checks its length before it is serialized.
	''' </summary>
	Private k100IdAgenteField As String

	''' <summary>
	''' Short field. k100IsentoAntField further down has the same type, so assigning one property
	''' from the other at the caller needs no conversion.
	''' </summary>
	Private k100IsentoField As Short

	Private k100IsentoFieldSpecified As Boolean

	Private k100IsentoAntField As Short

	Private k100IsentoAntFieldSpecified As Boolean

	''' <summary>
	''' k100MotivoBaixaField, k100MotivoIrregField and k100MotivoRetenField are independent. No code
	''' in the class relates, compares or copies one of them into another.
	''' </summary>
	Private k100MotivoBaixaField As Short

	Private k100MotivoBaixaFieldSpecified As Boolean

	Private k100MotivoIrregField As Short

	Private k100MotivoIrregFieldSpecified As Boolean

	Private k100MotivoRetenField As SByte

	Private k100MotivoRetenFieldSpecified As Boolean

	Private k100MotvRemDifField As String

	Private k100MotvSemEstField As Short

	Private k100MotvSemEstFieldSpecified As Boolean

	''' <summary>
	''' Long field, eight bytes wide. The getter and setter pass the value through unchanged, so any
	''' Long the caller assigns reaches the XML as written once its flag is True.
	''' </summary>
	Private k100NroBoField As Long

	Private k100NroBoFieldSpecified As Boolean

	Private k100NroCadTrfField As Long

	Private k100NroCadTrfFieldSpecified As Boolean

	Private k100NroChassiField As String

	Private k100NroLogradField As Integer

	Private k100NroLogradFieldSpecified As Boolean

	Private k100NroMotorField As String

	''' <summary>
	''' k100NsuCamCrrField and k100NsuCrdField are both Longs. Like every numeric field here, each
	''' reports 0 through its getter until something assigns it.
	''' </summary>
	Private k100NsuCamCrrField As Long

	Private k100NsuCamCrrFieldSpecified As Boolean

	Private k100NsuCrdField As Long

	Private k100NsuCrdFieldSpecified As Boolean

	Private k100ObsCrdField As String

	Private k100ObsIrregField As String

	''' <summary>
	''' The seven k100Ofl... fields from here down to k100OflTpRespField are stored and exposed
	''' exactly like the rest. No grouping object or separate XML element wraps them.
	''' </summary>
	Private k100OflCodOrgField As Integer

	Private k100OflCodOrgFieldSpecified As Boolean

	Private k100OflNroField As Long

	Private k100OflNroFieldSpecified As Boolean

	Private k100OflNroRespField As String

	Private k100OflSamdDfiField As Integer

	Private k100OflSamdDfiFieldSpecified As Boolean

	Private k100OflSamdLibField As Integer

	Private k100OflSamdLibFieldSpecified As Boolean

	Private k100OflTpBoTcField As SByte

	Private k100OflTpBoTcFieldSpecified As Boolean

	Private k100OflTpRespField As SByte

	Private k100OflTpRespFieldSpecified As Boolean

	''' <summary>
	''' k100OperadorField is a Long, while the neighbouring k100OrgaoField and k100OrigemCadField
	''' are Shorts. Values moved between them at the caller can overflow going from Long to Short.
	''' </summary>
	Private k100OperadorField As Long

	Private k100OperadorFieldSpecified As Boolean

	Private k100OrgaoField As Short

	Private k100OrgaoFieldSpecified As Boolean

	Private k100OrigemCadField As Short

	Private k100OrigemCadFieldSpecified As Boolean

	Private k100PlacaField As String

	Private k100PlacaEntrField As String

	Private k100PointerField As Integer

	Private k100PointerFieldSpecified As Boolean

	Private k100PreSamdSaiField As Integer

	Private k100PreSamdSaiFieldSpecified As Boolean

	Private k100ProprietarioField As String

	Private k100RegStatusField As Short

	Private k100RegStatusFieldSpecified As Boolean

	Private k100RespCepEndField As Integer

	Private k100RespCepEndFieldSpecified As Boolean

	Private k100RespCodMunField As Integer

	Private k100RespCodMunFieldSpecified As Boolean

	Private k100RespCpfcnpjField As Long

	Private k100RespCpfcnpjFieldSpecified As Boolean

	Private k100RespLogradField As String

	Private k100RespTipoField As SByte

	Private k100RespTipoFieldSpecified As Boolean

	Private k100RespTpPesField As SByte

	Private k100RespTpPesFieldSpecified As Boolean

	Private k100RetInstrlibField As Short

	Private k100RetInstrlibFieldSpecified As Boolean

	''' <summary>
	''' k100RetNomeField through k100RetUfDocField are four Strings and one Short. Only the Short,
	''' k100RetTpdocField, has a Specified partner.
	''' </summary>
	Private k100RetNomeField As String

	Private k100RetNroDocField As String

	Private k100RetOrgDocField As String

	Private k100RetTpdocField As Short

	Private k100RetTpdocFieldSpecified As Boolean

	Private k100RetUfDocField As String

	Private k100RgAutorBoField As Long

	Private k100RgAutorBoFieldSpecified As Boolean

	''' <summary>
	''' Each of the six k100Samd... Integer fields pairs with its own flag. Nothing in the class
	''' compares their values or requires them in any order.
	''' </summary>
	Private k100SamdAltField As Integer

	Private k100SamdAltFieldSpecified As Boolean

	Private k100SamdBaixaField As Integer

	Private k100SamdBaixaFieldSpecified As Boolean

	Private k100SamdCriaField As Integer

	Private k100SamdCriaFieldSpecified As Boolean

	Private k100SamdIncField As Integer

	Private k100SamdIncFieldSpecified As Boolean

	Private k100SamdIncOriField As Integer

	Private k100SamdIncOriFieldSpecified As Boolean

	Private k100SamdSaidaField As Integer

	Private k100SamdSaidaFieldSpecified As Boolean

	Private k100SitPagAntField As Short

	Private k100SitPagAntFieldSpecified As Boolean

	Private k100SituacaoPagField As Short

	Private k100SituacaoPagFieldSpecified As Boolean

	''' <summary>
	''' k100TemRemocaoField is one of the SByte fields. It is written as xs:byte text such as "1" or
	''' "-1".
	''' </summary>
	Private k100TemRemocaoField As SByte

	Private k100TemRemocaoFieldSpecified As Boolean

	Private k100TerminalField As Integer

	Private k100TerminalFieldSpecified As Boolean

	Private k100TipoDocAprField As Short

	Private k100TipoDocAprFieldSpecified As Boolean

	Private k100TipoVeiculoField As Short

	Private k100TipoVeiculoFieldSpecified As Boolean

	''' <summary>
	''' k100TotalDiasField holds only the number assigned to it. Nothing in the class computes it
	''' from the other fields or keeps it in step with them.
	''' </summary>
	Private k100TotalDiasField As Integer

	Private k100TotalDiasFieldSpecified As Boolean

	Private k100TpBoTcField As SByte

	Private k100TpBoTcFieldSpecified As Boolean

	''' <summary>
	''' k100VeiAnoFabField and k100VeiAnoModField are separate Integers. The class applies no rule
	''' between them and accepts any pair of values.
	''' </summary>
	Private k100VeiAnoFabField As Integer

	Private k100VeiAnoFabFieldSpecified As Boolean

	Private k100VeiAnoModField As Integer

	Private k100VeiAnoModFieldSpecified As Boolean

	Private k100VeiCodCondField As Short

	Private k100VeiCodCondFieldSpecified As Boolean

	Private k100VeiCombustField As Short

	Private k100VeiCombustFieldSpecified As Boolean

	''' <summary>
	''' k100VeiCorField, k100VeiDesccondField and k100VeiMarcamodField are Strings with no flag,
	''' written whenever they are not Nothing. k100VeiOrigemDField after them is the last numeric
	''' field with a partner.
	''' </summary>
	Private k100VeiCorField As String

	Private k100VeiDesccondField As String

	Private k100VeiMarcamodField As String

	Private k100VeiOrigemDField As SByte

	Private k100VeiOrigemDFieldSpecified As Boolean

	''' <summary>
	''' k100VeiUfField is the last backing field. Because it is a String, the final element of the
	''' XML appears whenever this field is not Nothing.
	''' </summary>
	Private k100VeiUfField As String

	''' <summary>
	''' Order 0 makes dadosSessao the first child element written. The Order values on the
	''' serialized properties run from 0 to 84 with no gaps. XmlSerializer rejects a type where some
	''' serialized members carry Order and others do not. So a property added here needs its own
	''' Order value, placed where its element belongs in the sequence.
	''' </summary>
	<System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=0)> _
	Public Property dadosSessao() As sessionED
		Get
			' Returns the stored session with no check for Nothing. On a fresh instance the caller
			' receives the default value of sessionED.
			Return Me.dadosSessaoField
		End Get
		Set(ByVal value As sessionED)
			' The field is stored before the event is raised, so a handler that reads dadosSessao
			' already sees the new value. A value of Nothing leaves the element out of the XML.
			Me.dadosSessaoField = value
			' There is no equality check before raising. Assigning the same value again still
			' notifies every listener, and this is true of every setter in the class.
			Me.RaisePropertyChanged("dadosSessao")
		End Set
	End Property

	''' <summary>
	''' No ElementName is given, so the XML element is named exactly after the property. Renaming
	''' the property renames the element on the wire. It also requires changing the string passed to
	''' RaisePropertyChanged so listeners keep matching. With Order 1, this element follows
	''' dadosSessao.
	''' </summary>
	<System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=1)> _
	Public Property k100CarDbtSamd() As Integer
		Get
			' Returns the stored number even when k100CarDbtSamdSpecified is False. A caller
			' reading a deserialized record therefore sees 0 for a missing element unless it
			' checks the flag first.
			Return Me.k100CarDbtSamdField
		End Get
		Set(ByVal value As Integer)
			' XmlSerializer fills an instance by calling these setters, so reading each element
			' also raises PropertyChanged. On an instance the serializer has just created, no
			' handlers are attached yet.
			Me.k100CarDbtSamdField = value
			' Only the property name is passed along. PropertyChangedEventArgs carries no old or
			' new value, so a listener must read k100CarDbtSamd again to learn what it changed to.
			Me.RaisePropertyChanged("k100CarDbtSamd")
		End Set
	End Property

	''' <summary>
	''' XmlIgnore keeps the flag itself out of the XML. XmlSerializer pairs it with k100CarDbtSamd
	''' purely by the "&lt;name&gt;Specified" naming pattern. When writing, the element is emitted
	''' only while this is True. When reading, the serializer sets it True if the element was
	''' present and leaves it False if it was absent. Renaming either member breaks the pairing, and
	''' the value is then always written.
	''' </summary>
	<System.Xml.Serialization.XmlIgnoreAttribute()> _
	Public Property k100CarDbtSamdSpecified() As Boolean
		Get
			' XmlSerializer reads this getter while writing to decide whether to emit the
			' k100CarDbtSamd element. Reading it changes nothing and raises no notification.
			Return Me.k100CarDbtSamdFieldSpecified
		End Get
		Set(ByVal value As Boolean)
			' Setting the flag never touches the value, and setting the value never touches the
			' flag. A caller that wants k100CarDbtSamd sent must set both, and that raises two
			' PropertyChanged notifications.
			Me.k100CarDbtSamdFieldSpecified = value
			' Setting the flag back to False after a value was assigned withdraws the element from
			' the next serialization without resetting the stored number.
			Me.RaisePropertyChanged("k100CarDbtSamdSpecified")
		End Set
	End Property

	''' <summary>
	''' Order 2 places k100CarFurSamd immediately after k100CarDbtSamd in every document this class
	''' writes.
	''' </summary>
	<System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=2)> _
	Public Property k100CarFurSamd() As Integer
		Get
			' As with every Integer getter here, 0 comes back both for an element received as 0
			' and for one never received. Only k100CarFurSamdSpecified tells the two apart.
			Return Me.k100CarFurSamdField
		End Get
		Set(ByVal value As Integer)
			' Any Integer is accepted, including negatives, which are stored and written the same
			' way as positive numbers.
			Me.k100CarFurSamdField = value
			Me.RaisePropertyChanged("k100CarFurSamd")
		End Set
	End Property

	''' <summary>
	''' This flag carries XmlIgnore and no Order. Because it is excluded from serialization, it is
	''' not one of the members that must all carry an Order value.
	''' </summary>
	<System.Xml.Serialization.XmlIgnoreAttribute()> _
	Public Property k100CarFurSamdSpecified() As Boolean
		Get
			' The getter just returns the field. After Deserialize, a caller can check it to learn
			' whether the XML contained a k100CarFurSamd element at all.
			Return Me.k100CarFurSamdFieldSpecified
		End Get
		Set(ByVal value As Boolean)
			Me.k100CarFurSamdFieldSpecified = value
			Me.RaisePropertyChanged("k100CarFurSamdSpecified")
		End Set
	End Property

	''' <summary>
	''' Worked example of the flag rule. k100Cep = 12345 with k100CepSpecified left False writes no
	''' k100Cep element. k100Cep left at 0 with k100CepSpecified = True writes the element with the
	''' value 0. Zero and absent can only be told apart through the flag.
	''' </summary>
	<System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=3)> _
	Public Property k100Cep() As Integer
		Get
			' Returns the number regardless of the flag. For example, k100Cep still reads 12345
			' after k100CepSpecified is set back to False.
			Return Me.k100CepField
		End Get
		Set(ByVal value As Integer)
			Me.k100CepField = value
			Me.RaisePropertyChanged("k100Cep")
		End Set
	End Property

	''' <summary>
	''' After deserialization, False here means the element was missing from the XML. In that case
	''' k100Cep holds 0 because nothing was assigned to it, not because 0 was received.
	''' </summary>
	<System.Xml.Serialization.XmlIgnoreAttribute()> _
	Public Property k100CepSpecified() As Boolean
		Get
			Return Me.k100CepFieldSpecified
		End Get
		Set(ByVal value As Boolean)
			' Setting this back to False after a read lets the same instance be sent again without
			' the k100Cep element. The stored number stays available to local code.
			Me.k100CepFieldSpecified = value
			Me.RaisePropertyChanged("k100CepSpecified")
		End Set
	End Property

	''' <summary>
	''' String properties have no Specified partner. Nothing omits the element, and any other string
	''' is written as element text. Reading a document without this element leaves the property
	''' Nothing.
	''' </summary>
	<System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=4)> _
	Public Property k100ChassiOri() As String
		Get
			' Returns Nothing for a record whose XML had no k100ChassiOri element. Callers must
			' guard against Nothing before using string members on the result.
			Return Me.k100ChassiOriField
		End Get
		Set(ByVal value As String)
			Me.k100ChassiOriField = value
			Me.RaisePropertyChanged("k100ChassiOri")
		End Set
	End Property

	''' <summary>
	''' Order 5 puts k100Cliente between k100ChassiOri at 4 and k100CodLograd at 6. Every Order
	''' value in the class is distinct, so this position is fixed.
	''' </summary>
	<System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=5)> _
	Public Property k100Cliente() As String
		Get
			Return Me.k100ClienteField
		End Get
		Set(ByVal value As String)
			' The string is stored as given. Characters that XML must escape, such as & or <, are
			' escaped by the XML writer during serialization, not here.
			Me.k100ClienteField = value
			Me.RaisePropertyChanged("k100Cliente")
		End Set
	End Property

	''' <summary>
	''' Integer elements hold -2,147,483,648 to 2,147,483,647. Element text outside that range, or
	''' text that is not a number, makes Deserialize throw InvalidOperationException for the whole
	''' document, not just for this property.
	''' </summary>
	<System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=6)> _
	Public Property k100CodLograd() As Integer
		Get
			' Returns the stored Integer. When Deserialize fails on bad element text it returns no
			' instance, so a caller never receives a half-filled record from that call.
			Return Me.k100CodLogradField
		End Get
		Set(ByVal value As Integer)
			Me.k100CodLogradField = value
			Me.RaisePropertyChanged("k100CodLograd")
		End Set
	End Property

	''' <summary>
	''' Paired with k100CodLograd through the naming pattern alone. Where the two properties sit in
	''' the class plays no part in that pairing.
	''' </summary>
	<System.Xml.Serialization.XmlIgnoreAttribute()> _
	Public Property k100CodLogradSpecified() As Boolean
		Get
			Return Me.k100CodLogradFieldSpecified
		End Get
		Set(ByVal value As Boolean)
			Me.k100CodLogradFieldSpecified = value
			Me.RaisePropertyChanged("k100CodLogradSpecified")
		End Set
	End Property

	''' <summary>
	''' With Order 7, k100CodMunicip is the eighth child element, counting dadosSessao at Order 0 as
	''' the first.
	''' </summary>
	<System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=7)> _
	Public Property k100CodMunicip() As Integer
		Get
			Return Me.k100CodMunicipField
		End Get
		Set(ByVal value As Integer)
			Me.k100CodMunicipField = value
			Me.RaisePropertyChanged("k100CodMunicip")
		End Set
	End Property

	''' <summary>
	''' No DefaultValue attribute applies here. The flag becomes True only through an explicit
	''' assignment or when XmlSerializer finds the element while reading.
	''' </summary>
	<System.Xml.Serialization.XmlIgnoreAttribute()> _
	Public Property k100CodMunicipSpecified() As Boolean
		Get
			Return Me.k100CodMunicipFieldSpecified
		End Get
		Set(ByVal value As Boolean)
			Me.k100CodMunicipFieldSpecified = value
			Me.RaisePropertyChanged("k100CodMunicipSpecified")
		End Set
	End Property

	''' <summary>
	''' Order 8 puts k100CodOatBo after k100CodMunicip. Renumbering the Order values would change
	''' the sequence of elements in the XML that is sent.
	''' </summary>
	<System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=8)> _
	Public Property k100CodOatBo() As Integer
		Get
			' Returns the Integer as stored. Element text "-5" is read back as -5, because xs:int
			' accepts a leading sign.
			Return Me.k100CodOatBoField
		End Get
		Set(ByVal value As Integer)
			Me.k100CodOatBoField = value
			Me.RaisePropertyChanged("k100CodOatBo")
		End Set
	End Property

	<System.Xml.Serialization.XmlIgnoreAttribute()> _
	Public Property k100CodOatBoSpecified() As Boolean
		Get
			Return Me.k100CodOatBoFieldSpecified
		End Get
		Set(ByVal value As Boolean)
			Me.k100CodOatBoFieldSpecified = value
			Me.RaisePropertyChanged("k100CodOatBoSpecified")
		End Set
	End Property

	''' <summary>
	''' k100Complemento has no Specified property. Adding a public Boolean named
	''' k100ComplementoSpecified would make XmlSerializer start using it to decide whether the
	''' element is written.
	''' </summary>
	<System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=9)> _
	Public Property k100Complemento() As String
		Get
			Return Me.k100ComplementoField
		End Get
		Set(ByVal value As String)
			Me.k100ComplementoField = value
			Me.RaisePropertyChanged("k100Complemento")
		End Set
	End Property

	''' <summary>
	''' SByte maps to xs:byte and holds only -128 to 127. For example, element text "200" cannot be
	''' read into k100DevolTipo, and deserializing the document throws InvalidOperationException. On
	''' the writing side, the setter only accepts values already inside that range.
	''' </summary>
	<System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=10)> _
	Public Property k100DevolTipo() As SByte
		Get
			' Returns the SByte as stored. Widening it to Short, Integer or Long at the caller
			' loses nothing, because every SByte value fits in those types.
			Return Me.k100DevolTipoField
		End Get
		Set(ByVal value As SByte)
			Me.k100DevolTipoField = value
			Me.RaisePropertyChanged("k100DevolTipo")
		End Set
	End Property

	''' <summary>
	''' Same pairing rule as every other numeric element. k100DevolTipo is written only while this
	''' flag is True.
	''' </summary>
	<System.Xml.Serialization.XmlIgnoreAttribute()> _
	Public Property k100DevolTipoSpecified() As Boolean
		Get
			Return Me.k100DevolTipoFieldSpecified
		End Get
		Set(ByVal value As Boolean)
			Me.k100DevolTipoFieldSpecified = value
			Me.RaisePropertyChanged("k100DevolTipoSpecified")
		End Set
	End Property

	''' <summary>
	''' Order 11 puts k100Furtado directly after k100DevolTipo. Both are SByte elements, each with
	''' its own flag.
	''' </summary>
	<System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=11)> _
	Public Property k100Furtado() As SByte
		Get
			Return Me.k100FurtadoField
		End Get
		Set(ByVal value As SByte)
			' With Option Strict Off, a caller may pass an Integer expression here. VB narrows it
			' before the setter runs and throws OverflowException for a value such as 200.
			Me.k100FurtadoField = value
			Me.RaisePropertyChanged("k100Furtado")
		End Set
	End Property

	<System.Xml.Serialization.XmlIgnoreAttribute()> _
	Public Property k100FurtadoSpecified() As Boolean
		Get
			Return Me.k100FurtadoFieldSpecified
		End Get
		Set(ByVal value As Boolean)
			Me.k100FurtadoFieldSpecified = value
			Me.RaisePropertyChanged("k100FurtadoSpecified")
		End Set
	End Property

	''' <summary>
	''' Orders 12 to 15 cover k100HmsAlt, k100HmsCria, k100HmsInc and k100HmsSaida. These are four
	''' consecutive Integer elements, each with its own flag.
	''' </summary>
	<System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=12)> _
	Public Property k100HmsAlt() As Integer
		Get
			' Returns the stored Integer without interpretation. No member of the class combines
			' it with, or checks it against, any other field.
			Return Me.k100HmsAltField
		End Get
		Set(ByVal value As Integer)
			Me.k100HmsAltField = value
			Me.RaisePropertyChanged("k100HmsAlt")
		End Set
	End Property

	''' <summary>
	''' The four k100Hms... flags are independent. Sending all four elements takes eight
	''' assignments, four values and four flags, and raises eight PropertyChanged notifications.
	''' </summary>
	<System.Xml.Serialization.XmlIgnoreAttribute()> _
	Public Property k100HmsAltSpecified() As Boolean
		Get
			Return Me.k100HmsAltFieldSpecified
		End Get
		Set(ByVal value As Boolean)
			Me.k100HmsAltFieldSpecified = value
			Me.RaisePropertyChanged("k100HmsAltSpecified")
		End Set
	End Property

	<System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=13)> _
	Public Property k100HmsCria() As Integer
		Get
			Return Me.k100HmsCriaField
		End Get
		Set(ByVal value As Integer)
			Me.k100HmsCriaField = value
			Me.RaisePropertyChanged("k100HmsCria")
		End Set
	End Property

	<System.Xml.Serialization.XmlIgnoreAttribute()> _
	Public Property k100HmsCriaSpecified() As Boolean
		Get
			Return Me.k100HmsCriaFieldSpecified
		End Get
		Set(ByVal value As Boolean)
			Me.k100HmsCriaFieldSpecified = value
			Me.RaisePropertyChanged("k100HmsCriaSpecified")
		End Set
	End Property

	<System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=14)> _
	Public Property k100HmsInc() As Integer
		Get
			Return Me.k100HmsIncField
		End Get
		Set(ByVal value As Integer)
			Me.k100HmsIncField = value
			Me.RaisePropertyChanged("k100HmsInc")
		End Set
	End Property

	<System.Xml.Serialization.XmlIgnoreAttribute()> _
	Public Property k100HmsIncSpecified() As Boolean
		Get
			Return Me.k100HmsIncFieldSpecified
		End Get
		Set(ByVal value As Boolean)
			Me.k100HmsIncFieldSpecified = value
			Me.RaisePropertyChanged("k100HmsIncSpecified")
		End Set
	End Property

	''' <summary>
	''' Order 15 makes k100HmsSaida the last of the k100Hms... group. The String k100IdAgente
	''' follows it at Order 16.
	''' </summary>
	<System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=15)> _
	Public Property k100HmsSaida() As Integer
		Get
			Return Me.k100HmsSaidaField
		End Get
		Set(ByVal value As Integer)
			Me.k100HmsSaidaField = value
			Me.RaisePropertyChanged("k100HmsSaida")
		End Set
	End Property

	<System.Xml.Serialization.XmlIgnoreAttribute()> _
	Public Property k100HmsSaidaSpecified() As Boolean
		Get
			Return Me.k100HmsSaidaFieldSpecified
		End Get
		Set(ByVal value As Boolean)
			Me.k100HmsSaidaFieldSpecified = value
			Me.RaisePropertyChanged("k100HmsSaidaSpecified")
		End Set
	End Property

	''' <summary>
	''' String element with no flag. Nothing omits it, and the serializer writes whatever text is
	''' stored without checking its length or format.
	''' </summary>
	<System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=16)> _
	Public Property k100IdAgente() As String
		Get
			' Returns the stored string. On a record read from XML, this is the text content of
			' the k100IdAgente element.
			Return Me.k100IdAgenteField
		End Get
		Set(ByVal value As String)
			Me.k100IdAgenteField = value
			Me.RaisePropertyChanged("k100IdAgente")
		End Set
	End Property

	''' <summary>
	''' Short maps to xs:short and holds -32,768 to 32,767. Element text such as "40000" fails
	''' deserialization of the whole document.
	''' </summary>
	<System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=17)> _
	Public Property k100Isento() As Short
		Get
			Return Me.k100IsentoField
		End Get
		Set(ByVal value As Short)
			' An Integer expression such as 40000 assigned to this Short property is narrowed at
			' the caller and throws OverflowException before this line runs.
			Me.k100IsentoField = value
			Me.RaisePropertyChanged("k100Isento")
		End Set
	End Property

	''' <summary>
	''' This flag reports presence for k100Isento only. k100IsentoAntSpecified below has to be set
	''' separately for k100IsentoAnt to be sent.
	''' </summary>
	<System.Xml.Serialization.XmlIgnoreAttribute()> _
	Public Property k100IsentoSpecified() As Boolean
		Get
			Return Me.k100IsentoFieldSpecified
		End Get
		Set(ByVal value As Boolean)
			Me.k100IsentoFieldSpecified = value
			Me.RaisePropertyChanged("k100IsentoSpecified")
		End Set
	End Property

	''' <summary>
	''' k100IsentoAnt is an independent element with its own flag. Changing k100Isento does not
	''' touch it, and neither setter copies one value into the other.
	''' </summary>
	<System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=18)> _
	Public Property k100IsentoAnt() As Short
		Get
			Return Me.k100IsentoAntField
		End Get
		Set(ByVal value As Short)
			Me.k100IsentoAntField = value
			Me.RaisePropertyChanged("k100IsentoAnt")
		End Set
	End Property

	<System.Xml.Serialization.XmlIgnoreAttribute()> _
	Public Property k100IsentoAntSpecified() As Boolean
		Get
			Return Me.k100IsentoAntFieldSpecified
		End Get
		Set(ByVal value As Boolean)
			Me.k100IsentoAntFieldSpecified = value
			Me.RaisePropertyChanged("k100IsentoAntSpecified")
		End Set
	End Property

	''' <summary>
	''' Orders 19 to 21 hold k100MotivoBaixa, k100MotivoIrreg and k100MotivoReten. The first two are
	''' Short and the third is SByte, so they accept different ranges of values.
	''' </summary>
	<System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=19)> _
	Public Property k100MotivoBaixa() As Short
		Get
			Return Me.k100MotivoBaixaField
		End Get
		Set(ByVal value As Short)
			Me.k100MotivoBaixaField = value
			Me.RaisePropertyChanged("k100MotivoBaixa")
		End Set
	End Property

	<System.Xml.Serialization.XmlIgnoreAttribute()> _
	Public Property k100MotivoBaixaSpecified() As Boolean
		Get
			Return Me.k100MotivoBaixaFieldSpecified
		End Get
		Set(ByVal value As Boolean)
			Me.k100MotivoBaixaFieldSpecified = value
			Me.RaisePropertyChanged("k100MotivoBaixaSpecified")
		End Set
	End Property

	<System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=20)> _
	Public Property k100MotivoIrreg() As Short
		Get
			Return Me.k100MotivoIrregField
		End Get
		Set(ByVal value As Short)
			Me.k100MotivoIrregField = value
			Me.RaisePropertyChanged("k100MotivoIrreg")
		End Set
	End Property

	<System.Xml.Serialization.XmlIgnoreAttribute()> _
	Public Property k100MotivoIrregSpecified() As Boolean
		Get
			Return Me.k100MotivoIrregFieldSpecified
		End Get
		Set(ByVal value As Boolean)
			Me.k100MotivoIrregFieldSpecified = value
			Me.RaisePropertyChanged("k100MotivoIrregSpecified")
		End Set
	End Property

	<System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=21)> _
	Public Property k100MotivoReten() As SByte
		Get
			Return Me.k100MotivoRetenField
		End Get
		Set(ByVal value As SByte)
			Me.k100MotivoRetenField = value
			Me.RaisePropertyChanged("k100MotivoReten")
		End Set
	End Property

	<System.Xml.Serialization.XmlIgnoreAttribute()> _
	Public Property k100MotivoRetenSpecified() As Boolean
		Get
			Return Me.k100MotivoRetenFieldSpecified
		End Get
		Set(ByVal value As Boolean)
			Me.k100MotivoRetenFieldSpecified = value
			Me.RaisePropertyChanged("k100MotivoRetenSpecified")
		End Set
	End Property

	''' <summary>
	''' k100MotvRemDif, at Order 22, is a String between two numeric elements. It needs no flag and
	''' is written whenever it is not Nothing.
	''' </summary>
	<System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=22)> _
	Public Property k100MotvRemDif() As String
		Get
			Return Me.k100MotvRemDifField
		End Get
		Set(ByVal value As String)
			Me.k100MotvRemDifField = value
			Me.RaisePropertyChanged("k100MotvRemDif")
		End Set
	End Property

	''' <summary>
	''' k100MotvSemEst, at Order 23, is a Short with its own flag, unlike the String k100MotvRemDif
	''' just before it.
	''' </summary>
	<System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=23)> _
	Public Property k100MotvSemEst() As Short
		Get
			Return Me.k100MotvSemEstField
		End Get
		Set(ByVal value As Short)
			Me.k100MotvSemEstField = value
			Me.RaisePropertyChanged("k100MotvSemEst")
		End Set
	End Property

	<System.Xml.Serialization.XmlIgnoreAttribute()> _
	Public Property k100MotvSemEstSpecified() As Boolean
		Get
			Return Me.k100MotvSemEstFieldSpecified
		End Get
		Set(ByVal value As Boolean)
			Me.k100MotvSemEstFieldSpecified = value
			Me.RaisePropertyChanged("k100MotvSemEstSpecified")
		End Set
	End Property

	''' <summary>
	''' Long maps to xs:long and holds up to 9,223,372,036,854,775,807, which is 19 digits. An
	''' Integer would stop at 2,147,483,647, which is 10 digits. Narrowing this property's type
	''' would reject longer values that the service sends.
	''' </summary>
	<System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=24)> _
	Public Property k100NroBo() As Long
		Get
			' Returns the Long. Assigning the result to an Integer at the caller throws
			' OverflowException for any value above 2,147,483,647.
			Return Me.k100NroBoField
		End Get
		Set(ByVal value As Long)
			Me.k100NroBoField = value
			Me.RaisePropertyChanged("k100NroBo")
		End Set
	End Property

	''' <summary>
	''' Leaving this False omits k100NroBo even when the field holds a nonzero number. A value
	''' assigned without setting the flag is silently not sent.
	''' </summary>
	<System.Xml.Serialization.XmlIgnoreAttribute()> _
	Public Property k100NroBoSpecified() As Boolean
		Get
			Return Me.k100NroBoFieldSpecified
		End Get
		Set(ByVal value As Boolean)
			Me.k100NroBoFieldSpecified = value
			Me.RaisePropertyChanged("k100NroBoSpecified")
		End Set
	End Property

	''' <summary>
	''' Order 25 puts k100NroCadTrf right after k100NroBo. Both are Long elements with separate
	''' flags.
	''' </summary>
	<System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=25)> _
	Public Property k100NroCadTrf() As Long
		Get
			' For an element absent from the XML, this returns 0 and k100NroCadTrfSpecified stays
			' False.
			Return Me.k100NroCadTrfField
		End Get
		Set(ByVal value As Long)
			Me.k100NroCadTrfField = value
			Me.RaisePropertyChanged("k100NroCadTrf")
		End Set
	End Property

	<System.Xml.Serialization.XmlIgnoreAttribute()> _
	Public Property k100NroCadTrfSpecified() As Boolean
		Get
			Return Me.k100NroCadTrfFieldSpecified
		End Get
		Set(ByVal value As Boolean)
			Me.k100NroCadTrfFieldSpecified = value
			Me.RaisePropertyChanged("k100NroCadTrfSpecified")
		End Set
	End Property

	''' <summary>
	''' k100NroChassi at Order 26 and k100NroMotor at Order 28 are Strings. The Integer element
	''' k100NroLograd sits between them at Order 27.
	''' </summary>
	<System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=26)> _
	Public Property k100NroChassi() As String
		Get
			Return Me.k100NroChassiField
		End Get
		Set(ByVal value As String)
			Me.k100NroChassiField = value
			Me.RaisePropertyChanged("k100NroChassi")
		End Set
	End Property

	<System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=27)> _
	Public Property k100NroLograd() As Integer
		Get
			Return Me.k100NroLogradField
		End Get
		Set(ByVal value As Integer)
			Me.k100NroLogradField = value
			Me.RaisePropertyChanged("k100NroLograd")
		End Set
	End Property

	<System.Xml.Serialization.XmlIgnoreAttribute()> _
	Public Property k100NroLogradSpecified() As Boolean
		Get
			Return Me.k100NroLogradFieldSpecified
		End Get
		Set(ByVal value As Boolean)
			Me.k100NroLogradFieldSpecified = value
			Me.RaisePropertyChanged("k100NroLogradSpecified")
		End Set
	End Property

	<System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=28)> _
	Public Property k100NroMotor() As String
		Get
			' Returns Nothing when the record came from XML without a k100NroMotor element, and
			' the element's text otherwise.
			Return Me.k100NroMotorField
		End Get
		Set(ByVal value As String)
			Me.k100NroMotorField = value
			Me.RaisePropertyChanged("k100NroMotor")
		End Set
	End Property

	''' <summary>
	''' k100NsuCamCrr and k100NsuCrd, at Orders 29 and 30, are both Long. Each needs its own flag
	''' set to be written.
	''' </summary>
	<System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=29)> _
	Public Property k100NsuCamCrr() As Long
		Get
			Return Me.k100NsuCamCrrField
		End Get
		Set(ByVal value As Long)
			Me.k100NsuCamCrrField = value
			Me.RaisePropertyChanged("k100NsuCamCrr")
		End Set
	End Property

	<System.Xml.Serialization.XmlIgnoreAttribute()> _
	Public Property k100NsuCamCrrSpecified() As Boolean
		Get
			Return Me.k100NsuCamCrrFieldSpecified
		End Get
		Set(ByVal value As Boolean)
			Me.k100NsuCamCrrFieldSpecified = value
			Me.RaisePropertyChanged("k100NsuCamCrrSpecified")
		End Set
	End Property

	<System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=30)> _
	Public Property k100NsuCrd() As Long
		Get
			Return Me.k100NsuCrdField
		End Get
		Set(ByVal value As Long)
			Me.k100NsuCrdField = value
			Me.RaisePropertyChanged("k100NsuCrd")
		End Set
	End Property

	<System.Xml.Serialization.XmlIgnoreAttribute()> _
	Public Property k100NsuCrdSpecified() As Boolean
		Get
			Return Me.k100NsuCrdFieldSpecified
		End Get
		Set(ByVal value As Boolean)
			Me.k100NsuCrdFieldSpecified = value
			Me.RaisePropertyChanged("k100NsuCrdSpecified")
		End Set
	End Property

	''' <summary>
	''' k100ObsCrd and k100ObsIrreg, at Orders 31 and 32, are consecutive string elements. Each is
	''' left out while it is Nothing.
	''' </summary>
	<System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=31)> _
	Public Property k100ObsCrd() As String
		Get
			Return Me.k100ObsCrdField
		End Get
		Set(ByVal value As String)
			' The text is stored with no length limit. This class does not check how long a value
			' the service accepts.
			Me.k100ObsCrdField = value
			Me.RaisePropertyChanged("k100ObsCrd")
		End Set
	End Property

	<System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=32)> _
	Public Property k100ObsIrreg() As String
		Get
			Return Me.k100ObsIrregField
		End Get
		Set(ByVal value As String)
			Me.k100ObsIrregField = value
			Me.RaisePropertyChanged("k100ObsIrreg")
		End Set
	End Property

	''' <summary>
	''' Orders 33 to 39 form the k100Ofl... group. In sequence it holds one Integer, one Long, one
	''' String, two Integers and two SBytes.
	''' </summary>
	<System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=33)> _
	Public Property k100OflCodOrg() As Integer
		Get
			Return Me.k100OflCodOrgField
		End Get
		Set(ByVal value As Integer)
			Me.k100OflCodOrgField = value
			Me.RaisePropertyChanged("k100OflCodOrg")
		End Set
	End Property

	<System.Xml.Serialization.XmlIgnoreAttribute()> _
	Public Property k100OflCodOrgSpecified() As Boolean
		Get
			Return Me.k100OflCodOrgFieldSpecified
		End Get
		Set(ByVal value As Boolean)
			Me.k100OflCodOrgFieldSpecified = value
			Me.RaisePropertyChanged("k100OflCodOrgSpecified")
		End Set
	End Property

	<System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=34)> _
	Public Property k100OflNro() As Long
		Get
			Return Me.k100OflNroField
		End Get
		Set(ByVal value As Long)
			Me.k100OflNroField = value
			Me.RaisePropertyChanged("k100OflNro")
		End Set
	End Property

	<System.Xml.Serialization.XmlIgnoreAttribute()> _
	Public Property k100OflNroSpecified() As Boolean
		Get
			Return Me.k100OflNroFieldSpecified
		End Get
		Set(ByVal value As Boolean)
			Me.k100OflNroFieldSpecified = value
			Me.RaisePropertyChanged("k100OflNroSpecified")
		End Set
	End Property

	''' <summary>
	''' k100OflNroResp is the only String in the k100Ofl... group. It is therefore the only one of
	''' the seven elements written without a flag check.
	''' </summary>
	<System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=35)> _
	Public Property k100OflNroResp() As String
		Get
			Return Me.k100OflNroRespField
		End Get
		Set(ByVal value As String)
			Me.k100OflNroRespField = value
			Me.RaisePropertyChanged("k100OflNroResp")
		End Set
	End Property

	<System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=36)> _
	Public Property k100OflSamdDfi() As Integer
		Get
			Return Me.k100OflSamdDfiField
		End Get
		Set(ByVal value As Integer)
			Me.k100OflSamdDfiField = value
			Me.RaisePropertyChanged("k100OflSamdDfi")
		End Set
	End Property

	<System.Xml.Serialization.XmlIgnoreAttribute()> _
	Public Property k100OflSamdDfiSpecified() As Boolean
		Get
			Return Me.k100OflSamdDfiFieldSpecified
		End Get
		Set(ByVal value As Boolean)
			Me.k100OflSamdDfiFieldSpecified = value
			Me.RaisePropertyChanged("k100OflSamdDfiSpecified")
		End Set
	End Property

	<System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=37)> _
	Public Property k100OflSamdLib() As Integer
		Get
			Return Me.k100OflSamdLibField
		End Get
		Set(ByVal value As Integer)
			Me.k100OflSamdLibField = value
			Me.RaisePropertyChanged("k100OflSamdLib")
		End Set
	End Property

	<System.Xml.Serialization.XmlIgnoreAttribute()> _
	Public Property k100OflSamdLibSpecified() As Boolean
		Get
			Return Me.k100OflSamdLibFieldSpecified
		End Get
		Set(ByVal value As Boolean)
			Me.k100OflSamdLibFieldSpecified = value
			Me.RaisePropertyChanged("k100OflSamdLibSpecified")
		End Set
	End Property

	''' <summary>
	''' k100OflTpBoTc has the same SByte type as k100TpBoTc at Order 75. The two are still separate
	''' elements with separate fields and flags.
	''' </summary>
	<System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=38)> _
	Public Property k100OflTpBoTc() As SByte
		Get
			Return Me.k100OflTpBoTcField
		End Get
		Set(ByVal value As SByte)
			Me.k100OflTpBoTcField = value
			Me.RaisePropertyChanged("k100OflTpBoTc")
		End Set
	End Property

	<System.Xml.Serialization.XmlIgnoreAttribute()> _
	Public Property k100OflTpBoTcSpecified() As Boolean
		Get
			Return Me.k100OflTpBoTcFieldSpecified
		End Get
		Set(ByVal value As Boolean)
			Me.k100OflTpBoTcFieldSpecified = value
			Me.RaisePropertyChanged("k100OflTpBoTcSpecified")
		End Set
	End Property

	<System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=39)> _
	Public Property k100OflTpResp() As SByte
		Get
			Return Me.k100OflTpRespField
		End Get
		Set(ByVal value As SByte)
			Me.k100OflTpRespField = value
			Me.RaisePropertyChanged("k100OflTpResp")
		End Set
	End Property

	<System.Xml.Serialization.XmlIgnoreAttribute()> _
	Public Property k100OflTpRespSpecified() As Boolean
		Get
			Return Me.k100OflTpRespFieldSpecified
		End Get
		Set(ByVal value As Boolean)
			Me.k100OflTpRespFieldSpecified = value
			Me.RaisePropertyChanged("k100OflTpRespSpecified")
		End Set
	End Property

	''' <summary>
	''' Order 40 is k100Operador, a Long. The next two elements, k100Orgao and k100OrigemCad, are
	''' Shorts.
	''' </summary>
	<System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=40)> _
	Public Property k100Operador() As Long
		Get
			Return Me.k100OperadorField
		End Get
		Set(ByVal value As Long)
			Me.k100OperadorField = value
			Me.RaisePropertyChanged("k100Operador")
		End Set
	End Property

	<System.Xml.Serialization.XmlIgnoreAttribute()> _
	Public Property k100OperadorSpecified() As Boolean
		Get
			Return Me.k100OperadorFieldSpecified
		End Get
		Set(ByVal value As Boolean)
			Me.k100OperadorFieldSpecified = value
			Me.RaisePropertyChanged("k100OperadorSpecified")
		End Set
	End Property

	<System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=41)> _
	Public Property k100Orgao() As Short
		Get
			Return Me.k100OrgaoField
		End Get
		Set(ByVal value As Short)
			Me.k100OrgaoField = value
			Me.RaisePropertyChanged("k100Orgao")
		End Set
	End Property

	<System.Xml.Serialization.XmlIgnoreAttribute()> _
	Public Property k100OrgaoSpecified() As Boolean
		Get
			Return Me.k100OrgaoFieldSpecified
		End Get
		Set(ByVal value As Boolean)
			Me.k100OrgaoFieldSpecified = value
			Me.RaisePropertyChanged("k100OrgaoSpecified")
		End Set
	End Property

	<System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=42)> _
	Public Property k100OrigemCad() As Short
		Get
			Return Me.k100OrigemCadField
		End Get
		Set(ByVal value As Short)
			Me.k100OrigemCadField = value
			Me.RaisePropertyChanged("k100OrigemCad")
		End Set
	End Property

	<System.Xml.Serialization.XmlIgnoreAttribute()> _
	Public Property k100OrigemCadSpecified() As Boolean
		Get
			Return Me.k100OrigemCadFieldSpecified
		End Get
		Set(ByVal value As Boolean)
			Me.k100OrigemCadFieldSpecified = value
			Me.RaisePropertyChanged("k100OrigemCadSpecified")
		End Set
	End Property

	''' <summary>
	''' k100Placa (Order 43) and k100PlacaEntr (Order 44) are separate elements written in that
	''' sequence. Setting one leaves the other unchanged.
	''' </summary>
	<System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=43)> _
	Public Property k100Placa() As String
		Get
			Return Me.k100PlacaField
		End Get
		Set(ByVal value As String)
			Me.k100PlacaField = value
			Me.RaisePropertyChanged("k100Placa")
		End Set
	End Property

	''' <summary>
	''' Order 44 is k100PlacaEntr. No flag is involved, so the element is left out only while the
	''' property is Nothing.
	''' </summary>
	<System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=44)> _
	Public Property k100PlacaEntr() As String
		Get
			Return Me.k100PlacaEntrField
		End Get
		Set(ByVal value As String)
			Me.k100PlacaEntrField = value
			Me.RaisePropertyChanged("k100PlacaEntr")
		End Set
	End Property

	''' <summary>
	''' Order 45 is k100Pointer, an ordinary Integer element with a flag that is serialized as a
	''' number like the others.
	''' </summary>
	<System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=45)> _
	Public Property k100Pointer() As Integer
		Get
			Return Me.k100PointerField
		End Get
		Set(ByVal value As Integer)
			Me.k100PointerField = value
			Me.RaisePropertyChanged("k100Pointer")
		End Set
	End Property

	<System.Xml.Serialization.XmlIgnoreAttribute()> _
	Public Property k100PointerSpecified() As Boolean
		Get
			Return Me.k100PointerFieldSpecified
		End Get
		Set(ByVal value As Boolean)
			Me.k100PointerFieldSpecified = value
			Me.RaisePropertyChanged("k100PointerSpecified")
		End Set
	End Property

	''' <summary>
	''' k100PreSamdSai, at Order 46, is an Integer with a flag. Nothing in the class links it to
	''' k100SamdSaida at Order 67.
	''' </summary>
	<System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=46)> _
	Public Property k100PreSamdSai() As Integer
		Get
			Return Me.k100PreSamdSaiField
		End Get
		Set(ByVal value As Integer)
			Me.k100PreSamdSaiField = value
			Me.RaisePropertyChanged("k100PreSamdSai")
		End Set
	End Property

	<System.Xml.Serialization.XmlIgnoreAttribute()> _
	Public Property k100PreSamdSaiSpecified() As Boolean
		Get
			Return Me.k100PreSamdSaiFieldSpecified
		End Get
		Set(ByVal value As Boolean)
			Me.k100PreSamdSaiFieldSpecified = value
			Me.RaisePropertyChanged("k100PreSamdSaiSpecified")
		End Set
	End Property

	''' <summary>
	''' k100Proprietario, at Order 47, is a String and is written whenever it is not Nothing.
	''' </summary>
	<System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=47)> _
	Public Property k100Proprietario() As String
		Get
			Return Me.k100ProprietarioField
		End Get
		Set(ByVal value As String)
			Me.k100ProprietarioField = value
			Me.RaisePropertyChanged("k100Proprietario")
		End Set
	End Property

	''' <summary>
	''' Order 48 is k100RegStatus, a Short element that is written only when its flag is True, like
	''' every numeric element here.
	''' </summary>
	<System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=48)> _
	Public Property k100RegStatus() As Short
		Get
			Return Me.k100RegStatusField
		End Get
		Set(ByVal value As Short)
			Me.k100RegStatusField = value
			Me.RaisePropertyChanged("k100RegStatus")
		End Set
	End Property

	<System.Xml.Serialization.XmlIgnoreAttribute()> _
	Public Property k100RegStatusSpecified() As Boolean
		Get
			Return Me.k100RegStatusFieldSpecified
		End Get
		Set(ByVal value As Boolean)
			Me.k100RegStatusFieldSpecified = value
			Me.RaisePropertyChanged("k100RegStatusSpecified")
		End Set
	End Property

	''' <summary>
	''' k100RespCepEnd at Order 49 and k100RespCodMun at Order 50 are Integer elements. They come
	''' just before the Long k100RespCpfcnpj at Order 51.
	''' </summary>
	<System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=49)> _
	Public Property k100RespCepEnd() As Integer
		Get
			Return Me.k100RespCepEndField
		End Get
		Set(ByVal value As Integer)
			Me.k100RespCepEndField = value
			Me.RaisePropertyChanged("k100RespCepEnd")
		End Set
	End Property

	<System.Xml.Serialization.XmlIgnoreAttribute()> _
	Public Property k100RespCepEndSpecified() As Boolean
		Get
			Return Me.k100RespCepEndFieldSpecified
		End Get
		Set(ByVal value As Boolean)
			Me.k100RespCepEndFieldSpecified = value
			Me.RaisePropertyChanged("k100RespCepEndSpecified")
		End Set
	End Property

	<System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=50)> _
	Public Property k100RespCodMun() As Integer
		Get
			Return Me.k100RespCodMunField
		End Get
		Set(ByVal value As Integer)
			Me.k100RespCodMunField = value
			Me.RaisePropertyChanged("k100RespCodMun")
		End Set
	End Property

	<System.Xml.Serialization.XmlIgnoreAttribute()> _
	Public Property k100RespCodMunSpecified() As Boolean
		Get
			Return Me.k100RespCodMunFieldSpecified
		End Get
		Set(ByVal value As Boolean)
			Me.k100RespCodMunFieldSpecified = value
			Me.RaisePropertyChanged("k100RespCodMunSpecified")
		End Set
	End Property

	''' <summary>
	''' Long element, so values longer than 10 digits fit. As with every numeric element, it is sent
	''' only while k100RespCpfcnpjSpecified is True. A value of 0 with the flag True is sent as 0.
	''' </summary>
	<System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=51)> _
	Public Property k100RespCpfcnpj() As Long
		Get
			' Returns the stored Long. A numeric type keeps no leading zeros, so element text
			' "00123" is read back as 123 and later written as "123".
			Return Me.k100RespCpfcnpjField
		End Get
		Set(ByVal value As Long)
			Me.k100RespCpfcnpjField = value
			Me.RaisePropertyChanged("k100RespCpfcnpj")
		End Set
	End Property

	''' <summary>
	''' The flag's notification uses its own name, "k100RespCpfcnpjSpecified". A listener watching
	''' only "k100RespCpfcnpj" does not learn when the element is switched on or off.
	''' </summary>
	<System.Xml.Serialization.XmlIgnoreAttribute()> _
	Public Property k100RespCpfcnpjSpecified() As Boolean
		Get
			Return Me.k100RespCpfcnpjFieldSpecified
		End Get
		Set(ByVal value As Boolean)
			Me.k100RespCpfcnpjFieldSpecified = value
			Me.RaisePropertyChanged("k100RespCpfcnpjSpecified")
		End Set
	End Property

	''' <summary>
	''' k100RespLograd, at Order 52, is a String with no flag. It sits between the Long
	''' k100RespCpfcnpj and the SByte k100RespTipo.
	''' </summary>
	<System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=52)> _
	Public Property k100RespLograd() As String
		Get
			Return Me.k100RespLogradField
		End Get
		Set(ByVal value As String)
			Me.k100RespLogradField = value
			Me.RaisePropertyChanged("k100RespLograd")
		End Set
	End Property

	<System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=53)> _
	Public Property k100RespTipo() As SByte
		Get
			Return Me.k100RespTipoField
		End Get
		Set(ByVal value As SByte)
			Me.k100RespTipoField = value
			Me.RaisePropertyChanged("k100RespTipo")
		End Set
	End Property

	<System.Xml.Serialization.XmlIgnoreAttribute()> _
	Public Property k100RespTipoSpecified() As Boolean
		Get
			Return Me.k100RespTipoFieldSpecified
		End Get
		Set(ByVal value As Boolean)
			Me.k100RespTipoFieldSpecified = value
			Me.RaisePropertyChanged("k100RespTipoSpecified")
		End Set
	End Property

	<System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=54)> _
	Public Property k100RespTpPes() As SByte
		Get
			Return Me.k100RespTpPesField
		End Get
		Set(ByVal value As SByte)
			Me.k100RespTpPesField = value
			Me.RaisePropertyChanged("k100RespTpPes")
		End Set
	End Property

	<System.Xml.Serialization.XmlIgnoreAttribute()> _
	Public Property k100RespTpPesSpecified() As Boolean
		Get
			Return Me.k100RespTpPesFieldSpecified
		End Get
		Set(ByVal value As Boolean)
			Me.k100RespTpPesFieldSpecified = value
			Me.RaisePropertyChanged("k100RespTpPesSpecified")
		End Set
	End Property

	''' <summary>
	''' Order 55 starts the k100Ret... run of elements, which ends with k100RetUfDoc at Order 60.
	''' </summary>
	<System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=55)> _
	Public Property k100RetInstrlib() As Short
		Get
			Return Me.k100RetInstrlibField
		End Get
		Set(ByVal value As Short)
			Me.k100RetInstrlibField = value
			Me.RaisePropertyChanged("k100RetInstrlib")
		End Set
	End Property

	<System.Xml.Serialization.XmlIgnoreAttribute()> _
	Public Property k100RetInstrlibSpecified() As Boolean
		Get
			Return Me.k100RetInstrlibFieldSpecified
		End Get
		Set(ByVal value As Boolean)
			Me.k100RetInstrlibFieldSpecified = value
			Me.RaisePropertyChanged("k100RetInstrlibSpecified")
		End Set
	End Property

	''' <summary>
	''' k100RetNome, k100RetNroDoc and k100RetOrgDoc, at Orders 56 to 58, are consecutive Strings.
	''' None of them has a flag.
	''' </summary>
	<System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=56)> _
	Public Property k100RetNome() As String
		Get
			Return Me.k100RetNomeField
		End Get
		Set(ByVal value As String)
			Me.k100RetNomeField = value
			Me.RaisePropertyChanged("k100RetNome")
		End Set
	End Property

	<System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=57)> _
	Public Property k100RetNroDoc() As String
		Get
			Return Me.k100RetNroDocField
		End Get
		Set(ByVal value As String)
			' k100RetNroDoc is a String, so leading zeros and non-digit characters survive
			' unchanged, unlike in the numeric elements.
			Me.k100RetNroDocField = value
			Me.RaisePropertyChanged("k100RetNroDoc")
		End Set
	End Property

	<System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=58)> _
	Public Property k100RetOrgDoc() As String
		Get
			Return Me.k100RetOrgDocField
		End Get
		Set(ByVal value As String)
			Me.k100RetOrgDocField = value
			Me.RaisePropertyChanged("k100RetOrgDoc")
		End Set
	End Property

	''' <summary>
	''' Order 59 is k100RetTpdoc. Apart from k100RetInstrlib at Order 55, it is the only numeric
	''' element among the k100Ret... properties.
	''' </summary>
	<System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=59)> _
	Public Property k100RetTpdoc() As Short
		Get
			Return Me.k100RetTpdocField
		End Get
		Set(ByVal value As Short)
			Me.k100RetTpdocField = value
			Me.RaisePropertyChanged("k100RetTpdoc")
		End Set
	End Property

	<System.Xml.Serialization.XmlIgnoreAttribute()> _
	Public Property k100RetTpdocSpecified() As Boolean
		Get
			Return Me.k100RetTpdocFieldSpecified
		End Get
		Set(ByVal value As Boolean)
			Me.k100RetTpdocFieldSpecified = value
			Me.RaisePropertyChanged("k100RetTpdocSpecified")
		End Set
	End Property

	<System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=60)> _
	Public Property k100RetUfDoc() As String
		Get
			Return Me.k100RetUfDocField
		End Get
		Set(ByVal value As String)
			Me.k100RetUfDocField = value
			Me.RaisePropertyChanged("k100RetUfDoc")
		End Set
	End Property

	''' <summary>
	''' Order 61 is k100RgAutorBo, a Long with its own flag.
	''' </summary>
	<System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=61)> _
	Public Property k100RgAutorBo() As Long
		Get
			Return Me.k100RgAutorBoField
		End Get
		Set(ByVal value As Long)
			Me.k100RgAutorBoField = value
			Me.RaisePropertyChanged("k100RgAutorBo")
		End Set
	End Property

	<System.Xml.Serialization.XmlIgnoreAttribute()> _
	Public Property k100RgAutorBoSpecified() As Boolean
		Get
			Return Me.k100RgAutorBoFieldSpecified
		End Get
		Set(ByVal value As Boolean)
			Me.k100RgAutorBoFieldSpecified = value
			Me.RaisePropertyChanged("k100RgAutorBoSpecified")
		End Set
	End Property

	''' <summary>
	''' Orders 62 to 67 are the six Integer k100Samd... elements, from k100SamdAlt through
	''' k100SamdSaida, each with its own flag.
	''' </summary>
	<System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=62)> _
	Public Property k100SamdAlt() As Integer
		Get
			Return Me.k100SamdAltField
		End Get
		Set(ByVal value As Integer)
			Me.k100SamdAltField = value
			Me.RaisePropertyChanged("k100SamdAlt")
		End Set
	End Property

	<System.Xml.Serialization.XmlIgnoreAttribute()> _
	Public Property k100SamdAltSpecified() As Boolean
		Get
			' Because the k100Samd... flags are separate, sending all six numbers takes twelve
			' assignments, six values and six flags. Each assignment raises its own notification.
			Return Me.k100SamdAltFieldSpecified
		End Get
		Set(ByVal value As Boolean)
			Me.k100SamdAltFieldSpecified = value
			Me.RaisePropertyChanged("k100SamdAltSpecified")
		End Set
	End Property

	<System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=63)> _
	Public Property k100SamdBaixa() As Integer
		Get
			Return Me.k100SamdBaixaField
		End Get
		Set(ByVal value As Integer)
			Me.k100SamdBaixaField = value
			Me.RaisePropertyChanged("k100SamdBaixa")
		End Set
	End Property

	<System.Xml.Serialization.XmlIgnoreAttribute()> _
	Public Property k100SamdBaixaSpecified() As Boolean
		Get
			Return Me.k100SamdBaixaFieldSpecified
		End Get
		Set(ByVal value As Boolean)
			Me.k100SamdBaixaFieldSpecified = value
			Me.RaisePropertyChanged("k100SamdBaixaSpecified")
		End Set
	End Property

	<System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=64)> _
	Public Property k100SamdCria() As Integer
		Get
			Return Me.k100SamdCriaField
		End Get
		Set(ByVal value As Integer)
			Me.k100SamdCriaField = value
			Me.RaisePropertyChanged("k100SamdCria")
		End Set
	End Property

	<System.Xml.Serialization.XmlIgnoreAttribute()> _
	Public Property k100SamdCriaSpecified() As Boolean
		Get
			Return Me.k100SamdCriaFieldSpecified
		End Get
		Set(ByVal value As Boolean)
			Me.k100SamdCriaFieldSpecified = value
			Me.RaisePropertyChanged("k100SamdCriaSpecified")
		End Set
	End Property

	<System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=65)> _
	Public Property k100SamdInc() As Integer
		Get
			Return Me.k100SamdIncField
		End Get
		Set(ByVal value As Integer)
			Me.k100SamdIncField = value
			Me.RaisePropertyChanged("k100SamdInc")
		End Set
	End Property

	<System.Xml.Serialization.XmlIgnoreAttribute()> _
	Public Property k100SamdIncSpecified() As Boolean
		Get
			Return Me.k100SamdIncFieldSpecified
		End Get
		Set(ByVal value As Boolean)
			Me.k100SamdIncFieldSpecified = value
			Me.RaisePropertyChanged("k100SamdIncSpecified")
		End Set
	End Property

	''' <summary>
	''' k100SamdIncOri at Order 66 is independent of k100SamdInc at Order 65. Neither setter copies
	''' its value into the other.
	''' </summary>
	<System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=66)> _
	Public Property k100SamdIncOri() As Integer
		Get
			Return Me.k100SamdIncOriField
		End Get
		Set(ByVal value As Integer)
			Me.k100SamdIncOriField = value
			Me.RaisePropertyChanged("k100SamdIncOri")
		End Set
	End Property

	<System.Xml.Serialization.XmlIgnoreAttribute()> _
	Public Property k100SamdIncOriSpecified() As Boolean
		Get
			Return Me.k100SamdIncOriFieldSpecified
		End Get
		Set(ByVal value As Boolean)
			Me.k100SamdIncOriFieldSpecified = value
			Me.RaisePropertyChanged("k100SamdIncOriSpecified")
		End Set
	End Property

	<System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=67)> _
	Public Property k100SamdSaida() As Integer
		Get
			Return Me.k100SamdSaidaField
		End Get
		Set(ByVal value As Integer)
			Me.k100SamdSaidaField = value
			Me.RaisePropertyChanged("k100SamdSaida")
		End Set
	End Property

	<System.Xml.Serialization.XmlIgnoreAttribute()> _
	Public Property k100SamdSaidaSpecified() As Boolean
		Get
			Return Me.k100SamdSaidaFieldSpecified
		End Get
		Set(ByVal value As Boolean)
			Me.k100SamdSaidaFieldSpecified = value
			Me.RaisePropertyChanged("k100SamdSaidaSpecified")
		End Set
	End Property

	''' <summary>
	''' k100SitPagAnt at Order 68 comes before k100SituacaoPag at Order 69. Both are Short elements
	''' with separate flags.
	''' </summary>
	<System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=68)> _
	Public Property k100SitPagAnt() As Short
		Get
			Return Me.k100SitPagAntField
		End Get
		Set(ByVal value As Short)
			Me.k100SitPagAntField = value
			Me.RaisePropertyChanged("k100SitPagAnt")
		End Set
	End Property

	<System.Xml.Serialization.XmlIgnoreAttribute()> _
	Public Property k100SitPagAntSpecified() As Boolean
		Get
			Return Me.k100SitPagAntFieldSpecified
		End Get
		Set(ByVal value As Boolean)
			Me.k100SitPagAntFieldSpecified = value
			Me.RaisePropertyChanged("k100SitPagAntSpecified")
		End Set
	End Property

	<System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=69)> _
	Public Property k100SituacaoPag() As Short
		Get
			Return Me.k100SituacaoPagField
		End Get
		Set(ByVal value As Short)
			Me.k100SituacaoPagField = value
			Me.RaisePropertyChanged("k100SituacaoPag")
		End Set
	End Property

	<System.Xml.Serialization.XmlIgnoreAttribute()> _
	Public Property k100SituacaoPagSpecified() As Boolean
		Get
			Return Me.k100SituacaoPagFieldSpecified
		End Get
		Set(ByVal value As Boolean)
			Me.k100SituacaoPagFieldSpecified = value
			Me.RaisePropertyChanged("k100SituacaoPagSpecified")
		End Set
	End Property

	''' <summary>
	''' k100TemRemocao, at Order 70, is an SByte element with its own flag.
	''' </summary>
	<System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=70)> _
	Public Property k100TemRemocao() As SByte
		Get
			Return Me.k100TemRemocaoField
		End Get
		Set(ByVal value As SByte)
			Me.k100TemRemocaoField = value
			Me.RaisePropertyChanged("k100TemRemocao")
		End Set
	End Property

	<System.Xml.Serialization.XmlIgnoreAttribute()> _
	Public Property k100TemRemocaoSpecified() As Boolean
		Get
			Return Me.k100TemRemocaoFieldSpecified
		End Get
		Set(ByVal value As Boolean)
			Me.k100TemRemocaoFieldSpecified = value
			Me.RaisePropertyChanged("k100TemRemocaoSpecified")
		End Set
	End Property

	''' <summary>
	''' Order 71 is k100Terminal, an Integer with a flag.
	''' </summary>
	<System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=71)> _
	Public Property k100Terminal() As Integer
		Get
			Return Me.k100TerminalField
		End Get
		Set(ByVal value As Integer)
			Me.k100TerminalField = value
			Me.RaisePropertyChanged("k100Terminal")
		End Set
	End Property

	<System.Xml.Serialization.XmlIgnoreAttribute()> _
	Public Property k100TerminalSpecified() As Boolean
		Get
			Return Me.k100TerminalFieldSpecified
		End Get
		Set(ByVal value As Boolean)
			Me.k100TerminalFieldSpecified = value
			Me.RaisePropertyChanged("k100TerminalSpecified")
		End Set
	End Property

	''' <summary>
	''' Orders 72 and 73 are the Short elements k100TipoDocApr and k100TipoVeiculo, each with its
	''' own flag.
	''' </summary>
	<System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=72)> _
	Public Property k100TipoDocApr() As Short
		Get
			Return Me.k100TipoDocAprField
		End Get
		Set(ByVal value As Short)
			Me.k100TipoDocAprField = value
			Me.RaisePropertyChanged("k100TipoDocApr")
		End Set
	End Property

	<System.Xml.Serialization.XmlIgnoreAttribute()> _
	Public Property k100TipoDocAprSpecified() As Boolean
		Get
			Return Me.k100TipoDocAprFieldSpecified
		End Get
		Set(ByVal value As Boolean)
			Me.k100TipoDocAprFieldSpecified = value
			Me.RaisePropertyChanged("k100TipoDocAprSpecified")
		End Set
	End Property

	<System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=73)> _
	Public Property k100TipoVeiculo() As Short
		Get
			Return Me.k100TipoVeiculoField
		End Get
		Set(ByVal value As Short)
			Me.k100TipoVeiculoField = value
			Me.RaisePropertyChanged("k100TipoVeiculo")
		End Set
	End Property

	<System.Xml.Serialization.XmlIgnoreAttribute()> _
	Public Property k100TipoVeiculoSpecified() As Boolean
		Get
			Return Me.k100TipoVeiculoFieldSpecified
		End Get
		Set(ByVal value As Boolean)
			Me.k100TipoVeiculoFieldSpecified = value
			Me.RaisePropertyChanged("k100TipoVeiculoSpecified")
		End Set
	End Property

	''' <summary>
	''' Order 74 is k100TotalDias, an Integer stored as given with no check that it is zero or
	''' positive.
	''' </summary>
	<System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=74)> _
	Public Property k100TotalDias() As Integer
		Get
			Return Me.k100TotalDiasField
		End Get
		Set(ByVal value As Integer)
			Me.k100TotalDiasField = value
			Me.RaisePropertyChanged("k100TotalDias")
		End Set
	End Property

	<System.Xml.Serialization.XmlIgnoreAttribute()> _
	Public Property k100TotalDiasSpecified() As Boolean
		Get
			Return Me.k100TotalDiasFieldSpecified
		End Get
		Set(ByVal value As Boolean)
			Me.k100TotalDiasFieldSpecified = value
			Me.RaisePropertyChanged("k100TotalDiasSpecified")
		End Set
	End Property

	''' <summary>
	''' Order 75 is k100TpBoTc, which is separate from k100OflTpBoTc at Order 38.
	''' </summary>
	<System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=75)> _
	Public Property k100TpBoTc() As SByte
		Get
			Return Me.k100TpBoTcField
		End Get
		Set(ByVal value As SByte)
			Me.k100TpBoTcField = value
			Me.RaisePropertyChanged("k100TpBoTc")
		End Set
	End Property

	<System.Xml.Serialization.XmlIgnoreAttribute()> _
	Public Property k100TpBoTcSpecified() As Boolean
		Get
			Return Me.k100TpBoTcFieldSpecified
		End Get
		Set(ByVal value As Boolean)
			Me.k100TpBoTcFieldSpecified = value
			Me.RaisePropertyChanged("k100TpBoTcSpecified")
		End Set
	End Property

	''' <summary>
	''' Orders 76 to 84 form the k100Vei... run that closes the element list.
	''' </summary>
	<System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=76)> _
	Public Property k100VeiAnoFab() As Integer
		Get
			' Returns whatever Integer was stored. The class accepts 0, negatives and any value
			' within the Integer range.
			Return Me.k100VeiAnoFabField
		End Get
		Set(ByVal value As Integer)
			Me.k100VeiAnoFabField = value
			Me.RaisePropertyChanged("k100VeiAnoFab")
		End Set
	End Property

	<System.Xml.Serialization.XmlIgnoreAttribute()> _
	Public Property k100VeiAnoFabSpecified() As Boolean
		Get
			Return Me.k100VeiAnoFabFieldSpecified
		End Get
		Set(ByVal value As Boolean)
			Me.k100VeiAnoFabFieldSpecified = value
			Me.RaisePropertyChanged("k100VeiAnoFabSpecified")
		End Set
	End Property

	<System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=77)> _
	Public Property k100VeiAnoMod() As Integer
		Get
			Return Me.k100VeiAnoModField
		End Get
		Set(ByVal value As Integer)
			Me.k100VeiAnoModField = value
			Me.RaisePropertyChanged("k100VeiAnoMod")
		End Set
	End Property

	<System.Xml.Serialization.XmlIgnoreAttribute()> _
	Public Property k100VeiAnoModSpecified() As Boolean
		Get
			Return Me.k100VeiAnoModFieldSpecified
		End Get
		Set(ByVal value As Boolean)
			Me.k100VeiAnoModFieldSpecified = value
			Me.RaisePropertyChanged("k100VeiAnoModSpecified")
		End Set
	End Property

	''' <summary>
	''' k100VeiCodCond at Order 78 and k100VeiCombust at Order 79 are Shorts, each with its own
	''' flag.
	''' </summary>
	<System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=78)> _
	Public Property k100VeiCodCond() As Short
		Get
			Return Me.k100VeiCodCondField
		End Get
		Set(ByVal value As Short)
			Me.k100VeiCodCondField = value
			Me.RaisePropertyChanged("k100VeiCodCond")
		End Set
	End Property

	<System.Xml.Serialization.XmlIgnoreAttribute()> _
	Public Property k100VeiCodCondSpecified() As Boolean
		Get
			Return Me.k100VeiCodCondFieldSpecified
		End Get
		Set(ByVal value As Boolean)
			Me.k100VeiCodCondFieldSpecified = value
			Me.RaisePropertyChanged("k100VeiCodCondSpecified")
		End Set
	End Property

	<System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=79)> _
	Public Property k100VeiCombust() As Short
		Get
			Return Me.k100VeiCombustField
		End Get
		Set(ByVal value As Short)
			Me.k100VeiCombustField = value
			Me.RaisePropertyChanged("k100VeiCombust")
		End Set
	End Property

	<System.Xml.Serialization.XmlIgnoreAttribute()> _
	Public Property k100VeiCombustSpecified() As Boolean
		Get
			Return Me.k100VeiCombustFieldSpecified
		End Get
		Set(ByVal value As Boolean)
			Me.k100VeiCombustFieldSpecified = value
			Me.RaisePropertyChanged("k100VeiCombustSpecified")
		End Set
	End Property

	''' <summary>
	''' Orders 80 to 82 are three consecutive Strings, k100VeiCor, k100VeiDesccond and
	''' k100VeiMarcamod. None of them has a flag.
	''' </summary>
	<System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=80)> _
	Public Property k100VeiCor() As String
		Get
			' Returns Nothing when the XML had no k100VeiCor element.
			Return Me.k100VeiCorField
		End Get
		Set(ByVal value As String)
			Me.k100VeiCorField = value
			Me.RaisePropertyChanged("k100VeiCor")
		End Set
	End Property

	<System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=81)> _
	Public Property k100VeiDesccond() As String
		Get
			Return Me.k100VeiDesccondField
		End Get
		Set(ByVal value As String)
			Me.k100VeiDesccondField = value
			Me.RaisePropertyChanged("k100VeiDesccond")
		End Set
	End Property

	<System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=82)> _
	Public Property k100VeiMarcamod() As String
		Get
			Return Me.k100VeiMarcamodField
		End Get
		Set(ByVal value As String)
			Me.k100VeiMarcamodField = value
			Me.RaisePropertyChanged("k100VeiMarcamod")
		End Set
	End Property

	''' <summary>
	''' Order 83 is k100VeiOrigemD, the last numeric element and the last with a Specified partner.
	''' </summary>
	<System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=83)> _
	Public Property k100VeiOrigemD() As SByte
		Get
			Return Me.k100VeiOrigemDField
		End Get
		Set(ByVal value As SByte)
			Me.k100VeiOrigemDField = value
			Me.RaisePropertyChanged("k100VeiOrigemD")
		End Set
	End Property

	''' <summary>
	''' This is the last Specified flag in the class. Every numeric element has exactly one such
	''' flag, and dadosSessao and the String elements have none.
	''' </summary>
	<System.Xml.Serialization.XmlIgnoreAttribute()> _
	Public Property k100VeiOrigemDSpecified() As Boolean
		Get
			Return Me.k100VeiOrigemDFieldSpecified
		End Get
		Set(ByVal value As Boolean)
			Me.k100VeiOrigemDFieldSpecified = value
			Me.RaisePropertyChanged("k100VeiOrigemDSpecified")
		End Set
	End Property

	''' <summary>
	''' Order 84 makes k100VeiUf the last child element written. A property appended after it should
	''' take Order 85 to keep the sequence contiguous.
	''' </summary>
	<System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=84)> _
	Public Property k100VeiUf() As String
		Get
			' Returns the last element's string. Nothing here means the XML ended without a
			' k100VeiUf element.
			Return Me.k100VeiUfField
		End Get
		Set(ByVal value As String)
			Me.k100VeiUfField = value
			' This is the last notification in the class. Every RaisePropertyChanged call passes a
			' literal equal to the name of the property whose setter makes it.
			Me.RaisePropertyChanged("k100VeiUf")
		End Set
	End Property

	''' <summary>
	''' PropertyChanged handlers run synchronously inside the setter, on the thread doing the
	''' assignment. A Windows Forms control bound to this object is therefore updated from that
	''' thread. Setting properties from a background thread while controls are bound touches those
	''' controls off their UI thread.
	''' </summary>
	Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged

	''' <summary>
	''' Protected so that a derived class can raise notifications for its own members. propertyName
	''' must equal the public property name exactly, including case. Windows Forms binding ignores a
	''' name it does not recognise, so a mismatched string leaves the bound display showing the old
	''' value.
	''' </summary>
	Protected Sub RaisePropertyChanged(ByVal propertyName As String)
		' VB's RaiseEvent does nothing when no handler is attached, so a record with no listeners
		' needs no check here. A new PropertyChangedEventArgs is allocated on every call. If a
		' handler throws, the exception leaves through the setter after the field has already been
		' assigned, so the property keeps the new value even though the assignment appeared to
		' fail.
		RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
	End Sub
End Class
End Namespace
