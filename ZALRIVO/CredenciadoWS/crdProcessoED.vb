Option Strict Off
Option Explicit On

Namespace CredenciadoWS
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.8009"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://credenciado.caf.teltalix.com/")>  _
    Partial Public Class crdProcessoED
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' One case record sent to and received from the web service by XmlSerializer. Each
        ''' serialized property becomes a child element named exactly after the property, written
        ''' without a namespace prefix and in its Order position, so renaming, retyping or
        ''' reordering a property changes what goes over the wire. No setter checks its value, so
        ''' ranges and consistency between fields are enforced only by the code that fills the
        ''' record and by the service.
        ''' </summary>
        Private dadosSessaoField As sessionED
        
        ''' <summary>
        ''' Each value-type field is paired with a Boolean flag. A new instance starts with 0 and
        ''' False for every pair, so nothing but dadosSessao and non-Nothing strings is written
        ''' until the flags are set.
        ''' </summary>
        Private k100CarDbtSamdField As Integer
        
        ''' <summary>
        ''' This flag is independent of the field above it. Clearing the flag does not reset the
        ''' value, and a later True resends whatever value was left behind.
        ''' </summary>
        Private k100CarDbtSamdFieldSpecified As Boolean
        
        ''' <summary>
        ''' Backs k100CarFurSamd and starts at 0. If a caller sets k100CarFurSamdSpecified to True
        ''' without assigning a value, the Order 2 element is still written, and it carries that 0.
        ''' </summary>
        Private k100CarFurSamdField As Integer
        
        ''' <summary>
        ''' Read only through k100CarFurSamdSpecified. On output the serializer checks this flag,
        ''' not the value, to decide whether k100CarFurSamd is written at all.
        ''' </summary>
        Private k100CarFurSamdFieldSpecified As Boolean
        
        ''' <summary>
        ''' Backs k100Cep. An Integer goes up to 2,147,483,647, so any eight-digit number fits. It
        ''' cannot hold a width, though, so 01310100 and 1310100 are the same stored value.
        ''' </summary>
        Private k100CepField As Integer
        
        ''' <summary>
        ''' When a response is read into a new record, this stays False if the message had no
        ''' k100Cep element. It is the only way to tell an absent value from one the service sent as
        ''' 0.
        ''' </summary>
        Private k100CepFieldSpecified As Boolean
        
        ''' <summary>
        ''' Starts as Nothing, so a new record sends no k100ChassiOri element until something is
        ''' assigned. This holds for all 22 String members; the other 62 k100 members are value
        ''' types, and each of those has a flag.
        ''' </summary>
        Private k100ChassiOriField As String
        
        ''' <summary>
        ''' The XML writer escapes text stored here. A value such as "A &amp; B" goes out as A
        ''' &amp;amp; B and is read back as "A &amp; B", so callers pass plain text and never
        ''' pre-escape it.
        ''' </summary>
        Private k100ClienteField As String
        
        ''' <summary>
        ''' Backs k100CodLograd. Under Option Strict Off a String can be assigned to the property:
        ''' "42" converts to 42, while "4x" throws InvalidCastException at the assignment, so
        ''' neither the field nor the event is touched.
        ''' </summary>
        Private k100CodLogradField As Integer
        
        ''' <summary>
        ''' Paired with k100CodLograd. Both start at 0 and False, so a record that never touches
        ''' either sends nothing at Order 6.
        ''' </summary>
        Private k100CodLogradFieldSpecified As Boolean
        
        ''' <summary>
        ''' Backs k100CodMunicip. A Double assigned under Option Strict Off is rounded to the
        ''' nearest even integer on ties, so 2.5 is stored as 2 and 3.5 as 4.
        ''' </summary>
        Private k100CodMunicipField As Integer
        
        Private k100CodMunicipFieldSpecified As Boolean
        
        ''' <summary>
        ''' Backs k100CodOatBo at Order 8. It is switched on only by its own flag on the next line;
        ''' flags set on neighbouring members do not carry over to it.
        ''' </summary>
        Private k100CodOatBoField As Integer
        
        Private k100CodOatBoFieldSpecified As Boolean
        
        ''' <summary>
        ''' Backs k100Complemento. No length limit is applied here, so a string of any length goes
        ''' out as given, and any limit is left to the service.
        ''' </summary>
        Private k100ComplementoField As String
        
        ''' <summary>
        ''' Backs k100DevolTipo. The serializer maps SByte to xs:byte, so the value is written as a
        ''' plain signed number such as -1 or 12, never as a character.
        ''' </summary>
        Private k100DevolTipoField As SByte
        
        ''' <summary>
        ''' Flag for k100DevolTipo. If it is True and the value was never set, 0 is sent, and the
        ''' receiver cannot tell that from a deliberately assigned 0.
        ''' </summary>
        Private k100DevolTipoFieldSpecified As Boolean
        
        ''' <summary>
        ''' Backs k100Furtado. The value 128 arriving from the service for this element makes the
        ''' whole Deserialize call fail, not just this one member.
        ''' </summary>
        Private k100FurtadoField As SByte
        
        Private k100FurtadoFieldSpecified As Boolean
        
        ''' <summary>
        ''' Backs k100HmsAlt, the first of four Hms Integers (Alt, Cria, Inc, Saida) at Orders 12 to
        ''' 15. Each has its own flag, and none is derived from another.
        ''' </summary>
        Private k100HmsAltField As Integer
        
        ''' <summary>
        ''' Flag for k100HmsAlt only. k100HmsCria, k100HmsInc and k100HmsSaida each need their own
        ''' flag set before their values are sent.
        ''' </summary>
        Private k100HmsAltFieldSpecified As Boolean
        
        Private k100HmsCriaField As Integer
        
        Private k100HmsCriaFieldSpecified As Boolean
        
        Private k100HmsIncField As Integer
        
        Private k100HmsIncFieldSpecified As Boolean
        
        Private k100HmsSaidaField As Integer
        
        Private k100HmsSaidaFieldSpecified As Boolean
        
        ''' <summary>
        ''' Backs k100IdAgente. It is a String, so it has no flag; it sits at Order 16, between the
        ''' last Hms member and k100Isento.
        ''' </summary>
        Private k100IdAgenteField As String
        
        ''' <summary>
        ''' Backs k100Isento, a Short mapped to xs:short. k100IsentoAnt is a separate Short, and
        ''' setting one never copies into the other.
        ''' </summary>
        Private k100IsentoField As Short
        
        Private k100IsentoFieldSpecified As Boolean
        
        ''' <summary>
        ''' Backs k100IsentoAnt, independent of k100Isento. The two may be sent with different
        ''' values, or either may be left out through its own flag.
        ''' </summary>
        Private k100IsentoAntField As Short
        
        Private k100IsentoAntFieldSpecified As Boolean
        
        ''' <summary>
        ''' Backs k100MotivoBaixa. A Short tops out at 32,767, so assigning the Integer 40000
        ''' through an implicit conversion throws OverflowException at the assignment and leaves the
        ''' old value in place.
        ''' </summary>
        Private k100MotivoBaixaField As Short
        
        Private k100MotivoBaixaFieldSpecified As Boolean
        
        Private k100MotivoIrregField As Short
        
        Private k100MotivoIrregFieldSpecified As Boolean
        
        ''' <summary>
        ''' Backs k100MotivoReten. It is an SByte although k100MotivoBaixa and k100MotivoIrreg are
        ''' Short, so it accepts a much smaller range than its neighbours.
        ''' </summary>
        Private k100MotivoRetenField As SByte
        
        Private k100MotivoRetenFieldSpecified As Boolean
        
        ''' <summary>
        ''' Backs k100MotvRemDif, a String among numeric Motivo and Motv members. It has no flag, so
        ''' Nothing is its only way of being absent.
        ''' </summary>
        Private k100MotvRemDifField As String
        
        ''' <summary>
        ''' Backs k100MotvSemEst, a Short with its own flag at Order 23, placed after k100MotvRemDif
        ''' because of alphabetical order, not because of its type.
        ''' </summary>
        Private k100MotvSemEstField As Short
        
        Private k100MotvSemEstFieldSpecified As Boolean
        
        ''' <summary>
        ''' Backs k100NroBo, a Long mapped to xs:long. Values up to 9,223,372,036,854,775,807 fit,
        ''' so any number of up to 18 digits is stored exactly.
        ''' </summary>
        Private k100NroBoField As Long
        
        Private k100NroBoFieldSpecified As Boolean
        
        ''' <summary>
        ''' Backs k100NroCadTrf. Assigning an Integer to it widens without loss, but copying it into
        ''' an Integer elsewhere throws OverflowException for values above 2,147,483,647.
        ''' </summary>
        Private k100NroCadTrfField As Long
        
        Private k100NroCadTrfFieldSpecified As Boolean
        
        ''' <summary>
        ''' Backs k100NroChassi. k100ChassiOri at Order 4 is a separate String, and nothing here
        ''' keeps the two equal or compares them.
        ''' </summary>
        Private k100NroChassiField As String
        
        ''' <summary>
        ''' Backs k100NroLograd, an Integer with a flag. k100Complemento and k100RespLograd are
        ''' Strings and have no flag.
        ''' </summary>
        Private k100NroLogradField As Integer
        
        Private k100NroLogradFieldSpecified As Boolean
        
        ''' <summary>
        ''' Backs k100NroMotor. As a String it keeps letters and leading zeros exactly as given,
        ''' which a numeric type would not.
        ''' </summary>
        Private k100NroMotorField As String
        
        ''' <summary>
        ''' Backs k100NsuCamCrr, a Long. k100NsuCrd is a separate Long with its own flag, and
        ''' setting one leaves the other untouched.
        ''' </summary>
        Private k100NsuCamCrrField As Long
        
        Private k100NsuCamCrrFieldSpecified As Boolean
        
        ''' <summary>
        ''' Backs k100NsuCrd. Like every Long here it starts at 0, and it is sent only once
        ''' k100NsuCrdSpecified is True.
        ''' </summary>
        Private k100NsuCrdField As Long
        
        Private k100NsuCrdFieldSpecified As Boolean
        
        ''' <summary>
        ''' Backs k100ObsCrd, free text with no length or content check in this class.
        ''' </summary>
        Private k100ObsCrdField As String
        
        ''' <summary>
        ''' Backs k100ObsIrreg. It is independent of k100ObsCrd; the two are written as separate
        ''' elements at Orders 32 and 31.
        ''' </summary>
        Private k100ObsIrregField As String
        
        ''' <summary>
        ''' Backs k100OflCodOrg. The Ofl members at Orders 33 to 39 mix Integer, Long, String and
        ''' SByte, so each must be assigned a value that fits its own type.
        ''' </summary>
        Private k100OflCodOrgField As Integer
        
        Private k100OflCodOrgFieldSpecified As Boolean
        
        ''' <summary>
        ''' Backs k100OflNro, a Long at Order 34, stored apart from k100OflNroResp, which is a
        ''' String.
        ''' </summary>
        Private k100OflNroField As Long
        
        Private k100OflNroFieldSpecified As Boolean
        
        ''' <summary>
        ''' Backs k100OflNroResp. Its value is kept as text, while k100OflNro just above is numeric,
        ''' so the two cannot be compared without a conversion.
        ''' </summary>
        Private k100OflNroRespField As String
        
        ''' <summary>
        ''' Backs k100OflSamdDfi. k100OflSamdLib is a separate Integer, and nothing here checks one
        ''' against the other.
        ''' </summary>
        Private k100OflSamdDfiField As Integer
        
        Private k100OflSamdDfiFieldSpecified As Boolean
        
        Private k100OflSamdLibField As Integer
        
        Private k100OflSamdLibFieldSpecified As Boolean
        
        ''' <summary>
        ''' Backs k100OflTpBoTc, an SByte. k100TpBoTc at Order 75 is a different member with its own
        ''' flag, and setting one does not change the other.
        ''' </summary>
        Private k100OflTpBoTcField As SByte
        
        Private k100OflTpBoTcFieldSpecified As Boolean
        
        ''' <summary>
        ''' Backs k100OflTpResp, an SByte independent of k100RespTipo and k100RespTpPes.
        ''' </summary>
        Private k100OflTpRespField As SByte
        
        Private k100OflTpRespFieldSpecified As Boolean
        
        ''' <summary>
        ''' Backs k100Operador. A Long takes values past 2,147,483,647 that the Integer members here
        ''' cannot hold.
        ''' </summary>
        Private k100OperadorField As Long
        
        Private k100OperadorFieldSpecified As Boolean
        
        ''' <summary>
        ''' Backs k100Orgao, a Short. k100OflCodOrg is an Integer, so copying it into k100Orgao
        ''' narrows it and can overflow above 32,767.
        ''' </summary>
        Private k100OrgaoField As Short
        
        Private k100OrgaoFieldSpecified As Boolean
        
        ''' <summary>
        ''' Backs k100OrigemCad, a Short with its own flag at Order 42.
        ''' </summary>
        Private k100OrigemCadField As Short
        
        Private k100OrigemCadFieldSpecified As Boolean
        
        ''' <summary>
        ''' Backs k100Placa, a String with no format check, so any text, including an empty string,
        ''' is stored and sent.
        ''' </summary>
        Private k100PlacaField As String
        
        Private k100PlacaEntrField As String
        
        ''' <summary>
        ''' Backs k100Pointer, an Integer at Order 45 that is sent only when its flag is True.
        ''' </summary>
        Private k100PointerField As Integer
        
        Private k100PointerFieldSpecified As Boolean
        
        ''' <summary>
        ''' Backs k100PreSamdSai. k100SamdSaida at Order 67 is a separate Integer, and neither is
        ''' set from the other.
        ''' </summary>
        Private k100PreSamdSaiField As Integer
        
        Private k100PreSamdSaiFieldSpecified As Boolean
        
        ''' <summary>
        ''' Backs k100Proprietario, a String sent at Order 47 whenever it is not Nothing.
        ''' </summary>
        Private k100ProprietarioField As String
        
        ''' <summary>
        ''' Backs k100RegStatus, a Short. A 0 stored here means nothing distinct unless
        ''' k100RegStatusSpecified is also True.
        ''' </summary>
        Private k100RegStatusField As Short
        
        Private k100RegStatusFieldSpecified As Boolean
        
        ''' <summary>
        ''' Backs k100RespCepEnd, an Integer with its own flag, independent of k100Cep.
        ''' </summary>
        Private k100RespCepEndField As Integer
        
        Private k100RespCepEndFieldSpecified As Boolean
        
        ''' <summary>
        ''' Backs k100RespCodMun. k100CodMunicip at Order 7 is a separate Integer, and nothing here
        ''' copies one into the other.
        ''' </summary>
        Private k100RespCodMunField As Integer
        
        Private k100RespCodMunFieldSpecified As Boolean
        
        ''' <summary>
        ''' Backs k100RespCpfcnpj. A 14-digit number such as 12345678901234 fits well inside a Long,
        ''' so it is stored exactly apart from any leading zeros.
        ''' </summary>
        Private k100RespCpfcnpjField As Long
        
        Private k100RespCpfcnpjFieldSpecified As Boolean
        
        ''' <summary>
        ''' Backs k100RespLograd, a String with no flag, so the element is omitted only when the
        ''' value is Nothing.
        ''' </summary>
        Private k100RespLogradField As String
        
        ''' <summary>
        ''' Backs k100RespTipo, an SByte at Order 53. k100RespTpPes next to it is a separate SByte
        ''' with its own flag.
        ''' </summary>
        Private k100RespTipoField As SByte
        
        Private k100RespTipoFieldSpecified As Boolean
        
        ''' <summary>
        ''' Backs k100RespTpPes, sent only when k100RespTpPesSpecified is True, whatever
        ''' k100RespTipo holds.
        ''' </summary>
        Private k100RespTpPesField As SByte
        
        Private k100RespTpPesFieldSpecified As Boolean
        
        ''' <summary>
        ''' Backs k100RetInstrlib, a Short at Order 55, the first of the Ret members.
        ''' </summary>
        Private k100RetInstrlibField As Short
        
        Private k100RetInstrlibFieldSpecified As Boolean
        
        ''' <summary>
        ''' Backs k100RetNome, a String stored without trimming or validation.
        ''' </summary>
        Private k100RetNomeField As String
        
        Private k100RetNroDocField As String
        
        Private k100RetOrgDocField As String
        
        ''' <summary>
        ''' Backs k100RetTpdoc, a Short. It is a number, while k100RetNroDoc, k100RetOrgDoc and
        ''' k100RetUfDoc are Strings.
        ''' </summary>
        Private k100RetTpdocField As Short
        
        Private k100RetTpdocFieldSpecified As Boolean
        
        ''' <summary>
        ''' Backs k100RetUfDoc. Nothing checks its length or letters, so any text is stored and
        ''' sent.
        ''' </summary>
        Private k100RetUfDocField As String
        
        ''' <summary>
        ''' Backs k100RgAutorBo, a Long with its own flag at Order 61.
        ''' </summary>
        Private k100RgAutorBoField As Long
        
        Private k100RgAutorBoFieldSpecified As Boolean
        
        ''' <summary>
        ''' Backs k100SamdAlt, the first of six Samd Integers (Alt, Baixa, Cria, Inc, IncOri, Saida)
        ''' at Orders 62 to 67. Each is set and flagged separately.
        ''' </summary>
        Private k100SamdAltField As Integer
        
        Private k100SamdAltFieldSpecified As Boolean
        
        ''' <summary>
        ''' Backs k100SamdBaixa. A value here is sent whether or not the other Samd members are
        ''' present, as long as its own flag is True.
        ''' </summary>
        Private k100SamdBaixaField As Integer
        
        Private k100SamdBaixaFieldSpecified As Boolean
        
        ''' <summary>
        ''' Backs k100SamdCria, an Integer that starts at 0, like the other Samd fields.
        ''' </summary>
        Private k100SamdCriaField As Integer
        
        Private k100SamdCriaFieldSpecified As Boolean
        
        ''' <summary>
        ''' Backs k100SamdInc. k100SamdIncOri below is a separate Integer, and nothing here keeps
        ''' the two equal.
        ''' </summary>
        Private k100SamdIncField As Integer
        
        Private k100SamdIncFieldSpecified As Boolean
        
        ''' <summary>
        ''' Backs k100SamdIncOri. It is not filled from k100SamdInc; the caller or the service sets
        ''' it directly.
        ''' </summary>
        Private k100SamdIncOriField As Integer
        
        Private k100SamdIncOriFieldSpecified As Boolean
        
        ''' <summary>
        ''' Backs k100SamdSaida, the last Samd member, at Order 67.
        ''' </summary>
        Private k100SamdSaidaField As Integer
        
        Private k100SamdSaidaFieldSpecified As Boolean
        
        ''' <summary>
        ''' Backs k100SitPagAnt. k100SituacaoPag is a separate Short, and changing it does not move
        ''' the old value into this field.
        ''' </summary>
        Private k100SitPagAntField As Short
        
        Private k100SitPagAntFieldSpecified As Boolean
        
        ''' <summary>
        ''' Backs k100SituacaoPag, a Short that is sent only with its own flag set.
        ''' </summary>
        Private k100SituacaoPagField As Short
        
        Private k100SituacaoPagFieldSpecified As Boolean
        
        ''' <summary>
        ''' Backs k100TemRemocao, an SByte code at Order 70.
        ''' </summary>
        Private k100TemRemocaoField As SByte
        
        Private k100TemRemocaoFieldSpecified As Boolean
        
        ''' <summary>
        ''' Backs k100Terminal, an Integer with its own flag.
        ''' </summary>
        Private k100TerminalField As Integer
        
        Private k100TerminalFieldSpecified As Boolean
        
        ''' <summary>
        ''' Backs k100TipoDocApr, a Short. It is unrelated in this class to k100RetTpdoc, which has
        ''' the same type.
        ''' </summary>
        Private k100TipoDocAprField As Short
        
        Private k100TipoDocAprFieldSpecified As Boolean
        
        ''' <summary>
        ''' Backs k100TipoVeiculo, a Short with its own flag at Order 73.
        ''' </summary>
        Private k100TipoVeiculoField As Short
        
        Private k100TipoVeiculoFieldSpecified As Boolean
        
        ''' <summary>
        ''' Backs k100TotalDias, an Integer that starts at 0 and is sent only when
        ''' k100TotalDiasSpecified is True.
        ''' </summary>
        Private k100TotalDiasField As Integer
        
        Private k100TotalDiasFieldSpecified As Boolean
        
        ''' <summary>
        ''' Backs k100TpBoTc, independent of k100OflTpBoTc at Order 38.
        ''' </summary>
        Private k100TpBoTcField As SByte
        
        Private k100TpBoTcFieldSpecified As Boolean
        
        ''' <summary>
        ''' Backs k100VeiAnoFab, an Integer. Four-digit values fit easily, but nothing limits the
        ''' stored number to four digits.
        ''' </summary>
        Private k100VeiAnoFabField As Integer
        
        Private k100VeiAnoFabFieldSpecified As Boolean
        
        ''' <summary>
        ''' Backs k100VeiAnoMod, set and flagged separately from k100VeiAnoFab.
        ''' </summary>
        Private k100VeiAnoModField As Integer
        
        Private k100VeiAnoModFieldSpecified As Boolean
        
        ''' <summary>
        ''' Backs k100VeiCodCond, a Short. k100VeiDesccond at Order 81 is a String, and nothing here
        ''' keeps the code and the text consistent.
        ''' </summary>
        Private k100VeiCodCondField As Short
        
        Private k100VeiCodCondFieldSpecified As Boolean
        
        ''' <summary>
        ''' Backs k100VeiCombust, a Short with its own flag at Order 79.
        ''' </summary>
        Private k100VeiCombustField As Short
        
        Private k100VeiCombustFieldSpecified As Boolean
        
        ''' <summary>
        ''' Backs k100VeiCor, a String without a flag.
        ''' </summary>
        Private k100VeiCorField As String
        
        ''' <summary>
        ''' Backs k100VeiDesccond, stored as given and not derived from k100VeiCodCond.
        ''' </summary>
        Private k100VeiDesccondField As String
        
        ''' <summary>
        ''' Backs k100VeiMarcamod, a String sent at Order 82 when not Nothing.
        ''' </summary>
        Private k100VeiMarcamodField As String
        
        ''' <summary>
        ''' Backs k100VeiOrigemD, the last value-type member, an SByte at Order 83.
        ''' </summary>
        Private k100VeiOrigemDField As SByte
        
        Private k100VeiOrigemDFieldSpecified As Boolean
        
        ''' <summary>
        ''' Backs k100VeiUf, the last field. Like the other Strings it starts as Nothing and has no
        ''' companion flag.
        ''' </summary>
        Private k100VeiUfField As String
        
        ''' <summary>
        ''' dadosSessao is Order 0, and the k100 members follow from 1 to 84 in alphabetical order.
        ''' XmlSerializer requires either every serialized member to carry an Order or none to, so a
        ''' new element needs its own explicit Order value. Changing the sequence changes the
        ''' element order the service sees.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=0)>  _
        Public Property dadosSessao() As sessionED
            Get
                ' Returns whatever was last assigned, including Nothing on a new instance, so a
                ' caller reading dadosSessao must handle Nothing.
                Return Me.dadosSessaoField
            End Get
            Set
                ' A Nothing session is left out of the output, since reference types here have no
                ' Specified flag and no nullable marking. Changes made inside the object this
                ' property points to raise no event from this class; only reassigning the property
                ' does.
                Me.dadosSessaoField = value
                ' The element name at Order 0 comes from the property name itself, since the
                ' attribute sets no ElementName. Renaming the property changes the element on the
                ' wire as well as the name this literal must match.
                Me.RaisePropertyChanged("dadosSessao")
            End Set
        End Property
        
        ''' <summary>
        ''' Assigning this value does not touch k100CarDbtSamdSpecified. If only the value is set,
        ''' the element is still omitted and the service receives nothing. Set both whenever the
        ''' value must reach the service, including for 0, because the flag is the only thing that
        ''' separates "zero" from "absent".
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=1)>  _
        Public Property k100CarDbtSamd() As Integer
            Get
                ' Returns the field as it is, whatever k100CarDbtSamdSpecified says, so a value
                ' that will not be sent can still be read here.
                Return Me.k100CarDbtSamdField
            End Get
            Set
                ' The field is assigned before the event is raised, so a handler that reads the
                ' property back gets the new value. Swapping these two lines would hand listeners
                ' the old value.
                Me.k100CarDbtSamdField = value
                ' The name passed here is a string literal. Renaming the property without changing
                ' it makes listeners, such as Windows Forms bindings, miss the change.
                Me.RaisePropertyChanged("k100CarDbtSamd")
            End Set
        End Property
        
        ''' <summary>
        ''' XmlSerializer treats a Boolean property named after a value-type member plus "Specified"
        ''' as that member's presence flag. When it is False, the k100CarDbtSamd element is left out
        ''' of the output. When an incoming message contains the element, the serializer sets this
        ''' flag to True. XmlIgnore keeps the flag itself from becoming an element.
        ''' </summary>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property k100CarDbtSamdSpecified() As Boolean
            Get
                ' Reports only whether the element will be written or was read. It says nothing
                ' about whether the value is non-zero.
                Return Me.k100CarDbtSamdFieldSpecified
            End Get
            Set
                ' Setting the flag raises its own PropertyChanged, separate from the one raised by
                ' the value's setter. A caller that assigns the value first and the flag second
                ' produces two notifications, and a listener handling the first one still sees the
                ' flag as False.
                Me.k100CarDbtSamdFieldSpecified = value
                ' When a message is read into a new record, the serializer reaches this setter for
                ' each element present. The record has no subscribers at that point, so the event
                ' goes nowhere.
                Me.RaisePropertyChanged("k100CarDbtSamdSpecified")
            End Set
        End Property
        
        ''' <summary>
        ''' Order 2 puts k100CarFurSamd right after k100CarDbtSamd. Because the Form is Unqualified,
        ''' an incoming element with this name but in the type's namespace is not read into this
        ''' property.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=2)>  _
        Public Property k100CarFurSamd() As Integer
            Get
                ' After a response this returns 0 both when the service sent 0 and when it sent
                ' nothing; k100CarFurSamdSpecified tells which.
                Return Me.k100CarFurSamdField
            End Get
            Set
                ' Assigning the value does not flip k100CarFurSamdSpecified, so a listener bound
                ' only to the flag gets no notification from this assignment.
                Me.k100CarFurSamdField = value
                Me.RaisePropertyChanged("k100CarFurSamd")
            End Set
        End Property
        
        ''' <summary>
        ''' The flag has no Order of its own; only the value property carries Order 2, so where the
        ''' flag sits among the members has no effect on the output.
        ''' </summary>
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
        ''' An Integer drops leading zeros in the same way. A value typed as 01310100 is stored and
        ''' sent as 1310100. Format it with padding where the full width matters.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=3)>  _
        Public Property k100Cep() As Integer
            Get
                ' A caller that needs fixed-width text must format the number. For example,
                ' 1310100 formatted with ToString("D8") gives 01310100.
                Return Me.k100CepField
            End Get
            Set
                ' No range check is made, so a negative number such as -5 is stored and sent as
                ' -5.
                Me.k100CepField = value
                Me.RaisePropertyChanged("k100Cep")
            End Set
        End Property
        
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
        ''' String members have no Specified flag; Nothing is their only way of being absent.
        ''' Nothing omits the element, while an empty string writes an empty element and comes back
        ''' as an empty string, so the two are not interchangeable.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=4)>  _
        Public Property k100ChassiOri() As String
            Get
                ' Returns Nothing until a value is assigned or a message containing the element is
                ' read, so string operations on the result need a Nothing check first.
                Return Me.k100ChassiOriField
            End Get
            Set
                ' No trimming or case change is applied. "abc " with a trailing space is stored
                ' and sent with that space.
                Me.k100ChassiOriField = value
                Me.RaisePropertyChanged("k100ChassiOri")
            End Set
        End Property
        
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
        ''' Order 6. k100CodLograd and k100NroLograd at Order 27 are separate Integers with separate
        ''' flags.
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
        
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property k100CodLogradSpecified() As Boolean
            Get
                Return Me.k100CodLogradFieldSpecified
            End Get
            Set
                ' The flag setter raises "k100CodLogradSpecified", a different name from the
                ' value's, so a handler that filters on "k100CodLograd" alone misses flag changes.
                Me.k100CodLogradFieldSpecified = value
                Me.RaisePropertyChanged("k100CodLogradSpecified")
            End Set
        End Property
        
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
        ''' SByte holds only -128 to 127. Under Option Strict Off, assigning a wider number compiles
        ''' without a cast and throws OverflowException at run time if the value is out of range. An
        ''' incoming element outside that range makes deserialization fail.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=10)>  _
        Public Property k100DevolTipo() As SByte
            Get
                ' An SByte widens implicitly to Integer or Long, so reading it into a wider
                ' variable cannot fail; only assignments into it can overflow.
                Return Me.k100DevolTipoField
            End Get
            Set
                ' Under Option Strict Off, assigning the Integer 200 here throws OverflowException
                ' at the call site. The field keeps its old value and no event is raised.
                Me.k100DevolTipoField = value
                Me.RaisePropertyChanged("k100DevolTipo")
            End Set
        End Property
        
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
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=12)>  _
        Public Property k100HmsAlt() As Integer
            Get
                ' Nothing here converts this Integer to or from a date or time type; it is carried
                ' exactly as the number it holds.
                Return Me.k100HmsAltField
            End Get
            Set
                Me.k100HmsAltField = value
                Me.RaisePropertyChanged("k100HmsAlt")
            End Set
        End Property
        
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
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=14)>  _
        Public Property k100HmsInc() As Integer
            Get
                Return Me.k100HmsIncField
            End Get
            Set
                ' No check against k100HmsAlt, k100HmsCria or k100HmsSaida is made; each Hms value
                ' is set on its own.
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
        ''' Short holds -32768 to 32767. The same implicit narrowing and run-time overflow applies
        ''' when Option Strict Off lets an Integer be assigned here.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=17)>  _
        Public Property k100Isento() As Short
            Get
                ' Comparing the returned Short with an Integer literal widens it first, so an
                ' expression like k100Isento = 1 compares numerically as expected.
                Return Me.k100IsentoField
            End Get
            Set
                ' A Short of 0 assigned here looks the same as a field that was never set; only
                ' k100IsentoSpecified tells them apart.
                Me.k100IsentoField = value
                Me.RaisePropertyChanged("k100Isento")
            End Set
        End Property
        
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
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=24)>  _
        Public Property k100NroBo() As Long
            Get
                Return Me.k100NroBoField
            End Get
            Set
                Me.k100NroBoField = value
                ' Integer input always widens into a Long without loss. Decimal or Double input
                ' under Option Strict Off is rounded, and throws OverflowException beyond
                ' 9,223,372,036,854,775,807.
                Me.RaisePropertyChanged("k100NroBo")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property k100NroBoSpecified() As Boolean
            Get
                Return Me.k100NroBoFieldSpecified
            End Get
            Set
                ' Setting this True with k100NroBo still at 0 sends an element holding 0 at Order
                ' 24.
                Me.k100NroBoFieldSpecified = value
                Me.RaisePropertyChanged("k100NroBoSpecified")
            End Set
        End Property
        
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
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=26)>  _
        Public Property k100NroChassi() As String
            Get
                Return Me.k100NroChassiField
            End Get
            Set
                ' The value is stored with no check on length or characters, and k100ChassiOri is
                ' not updated along with it.
                Me.k100NroChassiField = value
                Me.RaisePropertyChanged("k100NroChassi")
            End Set
        End Property
        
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
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=28)>  _
        Public Property k100NroMotor() As String
            Get
                Return Me.k100NroMotorField
            End Get
            Set
                Me.k100NroMotorField = value
                ' Only "k100NroMotor" is raised here; no other member is recomputed or notified.
                Me.RaisePropertyChanged("k100NroMotor")
            End Set
        End Property
        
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
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=34)>  _
        Public Property k100OflNro() As Long
            Get
                ' Returns the stored Long, which is 0 on a new record and after a response that
                ' had no k100OflNro element.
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
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=38)>  _
        Public Property k100OflTpBoTc() As SByte
            Get
                Return Me.k100OflTpBoTcField
            End Get
            Set
                ' Only k100OflTpBoTc changes; k100TpBoTc and its flag keep their values.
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
        ''' k100Operador is a Long while the other code members are Short or SByte. Narrowing it
        ''' into a smaller type elsewhere can overflow.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=40)>  _
        Public Property k100Operador() As Long
            Get
                Return Me.k100OperadorField
            End Get
            Set
                ' Any Long is accepted, including negative numbers and 0; ranges are left to the
                ' caller and the service.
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
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=41)>  _
        Public Property k100Orgao() As Short
            Get
                Return Me.k100OrgaoField
            End Get
            Set
                ' An Integer assigned here under Option Strict Off is narrowed, so 40000 throws
                ' OverflowException before the field changes.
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
        ''' k100Placa and k100PlacaEntr are separate strings with no link kept between them. Setting
        ''' one leaves the other untouched.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=43)>  _
        Public Property k100Placa() As String
            Get
                Return Me.k100PlacaField
            End Get
            Set
                Me.k100PlacaField = value
                ' Only "k100Placa" is raised, so listeners watching k100PlacaEntr see nothing when
                ' this value changes.
                Me.RaisePropertyChanged("k100Placa")
            End Set
        End Property
        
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
        ''' k100Pointer is carried as a plain Integer. Nothing in this class interprets it or keeps
        ''' it in line with any other field.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=45)>  _
        Public Property k100Pointer() As Integer
            Get
                ' The value is returned even when k100PointerSpecified is False, so a non-zero
                ' result does not mean the element will be sent.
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
                ' Once this is True, k100Pointer is written at Order 45 on every following
                ' serialization until it is set back to False.
                Me.k100PointerFieldSpecified = value
                Me.RaisePropertyChanged("k100PointerSpecified")
            End Set
        End Property
        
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
        ''' k100RespCepEnd is an Integer, so it drops leading zeros the same way k100Cep does. Pad
        ''' it wherever its full width is needed.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=49)>  _
        Public Property k100RespCepEnd() As Integer
            Get
                Return Me.k100RespCepEndField
            End Get
            Set
                ' A value such as 1310100 is stored and sent as that number; the original width is
                ' not kept.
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
        ''' A Long cannot keep leading zeros. A 14-digit value that starts with 0 is stored and sent
        ''' as a 13-digit number, and any code that shows or compares it as text must pad it back
        ''' itself.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=51)>  _
        Public Property k100RespCpfcnpj() As Long
            Get
                ' Text needs padding back to full width. For example, 1234567890123 formatted with
                ' ToString("D14") gives 01234567890123.
                Return Me.k100RespCpfcnpjField
            End Get
            Set
                ' The Long is stored as given; whether it has 11 or 14 digits is not checked here.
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
                ' With this False, k100RespCpfcnpj is omitted even if a non-zero value is stored.
                Me.k100RespCpfcnpjFieldSpecified = value
                Me.RaisePropertyChanged("k100RespCpfcnpjSpecified")
            End Set
        End Property
        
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
        ''' k100RetNroDoc is a String, unlike the numeric k100RespCpfcnpj, so any leading zeros it
        ''' carries survive the round trip.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=57)>  _
        Public Property k100RetNroDoc() As String
            Get
                ' Returns the text exactly as stored, so "007" stays "007" here, unlike a numeric
                ' member.
                Return Me.k100RetNroDocField
            End Get
            Set
                Me.k100RetNroDocField = value
                Me.RaisePropertyChanged("k100RetNroDoc")
            End Set
        End Property
        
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
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=61)>  _
        Public Property k100RgAutorBo() As Long
            Get
                Return Me.k100RgAutorBoField
            End Get
            Set
                Me.k100RgAutorBoField = value
                ' No link to k100NroBo is kept; each Long is set and flagged on its own.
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
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=64)>  _
        Public Property k100SamdCria() As Integer
            Get
                ' Returns 0 on a new record until the value is assigned or read from a message.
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
        ''' k100SamdSaida, k100SamdInc and the other Samd and Hms members are plain Integers set one
        ''' at a time. No order between them is checked here, so a record can hold an exit value
        ''' earlier than its entry value.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=67)>  _
        Public Property k100SamdSaida() As Integer
            Get
                ' Returns the stored Integer as is; nothing here compares it with k100SamdInc or
                ' k100PreSamdSai.
                Return Me.k100SamdSaidaField
            End Get
            Set
                ' Assigning a value smaller than k100SamdInc is accepted without complaint.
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
                ' A True flag sends k100SamdSaida at Order 67 even if the other Samd flags are
                ' False.
                Me.RaisePropertyChanged("k100SamdSaidaSpecified")
            End Set
        End Property
        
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
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=69)>  _
        Public Property k100SituacaoPag() As Short
            Get
                Return Me.k100SituacaoPagField
            End Get
            Set
                Me.k100SituacaoPagField = value
                ' k100SitPagAnt is not updated with the old value before this one is replaced; a
                ' caller that wants the previous value kept there must copy it first.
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
        ''' k100TemRemocao and k100Furtado are SByte codes, not Booleans. Any value from -128 to 127
        ''' passes through unchanged.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=70)>  _
        Public Property k100TemRemocao() As SByte
            Get
                Return Me.k100TemRemocaoField
            End Get
            Set
                Me.k100TemRemocaoField = value
                ' Under Option Strict Off a Boolean can be assigned here. True converts to -1 and
                ' False to 0, so True is stored as -1, not 1.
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
        ''' k100TotalDias is stored as sent. Nothing here recomputes it from the other Samd members,
        ''' so it can disagree with them.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=74)>  _
        Public Property k100TotalDias() As Integer
            Get
                ' Returns the stored count; it is not recalculated on read.
                Return Me.k100TotalDiasField
            End Get
            Set
                ' Any Integer, including negative values, is stored without a check.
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
                ' After a response, a False flag here means the element was absent, even though
                ' the getter returns 0.
                Me.RaisePropertyChanged("k100TotalDiasSpecified")
            End Set
        End Property
        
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
        ''' k100VeiAnoFab and k100VeiAnoMod are stored independently. No setter compares one with
        ''' the other or limits their range.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=76)>  _
        Public Property k100VeiAnoFab() As Integer
            Get
                Return Me.k100VeiAnoFabField
            End Get
            Set
                ' No check against k100VeiAnoMod is made, so either may be larger than the other.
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
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=77)>  _
        Public Property k100VeiAnoMod() As Integer
            Get
                Return Me.k100VeiAnoModField
            End Get
            Set
                Me.k100VeiAnoModField = value
                ' A two-digit value such as 24 is stored as 24; nothing expands it to four digits.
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
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=78)>  _
        Public Property k100VeiCodCond() As Short
            Get
                Return Me.k100VeiCodCondField
            End Get
            Set
                ' k100VeiDesccond is not refreshed when this code changes; the two are set
                ' separately.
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
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=80)>  _
        Public Property k100VeiCor() As String
            Get
                Return Me.k100VeiCorField
            End Get
            Set
                Me.k100VeiCorField = value
                ' The text is stored as given, with no list of allowed values checked here.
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
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=83)>  _
        Public Property k100VeiOrigemD() As SByte
            Get
                ' Returns the stored SByte, which is 0 on a new record.
                Return Me.k100VeiOrigemDField
            End Get
            Set
                Me.k100VeiOrigemDField = value
                ' A value outside the SByte range fails at the caller's conversion, before this
                ' line runs.
                Me.RaisePropertyChanged("k100VeiOrigemD")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property k100VeiOrigemDSpecified() As Boolean
            Get
                Return Me.k100VeiOrigemDFieldSpecified
            End Get
            Set
                ' With this True, k100VeiOrigemD is written at Order 83, just before the k100VeiUf
                ' element.
                Me.k100VeiOrigemDFieldSpecified = value
                Me.RaisePropertyChanged("k100VeiOrigemDSpecified")
            End Set
        End Property
        
        ''' <summary>
        ''' k100VeiUf is the last element, Order 84, and has no Specified flag because it is a
        ''' String. An element added after it takes Order 85.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=84)>  _
        Public Property k100VeiUf() As String
            Get
                ' Returns Nothing on a new record and after a response that carried no k100VeiUf
                ' element.
                Return Me.k100VeiUfField
            End Get
            Set
                ' The two-letter form is not enforced; any string, or Nothing, is stored.
                Me.k100VeiUfField = value
                ' RaiseEvent calls the subscribed handlers in order. If one throws, the handlers
                ' after it do not run for this change, and the exception reaches whoever assigned
                ' k100VeiUf.
                Me.RaisePropertyChanged("k100VeiUf")
            End Set
        End Property
        
        ''' <summary>
        ''' Because the class is marked Serializable, binary serialization also copies the delegate
        ''' list behind this event. Every subscribed handler's target must then be serializable too,
        ''' or the copy fails.
        ''' </summary>
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        ''' <summary>
        ''' Every setter calls this unconditionally, even when the new value equals the old one, so
        ''' listeners must tolerate repeated notifications. With no subscribers, RaiseEvent does
        ''' nothing. Handlers run synchronously on the thread that called the setter. The field is
        ''' already assigned by then, so an exception thrown by a handler reaches the setter's
        ''' caller with the new value stored.
        ''' </summary>
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            ' A fresh PropertyChangedEventArgs is created on each call. The sender is always this
            ' record, so one handler can serve several records by checking the sender.
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
End Namespace
