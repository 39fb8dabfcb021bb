' Holds one contract record and two nested address records as plain data objects that
' XmlSerializer turns into XML and back. contratoED extends appED and keeps each contract value in
' a private field behind a public property. Two of those properties hold enderecoED objects, and
' status holds a statusContratoEnum. The Order on each property fixes the sequence of elements
' written. Each value-type property has an XmlIgnore'd companion Specified flag, which the
' serializer checks on write and sets on read, so an absent element can be told apart from a zero
' value. Every setter calls RaisePropertyChanged with the property's own name; in enderecoED that
' raises PropertyChanged directly.
Option Strict Off
Option Explicit On

Imports System
Imports System.ComponentModel
Imports System.Diagnostics
Imports System.Xml.Serialization

Namespace SngContratoWS
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.4246"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(Namespace:="http://remote.sng.det.procergs.com/")>  _
    Partial Public Class contratoED
        Inherits appED
        
        ''' <summary>
        ''' Backing field for nroIntContr, the first element (Order 0) of this type's sequence. A
        ''' Long starts at 0, so the companion flag below is the only way to tell an unset number
        ''' from a contract whose number really is 0.
        ''' </summary>
        Private nroIntContrField As Long
        
        ''' <summary>
        ''' Presence flag for nroIntContr. XmlSerializer writes the nroIntContr element only while
        ''' this is True, and it sets the flag to True when it reads that element. A new object
        ''' therefore sends no number until the caller sets both the value and this flag.
        ''' </summary>
        Private nroIntContrFieldSpecified As Boolean
        
        ''' <summary>
        ''' String fields like this one have no presence flag: XmlSerializer leaves the element out
        ''' while the field is Nothing and writes it otherwise.
        ''' </summary>
        Private chassiField As String
        
        Private ufPlacaField As String
        
        Private placaField As String
        
        Private nroContrField As String
        
        ''' <summary>
        ''' Kept as text, not as a Date, so the sender's format is stored and sent again unchanged.
        ''' Nothing here parses or validates it, so callers that compare or compute with it must
        ''' parse it themselves.
        ''' </summary>
        Private dthContrField As String
        
        ''' <summary>
        ''' The only Integer among the numeric fields; the rest are Long or Double. Incoming tpRestr
        ''' text above 2147483647 makes deserialization throw rather than truncate the value.
        ''' </summary>
        Private tpRestrField As Integer
        
        Private tpRestrFieldSpecified As Boolean
        
        ''' <summary>
        ''' A plain Long value carried in the XML like the other numbers, with its own presence
        ''' flag; nothing in this type dereferences it.
        ''' </summary>
        Private pointerField As Long
        
        Private pointerFieldSpecified As Boolean
        
        Private descrMarcaField As String
        
        Private nroRestrField As Long
        
        Private nroRestrFieldSpecified As Boolean
        
        Private nomeAgField As String
        
        ''' <summary>
        ''' Stored as a Long, so the XML carries bare digits with no padding: the text 0012345 is
        ''' read in as 12345 and written back out as 12345.
        ''' </summary>
        Private cnpjAgField As Long
        
        Private cnpjAgFieldSpecified As Boolean
        
        Private nroIntEnderAgField As Long
        
        Private nroIntEnderAgFieldSpecified As Boolean
        
        ''' <summary>
        ''' Reference to a nested enderecoED that is serialized as a child element; Nothing omits
        ''' that element. The setter stores the reference as given, so the same instance assigned to
        ''' both address properties is shared, and edits made through one show through the other.
        ''' </summary>
        Private enderecoAgEDField As enderecoED
        
        Private dddAgField As Long
        
        Private dddAgFieldSpecified As Boolean
        
        Private telefoneAgField As Long
        
        Private telefoneAgFieldSpecified As Boolean
        
        Private nomeFinField As String
        
        ''' <summary>
        ''' Like cnpjAgField, a Long that drops leading zeros in the XML and needs its Specified
        ''' flag set before it is sent.
        ''' </summary>
        Private cpfCnpjFinField As Long
        
        Private cpfCnpjFinFieldSpecified As Boolean
        
        Private dddFinField As Long
        
        Private dddFinFieldSpecified As Boolean
        
        Private telefoneFinField As Long
        
        Private telefoneFinFieldSpecified As Boolean
        
        Private nroIntEnderFinField As Long
        
        Private nroIntEnderFinFieldSpecified As Boolean
        
        Private enderecoFinEDField As enderecoED
        
        ''' <summary>
        ''' Rates and amounts are Doubles, which XmlSerializer writes in culture-invariant form: 1.5
        ''' goes out as 1.5 with a point whatever the thread culture. Binary rounding means a sum
        ''' like 0.1 + 0.2 may not compare equal to 0.3.
        ''' </summary>
        Private txJuroMesField As Double
        
        Private txJuroMesFieldSpecified As Boolean
        
        Private txJuroAnoField As Double
        
        Private txJuroAnoFieldSpecified As Boolean
        
        Private txMultaField As Double
        
        Private txMultaFieldSpecified As Boolean
        
        Private txMoraField As Double
        
        Private txMoraFieldSpecified As Boolean
        
        ''' <summary>
        ''' Free text with no presence flag; unlike the rate fields around it, it is left out of the
        ''' XML only by being Nothing.
        ''' </summary>
        Private penalidadeField As String
        
        Private comissaoField As Double
        
        Private comissaoFieldSpecified As Boolean
        
        Private vlrTxContrField As Double
        
        Private vlrTxContrFieldSpecified As Boolean
        
        Private vlrFinanciadoField As Double
        
        Private vlrFinanciadoFieldSpecified As Boolean
        
        Private vlrIofField As Double
        
        Private vlrIofFieldSpecified As Boolean
        
        Private vlrParcelaField As Double
        
        Private vlrParcelaFieldSpecified As Boolean
        
        ''' <summary>
        ''' Count held as a Long with its own flag. Nothing ties it to the due-date strings or to
        ''' vlrParcelaField, so keeping them consistent is up to the caller.
        ''' </summary>
        Private qtdParcField As Long
        
        Private qtdParcFieldSpecified As Boolean
        
        Private dthVcto1parcField As String
        
        Private dthVctoUltpcField As String
        
        Private dthLibCredField As String
        
        Private ufLibCredField As String
        
        Private codMunicLibCredField As Long
        
        Private codMunicLibCredFieldSpecified As Boolean
        
        ''' <summary>
        ''' Plain text with no structure imposed here; it is serialized exactly as assigned.
        ''' </summary>
        Private indicesField As String
        
        Private nroGrpConsField As String
        
        Private nroCotaConsField As Long
        
        Private nroCotaConsFieldSpecified As Boolean
        
        Private nroAdtvContrField As String
        
        Private dthAditivoField As String
        
        Private dthIncField As String
        
        Private codClienteIncField As String
        
        ''' <summary>
        ''' The Inc and Atu groups (client code, operator code, transaction time) are plain data.
        ''' Nothing in this class fills them in when a record is created or changed.
        ''' </summary>
        Private codOperadorIncField As Long
        
        Private codOperadorIncFieldSpecified As Boolean
        
        Private dthTransIncField As String
        
        Private codClienteAtuField As String
        
        Private codOperadorAtuField As Long
        
        Private codOperadorAtuFieldSpecified As Boolean
        
        Private dthTransAtuField As String
        
        ''' <summary>
        ''' An enum value is written as its XmlEnum value ("1", "2", "3"). Reading a value that
        ''' statusContratoEnum does not define makes deserialization of the whole contract fail. The
        ''' default is the enum's zero member. It is sent only while statusSpecified is True.
        ''' </summary>
        Private statusField As statusContratoEnum
        
        ''' <summary>
        ''' Presence flag for status. An enum value can never be Nothing, so this flag alone decides
        ''' whether the status element is written; reading a document that contains the element sets
        ''' it to True.
        ''' </summary>
        Private statusFieldSpecified As Boolean
        
        ''' <summary>
        ''' Order runs from 0 to 50 across this type with no gaps, and XmlSerializer writes these
        ''' elements in that sequence after appED's own elements. Once one member has an Order,
        ''' every serialized member of the type needs one, so a new property needs an Order too, and
        ''' inserting it mid-sequence means renumbering the ones after it. Unqualified form writes
        ''' the child elements without the namespace named in XmlType.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=0)>  _
        Public Property nroIntContr() As Long
            Get
                Return Me.nroIntContrField
            End Get
            Set
                Me.nroIntContrField = value
                ' The setter calls RaisePropertyChanged, inherited from appED, on every
                ' assignment, even one that stores the same value again. It does not touch
                ' nroIntContrSpecified, so setting only the number still leaves the element out of
                ' the XML.
                Me.RaisePropertyChanged("nroIntContr")
            End Set
        End Property
        
        ''' <summary>
        ''' XmlIgnore keeps the flag itself out of the XML. XmlSerializer pairs it with nroIntContr
        ''' only through the name pattern of the property name plus Specified, so renaming either
        ''' property silently breaks the pairing.
        ''' </summary>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property nroIntContrSpecified() As Boolean
            Get
                Return Me.nroIntContrFieldSpecified
            End Get
            Set
                Me.nroIntContrFieldSpecified = value
                ' Changes to the flag are announced like any other property change, under the
                ' flag's own name.
                Me.RaisePropertyChanged("nroIntContrSpecified")
            End Set
        End Property
        
        ''' <summary>
        ''' No length or character check is applied to chassi. Any assigned string is serialized,
        ''' and XmlSerializer escapes markup characters such as &lt; and &amp; in the element text.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=1)>  _
        Public Property chassi() As String
            Get
                Return Me.chassiField
            End Get
            Set
                Me.chassiField = value
                Me.RaisePropertyChanged("chassi")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=2)>  _
        Public Property ufPlaca() As String
            Get
                Return Me.ufPlacaField
            End Get
            Set
                Me.ufPlacaField = value
                Me.RaisePropertyChanged("ufPlaca")
            End Set
        End Property
        
        ''' <summary>
        ''' placa and ufPlaca are separate strings, and nothing checks that they agree; either one
        ''' can be Nothing while the other is sent.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=3)>  _
        Public Property placa() As String
            Get
                Return Me.placaField
            End Get
            Set
                Me.placaField = value
                Me.RaisePropertyChanged("placa")
            End Set
        End Property
        
        ''' <summary>
        ''' Text rather than a number, so any leading zeros and separators in nroContr survive the
        ''' round trip, unlike the Long identifiers in this type.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=4)>  _
        Public Property nroContr() As String
            Get
                Return Me.nroContrField
            End Get
            Set
                Me.nroContrField = value
                Me.RaisePropertyChanged("nroContr")
            End Set
        End Property
        
        ''' <summary>
        ''' Assigning a new text raises the change notification but does no date handling; a value
        ''' in any format is accepted.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=5)>  _
        Public Property dthContr() As String
            Get
                Return Me.dthContrField
            End Get
            Set
                Me.dthContrField = value
                Me.RaisePropertyChanged("dthContr")
            End Set
        End Property
        
        ''' <summary>
        ''' Holds values only within the Integer range. A number like 3000000000 cannot be assigned
        ''' here, and the same number arriving in XML fails on read.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=6)>  _
        Public Property tpRestr() As Integer
            Get
                Return Me.tpRestrField
            End Get
            Set
                Me.tpRestrField = value
                Me.RaisePropertyChanged("tpRestr")
            End Set
        End Property
        
        ''' <summary>
        ''' With tpRestrSpecified False, tpRestr is left out entirely, so a receiver sees no
        ''' restriction type instead of a 0.
        ''' </summary>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property tpRestrSpecified() As Boolean
            Get
                Return Me.tpRestrFieldSpecified
            End Get
            Set
                Me.tpRestrFieldSpecified = value
                Me.RaisePropertyChanged("tpRestrSpecified")
            End Set
        End Property
        
        ''' <summary>
        ''' Serialized as digits at Order 7 between tpRestr and descrMarca; its value has no meaning
        ''' inside this class.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=7)>  _
        Public Property pointer() As Long
            Get
                Return Me.pointerField
            End Get
            Set
                Me.pointerField = value
                Me.RaisePropertyChanged("pointer")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property pointerSpecified() As Boolean
            Get
                Return Me.pointerFieldSpecified
            End Get
            Set
                Me.pointerFieldSpecified = value
                Me.RaisePropertyChanged("pointerSpecified")
            End Set
        End Property
        
        ''' <summary>
        ''' Plain string at Order 8 with no presence flag.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=8)>  _
        Public Property descrMarca() As String
            Get
                Return Me.descrMarcaField
            End Get
            Set
                Me.descrMarcaField = value
                Me.RaisePropertyChanged("descrMarca")
            End Set
        End Property
        
        ''' <summary>
        ''' nroRestr and nroRestrSpecified must be set together; setting only the value leaves the
        ''' element unsent.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=9)>  _
        Public Property nroRestr() As Long
            Get
                Return Me.nroRestrField
            End Get
            Set
                Me.nroRestrField = value
                Me.RaisePropertyChanged("nroRestr")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property nroRestrSpecified() As Boolean
            Get
                Return Me.nroRestrFieldSpecified
            End Get
            Set
                Me.nroRestrFieldSpecified = value
                Me.RaisePropertyChanged("nroRestrSpecified")
            End Set
        End Property
        
        ''' <summary>
        ''' nomeAg is text, so it is left out of the XML only when it is Nothing.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=10)>  _
        Public Property nomeAg() As String
            Get
                Return Me.nomeAgField
            End Get
            Set
                Me.nomeAgField = value
                Me.RaisePropertyChanged("nomeAg")
            End Set
        End Property
        
        ''' <summary>
        ''' cnpjAg must be set together with cnpjAgSpecified. Setting the flag True while the value
        ''' is still 0 sends 0 as though it were a real number.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=11)>  _
        Public Property cnpjAg() As Long
            Get
                Return Me.cnpjAgField
            End Get
            Set
                Me.cnpjAgField = value
                Me.RaisePropertyChanged("cnpjAg")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property cnpjAgSpecified() As Boolean
            Get
                Return Me.cnpjAgFieldSpecified
            End Get
            Set
                Me.cnpjAgFieldSpecified = value
                Me.RaisePropertyChanged("cnpjAgSpecified")
            End Set
        End Property
        
        ''' <summary>
        ''' nroIntEnderAg is its own element and is not kept in step with the enderecoAgED object
        ''' that follows it; updating one does not change the other.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=12)>  _
        Public Property nroIntEnderAg() As Long
            Get
                Return Me.nroIntEnderAgField
            End Get
            Set
                Me.nroIntEnderAgField = value
                Me.RaisePropertyChanged("nroIntEnderAg")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property nroIntEnderAgSpecified() As Boolean
            Get
                Return Me.nroIntEnderAgFieldSpecified
            End Get
            Set
                Me.nroIntEnderAgFieldSpecified = value
                Me.RaisePropertyChanged("nroIntEnderAgSpecified")
            End Set
        End Property
        
        ''' <summary>
        ''' Assigning Nothing drops this element on the next write. A read that finds no such
        ''' element leaves the property Nothing, so callers must check for Nothing before using the
        ''' address's members.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=13)>  _
        Public Property enderecoAgED() As enderecoED
            Get
                Return Me.enderecoAgEDField
            End Get
            Set
                Me.enderecoAgEDField = value
                Me.RaisePropertyChanged("enderecoAgED")
            End Set
        End Property
        
        ''' <summary>
        ''' dddAg and telefoneAg are separate Longs, each with its own flag, so either can be sent
        ''' without the other; a leading 0 is lost as with the other Long fields.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=14)>  _
        Public Property dddAg() As Long
            Get
                Return Me.dddAgField
            End Get
            Set
                Me.dddAgField = value
                Me.RaisePropertyChanged("dddAg")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property dddAgSpecified() As Boolean
            Get
                Return Me.dddAgFieldSpecified
            End Get
            Set
                Me.dddAgFieldSpecified = value
                Me.RaisePropertyChanged("dddAgSpecified")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=15)>  _
        Public Property telefoneAg() As Long
            Get
                Return Me.telefoneAgField
            End Get
            Set
                Me.telefoneAgField = value
                Me.RaisePropertyChanged("telefoneAg")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property telefoneAgSpecified() As Boolean
            Get
                Return Me.telefoneAgFieldSpecified
            End Get
            Set
                Me.telefoneAgFieldSpecified = value
                Me.RaisePropertyChanged("telefoneAgSpecified")
            End Set
        End Property
        
        ''' <summary>
        ''' nomeFin begins the Fin group at Order 16, which follows the same mix of strings, flagged
        ''' Longs and a nested address as the Ag group before it.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=16)>  _
        Public Property nomeFin() As String
            Get
                Return Me.nomeFinField
            End Get
            Set
                Me.nomeFinField = value
                Me.RaisePropertyChanged("nomeFin")
            End Set
        End Property
        
        ''' <summary>
        ''' Sent as bare digits with no separators or padding; the XML value alone does not show
        ''' which kind of identifier it holds.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=17)>  _
        Public Property cpfCnpjFin() As Long
            Get
                Return Me.cpfCnpjFinField
            End Get
            Set
                Me.cpfCnpjFinField = value
                Me.RaisePropertyChanged("cpfCnpjFin")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property cpfCnpjFinSpecified() As Boolean
            Get
                Return Me.cpfCnpjFinFieldSpecified
            End Get
            Set
                Me.cpfCnpjFinFieldSpecified = value
                Me.RaisePropertyChanged("cpfCnpjFinSpecified")
            End Set
        End Property
        
        ''' <summary>
        ''' dddFin and telefoneFin, like their Ag counterparts, are independent and each needs its
        ''' own Specified flag set to be sent.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=18)>  _
        Public Property dddFin() As Long
            Get
                Return Me.dddFinField
            End Get
            Set
                Me.dddFinField = value
                Me.RaisePropertyChanged("dddFin")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property dddFinSpecified() As Boolean
            Get
                Return Me.dddFinFieldSpecified
            End Get
            Set
                Me.dddFinFieldSpecified = value
                Me.RaisePropertyChanged("dddFinSpecified")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=19)>  _
        Public Property telefoneFin() As Long
            Get
                Return Me.telefoneFinField
            End Get
            Set
                Me.telefoneFinField = value
                Me.RaisePropertyChanged("telefoneFin")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property telefoneFinSpecified() As Boolean
            Get
                Return Me.telefoneFinFieldSpecified
            End Get
            Set
                Me.telefoneFinFieldSpecified = value
                Me.RaisePropertyChanged("telefoneFinSpecified")
            End Set
        End Property
        
        ''' <summary>
        ''' nroIntEnderFin is separate from enderecoFinED and is not derived from it.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=20)>  _
        Public Property nroIntEnderFin() As Long
            Get
                Return Me.nroIntEnderFinField
            End Get
            Set
                Me.nroIntEnderFinField = value
                Me.RaisePropertyChanged("nroIntEnderFin")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property nroIntEnderFinSpecified() As Boolean
            Get
                Return Me.nroIntEnderFinFieldSpecified
            End Get
            Set
                Me.nroIntEnderFinFieldSpecified = value
                Me.RaisePropertyChanged("nroIntEnderFinSpecified")
            End Set
        End Property
        
        ''' <summary>
        ''' Changing a member inside the nested enderecoED raises PropertyChanged on that address
        ''' object, not on the contract; this setter notifies only when the reference itself is
        ''' replaced.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=21)>  _
        Public Property enderecoFinED() As enderecoED
            Get
                Return Me.enderecoFinEDField
            End Get
            Set
                Me.enderecoFinEDField = value
                Me.RaisePropertyChanged("enderecoFinED")
            End Set
        End Property
        
        ''' <summary>
        ''' txJuroMes and txJuroAno are stored independently. Neither is computed from the other
        ''' here, so a caller that changes one must update the other itself.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=22)>  _
        Public Property txJuroMes() As Double
            Get
                Return Me.txJuroMesField
            End Get
            Set
                Me.txJuroMesField = value
                Me.RaisePropertyChanged("txJuroMes")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property txJuroMesSpecified() As Boolean
            Get
                Return Me.txJuroMesFieldSpecified
            End Get
            Set
                Me.txJuroMesFieldSpecified = value
                Me.RaisePropertyChanged("txJuroMesSpecified")
            End Set
        End Property
        
        ''' <summary>
        ''' Needs txJuroAnoSpecified True to be written; a 0 rate with the flag set is sent as 0.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=23)>  _
        Public Property txJuroAno() As Double
            Get
                Return Me.txJuroAnoField
            End Get
            Set
                Me.txJuroAnoField = value
                Me.RaisePropertyChanged("txJuroAno")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property txJuroAnoSpecified() As Boolean
            Get
                Return Me.txJuroAnoFieldSpecified
            End Get
            Set
                Me.txJuroAnoFieldSpecified = value
                Me.RaisePropertyChanged("txJuroAnoSpecified")
            End Set
        End Property
        
        ''' <summary>
        ''' A Double like 2.0 is written as 2 in the XML, which reads back as the same number.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=24)>  _
        Public Property txMulta() As Double
            Get
                Return Me.txMultaField
            End Get
            Set
                Me.txMultaField = value
                Me.RaisePropertyChanged("txMulta")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property txMultaSpecified() As Boolean
            Get
                Return Me.txMultaFieldSpecified
            End Get
            Set
                Me.txMultaFieldSpecified = value
                Me.RaisePropertyChanged("txMultaSpecified")
            End Set
        End Property
        
        ''' <summary>
        ''' txMora, like txMulta, is a bare Double with no range check, so a negative rate is stored
        ''' and sent as given.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=25)>  _
        Public Property txMora() As Double
            Get
                Return Me.txMoraField
            End Get
            Set
                Me.txMoraField = value
                Me.RaisePropertyChanged("txMora")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property txMoraSpecified() As Boolean
            Get
                Return Me.txMoraFieldSpecified
            End Get
            Set
                Me.txMoraFieldSpecified = value
                Me.RaisePropertyChanged("txMoraSpecified")
            End Set
        End Property
        
        ''' <summary>
        ''' Text field placed between the flagged rates and comissao; it has no flag of its own.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=26)>  _
        Public Property penalidade() As String
            Get
                Return Me.penalidadeField
            End Get
            Set
                Me.penalidadeField = value
                Me.RaisePropertyChanged("penalidade")
            End Set
        End Property
        
        ''' <summary>
        ''' comissao follows the same Double-plus-flag pattern as the rates above.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=27)>  _
        Public Property comissao() As Double
            Get
                Return Me.comissaoField
            End Get
            Set
                Me.comissaoField = value
                Me.RaisePropertyChanged("comissao")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property comissaoSpecified() As Boolean
            Get
                Return Me.comissaoFieldSpecified
            End Get
            Set
                Me.comissaoFieldSpecified = value
                Me.RaisePropertyChanged("comissaoSpecified")
            End Set
        End Property
        
        ''' <summary>
        ''' vlrTxContr is stored as given; nothing derives it from the other amounts.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=28)>  _
        Public Property vlrTxContr() As Double
            Get
                Return Me.vlrTxContrField
            End Get
            Set
                Me.vlrTxContrField = value
                Me.RaisePropertyChanged("vlrTxContr")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property vlrTxContrSpecified() As Boolean
            Get
                Return Me.vlrTxContrFieldSpecified
            End Get
            Set
                Me.vlrTxContrFieldSpecified = value
                Me.RaisePropertyChanged("vlrTxContrSpecified")
            End Set
        End Property
        
        ''' <summary>
        ''' No relation among vlrFinanciado, vlrIof, vlrParcela and qtdParc is computed or checked.
        ''' For example, 10000 financed over 10 installments of 1200 is accepted exactly as set.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=29)>  _
        Public Property vlrFinanciado() As Double
            Get
                Return Me.vlrFinanciadoField
            End Get
            Set
                Me.vlrFinanciadoField = value
                Me.RaisePropertyChanged("vlrFinanciado")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property vlrFinanciadoSpecified() As Boolean
            Get
                Return Me.vlrFinanciadoFieldSpecified
            End Get
            Set
                Me.vlrFinanciadoFieldSpecified = value
                Me.RaisePropertyChanged("vlrFinanciadoSpecified")
            End Set
        End Property
        
        ''' <summary>
        ''' vlrIof needs vlrIofSpecified True to be written; otherwise the receiver sees no element
        ''' at all, not a 0 amount.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=30)>  _
        Public Property vlrIof() As Double
            Get
                Return Me.vlrIofField
            End Get
            Set
                Me.vlrIofField = value
                Me.RaisePropertyChanged("vlrIof")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property vlrIofSpecified() As Boolean
            Get
                Return Me.vlrIofFieldSpecified
            End Get
            Set
                Me.vlrIofFieldSpecified = value
                Me.RaisePropertyChanged("vlrIofSpecified")
            End Set
        End Property
        
        ''' <summary>
        ''' Double, so an amount such as 1234.56 is sent with a point as the decimal separator,
        ''' whatever the local culture.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=31)>  _
        Public Property vlrParcela() As Double
            Get
                Return Me.vlrParcelaField
            End Get
            Set
                Me.vlrParcelaField = value
                Me.RaisePropertyChanged("vlrParcela")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property vlrParcelaSpecified() As Boolean
            Get
                Return Me.vlrParcelaFieldSpecified
            End Get
            Set
                Me.vlrParcelaFieldSpecified = value
                Me.RaisePropertyChanged("vlrParcelaSpecified")
            End Set
        End Property
        
        ''' <summary>
        ''' Declared as a Long with no lower bound check, so a 0 or negative count is stored and
        ''' sent unchanged once qtdParcSpecified is True.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=32)>  _
        Public Property qtdParc() As Long
            Get
                Return Me.qtdParcField
            End Get
            Set
                Me.qtdParcField = value
                Me.RaisePropertyChanged("qtdParc")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property qtdParcSpecified() As Boolean
            Get
                Return Me.qtdParcFieldSpecified
            End Get
            Set
                Me.qtdParcFieldSpecified = value
                Me.RaisePropertyChanged("qtdParcSpecified")
            End Set
        End Property
        
        ''' <summary>
        ''' dthVcto1parc, dthVctoUltpc and dthLibCred are text, so their order is never checked; a
        ''' last due date earlier than the first one passes through.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=33)>  _
        Public Property dthVcto1parc() As String
            Get
                Return Me.dthVcto1parcField
            End Get
            Set
                Me.dthVcto1parcField = value
                Me.RaisePropertyChanged("dthVcto1parc")
            End Set
        End Property
        
        ''' <summary>
        ''' Left out of the XML only while Nothing, like the other date strings.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=34)>  _
        Public Property dthVctoUltpc() As String
            Get
                Return Me.dthVctoUltpcField
            End Get
            Set
                Me.dthVctoUltpcField = value
                Me.RaisePropertyChanged("dthVctoUltpc")
            End Set
        End Property
        
        ''' <summary>
        ''' Set independently of ufLibCred and codMunicLibCred; none of the three requires the
        ''' others.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=35)>  _
        Public Property dthLibCred() As String
            Get
                Return Me.dthLibCredField
            End Get
            Set
                Me.dthLibCredField = value
                Me.RaisePropertyChanged("dthLibCred")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=36)>  _
        Public Property ufLibCred() As String
            Get
                Return Me.ufLibCredField
            End Get
            Set
                Me.ufLibCredField = value
                Me.RaisePropertyChanged("ufLibCred")
            End Set
        End Property
        
        ''' <summary>
        ''' With codMunicLibCredSpecified False, no element is sent; with it True and the value 0,
        ''' the element is sent containing 0.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=37)>  _
        Public Property codMunicLibCred() As Long
            Get
                Return Me.codMunicLibCredField
            End Get
            Set
                Me.codMunicLibCredField = value
                Me.RaisePropertyChanged("codMunicLibCred")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property codMunicLibCredSpecified() As Boolean
            Get
                Return Me.codMunicLibCredFieldSpecified
            End Get
            Set
                Me.codMunicLibCredFieldSpecified = value
                Me.RaisePropertyChanged("codMunicLibCredSpecified")
            End Set
        End Property
        
        ''' <summary>
        ''' indices is free text with no presence flag.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=38)>  _
        Public Property indices() As String
            Get
                Return Me.indicesField
            End Get
            Set
                Me.indicesField = value
                Me.RaisePropertyChanged("indices")
            End Set
        End Property
        
        ''' <summary>
        ''' nroGrpCons is text while nroCotaCons is a Long with a flag, so only nroCotaCons loses
        ''' leading zeros and needs its flag set to be sent.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=39)>  _
        Public Property nroGrpCons() As String
            Get
                Return Me.nroGrpConsField
            End Get
            Set
                Me.nroGrpConsField = value
                Me.RaisePropertyChanged("nroGrpCons")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=40)>  _
        Public Property nroCotaCons() As Long
            Get
                Return Me.nroCotaConsField
            End Get
            Set
                Me.nroCotaConsField = value
                Me.RaisePropertyChanged("nroCotaCons")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property nroCotaConsSpecified() As Boolean
            Get
                Return Me.nroCotaConsFieldSpecified
            End Get
            Set
                Me.nroCotaConsFieldSpecified = value
                Me.RaisePropertyChanged("nroCotaConsSpecified")
            End Set
        End Property
        
        ''' <summary>
        ''' Text identifier for nroAdtvContr; it has no link to nroContr in this code.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=41)>  _
        Public Property nroAdtvContr() As String
            Get
                Return Me.nroAdtvContrField
            End Get
            Set
                Me.nroAdtvContrField = value
                Me.RaisePropertyChanged("nroAdtvContr")
            End Set
        End Property
        
        ''' <summary>
        ''' dthAditivo is a string like the other dates, so an empty or unusual format is not
        ''' rejected here.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=42)>  _
        Public Property dthAditivo() As String
            Get
                Return Me.dthAditivoField
            End Get
            Set
                Me.dthAditivoField = value
                Me.RaisePropertyChanged("dthAditivo")
            End Set
        End Property
        
        ''' <summary>
        ''' dthInc is separate from dthTransInc; both are plain text, and neither is set
        ''' automatically.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=43)>  _
        Public Property dthInc() As String
            Get
                Return Me.dthIncField
            End Get
            Set
                Me.dthIncField = value
                Me.RaisePropertyChanged("dthInc")
            End Set
        End Property
        
        ''' <summary>
        ''' Text code at Order 44; it is left out only while Nothing.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=44)>  _
        Public Property codClienteInc() As String
            Get
                Return Me.codClienteIncField
            End Get
            Set
                Me.codClienteIncField = value
                Me.RaisePropertyChanged("codClienteInc")
            End Set
        End Property
        
        ''' <summary>
        ''' codOperadorInc needs codOperadorIncSpecified True to reach the XML.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=45)>  _
        Public Property codOperadorInc() As Long
            Get
                Return Me.codOperadorIncField
            End Get
            Set
                Me.codOperadorIncField = value
                Me.RaisePropertyChanged("codOperadorInc")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property codOperadorIncSpecified() As Boolean
            Get
                Return Me.codOperadorIncFieldSpecified
            End Get
            Set
                Me.codOperadorIncFieldSpecified = value
                Me.RaisePropertyChanged("codOperadorIncSpecified")
            End Set
        End Property
        
        ''' <summary>
        ''' Text timestamp at Order 46, passed through in whatever format it holds.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=46)>  _
        Public Property dthTransInc() As String
            Get
                Return Me.dthTransIncField
            End Get
            Set
                Me.dthTransIncField = value
                Me.RaisePropertyChanged("dthTransInc")
            End Set
        End Property
        
        ''' <summary>
        ''' codClienteAtu mirrors codClienteInc for the Atu group and is also plain text.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=47)>  _
        Public Property codClienteAtu() As String
            Get
                Return Me.codClienteAtuField
            End Get
            Set
                Me.codClienteAtuField = value
                Me.RaisePropertyChanged("codClienteAtu")
            End Set
        End Property
        
        ''' <summary>
        ''' codOperadorAtu follows the same Long-plus-flag rule as codOperadorInc.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=48)>  _
        Public Property codOperadorAtu() As Long
            Get
                Return Me.codOperadorAtuField
            End Get
            Set
                Me.codOperadorAtuField = value
                Me.RaisePropertyChanged("codOperadorAtu")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property codOperadorAtuSpecified() As Boolean
            Get
                Return Me.codOperadorAtuFieldSpecified
            End Get
            Set
                Me.codOperadorAtuFieldSpecified = value
                Me.RaisePropertyChanged("codOperadorAtuSpecified")
            End Set
        End Property
        
        ''' <summary>
        ''' The last string element before status; it carries whatever timestamp format the sender
        ''' used.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=49)>  _
        Public Property dthTransAtu() As String
            Get
                Return Me.dthTransAtuField
            End Get
            Set
                Me.dthTransAtuField = value
                Me.RaisePropertyChanged("dthTransAtu")
            End Set
        End Property
        
        ''' <summary>
        ''' At Order 50, status is the final element of the contract. Assigning a value does not set
        ''' statusSpecified.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=50)>  _
        Public Property status() As statusContratoEnum
            Get
                Return Me.statusField
            End Get
            Set
                Me.statusField = value
                Me.RaisePropertyChanged("status")
            End Set
        End Property
        
        ''' <summary>
        ''' Must be set True alongside status for the element to be written.
        ''' </summary>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property statusSpecified() As Boolean
            Get
                Return Me.statusFieldSpecified
            End Get
            Set
                Me.statusFieldSpecified = value
                Me.RaisePropertyChanged("statusSpecified")
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' Address record used twice inside contratoED, with elements at Order 0 to 6. Unlike
    ''' contratoED, it derives directly from Object and implements INotifyPropertyChanged itself,
    ''' declaring its own event and RaisePropertyChanged. Serializable lets binary formatters copy
    ''' every private field, presence flags included. DebuggerStepThrough makes the debugger step
    ''' over these accessors.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.4246"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(Namespace:="http://remote.sng.det.procergs.com/")>  _
    Public Class enderecoED
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' Strings in this type have no flags: Nothing omits the element.
        ''' </summary>
        Private bairroField As String
        
        ''' <summary>
        ''' Stored as a Long, so a cep whose text starts with 0 loses that digit: 01234567 is read
        ''' as 1234567 and written back as 1234567.
        ''' </summary>
        Private cepField As Long
        
        Private cepFieldSpecified As Boolean
        
        Private complementoField As String
        
        Private logradouroField As String
        
        Private municipioField As String
        
        ''' <summary>
        ''' Integer, so only whole numbers fit. XML text such as 12A for numero makes
        ''' deserialization of the whole enclosing document fail.
        ''' </summary>
        Private numeroField As Integer
        
        Private numeroFieldSpecified As Boolean
        
        Private ufField As String
        
        ''' <summary>
        ''' First element of the address; each enderecoED in a contract writes its members in this
        ''' same sequence.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=0)>  _
        Public Property bairro() As String
            Get
                Return Me.bairroField
            End Get
            Set
                Me.bairroField = value
                Me.RaisePropertyChanged("bairro")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=1)>  _
        Public Property cep() As Long
            Get
                Return Me.cepField
            End Get
            Set
                Me.cepField = value
                Me.RaisePropertyChanged("cep")
            End Set
        End Property
        
        ''' <summary>
        ''' Presence flag for cep, read by XmlSerializer through the cep-plus-Specified name
        ''' pattern; left False, the cep element is not written.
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
        
        ''' <summary>
        ''' complemento is optional text, left out while Nothing.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=2)>  _
        Public Property complemento() As String
            Get
                Return Me.complementoField
            End Get
            Set
                Me.complementoField = value
                Me.RaisePropertyChanged("complemento")
            End Set
        End Property
        
        ''' <summary>
        ''' logradouro and numero are separate elements, and nothing combines or checks them
        ''' together.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=3)>  _
        Public Property logradouro() As String
            Get
                Return Me.logradouroField
            End Get
            Set
                Me.logradouroField = value
                Me.RaisePropertyChanged("logradouro")
            End Set
        End Property
        
        ''' <summary>
        ''' municipio is free text; nothing matches it against codMunicLibCred in the contract.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=4)>  _
        Public Property municipio() As String
            Get
                Return Me.municipioField
            End Get
            Set
                Me.municipioField = value
                Me.RaisePropertyChanged("municipio")
            End Set
        End Property
        
        ''' <summary>
        ''' numero must be set together with numeroSpecified; assigning numero alone leaves it out
        ''' of the XML.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=5)>  _
        Public Property numero() As Integer
            Get
                Return Me.numeroField
            End Get
            Set
                Me.numeroField = value
                Me.RaisePropertyChanged("numero")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property numeroSpecified() As Boolean
            Get
                Return Me.numeroFieldSpecified
            End Get
            Set
                Me.numeroFieldSpecified = value
                Me.RaisePropertyChanged("numeroSpecified")
            End Set
        End Property
        
        ''' <summary>
        ''' uf is text with no check on length or content.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=6)>  _
        Public Property uf() As String
            Get
                Return Me.ufField
            End Get
            Set
                Me.ufField = value
                Me.RaisePropertyChanged("uf")
            End Set
        End Property
        
        ''' <summary>
        ''' Handlers receive this enderecoED as the sender, not the contratoED that holds it, so a
        ''' handler watching a shared instance cannot tell which address property it sits in.
        ''' </summary>
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        ''' <summary>
        ''' Protected so that a derived type can notify too. It does not compare old and new values,
        ''' so assigning the same value again still notifies.
        ''' </summary>
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            ' In Visual Basic, RaiseEvent does nothing when no handler is attached, so objects
            ' that the serializer creates without subscribers are not affected.
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    
End Namespace
