' Holds one record as settable properties that XmlSerializer turns into and out of an XML element,
' writing the members in a fixed element order with the nested sessionED element first. Each
' numeric property is paired with a Boolean Specified property. That flag is kept out of the XML
' but decides whether the number is written, and it is set to True when the number is read back.
' String and object properties have no flag and are left out when Nothing. Every setter stores its
' value and then calls RaisePropertyChanged with its own name. With Option Strict Off, callers can
' assign wider numbers to the SByte and Short properties without casts, and the conversion is
' checked only at run time.
Option Strict Off
Option Explicit On

Imports System.ComponentModel
Imports System.Xml.Serialization

Namespace CredenciadoProfissionalWS
    
    ''' <summary>
    ''' XmlType puts the type's XML name in the service namespace, while every element below is
    ''' marked Unqualified, so child elements are written without a namespace. Serializable lets
    ''' runtime serializers copy the private fields, flags included. DebuggerStepThrough makes the
    ''' debugger step over these accessors, and DesignerCategory code keeps the designer from
    ''' opening the class as a component.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.8009"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://credenciadoprofissional.caf.teltalix.com/")>  _
    Public Class crdProcessoED
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' Backs dadosSessao, the only member whose type is neither a number nor String. It has no
        ''' Specified flag because Nothing already marks it absent and keeps its element out of the
        ''' XML.
        ''' </summary>
        Private dadosSessaoField As sessionED
        
        ''' <summary>
        ''' Each numeric field below is followed by a FieldSpecified Boolean. A new instance starts
        ''' with every number at 0 and every flag False, so it writes no numeric elements until a
        ''' caller turns the flags on.
        ''' </summary>
        Private k100CarDbtSamdField As Integer
        
        ''' <summary>
        ''' The flag is independent of the value. k100CarDbtSamdField can hold 0 or any other number
        ''' while this stays False, and the element is still dropped.
        ''' </summary>
        Private k100CarDbtSamdFieldSpecified As Boolean
        
        Private k100CarFurSamdField As Integer
        
        Private k100CarFurSamdFieldSpecified As Boolean
        
        Private k100CepField As Integer
        
        Private k100CepFieldSpecified As Boolean
        
        ''' <summary>
        ''' String fields like this one have no Specified flag. Nothing means absent, while an empty
        ''' string is written as an empty element, so the two give different XML.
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
        ''' SByte fields hold only -128 to 127 and map to the XML schema byte type, so any wider
        ''' number must fit that range before it can be stored here.
        ''' </summary>
        Private k100DevolTipoField As SByte
        
        Private k100DevolTipoFieldSpecified As Boolean
        
        Private k100FurtadoField As SByte
        
        Private k100FurtadoFieldSpecified As Boolean
        
        Private k100HmsAltField As Integer
        
        Private k100HmsAltFieldSpecified As Boolean
        
        Private k100HmsCriaField As Integer
        
        Private k100HmsCriaFieldSpecified As Boolean
        
        Private k100HmsIncField As Integer
        
        Private k100HmsIncFieldSpecified As Boolean
        
        Private k100HmsSaidaField As Integer
        
        Private k100HmsSaidaFieldSpecified As Boolean
        
        Private k100IdAgenteField As String
        
        ''' <summary>
        ''' Short fields hold -32768 to 32767 and map to the schema short type. A count or code
        ''' above 32767 cannot be carried in these members.
        ''' </summary>
        Private k100IsentoField As Short
        
        Private k100IsentoFieldSpecified As Boolean
        
        Private k100IsentoAntField As Short
        
        Private k100IsentoAntFieldSpecified As Boolean
        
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
        ''' Long fields hold up to 9223372036854775807 and map to the schema long type. A 14-digit
        ''' number such as 12345678901234 fits here but would overflow an Integer, whose limit is
        ''' 2147483647.
        ''' </summary>
        Private k100NroBoField As Long
        
        Private k100NroBoFieldSpecified As Boolean
        
        Private k100NroCadTrfField As Long
        
        Private k100NroCadTrfFieldSpecified As Boolean
        
        Private k100NroChassiField As String
        
        Private k100NroLogradField As Integer
        
        Private k100NroLogradFieldSpecified As Boolean
        
        Private k100NroMotorField As String
        
        Private k100NsuCamCrrField As Long
        
        Private k100NsuCamCrrFieldSpecified As Boolean
        
        Private k100NsuCrdField As Long
        
        Private k100NsuCrdFieldSpecified As Boolean
        
        Private k100ObsCrdField As String
        
        Private k100ObsIrregField As String
        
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
        
        ''' <summary>
        ''' Like the other numeric fields, this Long keeps only the number, not the text. An element
        ''' reading 00012345678 is stored as 12345678 and is written back without the leading zeros.
        ''' </summary>
        Private k100RespCpfcnpjField As Long
        
        Private k100RespCpfcnpjFieldSpecified As Boolean
        
        Private k100RespLogradField As String
        
        Private k100RespTipoField As SByte
        
        Private k100RespTipoFieldSpecified As Boolean
        
        Private k100RespTpPesField As SByte
        
        Private k100RespTpPesFieldSpecified As Boolean
        
        Private k100RetInstrlibField As Short
        
        Private k100RetInstrlibFieldSpecified As Boolean
        
        Private k100RetNomeField As String
        
        Private k100RetNroDocField As String
        
        Private k100RetOrgDocField As String
        
        Private k100RetTpdocField As Short
        
        Private k100RetTpdocFieldSpecified As Boolean
        
        Private k100RetUfDocField As String
        
        Private k100RgAutorBoField As Long
        
        Private k100RgAutorBoFieldSpecified As Boolean
        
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
        
        Private k100TemRemocaoField As SByte
        
        Private k100TemRemocaoFieldSpecified As Boolean
        
        Private k100TerminalField As Integer
        
        Private k100TerminalFieldSpecified As Boolean
        
        Private k100TipoDocAprField As Short
        
        Private k100TipoDocAprFieldSpecified As Boolean
        
        Private k100TipoVeiculoField As Short
        
        Private k100TipoVeiculoFieldSpecified As Boolean
        
        Private k100TotalDiasField As Integer
        
        Private k100TotalDiasFieldSpecified As Boolean
        
        Private k100TpBoTcField As SByte
        
        Private k100TpBoTcFieldSpecified As Boolean
        
        Private k100VeiAnoFabField As Integer
        
        Private k100VeiAnoFabFieldSpecified As Boolean
        
        Private k100VeiAnoModField As Integer
        
        Private k100VeiAnoModFieldSpecified As Boolean
        
        Private k100VeiCodCondField As Short
        
        Private k100VeiCodCondFieldSpecified As Boolean
        
        Private k100VeiCombustField As Short
        
        Private k100VeiCombustFieldSpecified As Boolean
        
        Private k100VeiCorField As String
        
        Private k100VeiDesccondField As String
        
        Private k100VeiMarcamodField As String
        
        Private k100VeiOrigemDField As SByte
        
        Private k100VeiOrigemDFieldSpecified As Boolean
        
        Private k100VeiUfField As String
        
        ''' <summary>
        ''' Order 0 puts this nested element first. Once any member of a class sets Order,
        ''' XmlSerializer requires it on every serialized member, so a new property needs its own
        ''' Order value placed in the sequence consumers expect.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=0)>  _
        Public Property dadosSessao() As sessionED
            Get
                Return Me.dadosSessaoField
            End Get
            Set
                ' The setter does no checks and accepts Nothing. Nothing removes the element from
                ' the next serialization instead of writing an empty one.
                Me.dadosSessaoField = value
                ' The notification comes after the assignment, so a handler that reads dadosSessao
                ' sees the new value. The name string must match the property name exactly for
                ' bindings that listen by name.
                Me.RaisePropertyChanged("dadosSessao")
            End Set
        End Property
        
        ''' <summary>
        ''' Unlike dadosSessao, this Integer element is written only while k100CarDbtSamdSpecified
        ''' is True. Order 1 places it right after the nested session element.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=1)>  _
        Public Property k100CarDbtSamd() As Integer
            Get
                Return Me.k100CarDbtSamdField
            End Get
            Set
                ' Assigning the value does not touch k100CarDbtSamdSpecified. A caller that sets
                ' only this property, for example to 20, still gets no element in the output.
                Me.k100CarDbtSamdField = value
                Me.RaisePropertyChanged("k100CarDbtSamd")
            End Set
        End Property
        
        ''' <summary>
        ''' XmlIgnore keeps the flag out of the XML. XmlSerializer pairs it with k100CarDbtSamd
        ''' purely by the name pattern member plus Specified, so renaming either property breaks the
        ''' pairing.
        ''' </summary>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property k100CarDbtSamdSpecified() As Boolean
            Get
                Return Me.k100CarDbtSamdFieldSpecified
            End Get
            Set
                ' On deserialization, XmlSerializer sets this to True when the k100CarDbtSamd
                ' element is present. After a read, the flag tells whether the value came from the
                ' XML or is just the default 0.
                Me.k100CarDbtSamdFieldSpecified = value
                ' The flag raises its own notification under its own name. A listener watching
                ' only k100CarDbtSamd is not told when just the flag changes.
                Me.RaisePropertyChanged("k100CarDbtSamdSpecified")
            End Set
        End Property
        
        ''' <summary>
        ''' Same value-and-flag pairing as k100CarDbtSamd, at Order 2. A default instance has value
        ''' 0 and flag False here, so nothing is written for it.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=2)>  _
        Public Property k100CarFurSamd() As Integer
            Get
                Return Me.k100CarFurSamdField
            End Get
            Set
                Me.k100CarFurSamdField = value
                Me.RaisePropertyChanged("k100CarFurSamd")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property k100CarFurSamdSpecified() As Boolean
            Get
                Return Me.k100CarFurSamdFieldSpecified
            End Get
            Set
                Me.k100CarFurSamdFieldSpecified = value
                Me.RaisePropertyChanged("k100CarFurSamdSpecified")
            End Set
        End Property
        
        ''' <summary>
        ''' Integer elements drop leading zeros. Reading 00012345 from XML stores 12345, and
        ''' serializing writes 12345, so a caller that needs a fixed-width text form has to rebuild
        ''' it.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=3)>  _
        Public Property k100Cep() As Integer
            Get
                Return Me.k100CepField
            End Get
            Set
                Me.k100CepField = value
                Me.RaisePropertyChanged("k100Cep")
            End Set
        End Property
        
        ''' <summary>
        ''' Setting this to True while k100Cep is still 0 writes an element containing 0, which a
        ''' reader cannot tell apart from a zero that was set on purpose.
        ''' </summary>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property k100CepSpecified() As Boolean
            Get
                Return Me.k100CepFieldSpecified
            End Get
            Set
                Me.k100CepFieldSpecified = value
                Me.RaisePropertyChanged("k100CepSpecified")
            End Set
        End Property
        
        ''' <summary>
        ''' String properties have no Specified partner. Nothing leaves the element out, and any
        ''' other value is written as element text, with XML special characters escaped by the
        ''' serializer.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=4)>  _
        Public Property k100ChassiOri() As String
            Get
                Return Me.k100ChassiOriField
            End Get
            Set
                Me.k100ChassiOriField = value
                Me.RaisePropertyChanged("k100ChassiOri")
            End Set
        End Property
        
        ''' <summary>
        ''' Order 5 follows k100ChassiOri. XmlSerializer writes elements in ascending Order, so the
        ''' sequence 0 to 84 in these attributes is the element order in the output.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=5)>  _
        Public Property k100Cliente() As String
            Get
                Return Me.k100ClienteField
            End Get
            Set
                Me.k100ClienteField = value
                Me.RaisePropertyChanged("k100Cliente")
            End Set
        End Property
        
        ''' <summary>
        ''' Same Integer and flag pattern. For this element to appear, the caller sets both the
        ''' value, for example 150, and k100CodLogradSpecified to True; the order of those two
        ''' assignments does not matter, since both are read only at serialization time.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=6)>  _
        Public Property k100CodLograd() As Integer
            Get
                Return Me.k100CodLogradField
            End Get
            Set
                Me.k100CodLogradField = value
                Me.RaisePropertyChanged("k100CodLograd")
            End Set
        End Property
        
        ''' <summary>
        ''' Clearing this flag after a read makes the next serialization omit k100CodLograd, even
        ''' though the number read earlier is still held in the field.
        ''' </summary>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property k100CodLogradSpecified() As Boolean
            Get
                Return Me.k100CodLogradFieldSpecified
            End Get
            Set
                Me.k100CodLogradFieldSpecified = value
                Me.RaisePropertyChanged("k100CodLogradSpecified")
            End Set
        End Property
        
        ''' <summary>
        ''' Integer at Order 7. Negative values such as -1 are accepted as well, since nothing in
        ''' the setter limits the range.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=7)>  _
        Public Property k100CodMunicip() As Integer
            Get
                Return Me.k100CodMunicipField
            End Get
            Set
                Me.k100CodMunicipField = value
                Me.RaisePropertyChanged("k100CodMunicip")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property k100CodMunicipSpecified() As Boolean
            Get
                Return Me.k100CodMunicipFieldSpecified
            End Get
            Set
                Me.k100CodMunicipFieldSpecified = value
                Me.RaisePropertyChanged("k100CodMunicipSpecified")
            End Set
        End Property
        
        ''' <summary>
        ''' Integer at Order 8, paired with k100CodOatBoSpecified. Its value survives a round trip
        ''' only when the flag was True at write time.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=8)>  _
        Public Property k100CodOatBo() As Integer
            Get
                Return Me.k100CodOatBoField
            End Get
            Set
                Me.k100CodOatBoField = value
                Me.RaisePropertyChanged("k100CodOatBo")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property k100CodOatBoSpecified() As Boolean
            Get
                Return Me.k100CodOatBoFieldSpecified
            End Get
            Set
                Me.k100CodOatBoFieldSpecified = value
                Me.RaisePropertyChanged("k100CodOatBoSpecified")
            End Set
        End Property
        
        ''' <summary>
        ''' Order 9 string. A value made only of spaces is written as is and read back as is,
        ''' because the serializer does not trim element text.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=9)>  _
        Public Property k100Complemento() As String
            Get
                Return Me.k100ComplementoField
            End Get
            Set
                Me.k100ComplementoField = value
                Me.RaisePropertyChanged("k100Complemento")
            End Set
        End Property
        
        ''' <summary>
        ''' Under Option Strict Off, assigning an Integer variable holding 200 to this SByte
        ''' property compiles but throws OverflowException at run time, since 200 exceeds 127. The
        ''' conversion fails before the setter runs, so the field keeps its old value and no
        ''' notification is raised.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=10)>  _
        Public Property k100DevolTipo() As SByte
            Get
                Return Me.k100DevolTipoField
            End Get
            Set
                Me.k100DevolTipoField = value
                Me.RaisePropertyChanged("k100DevolTipo")
            End Set
        End Property
        
        ''' <summary>
        ''' Flag for the SByte k100DevolTipo. Like every flag here, it defaults to False on a new
        ''' instance.
        ''' </summary>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property k100DevolTipoSpecified() As Boolean
            Get
                Return Me.k100DevolTipoFieldSpecified
            End Get
            Set
                Me.k100DevolTipoFieldSpecified = value
                Me.RaisePropertyChanged("k100DevolTipoSpecified")
            End Set
        End Property
        
        ''' <summary>
        ''' If XML element text for this SByte lies outside -128 to 127, it cannot be parsed.
        ''' XmlSerializer then throws InvalidOperationException for the whole document instead of
        ''' skipping the one element.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=11)>  _
        Public Property k100Furtado() As SByte
            Get
                Return Me.k100FurtadoField
            End Get
            Set
                Me.k100FurtadoField = value
                Me.RaisePropertyChanged("k100Furtado")
            End Set
        End Property
        
        ''' <summary>
        ''' True after a read only if k100Furtado appeared in the XML; a value of 0 with this flag
        ''' False means the element was absent.
        ''' </summary>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property k100FurtadoSpecified() As Boolean
            Get
                Return Me.k100FurtadoFieldSpecified
            End Get
            Set
                Me.k100FurtadoFieldSpecified = value
                Me.RaisePropertyChanged("k100FurtadoSpecified")
            End Set
        End Property
        
        ''' <summary>
        ''' Integer at Order 12. The getter returns the field as stored, and the setter performs no
        ''' checks, so any Integer, signed or not, passes through.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=12)>  _
        Public Property k100HmsAlt() As Integer
            Get
                Return Me.k100HmsAltField
            End Get
            Set
                Me.k100HmsAltField = value
                Me.RaisePropertyChanged("k100HmsAlt")
            End Set
        End Property
        
        ''' <summary>
        ''' Paired flag for k100HmsAlt. Setting it False later suppresses the element on the next
        ''' write without resetting the stored number.
        ''' </summary>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property k100HmsAltSpecified() As Boolean
            Get
                Return Me.k100HmsAltFieldSpecified
            End Get
            Set
                Me.k100HmsAltFieldSpecified = value
                Me.RaisePropertyChanged("k100HmsAltSpecified")
            End Set
        End Property
        
        ''' <summary>
        ''' Integer at Order 13, using the same value-plus-flag pattern as its neighbours.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=13)>  _
        Public Property k100HmsCria() As Integer
            Get
                Return Me.k100HmsCriaField
            End Get
            Set
                Me.k100HmsCriaField = value
                Me.RaisePropertyChanged("k100HmsCria")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property k100HmsCriaSpecified() As Boolean
            Get
                Return Me.k100HmsCriaFieldSpecified
            End Get
            Set
                Me.k100HmsCriaFieldSpecified = value
                Me.RaisePropertyChanged("k100HmsCriaSpecified")
            End Set
        End Property
        
        ''' <summary>
        ''' Integer at Order 14. Assigning the same value twice raises PropertyChanged twice,
        ''' because the setter does not compare the new value with the old one.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=14)>  _
        Public Property k100HmsInc() As Integer
            Get
                Return Me.k100HmsIncField
            End Get
            Set
                Me.k100HmsIncField = value
                Me.RaisePropertyChanged("k100HmsInc")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property k100HmsIncSpecified() As Boolean
            Get
                Return Me.k100HmsIncFieldSpecified
            End Get
            Set
                Me.k100HmsIncFieldSpecified = value
                Me.RaisePropertyChanged("k100HmsIncSpecified")
            End Set
        End Property
        
        ''' <summary>
        ''' Integer at Order 15, the last of the four consecutive Hms members, each with its own
        ''' independent Specified flag.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=15)>  _
        Public Property k100HmsSaida() As Integer
            Get
                Return Me.k100HmsSaidaField
            End Get
            Set
                Me.k100HmsSaidaField = value
                Me.RaisePropertyChanged("k100HmsSaida")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property k100HmsSaidaSpecified() As Boolean
            Get
                Return Me.k100HmsSaidaFieldSpecified
            End Get
            Set
                Me.k100HmsSaidaFieldSpecified = value
                Me.RaisePropertyChanged("k100HmsSaidaSpecified")
            End Set
        End Property
        
        ''' <summary>
        ''' String at Order 16. Unlike the Integer members around it, it is written whenever it is
        ''' not Nothing, with no separate flag to set.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=16)>  _
        Public Property k100IdAgente() As String
            Get
                Return Me.k100IdAgenteField
            End Get
            Set
                Me.k100IdAgenteField = value
                Me.RaisePropertyChanged("k100IdAgente")
            End Set
        End Property
        
        ''' <summary>
        ''' Short accepts -32768 to 32767. Assigning an Integer of 40000 here under Option Strict
        ''' Off overflows at run time before the setter runs.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=17)>  _
        Public Property k100Isento() As Short
            Get
                Return Me.k100IsentoField
            End Get
            Set
                Me.k100IsentoField = value
                Me.RaisePropertyChanged("k100Isento")
            End Set
        End Property
        
        ''' <summary>
        ''' Paired flag for k100Isento. Setting k100Isento to 5 and then this flag to True raises
        ''' two notifications, named k100Isento and k100IsentoSpecified.
        ''' </summary>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property k100IsentoSpecified() As Boolean
            Get
                Return Me.k100IsentoFieldSpecified
            End Get
            Set
                Me.k100IsentoFieldSpecified = value
                Me.RaisePropertyChanged("k100IsentoSpecified")
            End Set
        End Property
        
        ''' <summary>
        ''' Short at Order 18. It is independent of k100Isento: setting one does not touch the other
        ''' or either flag.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=18)>  _
        Public Property k100IsentoAnt() As Short
            Get
                Return Me.k100IsentoAntField
            End Get
            Set
                Me.k100IsentoAntField = value
                Me.RaisePropertyChanged("k100IsentoAnt")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property k100IsentoAntSpecified() As Boolean
            Get
                Return Me.k100IsentoAntFieldSpecified
            End Get
            Set
                Me.k100IsentoAntFieldSpecified = value
                Me.RaisePropertyChanged("k100IsentoAntSpecified")
            End Set
        End Property
        
        ''' <summary>
        ''' Short at Order 19. A value of 0 can be written only by also setting
        ''' k100MotivoBaixaSpecified to True.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=19)>  _
        Public Property k100MotivoBaixa() As Short
            Get
                Return Me.k100MotivoBaixaField
            End Get
            Set
                Me.k100MotivoBaixaField = value
                Me.RaisePropertyChanged("k100MotivoBaixa")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property k100MotivoBaixaSpecified() As Boolean
            Get
                Return Me.k100MotivoBaixaFieldSpecified
            End Get
            Set
                Me.k100MotivoBaixaFieldSpecified = value
                Me.RaisePropertyChanged("k100MotivoBaixaSpecified")
            End Set
        End Property
        
        ''' <summary>
        ''' Short at Order 20. When deserialized, it keeps 0 and its flag stays False if the element
        ''' is missing.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=20)>  _
        Public Property k100MotivoIrreg() As Short
            Get
                Return Me.k100MotivoIrregField
            End Get
            Set
                Me.k100MotivoIrregField = value
                Me.RaisePropertyChanged("k100MotivoIrreg")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property k100MotivoIrregSpecified() As Boolean
            Get
                Return Me.k100MotivoIrregFieldSpecified
            End Get
            Set
                Me.k100MotivoIrregFieldSpecified = value
                Me.RaisePropertyChanged("k100MotivoIrregSpecified")
            End Set
        End Property
        
        ''' <summary>
        ''' SByte at Order 21, range -128 to 127. Element text such as 300 fails parsing on read,
        ''' and the integer 300 overflows on assignment.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=21)>  _
        Public Property k100MotivoReten() As SByte
            Get
                Return Me.k100MotivoRetenField
            End Get
            Set
                Me.k100MotivoRetenField = value
                Me.RaisePropertyChanged("k100MotivoReten")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property k100MotivoRetenSpecified() As Boolean
            Get
                Return Me.k100MotivoRetenFieldSpecified
            End Get
            Set
                Me.k100MotivoRetenFieldSpecified = value
                Me.RaisePropertyChanged("k100MotivoRetenSpecified")
            End Set
        End Property
        
        ''' <summary>
        ''' String at Order 22. It breaks the run of numeric pairs, so there is no
        ''' k100MotvRemDifSpecified.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=22)>  _
        Public Property k100MotvRemDif() As String
            Get
                Return Me.k100MotvRemDifField
            End Get
            Set
                Me.k100MotvRemDifField = value
                Me.RaisePropertyChanged("k100MotvRemDif")
            End Set
        End Property
        
        ''' <summary>
        ''' Short at Order 23, the value half of the k100MotvSemEst pair.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=23)>  _
        Public Property k100MotvSemEst() As Short
            Get
                Return Me.k100MotvSemEstField
            End Get
            Set
                Me.k100MotvSemEstField = value
                Me.RaisePropertyChanged("k100MotvSemEst")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property k100MotvSemEstSpecified() As Boolean
            Get
                Return Me.k100MotvSemEstFieldSpecified
            End Get
            Set
                Me.k100MotvSemEstFieldSpecified = value
                Me.RaisePropertyChanged("k100MotvSemEstSpecified")
            End Set
        End Property
        
        ''' <summary>
        ''' Long at Order 24. An Integer argument widens into it without loss, so callers can assign
        ''' Integer values here without overflow.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=24)>  _
        Public Property k100NroBo() As Long
            Get
                Return Me.k100NroBoField
            End Get
            Set
                Me.k100NroBoField = value
                Me.RaisePropertyChanged("k100NroBo")
            End Set
        End Property
        
        ''' <summary>
        ''' Flag for the Long k100NroBo. Reading an element with value 0 still sets it to True, so a
        ''' genuine zero survives a round trip.
        ''' </summary>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property k100NroBoSpecified() As Boolean
            Get
                Return Me.k100NroBoFieldSpecified
            End Get
            Set
                Me.k100NroBoFieldSpecified = value
                Me.RaisePropertyChanged("k100NroBoSpecified")
            End Set
        End Property
        
        ''' <summary>
        ''' Long at Order 25, with the same value-plus-flag pattern as k100NroBo.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=25)>  _
        Public Property k100NroCadTrf() As Long
            Get
                Return Me.k100NroCadTrfField
            End Get
            Set
                Me.k100NroCadTrfField = value
                Me.RaisePropertyChanged("k100NroCadTrf")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property k100NroCadTrfSpecified() As Boolean
            Get
                Return Me.k100NroCadTrfFieldSpecified
            End Get
            Set
                Me.k100NroCadTrfFieldSpecified = value
                Me.RaisePropertyChanged("k100NroCadTrfSpecified")
            End Set
        End Property
        
        ''' <summary>
        ''' String at Order 26. Its content is not checked for length or characters by this class.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=26)>  _
        Public Property k100NroChassi() As String
            Get
                Return Me.k100NroChassiField
            End Get
            Set
                Me.k100NroChassiField = value
                Me.RaisePropertyChanged("k100NroChassi")
            End Set
        End Property
        
        ''' <summary>
        ''' Integer at Order 27. Nothing links it to the String k100RespLograd; each is set and
        ''' serialized on its own.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=27)>  _
        Public Property k100NroLograd() As Integer
            Get
                Return Me.k100NroLogradField
            End Get
            Set
                Me.k100NroLogradField = value
                Me.RaisePropertyChanged("k100NroLograd")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property k100NroLogradSpecified() As Boolean
            Get
                Return Me.k100NroLogradFieldSpecified
            End Get
            Set
                Me.k100NroLogradFieldSpecified = value
                Me.RaisePropertyChanged("k100NroLogradSpecified")
            End Set
        End Property
        
        ''' <summary>
        ''' String at Order 28, written only when it is not Nothing.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=28)>  _
        Public Property k100NroMotor() As String
            Get
                Return Me.k100NroMotorField
            End Get
            Set
                Me.k100NroMotorField = value
                Me.RaisePropertyChanged("k100NroMotor")
            End Set
        End Property
        
        ''' <summary>
        ''' Long at Order 29. A value such as 9000000000 fits, whereas it would overflow an Integer.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=29)>  _
        Public Property k100NsuCamCrr() As Long
            Get
                Return Me.k100NsuCamCrrField
            End Get
            Set
                Me.k100NsuCamCrrField = value
                Me.RaisePropertyChanged("k100NsuCamCrr")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property k100NsuCamCrrSpecified() As Boolean
            Get
                Return Me.k100NsuCamCrrFieldSpecified
            End Get
            Set
                Me.k100NsuCamCrrFieldSpecified = value
                Me.RaisePropertyChanged("k100NsuCamCrrSpecified")
            End Set
        End Property
        
        ''' <summary>
        ''' Long at Order 30, paired with k100NsuCrdSpecified like the other numeric members.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=30)>  _
        Public Property k100NsuCrd() As Long
            Get
                Return Me.k100NsuCrdField
            End Get
            Set
                Me.k100NsuCrdField = value
                Me.RaisePropertyChanged("k100NsuCrd")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property k100NsuCrdSpecified() As Boolean
            Get
                Return Me.k100NsuCrdFieldSpecified
            End Get
            Set
                Me.k100NsuCrdFieldSpecified = value
                Me.RaisePropertyChanged("k100NsuCrdSpecified")
            End Set
        End Property
        
        ''' <summary>
        ''' String at Order 31. Line breaks inside the text are written into the element, and
        ''' whitespace handling on read depends on the reader settings, not on this class.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=31)>  _
        Public Property k100ObsCrd() As String
            Get
                Return Me.k100ObsCrdField
            End Get
            Set
                Me.k100ObsCrdField = value
                Me.RaisePropertyChanged("k100ObsCrd")
            End Set
        End Property
        
        ''' <summary>
        ''' String at Order 32, immediately after k100ObsCrd in the element sequence.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=32)>  _
        Public Property k100ObsIrreg() As String
            Get
                Return Me.k100ObsIrregField
            End Get
            Set
                Me.k100ObsIrregField = value
                Me.RaisePropertyChanged("k100ObsIrreg")
            End Set
        End Property
        
        ''' <summary>
        ''' Integer at Order 33, the first of the Ofl members, each of which carries its own
        ''' independent flag.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=33)>  _
        Public Property k100OflCodOrg() As Integer
            Get
                Return Me.k100OflCodOrgField
            End Get
            Set
                Me.k100OflCodOrgField = value
                Me.RaisePropertyChanged("k100OflCodOrg")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property k100OflCodOrgSpecified() As Boolean
            Get
                Return Me.k100OflCodOrgFieldSpecified
            End Get
            Set
                Me.k100OflCodOrgFieldSpecified = value
                Me.RaisePropertyChanged("k100OflCodOrgSpecified")
            End Set
        End Property
        
        ''' <summary>
        ''' Long at Order 34, paired with k100OflNroSpecified.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=34)>  _
        Public Property k100OflNro() As Long
            Get
                Return Me.k100OflNroField
            End Get
            Set
                Me.k100OflNroField = value
                Me.RaisePropertyChanged("k100OflNro")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property k100OflNroSpecified() As Boolean
            Get
                Return Me.k100OflNroFieldSpecified
            End Get
            Set
                Me.k100OflNroFieldSpecified = value
                Me.RaisePropertyChanged("k100OflNroSpecified")
            End Set
        End Property
        
        ''' <summary>
        ''' String at Order 35. Unlike k100OflNro, this member has no flag and is present whenever
        ''' it is not Nothing.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=35)>  _
        Public Property k100OflNroResp() As String
            Get
                Return Me.k100OflNroRespField
            End Get
            Set
                Me.k100OflNroRespField = value
                Me.RaisePropertyChanged("k100OflNroResp")
            End Set
        End Property
        
        ''' <summary>
        ''' Integer at Order 36. Like every Integer member, the output has no leading zeros, so
        ''' 00123 in the input becomes 123 in the output.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=36)>  _
        Public Property k100OflSamdDfi() As Integer
            Get
                Return Me.k100OflSamdDfiField
            End Get
            Set
                Me.k100OflSamdDfiField = value
                Me.RaisePropertyChanged("k100OflSamdDfi")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property k100OflSamdDfiSpecified() As Boolean
            Get
                Return Me.k100OflSamdDfiFieldSpecified
            End Get
            Set
                Me.k100OflSamdDfiFieldSpecified = value
                Me.RaisePropertyChanged("k100OflSamdDfiSpecified")
            End Set
        End Property
        
        ''' <summary>
        ''' Integer at Order 37, written only while k100OflSamdLibSpecified is True.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=37)>  _
        Public Property k100OflSamdLib() As Integer
            Get
                Return Me.k100OflSamdLibField
            End Get
            Set
                Me.k100OflSamdLibField = value
                Me.RaisePropertyChanged("k100OflSamdLib")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property k100OflSamdLibSpecified() As Boolean
            Get
                Return Me.k100OflSamdLibFieldSpecified
            End Get
            Set
                Me.k100OflSamdLibFieldSpecified = value
                Me.RaisePropertyChanged("k100OflSamdLibSpecified")
            End Set
        End Property
        
        ''' <summary>
        ''' SByte at Order 38. It is independent of k100TpBoTc at Order 75 despite the shared
        ''' suffix.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=38)>  _
        Public Property k100OflTpBoTc() As SByte
            Get
                Return Me.k100OflTpBoTcField
            End Get
            Set
                Me.k100OflTpBoTcField = value
                Me.RaisePropertyChanged("k100OflTpBoTc")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property k100OflTpBoTcSpecified() As Boolean
            Get
                Return Me.k100OflTpBoTcFieldSpecified
            End Get
            Set
                Me.k100OflTpBoTcFieldSpecified = value
                Me.RaisePropertyChanged("k100OflTpBoTcSpecified")
            End Set
        End Property
        
        ''' <summary>
        ''' SByte at Order 39, paired with k100OflTpRespSpecified.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=39)>  _
        Public Property k100OflTpResp() As SByte
            Get
                Return Me.k100OflTpRespField
            End Get
            Set
                Me.k100OflTpRespField = value
                Me.RaisePropertyChanged("k100OflTpResp")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property k100OflTpRespSpecified() As Boolean
            Get
                Return Me.k100OflTpRespFieldSpecified
            End Get
            Set
                Me.k100OflTpRespFieldSpecified = value
                Me.RaisePropertyChanged("k100OflTpRespSpecified")
            End Set
        End Property
        
        ''' <summary>
        ''' Long at Order 40. Numbers beyond the Integer limit of 2147483647 are accepted here.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=40)>  _
        Public Property k100Operador() As Long
            Get
                Return Me.k100OperadorField
            End Get
            Set
                Me.k100OperadorField = value
                Me.RaisePropertyChanged("k100Operador")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property k100OperadorSpecified() As Boolean
            Get
                Return Me.k100OperadorFieldSpecified
            End Get
            Set
                Me.k100OperadorFieldSpecified = value
                Me.RaisePropertyChanged("k100OperadorSpecified")
            End Set
        End Property
        
        ''' <summary>
        ''' Short at Order 41, paired with k100OrgaoSpecified.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=41)>  _
        Public Property k100Orgao() As Short
            Get
                Return Me.k100OrgaoField
            End Get
            Set
                Me.k100OrgaoField = value
                Me.RaisePropertyChanged("k100Orgao")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property k100OrgaoSpecified() As Boolean
            Get
                Return Me.k100OrgaoFieldSpecified
            End Get
            Set
                Me.k100OrgaoFieldSpecified = value
                Me.RaisePropertyChanged("k100OrgaoSpecified")
            End Set
        End Property
        
        ''' <summary>
        ''' Short at Order 42. A deserialized document missing this element leaves the value 0 and
        ''' the flag False.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=42)>  _
        Public Property k100OrigemCad() As Short
            Get
                Return Me.k100OrigemCadField
            End Get
            Set
                Me.k100OrigemCadField = value
                Me.RaisePropertyChanged("k100OrigemCad")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property k100OrigemCadSpecified() As Boolean
            Get
                Return Me.k100OrigemCadFieldSpecified
            End Get
            Set
                Me.k100OrigemCadFieldSpecified = value
                Me.RaisePropertyChanged("k100OrigemCadSpecified")
            End Set
        End Property
        
        ''' <summary>
        ''' String at Order 43. With no flag, setting it to an empty string still produces an
        ''' element.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=43)>  _
        Public Property k100Placa() As String
            Get
                Return Me.k100PlacaField
            End Get
            Set
                Me.k100PlacaField = value
                Me.RaisePropertyChanged("k100Placa")
            End Set
        End Property
        
        ''' <summary>
        ''' String at Order 44. It is separate from k100Placa, and assigning one does not change the
        ''' other.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=44)>  _
        Public Property k100PlacaEntr() As String
            Get
                Return Me.k100PlacaEntrField
            End Get
            Set
                Me.k100PlacaEntrField = value
                Me.RaisePropertyChanged("k100PlacaEntr")
            End Set
        End Property
        
        ''' <summary>
        ''' Integer at Order 45. Despite its name, it is a plain Integer and serializes as a number
        ''' like the others.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=45)>  _
        Public Property k100Pointer() As Integer
            Get
                Return Me.k100PointerField
            End Get
            Set
                Me.k100PointerField = value
                Me.RaisePropertyChanged("k100Pointer")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property k100PointerSpecified() As Boolean
            Get
                Return Me.k100PointerFieldSpecified
            End Get
            Set
                Me.k100PointerFieldSpecified = value
                Me.RaisePropertyChanged("k100PointerSpecified")
            End Set
        End Property
        
        ''' <summary>
        ''' Integer at Order 46, paired with k100PreSamdSaiSpecified.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=46)>  _
        Public Property k100PreSamdSai() As Integer
            Get
                Return Me.k100PreSamdSaiField
            End Get
            Set
                Me.k100PreSamdSaiField = value
                Me.RaisePropertyChanged("k100PreSamdSai")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property k100PreSamdSaiSpecified() As Boolean
            Get
                Return Me.k100PreSamdSaiFieldSpecified
            End Get
            Set
                Me.k100PreSamdSaiFieldSpecified = value
                Me.RaisePropertyChanged("k100PreSamdSaiSpecified")
            End Set
        End Property
        
        ''' <summary>
        ''' String at Order 47, written whenever it is not Nothing.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=47)>  _
        Public Property k100Proprietario() As String
            Get
                Return Me.k100ProprietarioField
            End Get
            Set
                Me.k100ProprietarioField = value
                Me.RaisePropertyChanged("k100Proprietario")
            End Set
        End Property
        
        ''' <summary>
        ''' Short at Order 48. A listener receives the name k100RegStatus for the value and a
        ''' separate name for its flag.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=48)>  _
        Public Property k100RegStatus() As Short
            Get
                Return Me.k100RegStatusField
            End Get
            Set
                Me.k100RegStatusField = value
                Me.RaisePropertyChanged("k100RegStatus")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property k100RegStatusSpecified() As Boolean
            Get
                Return Me.k100RegStatusFieldSpecified
            End Get
            Set
                Me.k100RegStatusFieldSpecified = value
                Me.RaisePropertyChanged("k100RegStatusSpecified")
            End Set
        End Property
        
        ''' <summary>
        ''' Integer at Order 49, the first of the Resp members, whose numeric ones each carry a
        ''' flag.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=49)>  _
        Public Property k100RespCepEnd() As Integer
            Get
                Return Me.k100RespCepEndField
            End Get
            Set
                Me.k100RespCepEndField = value
                Me.RaisePropertyChanged("k100RespCepEnd")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property k100RespCepEndSpecified() As Boolean
            Get
                Return Me.k100RespCepEndFieldSpecified
            End Get
            Set
                Me.k100RespCepEndFieldSpecified = value
                Me.RaisePropertyChanged("k100RespCepEndSpecified")
            End Set
        End Property
        
        ''' <summary>
        ''' Integer at Order 50, paired with k100RespCodMunSpecified.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=50)>  _
        Public Property k100RespCodMun() As Integer
            Get
                Return Me.k100RespCodMunField
            End Get
            Set
                Me.k100RespCodMunField = value
                Me.RaisePropertyChanged("k100RespCodMun")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property k100RespCodMunSpecified() As Boolean
            Get
                Return Me.k100RespCodMunFieldSpecified
            End Get
            Set
                Me.k100RespCodMunFieldSpecified = value
                Me.RaisePropertyChanged("k100RespCodMunSpecified")
            End Set
        End Property
        
        ''' <summary>
        ''' Long at Order 51. Numbers longer than ten digits, such as 12345678000190, fit here only
        ''' because the type is Long.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=51)>  _
        Public Property k100RespCpfcnpj() As Long
            Get
                Return Me.k100RespCpfcnpjField
            End Get
            Set
                Me.k100RespCpfcnpjField = value
                Me.RaisePropertyChanged("k100RespCpfcnpj")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property k100RespCpfcnpjSpecified() As Boolean
            Get
                Return Me.k100RespCpfcnpjFieldSpecified
            End Get
            Set
                Me.k100RespCpfcnpjFieldSpecified = value
                Me.RaisePropertyChanged("k100RespCpfcnpjSpecified")
            End Set
        End Property
        
        ''' <summary>
        ''' String at Order 52. It sits between numeric Resp members and has no flag of its own.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=52)>  _
        Public Property k100RespLograd() As String
            Get
                Return Me.k100RespLogradField
            End Get
            Set
                Me.k100RespLogradField = value
                Me.RaisePropertyChanged("k100RespLograd")
            End Set
        End Property
        
        ''' <summary>
        ''' SByte at Order 53, range -128 to 127.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=53)>  _
        Public Property k100RespTipo() As SByte
            Get
                Return Me.k100RespTipoField
            End Get
            Set
                Me.k100RespTipoField = value
                Me.RaisePropertyChanged("k100RespTipo")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property k100RespTipoSpecified() As Boolean
            Get
                Return Me.k100RespTipoFieldSpecified
            End Get
            Set
                Me.k100RespTipoFieldSpecified = value
                Me.RaisePropertyChanged("k100RespTipoSpecified")
            End Set
        End Property
        
        ''' <summary>
        ''' SByte at Order 54, paired with k100RespTpPesSpecified.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=54)>  _
        Public Property k100RespTpPes() As SByte
            Get
                Return Me.k100RespTpPesField
            End Get
            Set
                Me.k100RespTpPesField = value
                Me.RaisePropertyChanged("k100RespTpPes")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property k100RespTpPesSpecified() As Boolean
            Get
                Return Me.k100RespTpPesFieldSpecified
            End Get
            Set
                Me.k100RespTpPesFieldSpecified = value
                Me.RaisePropertyChanged("k100RespTpPesSpecified")
            End Set
        End Property
        
        ''' <summary>
        ''' Short at Order 55, written only while k100RetInstrlibSpecified is True.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=55)>  _
        Public Property k100RetInstrlib() As Short
            Get
                Return Me.k100RetInstrlibField
            End Get
            Set
                Me.k100RetInstrlibField = value
                Me.RaisePropertyChanged("k100RetInstrlib")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property k100RetInstrlibSpecified() As Boolean
            Get
                Return Me.k100RetInstrlibFieldSpecified
            End Get
            Set
                Me.k100RetInstrlibFieldSpecified = value
                Me.RaisePropertyChanged("k100RetInstrlibSpecified")
            End Set
        End Property
        
        ''' <summary>
        ''' String at Order 56, the first of a group of Ret strings written whenever they are not
        ''' Nothing.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=56)>  _
        Public Property k100RetNome() As String
            Get
                Return Me.k100RetNomeField
            End Get
            Set
                Me.k100RetNomeField = value
                Me.RaisePropertyChanged("k100RetNome")
            End Set
        End Property
        
        ''' <summary>
        ''' String at Order 57. It is text, so leading zeros are kept, unlike in the numeric
        ''' members.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=57)>  _
        Public Property k100RetNroDoc() As String
            Get
                Return Me.k100RetNroDocField
            End Get
            Set
                Me.k100RetNroDocField = value
                Me.RaisePropertyChanged("k100RetNroDoc")
            End Set
        End Property
        
        ''' <summary>
        ''' String at Order 58, placed between k100RetNroDoc and the Short k100RetTpdoc.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=58)>  _
        Public Property k100RetOrgDoc() As String
            Get
                Return Me.k100RetOrgDocField
            End Get
            Set
                Me.k100RetOrgDocField = value
                Me.RaisePropertyChanged("k100RetOrgDoc")
            End Set
        End Property
        
        ''' <summary>
        ''' Short at Order 59, the only numeric member in the Ret group and so the only one with a
        ''' flag.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=59)>  _
        Public Property k100RetTpdoc() As Short
            Get
                Return Me.k100RetTpdocField
            End Get
            Set
                Me.k100RetTpdocField = value
                Me.RaisePropertyChanged("k100RetTpdoc")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property k100RetTpdocSpecified() As Boolean
            Get
                Return Me.k100RetTpdocFieldSpecified
            End Get
            Set
                Me.k100RetTpdocFieldSpecified = value
                Me.RaisePropertyChanged("k100RetTpdocSpecified")
            End Set
        End Property
        
        ''' <summary>
        ''' String at Order 60, closing the Ret group.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=60)>  _
        Public Property k100RetUfDoc() As String
            Get
                Return Me.k100RetUfDocField
            End Get
            Set
                Me.k100RetUfDocField = value
                Me.RaisePropertyChanged("k100RetUfDoc")
            End Set
        End Property
        
        ''' <summary>
        ''' Long at Order 61, paired with k100RgAutorBoSpecified.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=61)>  _
        Public Property k100RgAutorBo() As Long
            Get
                Return Me.k100RgAutorBoField
            End Get
            Set
                Me.k100RgAutorBoField = value
                Me.RaisePropertyChanged("k100RgAutorBo")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property k100RgAutorBoSpecified() As Boolean
            Get
                Return Me.k100RgAutorBoFieldSpecified
            End Get
            Set
                Me.k100RgAutorBoFieldSpecified = value
                Me.RaisePropertyChanged("k100RgAutorBoSpecified")
            End Set
        End Property
        
        ''' <summary>
        ''' Integer at Order 62, the first of six consecutive Samd members, each with its own flag.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=62)>  _
        Public Property k100SamdAlt() As Integer
            Get
                Return Me.k100SamdAltField
            End Get
            Set
                Me.k100SamdAltField = value
                Me.RaisePropertyChanged("k100SamdAlt")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property k100SamdAltSpecified() As Boolean
            Get
                Return Me.k100SamdAltFieldSpecified
            End Get
            Set
                Me.k100SamdAltFieldSpecified = value
                Me.RaisePropertyChanged("k100SamdAltSpecified")
            End Set
        End Property
        
        ''' <summary>
        ''' Integer at Order 63. Setting k100SamdBaixaSpecified to False leaves the number in memory
        ''' but omits it from the XML.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=63)>  _
        Public Property k100SamdBaixa() As Integer
            Get
                Return Me.k100SamdBaixaField
            End Get
            Set
                Me.k100SamdBaixaField = value
                Me.RaisePropertyChanged("k100SamdBaixa")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property k100SamdBaixaSpecified() As Boolean
            Get
                Return Me.k100SamdBaixaFieldSpecified
            End Get
            Set
                Me.k100SamdBaixaFieldSpecified = value
                Me.RaisePropertyChanged("k100SamdBaixaSpecified")
            End Set
        End Property
        
        ''' <summary>
        ''' Integer at Order 64, with the same pattern as k100SamdAlt.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=64)>  _
        Public Property k100SamdCria() As Integer
            Get
                Return Me.k100SamdCriaField
            End Get
            Set
                Me.k100SamdCriaField = value
                Me.RaisePropertyChanged("k100SamdCria")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property k100SamdCriaSpecified() As Boolean
            Get
                Return Me.k100SamdCriaFieldSpecified
            End Get
            Set
                Me.k100SamdCriaFieldSpecified = value
                Me.RaisePropertyChanged("k100SamdCriaSpecified")
            End Set
        End Property
        
        ''' <summary>
        ''' Integer at Order 65. It is independent of k100SamdIncOri, and setting one never updates
        ''' the other.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=65)>  _
        Public Property k100SamdInc() As Integer
            Get
                Return Me.k100SamdIncField
            End Get
            Set
                Me.k100SamdIncField = value
                Me.RaisePropertyChanged("k100SamdInc")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property k100SamdIncSpecified() As Boolean
            Get
                Return Me.k100SamdIncFieldSpecified
            End Get
            Set
                Me.k100SamdIncFieldSpecified = value
                Me.RaisePropertyChanged("k100SamdIncSpecified")
            End Set
        End Property
        
        ''' <summary>
        ''' Integer at Order 66, paired with k100SamdIncOriSpecified.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=66)>  _
        Public Property k100SamdIncOri() As Integer
            Get
                Return Me.k100SamdIncOriField
            End Get
            Set
                Me.k100SamdIncOriField = value
                Me.RaisePropertyChanged("k100SamdIncOri")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property k100SamdIncOriSpecified() As Boolean
            Get
                Return Me.k100SamdIncOriFieldSpecified
            End Get
            Set
                Me.k100SamdIncOriFieldSpecified = value
                Me.RaisePropertyChanged("k100SamdIncOriSpecified")
            End Set
        End Property
        
        ''' <summary>
        ''' Integer at Order 67, the last of the Samd group.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=67)>  _
        Public Property k100SamdSaida() As Integer
            Get
                Return Me.k100SamdSaidaField
            End Get
            Set
                Me.k100SamdSaidaField = value
                Me.RaisePropertyChanged("k100SamdSaida")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property k100SamdSaidaSpecified() As Boolean
            Get
                Return Me.k100SamdSaidaFieldSpecified
            End Get
            Set
                Me.k100SamdSaidaFieldSpecified = value
                Me.RaisePropertyChanged("k100SamdSaidaSpecified")
            End Set
        End Property
        
        ''' <summary>
        ''' Short at Order 68. It is written before k100SituacaoPag because of its lower Order, not
        ''' because of alphabetical sorting by the serializer.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=68)>  _
        Public Property k100SitPagAnt() As Short
            Get
                Return Me.k100SitPagAntField
            End Get
            Set
                Me.k100SitPagAntField = value
                Me.RaisePropertyChanged("k100SitPagAnt")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property k100SitPagAntSpecified() As Boolean
            Get
                Return Me.k100SitPagAntFieldSpecified
            End Get
            Set
                Me.k100SitPagAntFieldSpecified = value
                Me.RaisePropertyChanged("k100SitPagAntSpecified")
            End Set
        End Property
        
        ''' <summary>
        ''' Short at Order 69, paired with k100SituacaoPagSpecified.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=69)>  _
        Public Property k100SituacaoPag() As Short
            Get
                Return Me.k100SituacaoPagField
            End Get
            Set
                Me.k100SituacaoPagField = value
                Me.RaisePropertyChanged("k100SituacaoPag")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property k100SituacaoPagSpecified() As Boolean
            Get
                Return Me.k100SituacaoPagFieldSpecified
            End Get
            Set
                Me.k100SituacaoPagFieldSpecified = value
                Me.RaisePropertyChanged("k100SituacaoPagSpecified")
            End Set
        End Property
        
        ''' <summary>
        ''' SByte at Order 70. A value of -1 is valid here, since SByte is signed.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=70)>  _
        Public Property k100TemRemocao() As SByte
            Get
                Return Me.k100TemRemocaoField
            End Get
            Set
                Me.k100TemRemocaoField = value
                Me.RaisePropertyChanged("k100TemRemocao")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property k100TemRemocaoSpecified() As Boolean
            Get
                Return Me.k100TemRemocaoFieldSpecified
            End Get
            Set
                Me.k100TemRemocaoFieldSpecified = value
                Me.RaisePropertyChanged("k100TemRemocaoSpecified")
            End Set
        End Property
        
        ''' <summary>
        ''' Integer at Order 71, paired with k100TerminalSpecified.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=71)>  _
        Public Property k100Terminal() As Integer
            Get
                Return Me.k100TerminalField
            End Get
            Set
                Me.k100TerminalField = value
                Me.RaisePropertyChanged("k100Terminal")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property k100TerminalSpecified() As Boolean
            Get
                Return Me.k100TerminalFieldSpecified
            End Get
            Set
                Me.k100TerminalFieldSpecified = value
                Me.RaisePropertyChanged("k100TerminalSpecified")
            End Set
        End Property
        
        ''' <summary>
        ''' Short at Order 72, written only with its flag set.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=72)>  _
        Public Property k100TipoDocApr() As Short
            Get
                Return Me.k100TipoDocAprField
            End Get
            Set
                Me.k100TipoDocAprField = value
                Me.RaisePropertyChanged("k100TipoDocApr")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property k100TipoDocAprSpecified() As Boolean
            Get
                Return Me.k100TipoDocAprFieldSpecified
            End Get
            Set
                Me.k100TipoDocAprFieldSpecified = value
                Me.RaisePropertyChanged("k100TipoDocAprSpecified")
            End Set
        End Property
        
        ''' <summary>
        ''' Short at Order 73, with the same pattern as k100TipoDocApr.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=73)>  _
        Public Property k100TipoVeiculo() As Short
            Get
                Return Me.k100TipoVeiculoField
            End Get
            Set
                Me.k100TipoVeiculoField = value
                Me.RaisePropertyChanged("k100TipoVeiculo")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property k100TipoVeiculoSpecified() As Boolean
            Get
                Return Me.k100TipoVeiculoFieldSpecified
            End Get
            Set
                Me.k100TipoVeiculoFieldSpecified = value
                Me.RaisePropertyChanged("k100TipoVeiculoSpecified")
            End Set
        End Property
        
        ''' <summary>
        ''' Integer at Order 74. The class computes nothing here and only stores what the caller or
        ''' the XML supplies.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=74)>  _
        Public Property k100TotalDias() As Integer
            Get
                Return Me.k100TotalDiasField
            End Get
            Set
                Me.k100TotalDiasField = value
                Me.RaisePropertyChanged("k100TotalDias")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property k100TotalDiasSpecified() As Boolean
            Get
                Return Me.k100TotalDiasFieldSpecified
            End Get
            Set
                Me.k100TotalDiasFieldSpecified = value
                Me.RaisePropertyChanged("k100TotalDiasSpecified")
            End Set
        End Property
        
        ''' <summary>
        ''' SByte at Order 75. It is independent of k100OflTpBoTc at Order 38.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=75)>  _
        Public Property k100TpBoTc() As SByte
            Get
                Return Me.k100TpBoTcField
            End Get
            Set
                Me.k100TpBoTcField = value
                Me.RaisePropertyChanged("k100TpBoTc")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property k100TpBoTcSpecified() As Boolean
            Get
                Return Me.k100TpBoTcFieldSpecified
            End Get
            Set
                Me.k100TpBoTcFieldSpecified = value
                Me.RaisePropertyChanged("k100TpBoTcSpecified")
            End Set
        End Property
        
        ''' <summary>
        ''' Integer at Order 76. The setter does not check it against k100VeiAnoMod, so any pair of
        ''' values is accepted.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=76)>  _
        Public Property k100VeiAnoFab() As Integer
            Get
                Return Me.k100VeiAnoFabField
            End Get
            Set
                Me.k100VeiAnoFabField = value
                Me.RaisePropertyChanged("k100VeiAnoFab")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property k100VeiAnoFabSpecified() As Boolean
            Get
                Return Me.k100VeiAnoFabFieldSpecified
            End Get
            Set
                Me.k100VeiAnoFabFieldSpecified = value
                Me.RaisePropertyChanged("k100VeiAnoFabSpecified")
            End Set
        End Property
        
        ''' <summary>
        ''' Integer at Order 77, paired with k100VeiAnoModSpecified.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=77)>  _
        Public Property k100VeiAnoMod() As Integer
            Get
                Return Me.k100VeiAnoModField
            End Get
            Set
                Me.k100VeiAnoModField = value
                Me.RaisePropertyChanged("k100VeiAnoMod")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property k100VeiAnoModSpecified() As Boolean
            Get
                Return Me.k100VeiAnoModFieldSpecified
            End Get
            Set
                Me.k100VeiAnoModFieldSpecified = value
                Me.RaisePropertyChanged("k100VeiAnoModSpecified")
            End Set
        End Property
        
        ''' <summary>
        ''' Short at Order 78. Its text counterpart k100VeiDesccond is set separately and is not
        ''' kept in step with it.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=78)>  _
        Public Property k100VeiCodCond() As Short
            Get
                Return Me.k100VeiCodCondField
            End Get
            Set
                Me.k100VeiCodCondField = value
                Me.RaisePropertyChanged("k100VeiCodCond")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property k100VeiCodCondSpecified() As Boolean
            Get
                Return Me.k100VeiCodCondFieldSpecified
            End Get
            Set
                Me.k100VeiCodCondFieldSpecified = value
                Me.RaisePropertyChanged("k100VeiCodCondSpecified")
            End Set
        End Property
        
        ''' <summary>
        ''' Short at Order 79, paired with k100VeiCombustSpecified.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=79)>  _
        Public Property k100VeiCombust() As Short
            Get
                Return Me.k100VeiCombustField
            End Get
            Set
                Me.k100VeiCombustField = value
                Me.RaisePropertyChanged("k100VeiCombust")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property k100VeiCombustSpecified() As Boolean
            Get
                Return Me.k100VeiCombustFieldSpecified
            End Get
            Set
                Me.k100VeiCombustFieldSpecified = value
                Me.RaisePropertyChanged("k100VeiCombustSpecified")
            End Set
        End Property
        
        ''' <summary>
        ''' String at Order 80, the first of three consecutive flagless strings.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=80)>  _
        Public Property k100VeiCor() As String
            Get
                Return Me.k100VeiCorField
            End Get
            Set
                Me.k100VeiCorField = value
                Me.RaisePropertyChanged("k100VeiCor")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=81)>  _
        Public Property k100VeiDesccond() As String
            Get
                Return Me.k100VeiDesccondField
            End Get
            Set
                Me.k100VeiDesccondField = value
                Me.RaisePropertyChanged("k100VeiDesccond")
            End Set
        End Property
        
        ''' <summary>
        ''' String at Order 82, written whenever it is not Nothing.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=82)>  _
        Public Property k100VeiMarcamod() As String
            Get
                Return Me.k100VeiMarcamodField
            End Get
            Set
                Me.k100VeiMarcamodField = value
                Me.RaisePropertyChanged("k100VeiMarcamod")
            End Set
        End Property
        
        ''' <summary>
        ''' SByte at Order 83, the last member with a Specified flag.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=83)>  _
        Public Property k100VeiOrigemD() As SByte
            Get
                Return Me.k100VeiOrigemDField
            End Get
            Set
                Me.k100VeiOrigemDField = value
                Me.RaisePropertyChanged("k100VeiOrigemD")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property k100VeiOrigemDSpecified() As Boolean
            Get
                Return Me.k100VeiOrigemDFieldSpecified
            End Get
            Set
                Me.k100VeiOrigemDFieldSpecified = value
                Me.RaisePropertyChanged("k100VeiOrigemDSpecified")
            End Set
        End Property
        
        ''' <summary>
        ''' String at Order 84, the last element written. A new member placed after it needs an
        ''' Order above 84.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=84)>  _
        Public Property k100VeiUf() As String
            Get
                Return Me.k100VeiUfField
            End Get
            Set
                Me.k100VeiUfField = value
                Me.RaisePropertyChanged("k100VeiUf")
            End Set
        End Property
        
        ''' <summary>
        ''' Declaring the event makes VB create a hidden delegate field named PropertyChangedEvent,
        ''' which RaisePropertyChanged reads. Handlers added here are called for every setter above,
        ''' flags included.
        ''' </summary>
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        ''' <summary>
        ''' Protected, so derived classes can raise notifications for their own members. Handlers
        ''' run synchronously on the thread of the setter, and the field is already assigned by
        ''' then, so an exception from a handler leaves the change in place and propagates out of
        ''' the setter.
        ''' </summary>
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            ' Copying the delegate to a local first means that if another thread removes the last
            ' handler between the check and the call, the call still uses the list captured here
            ' and does not hit Nothing.
            Dim propertyChanged As System.ComponentModel.PropertyChangedEventHandler = Me.PropertyChangedEvent
            ' With no subscribers the delegate is Nothing and the setter only stores its value, so
            ' plain serialization work pays no event cost.
            If (Not (propertyChanged) Is Nothing) Then
                ' A new PropertyChangedEventArgs is built for each call, carrying only the name
                ' string. Listeners must read the property again to get the new value.
                propertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
            End If
        End Sub
    End Class
    
End Namespace
