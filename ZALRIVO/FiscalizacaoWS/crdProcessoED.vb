' Holds one record as a flat set of values that XmlSerializer reads from and writes to XML child
' elements, and it tells data-binding code about every change. Every public property wraps a
' private field, and each setter stores the value and then calls RaisePropertyChanged with the
' property's own name, which raises PropertyChanged. Each numeric property has a Boolean companion
' ending in Specified. The companion is kept out of the XML and decides whether the numeric
' element is written, and the serializer sets it when it reads that element. Strings and
' dadosSessao have no companion, so a Nothing value is what leaves their element out. Setting a
' value never changes its companion flag, so callers must set both.
Option Strict Off
Option Explicit On

Imports System
Imports System.ComponentModel
Imports System.Diagnostics
Imports System.Xml.Serialization

Namespace FiscalizacaoWS
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.4260"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://fiscalizacao.caf.teltalix.com/"),  _
     System.SerializableAttribute()>  _
    Partial Public Class crdProcessoED
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' Holds the sessionED object that is written as the first child element. It starts as
        ''' Nothing, and while it is Nothing XmlSerializer writes no dadosSessao element, because a
        ''' reference-typed member needs no Specified flag to be left out.
        ''' </summary>
        Private dadosSessaoField As sessionED
        
        ''' <summary>
        ''' No constructor is declared, so the implicit public parameterless one lets XmlSerializer
        ''' create instances. Value fields such as this one start at 0 and their flags start at
        ''' False, so a new object writes none of the numeric elements until code sets each flag.
        ''' </summary>
        Private k100CarDbtSamdField As Integer
        
        ''' <summary>
        ''' This flag is read and written only through k100CarDbtSamdSpecified, and XmlSerializer
        ''' finds that property by matching its name. If either name of the pair changes, the
        ''' serializer no longer pairs them and writes k100CarDbtSamd every time.
        ''' </summary>
        Private k100CarDbtSamdFieldSpecified As Boolean
        
        ''' <summary>
        ''' Paired with k100CarFurSamdFieldSpecified. Reading XML that contains a k100CarFurSamd
        ''' element sets both fields. Reading XML without that element leaves them at 0 and False.
        ''' </summary>
        Private k100CarFurSamdField As Integer
        
        Private k100CarFurSamdFieldSpecified As Boolean
        
        ''' <summary>
        ''' k100CepField is an Integer, so leading zeros in the XML text are lost. Text of 01234 is
        ''' read as 1234 and written back as 1234. Text outside the Integer range of -2147483648 to
        ''' 2147483647 cannot be read.
        ''' </summary>
        Private k100CepField As Integer
        
        Private k100CepFieldSpecified As Boolean
        
        ''' <summary>
        ''' Text fields have no companion flag. A Nothing value omits the element on output, but an
        ''' empty string still writes an empty element, so the two are not the same to whoever reads
        ''' the XML.
        ''' </summary>
        Private k100ChassiOriField As String
        
        ''' <summary>
        ''' When the k100Cliente element is absent, this field stays Nothing after deserialization.
        ''' Because it is text, leading zeros and spacing in the XML pass through unchanged, which
        ''' the Integer fields cannot do.
        ''' </summary>
        Private k100ClienteField As String
        
        ''' <summary>
        ''' Integer fields such as k100CodLogradField accept only whole-number text on input. Text
        ''' such as 12.5 or 12a makes XmlSerializer fail the whole read rather than skip the one
        ''' value.
        ''' </summary>
        Private k100CodLogradField As Integer
        
        Private k100CodLogradFieldSpecified As Boolean
        
        Private k100CodMunicipField As Integer
        
        Private k100CodMunicipFieldSpecified As Boolean
        
        Private k100CodOatBoField As Integer
        
        Private k100CodOatBoFieldSpecified As Boolean
        
        Private k100ComplementoField As String
        
        ''' <summary>
        ''' Option Strict is Off at the top of the file, so an Integer assigned to an SByte property
        ''' compiles and is converted at run time. A value of 200 exceeds the SByte maximum of 127
        ''' and raises OverflowException in the caller before the setter body runs.
        ''' </summary>
        Private k100DevolTipoField As SByte
        
        Private k100DevolTipoFieldSpecified As Boolean
        
        ''' <summary>
        ''' SByte values are written as signed decimal text: a k100Furtado of -1 is written as -1
        ''' and read back as -1. XML text of 128 is outside the range -128 to 127 and stops
        ''' deserialization.
        ''' </summary>
        Private k100FurtadoField As SByte
        
        Private k100FurtadoFieldSpecified As Boolean
        
        ''' <summary>
        ''' k100HmsAltField is a plain Integer. Nothing in this class checks its range or ties it to
        ''' k100SamdAltField, so any agreement between the two must come from the code that fills
        ''' the object.
        ''' </summary>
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
        ''' Short holds -32768 to 32767. XML text of 40000 for k100Isento cannot be stored, and the
        ''' read fails instead of wrapping to a negative number.
        ''' </summary>
        Private k100IsentoField As Short
        
        Private k100IsentoFieldSpecified As Boolean
        
        ''' <summary>
        ''' k100IsentoAntField has the same type and flag pattern as k100IsentoField, but the class
        ''' never copies one into the other. Callers and the serializer set each one on its own.
        ''' </summary>
        Private k100IsentoAntField As Short
        
        Private k100IsentoAntFieldSpecified As Boolean
        
        Private k100MotivoBaixaField As Short
        
        Private k100MotivoBaixaFieldSpecified As Boolean
        
        Private k100MotivoIrregField As Short
        
        Private k100MotivoIrregFieldSpecified As Boolean
        
        Private k100MotivoRetenField As SByte
        
        Private k100MotivoRetenFieldSpecified As Boolean
        
        ''' <summary>
        ''' k100MotvRemDifField is text while the fields around it are numeric, so it has no flag
        ''' and depends on being Nothing to be left out of the XML.
        ''' </summary>
        Private k100MotvRemDifField As String
        
        Private k100MotvSemEstField As Short
        
        Private k100MotvSemEstFieldSpecified As Boolean
        
        ''' <summary>
        ''' Long gives 64 bits. A value such as 3000000000 fits here but would not fit the Integer
        ''' fields above, so a value moved from k100NroBo into an Integer property must not exceed
        ''' 2147483647.
        ''' </summary>
        Private k100NroBoField As Long
        
        Private k100NroBoFieldSpecified As Boolean
        
        ''' <summary>
        ''' k100NroCadTrfField has its own flag, separate from k100NroBoField. Setting
        ''' k100NroBoSpecified does nothing for this element, which stays out of the XML until its
        ''' own flag is True.
        ''' </summary>
        Private k100NroCadTrfField As Long
        
        Private k100NroCadTrfFieldSpecified As Boolean
        
        Private k100NroChassiField As String
        
        Private k100NroLogradField As Integer
        
        Private k100NroLogradFieldSpecified As Boolean
        
        Private k100NroMotorField As String
        
        ''' <summary>
        ''' k100NsuCamCrrField and k100NsuCrdField are separate Long fields with separate flags. If
        ''' both numbers are to be sent, both flags must be set to True.
        ''' </summary>
        Private k100NsuCamCrrField As Long
        
        Private k100NsuCamCrrFieldSpecified As Boolean
        
        Private k100NsuCrdField As Long
        
        Private k100NsuCrdFieldSpecified As Boolean
        
        ''' <summary>
        ''' Free text: XmlSerializer escapes characters such as &lt; and &amp; when writing and
        ''' restores them when reading, so callers store and read plain text here without escaping
        ''' it themselves.
        ''' </summary>
        Private k100ObsCrdField As String
        
        Private k100ObsIrregField As String
        
        Private k100OflCodOrgField As Integer
        
        Private k100OflCodOrgFieldSpecified As Boolean
        
        Private k100OflNroField As Long
        
        Private k100OflNroFieldSpecified As Boolean
        
        ''' <summary>
        ''' k100OflNroRespField is text while k100OflNroField just above it is a Long, so the two
        ''' reach the XML by different rules. The Long needs its flag set, while the string only
        ''' needs a value other than Nothing.
        ''' </summary>
        Private k100OflNroRespField As String
        
        Private k100OflSamdDfiField As Integer
        
        Private k100OflSamdDfiFieldSpecified As Boolean
        
        Private k100OflSamdLibField As Integer
        
        Private k100OflSamdLibFieldSpecified As Boolean
        
        ''' <summary>
        ''' Another SByte. With Option Strict Off, assigning a Short variable holding 300 to
        ''' k100OflTpBoTc compiles but throws OverflowException at run time.
        ''' </summary>
        Private k100OflTpBoTcField As SByte
        
        Private k100OflTpBoTcFieldSpecified As Boolean
        
        Private k100OflTpRespField As SByte
        
        Private k100OflTpRespFieldSpecified As Boolean
        
        ''' <summary>
        ''' k100OperadorField is a Long while k100TerminalField further down is an Integer. Copying
        ''' from the first into the second is a narrowing conversion that overflows above
        ''' 2147483647.
        ''' </summary>
        Private k100OperadorField As Long
        
        Private k100OperadorFieldSpecified As Boolean
        
        Private k100OrgaoField As Short
        
        Private k100OrgaoFieldSpecified As Boolean
        
        Private k100OrigemCadField As Short
        
        Private k100OrigemCadFieldSpecified As Boolean
        
        ''' <summary>
        ''' k100PlacaField and k100PlacaEntrField are independent strings. Nothing keeps them equal,
        ''' and leaving one of them Nothing drops only that one element.
        ''' </summary>
        Private k100PlacaField As String
        
        Private k100PlacaEntrField As String
        
        Private k100PointerField As Integer
        
        Private k100PointerFieldSpecified As Boolean
        
        Private k100PreSamdSaiField As Integer
        
        Private k100PreSamdSaiFieldSpecified As Boolean
        
        Private k100ProprietarioField As String
        
        ''' <summary>
        ''' k100RegStatusField starts at 0 with its flag False. If the XML lacked the element,
        ''' reading k100RegStatus gives 0, and only k100RegStatusSpecified tells that apart from a 0
        ''' that was actually sent.
        ''' </summary>
        Private k100RegStatusField As Short
        
        Private k100RegStatusFieldSpecified As Boolean
        
        Private k100RespCepEndField As Integer
        
        Private k100RespCepEndFieldSpecified As Boolean
        
        Private k100RespCodMunField As Integer
        
        Private k100RespCodMunFieldSpecified As Boolean
        
        ''' <summary>
        ''' Stored as a Long, so a number written with leading zeros, such as 00012345678, comes
        ''' back out as 12345678. Callers that need a fixed width must pad the value themselves.
        ''' </summary>
        Private k100RespCpfcnpjField As Long
        
        Private k100RespCpfcnpjFieldSpecified As Boolean
        
        Private k100RespLogradField As String
        
        ''' <summary>
        ''' k100RespTipoField and k100RespTpPesField are both SByte, each with its own flag. Each
        ''' flag must be set on its own before that value reaches the XML.
        ''' </summary>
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
        
        ''' <summary>
        ''' No length check happens anywhere in this class, so whatever text is assigned to
        ''' k100RetUfDoc is written exactly as given.
        ''' </summary>
        Private k100RetUfDocField As String
        
        ''' <summary>
        ''' k100RgAutorBoField follows the Long pattern. A value such as 9000000000 is stored whole,
        ''' and its element is written only while k100RgAutorBoFieldSpecified is True.
        ''' </summary>
        Private k100RgAutorBoField As Long
        
        Private k100RgAutorBoFieldSpecified As Boolean
        
        ''' <summary>
        ''' Each Integer field from here to k100SamdSaidaField has its own flag. To send only
        ''' k100SamdCria, set k100SamdCriaSpecified alone; k100SamdAlt then stays out of the output.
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
        ''' k100TemRemocaoField is an SByte rather than a Boolean. The XML carries a number such as
        ''' 0 or 1, and any value from -128 to 127 is accepted without a check.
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
        ''' k100TotalDiasField is not computed from any other field in this class. It holds whatever
        ''' the caller or the XML supplies, including a negative number.
        ''' </summary>
        Private k100TotalDiasField As Integer
        
        Private k100TotalDiasFieldSpecified As Boolean
        
        Private k100TpBoTcField As SByte
        
        Private k100TpBoTcFieldSpecified As Boolean
        
        ''' <summary>
        ''' k100VeiAnoFabField and k100VeiAnoModField are Integers with no range check. A value of
        ''' 1999 is stored as is and written as the plain text 1999.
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
        ''' k100VeiCorField, k100VeiDesccondField and k100VeiMarcamodField are free-text fields.
        ''' Each one is written only when it is not Nothing.
        ''' </summary>
        Private k100VeiCorField As String
        
        Private k100VeiDesccondField As String
        
        Private k100VeiMarcamodField As String
        
        ''' <summary>
        ''' k100VeiOrigemDField is the last SByte field, and its flag is the last Specified field in
        ''' the class.
        ''' </summary>
        Private k100VeiOrigemDField As SByte
        
        Private k100VeiOrigemDFieldSpecified As Boolean
        
        ''' <summary>
        ''' k100VeiUfField, the last field, is text and maps to the element at Order 84, the last
        ''' position in the serialized sequence.
        ''' </summary>
        Private k100VeiUfField As String
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=0)>  _
        Public Property dadosSessao() As sessionED
            Get
                ' dadosSessao has Order 0, so when set it is written before every k100 element.
                ' The getter hands back the same object reference, so changes made through that
                ' object do not raise PropertyChanged on this one.
                Return Me.dadosSessaoField
            End Get
            Set
                ' Replacing the reference does nothing to the previous sessionED object. That
                ' object can no longer be reached through this property.
                Me.dadosSessaoField = value
                ' The notification fires even when value is Nothing or the same object as before,
                ' because no comparison is made.
                Me.RaisePropertyChanged("dadosSessao")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=1)>  _
        Public Property k100CarDbtSamd() As Integer
            Get
                ' The getter returns the stored Integer whether or not k100CarDbtSamdSpecified is
                ' True, so a 0 here can be a real 0 or an element that was never sent.
                Return Me.k100CarDbtSamdField
            End Get
            Set
                ' The new value is not compared with the old one, so assigning 5 twice raises two
                ' PropertyChanged events with the same name.
                Me.k100CarDbtSamdField = value
                ' The event is raised after the field is stored, so a handler that reads
                ' k100CarDbtSamd already sees the new value.
                Me.RaisePropertyChanged("k100CarDbtSamd")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property k100CarDbtSamdSpecified() As Boolean
            Get
                ' XmlSerializer reads this property before writing k100CarDbtSamd. The XmlIgnore
                ' attribute keeps the flag itself from ever appearing as an element.
                Return Me.k100CarDbtSamdFieldSpecified
            End Get
            Set
                ' The serializer calls this setter with True when it reads a k100CarDbtSamd
                ' element, so after deserialization the flag shows whether the element was
                ' present.
                Me.k100CarDbtSamdFieldSpecified = value
                ' The flag raises its own notification under the name k100CarDbtSamdSpecified. A
                ' binding that watches only k100CarDbtSamd is not told when the element is
                ' switched on or off.
                Me.RaisePropertyChanged("k100CarDbtSamdSpecified")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=2)>  _
        Public Property k100CarFurSamd() As Integer
            Get
                ' Order 2 places k100CarFurSamd right after k100CarDbtSamd in the output. The
                ' Order numbers run without gaps from 0 to 84 across the class.
                Return Me.k100CarFurSamdField
            End Get
            Set
                Me.k100CarFurSamdField = value
                Me.RaisePropertyChanged("k100CarFurSamd")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property k100CarFurSamdSpecified() As Boolean
            Get
                Return Me.k100CarFurSamdFieldSpecified
            End Get
            Set
                ' Setting this to False keeps k100CarFurSamd's value in memory and readable, but
                ' the next serialization leaves the element out.
                Me.k100CarFurSamdFieldSpecified = value
                Me.RaisePropertyChanged("k100CarFurSamdSpecified")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=3)>  _
        Public Property k100Cep() As Integer
            Get
                Return Me.k100CepField
            End Get
            Set
                ' Worked case: assigning k100Cep = 1234 while k100CepSpecified is still False
                ' writes no k100Cep element. Setting k100CepSpecified = True afterwards makes the
                ' next serialization write 1234.
                Me.k100CepField = value
                Me.RaisePropertyChanged("k100Cep")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property k100CepSpecified() As Boolean
            Get
                Return Me.k100CepFieldSpecified
            End Get
            Set
                ' Setting the flag before the value is equally valid. If k100CepSpecified is True
                ' and k100Cep was never assigned, the element is written with its default 0.
                Me.k100CepFieldSpecified = value
                Me.RaisePropertyChanged("k100CepSpecified")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=4)>  _
        Public Property k100ChassiOri() As String
            Get
                ' Form Unqualified on these element attributes means each child element is written
                ' without a namespace, even though the class type itself has an XML namespace.
                Return Me.k100ChassiOriField
            End Get
            Set
                ' The string is stored as given, including Nothing. Assigning Nothing later
                ' removes the k100ChassiOri element from the next output.
                Me.k100ChassiOriField = value
                Me.RaisePropertyChanged("k100ChassiOri")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=5)>  _
        Public Property k100Cliente() As String
            Get
                Return Me.k100ClienteField
            End Get
            Set
                ' An empty string here still produces an empty k100Cliente element. Only Nothing
                ' makes the serializer skip it.
                Me.k100ClienteField = value
                Me.RaisePropertyChanged("k100Cliente")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=6)>  _
        Public Property k100CodLograd() As Integer
            Get
                Return Me.k100CodLogradField
            End Get
            Set
                ' Any Integer is accepted, including negative numbers. No check ties k100CodLograd
                ' to k100NroLograd or k100CodMunicip.
                Me.k100CodLogradField = value
                Me.RaisePropertyChanged("k100CodLograd")
            End Set
        End Property
        
        '''<remarks/>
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
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=7)>  _
        Public Property k100CodMunicip() As Integer
            Get
                Return Me.k100CodMunicipField
            End Get
            Set
                ' With Option Strict Off, assigning a String such as "3550" compiles and is parsed
                ' at run time. Non-numeric text throws InvalidCastException before the field
                ' changes.
                Me.k100CodMunicipField = value
                Me.RaisePropertyChanged("k100CodMunicip")
            End Set
        End Property
        
        '''<remarks/>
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
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=8)>  _
        Public Property k100CodOatBo() As Integer
            Get
                Return Me.k100CodOatBoField
            End Get
            Set
                ' Assigning a Long above 2147483647 to this Integer property compiles with Option
                ' Strict Off and throws OverflowException before the field changes.
                Me.k100CodOatBoField = value
                Me.RaisePropertyChanged("k100CodOatBo")
            End Set
        End Property
        
        '''<remarks/>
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
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=9)>  _
        Public Property k100Complemento() As String
            Get
                Return Me.k100ComplementoField
            End Get
            Set
                ' k100Complemento is written in element position 9, between k100CodOatBo and
                ' k100DevolTipo, whatever order the caller assigns the properties in.
                Me.k100ComplementoField = value
                Me.RaisePropertyChanged("k100Complemento")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=10)>  _
        Public Property k100DevolTipo() As SByte
            Get
                ' k100DevolTipo returns an SByte, which widens automatically when compared with
                ' Integer literals, so a test such as k100DevolTipo = 1 needs no cast.
                Return Me.k100DevolTipoField
            End Get
            Set
                Me.k100DevolTipoField = value
                Me.RaisePropertyChanged("k100DevolTipo")
            End Set
        End Property
        
        '''<remarks/>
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
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=11)>  _
        Public Property k100Furtado() As SByte
            Get
                Return Me.k100FurtadoField
            End Get
            Set
                ' With Option Strict Off, assigning the Boolean True here converts to -1, not 1,
                ' so code that sets k100Furtado from a Boolean sends -1 in the XML.
                Me.k100FurtadoField = value
                Me.RaisePropertyChanged("k100Furtado")
            End Set
        End Property
        
        '''<remarks/>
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
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=12)>  _
        Public Property k100HmsAlt() As Integer
            Get
                Return Me.k100HmsAltField
            End Get
            Set
                ' k100HmsAlt, k100HmsCria, k100HmsInc and k100HmsSaida each have their own setter
                ' and flag. Updating one leaves the other three and their flags unchanged.
                Me.k100HmsAltField = value
                Me.RaisePropertyChanged("k100HmsAlt")
            End Set
        End Property
        
        '''<remarks/>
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
        
        '''<remarks/>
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
        
        '''<remarks/>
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
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=14)>  _
        Public Property k100HmsInc() As Integer
            Get
                Return Me.k100HmsIncField
            End Get
            Set
                ' Assigning 0 is indistinguishable from the default in memory. Only
                ' k100HmsIncSpecified decides whether that 0 is written.
                Me.k100HmsIncField = value
                Me.RaisePropertyChanged("k100HmsInc")
            End Set
        End Property
        
        '''<remarks/>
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
        
        '''<remarks/>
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
        
        '''<remarks/>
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
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=16)>  _
        Public Property k100IdAgente() As String
            Get
                Return Me.k100IdAgenteField
            End Get
            Set
                ' k100IdAgente has no flag, so this setter alone decides presence: any string that
                ' is not Nothing, even an empty one, puts the element in the output.
                Me.k100IdAgenteField = value
                Me.RaisePropertyChanged("k100IdAgente")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=17)>  _
        Public Property k100Isento() As Short
            Get
                ' Returns a Short. A value read from XML text such as -5 comes back as -5, because
                ' the type is signed.
                Return Me.k100IsentoField
            End Get
            Set
                Me.k100IsentoField = value
                Me.RaisePropertyChanged("k100Isento")
            End Set
        End Property
        
        '''<remarks/>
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
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=18)>  _
        Public Property k100IsentoAnt() As Short
            Get
                Return Me.k100IsentoAntField
            End Get
            Set
                ' Changing k100IsentoAnt does not read or update k100Isento. Callers that keep
                ' both must assign each one.
                Me.k100IsentoAntField = value
                Me.RaisePropertyChanged("k100IsentoAnt")
            End Set
        End Property
        
        '''<remarks/>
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
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=19)>  _
        Public Property k100MotivoBaixa() As Short
            Get
                Return Me.k100MotivoBaixaField
            End Get
            Set
                ' Values from -32768 to 32767 are stored unchanged. A Double such as 2.5 assigned
                ' with Option Strict Off is rounded by VB's banker's rounding to 2.
                Me.k100MotivoBaixaField = value
                Me.RaisePropertyChanged("k100MotivoBaixa")
            End Set
        End Property
        
        '''<remarks/>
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
        
        '''<remarks/>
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
        
        '''<remarks/>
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
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=21)>  _
        Public Property k100MotivoReten() As SByte
            Get
                Return Me.k100MotivoRetenField
            End Get
            Set
                ' SByte setter: with Option Strict Off, an Integer argument of -129 compiles and
                ' throws OverflowException before this line runs.
                Me.k100MotivoRetenField = value
                Me.RaisePropertyChanged("k100MotivoReten")
            End Set
        End Property
        
        '''<remarks/>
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
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=22)>  _
        Public Property k100MotvRemDif() As String
            Get
                Return Me.k100MotvRemDifField
            End Get
            Set
                ' Text with no flag. Setting it to Nothing is the only way to drop the
                ' k100MotvRemDif element once it has been filled.
                Me.k100MotvRemDifField = value
                Me.RaisePropertyChanged("k100MotvRemDif")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=23)>  _
        Public Property k100MotvSemEst() As Short
            Get
                Return Me.k100MotvSemEstField
            End Get
            Set
                ' Element position 23 falls between the text element k100MotvRemDif and the Long
                ' element k100NroBo, regardless of whether either neighbour is written.
                Me.k100MotvSemEstField = value
                Me.RaisePropertyChanged("k100MotvSemEst")
            End Set
        End Property
        
        '''<remarks/>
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
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=24)>  _
        Public Property k100NroBo() As Long
            Get
                ' Returns a Long. Assigning it to an Integer variable with Option Strict Off
                ' compiles and throws OverflowException when the value exceeds 2147483647.
                Return Me.k100NroBoField
            End Get
            Set
                Me.k100NroBoField = value
                Me.RaisePropertyChanged("k100NroBo")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property k100NroBoSpecified() As Boolean
            Get
                Return Me.k100NroBoFieldSpecified
            End Get
            Set
                ' Must be True for k100NroBo to be sent. Deserialization sets it to True only when
                ' the element appears.
                Me.k100NroBoFieldSpecified = value
                Me.RaisePropertyChanged("k100NroBoSpecified")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=25)>  _
        Public Property k100NroCadTrf() As Long
            Get
                Return Me.k100NroCadTrfField
            End Get
            Set
                ' Stores the full 64-bit value. A negative number such as -1 is accepted and
                ' written as -1.
                Me.k100NroCadTrfField = value
                Me.RaisePropertyChanged("k100NroCadTrf")
            End Set
        End Property
        
        '''<remarks/>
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
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=26)>  _
        Public Property k100NroChassi() As String
            Get
                Return Me.k100NroChassiField
            End Get
            Set
                ' The chassis string is kept exactly as given. Spaces or lowercase letters are not
                ' normalized here.
                Me.k100NroChassiField = value
                Me.RaisePropertyChanged("k100NroChassi")
            End Set
        End Property
        
        '''<remarks/>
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
        
        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property k100NroLogradSpecified() As Boolean
            Get
                Return Me.k100NroLogradFieldSpecified
            End Get
            Set
                ' Leaving this False while k100NroLograd is filled keeps the number out of the
                ' XML, so the receiver sees no k100NroLograd element at all.
                Me.k100NroLogradFieldSpecified = value
                Me.RaisePropertyChanged("k100NroLogradSpecified")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=28)>  _
        Public Property k100NroMotor() As String
            Get
                Return Me.k100NroMotorField
            End Get
            Set
                ' The string is stored without trimming, so leading or trailing spaces are written
                ' into the element as they are.
                Me.k100NroMotorField = value
                Me.RaisePropertyChanged("k100NroMotor")
            End Set
        End Property
        
        '''<remarks/>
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
        
        '''<remarks/>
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
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=30)>  _
        Public Property k100NsuCrd() As Long
            Get
                Return Me.k100NsuCrdField
            End Get
            Set
                ' k100NsuCrd is independent of k100NsuCamCrr. Assigning one neither copies nor
                ' clears the other.
                Me.k100NsuCrdField = value
                Me.RaisePropertyChanged("k100NsuCrd")
            End Set
        End Property
        
        '''<remarks/>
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
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=31)>  _
        Public Property k100ObsCrd() As String
            Get
                Return Me.k100ObsCrdField
            End Get
            Set
                ' Line breaks and markup characters in this text survive a write and read, because
                ' XmlSerializer escapes them on output and restores them on input.
                Me.k100ObsCrdField = value
                Me.RaisePropertyChanged("k100ObsCrd")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=32)>  _
        Public Property k100ObsIrreg() As String
            Get
                Return Me.k100ObsIrregField
            End Get
            Set
                ' Nothing removes the k100ObsIrreg element, while an empty string writes it empty.
                Me.k100ObsIrregField = value
                Me.RaisePropertyChanged("k100ObsIrreg")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=33)>  _
        Public Property k100OflCodOrg() As Integer
            Get
                Return Me.k100OflCodOrgField
            End Get
            Set
                ' Integer setter with no validation. Negative codes are stored and, once flagged,
                ' written.
                Me.k100OflCodOrgField = value
                Me.RaisePropertyChanged("k100OflCodOrg")
            End Set
        End Property
        
        '''<remarks/>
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
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=34)>  _
        Public Property k100OflNro() As Long
            Get
                Return Me.k100OflNroField
            End Get
            Set
                ' Long value at element position 34. It is written only while k100OflNroSpecified
                ' is True, even when k100OflNroResp beside it is filled.
                Me.k100OflNroField = value
                Me.RaisePropertyChanged("k100OflNro")
            End Set
        End Property
        
        '''<remarks/>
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
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=35)>  _
        Public Property k100OflNroResp() As String
            Get
                Return Me.k100OflNroRespField
            End Get
            Set
                ' k100OflNroResp is text, unlike the Long k100OflNro, so a value with leading
                ' zeros such as 007 is kept exactly.
                Me.k100OflNroRespField = value
                Me.RaisePropertyChanged("k100OflNroResp")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=36)>  _
        Public Property k100OflSamdDfi() As Integer
            Get
                Return Me.k100OflSamdDfiField
            End Get
            Set
                ' k100OflSamdDfi and k100OflSamdLib are separate Integers with separate flags.
                ' Sending one does not require the other.
                Me.k100OflSamdDfiField = value
                Me.RaisePropertyChanged("k100OflSamdDfi")
            End Set
        End Property
        
        '''<remarks/>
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
        
        '''<remarks/>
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
        
        '''<remarks/>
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
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=38)>  _
        Public Property k100OflTpBoTc() As SByte
            Get
                Return Me.k100OflTpBoTcField
            End Get
            Set
                ' SByte setter. A caller passing 127 is at the upper limit, and 128 from an
                ' Integer variable overflows under Option Strict Off.
                Me.k100OflTpBoTcField = value
                Me.RaisePropertyChanged("k100OflTpBoTc")
            End Set
        End Property
        
        '''<remarks/>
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
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=39)>  _
        Public Property k100OflTpResp() As SByte
            Get
                Return Me.k100OflTpRespField
            End Get
            Set
                ' k100OflTpResp and k100RespTipo are distinct SByte properties. Assigning one does
                ' not change the other.
                Me.k100OflTpRespField = value
                Me.RaisePropertyChanged("k100OflTpResp")
            End Set
        End Property
        
        '''<remarks/>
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
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=40)>  _
        Public Property k100Operador() As Long
            Get
                Return Me.k100OperadorField
            End Get
            Set
                ' Stores a Long. An Integer argument widens without loss, so any Integer is
                ' accepted.
                Me.k100OperadorField = value
                Me.RaisePropertyChanged("k100Operador")
            End Set
        End Property
        
        '''<remarks/>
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
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=41)>  _
        Public Property k100Orgao() As Short
            Get
                Return Me.k100OrgaoField
            End Get
            Set
                ' k100Orgao is a Short, while k100OflCodOrg is an Integer. Copying from
                ' k100OflCodOrg into k100Orgao overflows above 32767.
                Me.k100OrgaoField = value
                Me.RaisePropertyChanged("k100Orgao")
            End Set
        End Property
        
        '''<remarks/>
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
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=42)>  _
        Public Property k100OrigemCad() As Short
            Get
                Return Me.k100OrigemCadField
            End Get
            Set
                ' Stored without a check. Its element, at position 42, appears only once
                ' k100OrigemCadSpecified is True.
                Me.k100OrigemCadField = value
                Me.RaisePropertyChanged("k100OrigemCad")
            End Set
        End Property
        
        '''<remarks/>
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
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=43)>  _
        Public Property k100Placa() As String
            Get
                Return Me.k100PlacaField
            End Get
            Set
                ' Placa text is stored as given. No comparison with k100PlacaEntr happens on
                ' assignment.
                Me.k100PlacaField = value
                Me.RaisePropertyChanged("k100Placa")
            End Set
        End Property
        
        '''<remarks/>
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
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=45)>  _
        Public Property k100Pointer() As Integer
            Get
                Return Me.k100PointerField
            End Get
            Set
                ' Stores the Integer as given. This class never reads it back for any other
                ' purpose.
                Me.k100PointerField = value
                Me.RaisePropertyChanged("k100Pointer")
            End Set
        End Property
        
        '''<remarks/>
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
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=46)>  _
        Public Property k100PreSamdSai() As Integer
            Get
                Return Me.k100PreSamdSaiField
            End Get
            Set
                ' k100PreSamdSai and k100SamdSaida are separate Integers. Nothing in the class
                ' keeps one before or after the other.
                Me.k100PreSamdSaiField = value
                Me.RaisePropertyChanged("k100PreSamdSai")
            End Set
        End Property
        
        '''<remarks/>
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
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=47)>  _
        Public Property k100Proprietario() As String
            Get
                Return Me.k100ProprietarioField
            End Get
            Set
                ' Nothing here omits the k100Proprietario element, which otherwise sits at
                ' position 47.
                Me.k100ProprietarioField = value
                Me.RaisePropertyChanged("k100Proprietario")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=48)>  _
        Public Property k100RegStatus() As Short
            Get
                Return Me.k100RegStatusField
            End Get
            Set
                ' To send a status of 0, a caller must still set k100RegStatusSpecified to True.
                ' Without it, the 0 is never written.
                Me.k100RegStatusField = value
                Me.RaisePropertyChanged("k100RegStatus")
            End Set
        End Property
        
        '''<remarks/>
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
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=49)>  _
        Public Property k100RespCepEnd() As Integer
            Get
                Return Me.k100RespCepEndField
            End Get
            Set
                ' Integer setter. Leading zeros in a source value are already lost at this point,
                ' so 01310 arrives as 1310.
                Me.k100RespCepEndField = value
                Me.RaisePropertyChanged("k100RespCepEnd")
            End Set
        End Property
        
        '''<remarks/>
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
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=50)>  _
        Public Property k100RespCodMun() As Integer
            Get
                Return Me.k100RespCodMunField
            End Get
            Set
                ' Assigning k100RespCodMun does not affect k100CodMunicip. The two are written as
                ' separate elements at positions 50 and 7.
                Me.k100RespCodMunField = value
                Me.RaisePropertyChanged("k100RespCodMun")
            End Set
        End Property
        
        '''<remarks/>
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
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=51)>  _
        Public Property k100RespCpfcnpj() As Long
            Get
                Return Me.k100RespCpfcnpjField
            End Get
            Set
                ' Accepts the full Long range. A value of 12345678901, which would overflow an
                ' Integer, is stored and written whole.
                Me.k100RespCpfcnpjField = value
                Me.RaisePropertyChanged("k100RespCpfcnpj")
            End Set
        End Property
        
        '''<remarks/>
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
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=52)>  _
        Public Property k100RespLograd() As String
            Get
                Return Me.k100RespLogradField
            End Get
            Set
                ' Text with no flag, written at position 52 whenever it is not Nothing.
                Me.k100RespLogradField = value
                Me.RaisePropertyChanged("k100RespLograd")
            End Set
        End Property
        
        '''<remarks/>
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
        
        '''<remarks/>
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
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=54)>  _
        Public Property k100RespTpPes() As SByte
            Get
                Return Me.k100RespTpPesField
            End Get
            Set
                ' SByte with its own flag. Assigning -128, the minimum, succeeds, while -129 from
                ' a wider variable throws OverflowException.
                Me.k100RespTpPesField = value
                Me.RaisePropertyChanged("k100RespTpPes")
            End Set
        End Property
        
        '''<remarks/>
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
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=55)>  _
        Public Property k100RetInstrlib() As Short
            Get
                Return Me.k100RetInstrlibField
            End Get
            Set
                ' Short setter. Values above 32767 passed from an Integer variable fail with
                ' OverflowException under Option Strict Off.
                Me.k100RetInstrlibField = value
                Me.RaisePropertyChanged("k100RetInstrlib")
            End Set
        End Property
        
        '''<remarks/>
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
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=56)>  _
        Public Property k100RetNome() As String
            Get
                Return Me.k100RetNomeField
            End Get
            Set
                ' The k100RetNome, k100RetNroDoc, k100RetOrgDoc and k100RetUfDoc strings are
                ' independent. Clearing one to Nothing removes only its own element.
                Me.k100RetNomeField = value
                Me.RaisePropertyChanged("k100RetNome")
            End Set
        End Property
        
        '''<remarks/>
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
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=58)>  _
        Public Property k100RetOrgDoc() As String
            Get
                Return Me.k100RetOrgDocField
            End Get
            Set
                ' Stored unchanged. An empty string still yields an empty k100RetOrgDoc element.
                Me.k100RetOrgDocField = value
                Me.RaisePropertyChanged("k100RetOrgDoc")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=59)>  _
        Public Property k100RetTpdoc() As Short
            Get
                Return Me.k100RetTpdocField
            End Get
            Set
                ' k100RetTpdoc is a Short, while k100TipoDocApr further down is also a Short with
                ' its own flag. Neither setter touches the other.
                Me.k100RetTpdocField = value
                Me.RaisePropertyChanged("k100RetTpdoc")
            End Set
        End Property
        
        '''<remarks/>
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
        
        '''<remarks/>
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
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=61)>  _
        Public Property k100RgAutorBo() As Long
            Get
                Return Me.k100RgAutorBoField
            End Get
            Set
                ' Long setter. Its element, at position 61, is written only while
                ' k100RgAutorBoSpecified is True.
                Me.k100RgAutorBoField = value
                Me.RaisePropertyChanged("k100RgAutorBo")
            End Set
        End Property
        
        '''<remarks/>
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
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=62)>  _
        Public Property k100SamdAlt() As Integer
            Get
                Return Me.k100SamdAltField
            End Get
            Set
                ' k100SamdAlt, k100SamdBaixa, k100SamdCria, k100SamdInc, k100SamdIncOri and
                ' k100SamdSaida are written in that order, at positions 62 to 67.
                Me.k100SamdAltField = value
                Me.RaisePropertyChanged("k100SamdAlt")
            End Set
        End Property
        
        '''<remarks/>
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
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=63)>  _
        Public Property k100SamdBaixa() As Integer
            Get
                Return Me.k100SamdBaixaField
            End Get
            Set
                ' Assigning a value does not set k100SamdBaixaSpecified, so without that flag the
                ' new number never reaches the XML.
                Me.k100SamdBaixaField = value
                Me.RaisePropertyChanged("k100SamdBaixa")
            End Set
        End Property
        
        '''<remarks/>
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
        
        '''<remarks/>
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
        
        '''<remarks/>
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
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=65)>  _
        Public Property k100SamdInc() As Integer
            Get
                Return Me.k100SamdIncField
            End Get
            Set
                ' k100SamdInc and k100SamdIncOri are separate. Updating k100SamdInc leaves
                ' k100SamdIncOri holding its earlier value.
                Me.k100SamdIncField = value
                Me.RaisePropertyChanged("k100SamdInc")
            End Set
        End Property
        
        '''<remarks/>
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
        
        '''<remarks/>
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
        
        '''<remarks/>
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
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=67)>  _
        Public Property k100SamdSaida() As Integer
            Get
                Return Me.k100SamdSaidaField
            End Get
            Set
                ' Any Integer is stored, including 0. The flag, not the value, decides whether
                ' this element appears.
                Me.k100SamdSaidaField = value
                Me.RaisePropertyChanged("k100SamdSaida")
            End Set
        End Property
        
        '''<remarks/>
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
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=68)>  _
        Public Property k100SitPagAnt() As Short
            Get
                Return Me.k100SitPagAntField
            End Get
            Set
                ' k100SitPagAnt and k100SituacaoPag are separate Shorts. Changing k100SituacaoPag
                ' does not copy the old value into k100SitPagAnt.
                Me.k100SitPagAntField = value
                Me.RaisePropertyChanged("k100SitPagAnt")
            End Set
        End Property
        
        '''<remarks/>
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
        
        '''<remarks/>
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
        
        '''<remarks/>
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
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=70)>  _
        Public Property k100TemRemocao() As SByte
            Get
                Return Me.k100TemRemocaoField
            End Get
            Set
                ' SByte setter. A Boolean False assigned with Option Strict Off converts to 0, and
                ' True converts to -1.
                Me.k100TemRemocaoField = value
                Me.RaisePropertyChanged("k100TemRemocao")
            End Set
        End Property
        
        '''<remarks/>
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
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=71)>  _
        Public Property k100Terminal() As Integer
            Get
                Return Me.k100TerminalField
            End Get
            Set
                ' Integer setter. A Long above 2147483647 assigned here throws OverflowException
                ' under Option Strict Off.
                Me.k100TerminalField = value
                Me.RaisePropertyChanged("k100Terminal")
            End Set
        End Property
        
        '''<remarks/>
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
        
        '''<remarks/>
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
        
        '''<remarks/>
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
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=73)>  _
        Public Property k100TipoVeiculo() As Short
            Get
                Return Me.k100TipoVeiculoField
            End Get
            Set
                ' Short setter. It is written at position 73 once k100TipoVeiculoSpecified is
                ' True.
                Me.k100TipoVeiculoField = value
                Me.RaisePropertyChanged("k100TipoVeiculo")
            End Set
        End Property
        
        '''<remarks/>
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
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=74)>  _
        Public Property k100TotalDias() As Integer
            Get
                Return Me.k100TotalDiasField
            End Get
            Set
                ' Stores the count as given. Nothing recalculates it when the k100Samd values
                ' change.
                Me.k100TotalDiasField = value
                Me.RaisePropertyChanged("k100TotalDias")
            End Set
        End Property
        
        '''<remarks/>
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
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=75)>  _
        Public Property k100TpBoTc() As SByte
            Get
                Return Me.k100TpBoTcField
            End Get
            Set
                ' k100TpBoTc and k100OflTpBoTc are distinct SByte properties at positions 75 and
                ' 38.
                Me.k100TpBoTcField = value
                Me.RaisePropertyChanged("k100TpBoTc")
            End Set
        End Property
        
        '''<remarks/>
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
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=76)>  _
        Public Property k100VeiAnoFab() As Integer
            Get
                Return Me.k100VeiAnoFabField
            End Get
            Set
                ' A year such as 2010 is stored as the Integer 2010. No check compares it with
                ' k100VeiAnoMod.
                Me.k100VeiAnoFabField = value
                Me.RaisePropertyChanged("k100VeiAnoFab")
            End Set
        End Property
        
        '''<remarks/>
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
        
        '''<remarks/>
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
        
        '''<remarks/>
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
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=78)>  _
        Public Property k100VeiCodCond() As Short
            Get
                Return Me.k100VeiCodCondField
            End Get
            Set
                ' Short setter, independent of the k100VeiDesccond text. Setting a code here does
                ' not fill or clear that string.
                Me.k100VeiCodCondField = value
                Me.RaisePropertyChanged("k100VeiCodCond")
            End Set
        End Property
        
        '''<remarks/>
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
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=79)>  _
        Public Property k100VeiCombust() As Short
            Get
                Return Me.k100VeiCombustField
            End Get
            Set
                ' Values outside -32768 to 32767 cannot reach this field, because the Short
                ' conversion fails first under Option Strict Off.
                Me.k100VeiCombustField = value
                Me.RaisePropertyChanged("k100VeiCombust")
            End Set
        End Property
        
        '''<remarks/>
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
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=80)>  _
        Public Property k100VeiCor() As String
            Get
                Return Me.k100VeiCorField
            End Get
            Set
                ' Text stored as given. Nothing omits the k100VeiCor element at position 80.
                Me.k100VeiCorField = value
                Me.RaisePropertyChanged("k100VeiCor")
            End Set
        End Property
        
        '''<remarks/>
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
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=82)>  _
        Public Property k100VeiMarcamod() As String
            Get
                Return Me.k100VeiMarcamodField
            End Get
            Set
                ' An empty string still writes an empty k100VeiMarcamod element. Only Nothing
                ' drops it.
                Me.k100VeiMarcamodField = value
                Me.RaisePropertyChanged("k100VeiMarcamod")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=83)>  _
        Public Property k100VeiOrigemD() As SByte
            Get
                Return Me.k100VeiOrigemDField
            End Get
            Set
                ' The last SByte setter. The value reaches the XML only together with
                ' k100VeiOrigemDSpecified set to True.
                Me.k100VeiOrigemDField = value
                Me.RaisePropertyChanged("k100VeiOrigemD")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property k100VeiOrigemDSpecified() As Boolean
            Get
                Return Me.k100VeiOrigemDFieldSpecified
            End Get
            Set
                ' This is the last Specified setter in the class. Like the others, it raises its
                ' own notification name and does not touch the stored k100VeiOrigemD value.
                Me.k100VeiOrigemDFieldSpecified = value
                Me.RaisePropertyChanged("k100VeiOrigemDSpecified")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=84)>  _
        Public Property k100VeiUf() As String
            Get
                ' The last property in element order, at position 84. Nothing here leaves the
                ' element out.
                Return Me.k100VeiUfField
            End Get
            Set
                ' Stored without trimming or case change, so a two-letter value is written exactly
                ' as assigned.
                Me.k100VeiUfField = value
                Me.RaisePropertyChanged("k100VeiUf")
            End Set
        End Property
        
        ''' <summary>
        ''' The event is declared through the interface so binding code that looks for
        ''' INotifyPropertyChanged can subscribe. Every setter in the class reaches it only through
        ''' RaisePropertyChanged.
        ''' </summary>
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        ''' <summary>
        ''' Protected, so a derived class can raise notifications for names of its own. The name is
        ''' passed on unchanged, with no check that a property of that name exists.
        ''' </summary>
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            ' VB's RaiseEvent does nothing when no handler is attached. Handlers run synchronously
            ' on the setter's thread, so an exception in one passes out of the setter after the
            ' field has already changed.
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    
End Namespace
