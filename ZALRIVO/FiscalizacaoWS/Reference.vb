Option Strict Off
Option Explicit On

Imports System.ComponentModel
Imports System.Xml.Serialization

Namespace FiscalizacaoWS
    
    ''' <summary>
    ''' One credentialed professional's record as exchanged with the service. The XmlType namespace
    ''' must match the service schema. Child elements are written unqualified, so only this type's
    ''' element carries that namespace. Element names come from the property names, not from the
    ''' private fields.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.4260"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://fiscalizacao.caf.teltalix.com/")>  _
    Public Class credenciadoProfissionalED
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' A value-type field that the schema lets be absent is paired with a ...Specified flag.
        ''' Reference-type fields need no flag, because Nothing already leaves their element out.
        ''' </summary>
        Private anoRegiaoField As Integer
        
        ''' <summary>
        ''' Defaults to False, so a new instance sends none of the optional numeric elements until
        ''' each flag is switched on. For example, setting anoRegiao to 5 while this flag stays
        ''' False writes no anoRegiao element at all.
        ''' </summary>
        Private anoRegiaoFieldSpecified As Boolean
        
        ''' <summary>
        ''' The cafPenalidades getter hands out this array itself. Writing into an item slot through
        ''' the property changes this instance without any PropertyChanged notification; only
        ''' assigning a whole new array raises one.
        ''' </summary>
        Private cafPenalidadesField() As profissionalED
        
        ''' <summary>
        ''' Order 2 places the whole nested session block after the last cafPenalidades item and
        ''' before descRegional in the output.
        ''' </summary>
        Private dadosSessaoField As sessionED
        
        Private descRegionalField As String
        
        ''' <summary>
        ''' Only the reference is held here. How the nested object's own children are written is
        ''' decided by the individuoED type, not by this class.
        ''' </summary>
        Private individuoEDField As individuoED
        
        Private k205Categ2rField As String
        
        Private k205Categ4rField As String
        
        Private k205CepField As Integer
        
        Private k205CepFieldSpecified As Boolean
        
        Private k205CodIndivField As Integer
        
        Private k205CodIndivFieldSpecified As Boolean
        
        Private k205CodLogrField As Integer
        
        Private k205CodLogrFieldSpecified As Boolean
        
        Private k205CodMunicField As Integer
        
        Private k205CodMunicFieldSpecified As Boolean
        
        Private k205ComplField As String
        
        Private k205DddField As String
        
        Private k205DocIdentField As String
        
        ''' <summary>
        ''' Kept as a plain Integer rather than a date type, so XmlSerializer neither checks nor
        ''' converts it. Whatever number is assigned is written as it stands, and its layout is left
        ''' to the caller and the service.
        ''' </summary>
        Private k205DtValCnhField As Integer
        
        Private k205DtValCnhFieldSpecified As Boolean
        
        Private k205NomeField As String
        
        Private k205NroField As String
        
        ''' <summary>
        ''' Long covers the xs:long range, so values above Integer's limit of 2147483647 fit.
        ''' Received text outside the Long range, or containing non-digits, makes deserialization
        ''' throw.
        ''' </summary>
        Private k205NroCpfField As Long
        
        Private k205NroCpfFieldSpecified As Boolean
        
        Private k205NroFoneField As String
        
        Private k205RegionalField As Short
        
        Private k205RegionalFieldSpecified As Boolean
        
        Private k205RegistroField As Long
        
        Private k205RegistroFieldSpecified As Boolean
        
        Private k205UfDocIdentField As String
        
        Private municipioEDField As municipioED
        
        Private nroIntRegiaoField As Integer
        
        Private nroIntRegiaoFieldSpecified As Boolean
        
        ''' <summary>
        ''' Because 0 is a valid SByte, only statusSpecified tells a received status of 0 apart from
        ''' no status at all.
        ''' </summary>
        Private statusField As SByte
        
        Private statusFieldSpecified As Boolean
        
        Private tipoProfissionalEDField As tipoProfissionalED
        
        ''' <summary>
        ''' Also a Short, so a received value above 32767 fails the same way as it does for
        ''' k205Regional.
        ''' </summary>
        Private tpCredenField As Short
        
        ''' <summary>
        ''' This is one of twelve ...Specified flags in this class. Each must be set on its own; no
        ''' single switch sends all the optional numbers at once.
        ''' </summary>
        Private tpCredenFieldSpecified As Boolean
        
        ''' <summary>
        ''' Order fixes the element sequence inside this type. Once any member of a type sets Order,
        ''' XmlSerializer requires every serialized member to set it, so an added property needs one
        ''' too. Renumbering changes the order of the XML written.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=0)>  _
        Public Property anoRegiao() As Integer
            Get
                ' Getters only return the field and substitute no default. An unset anoRegiao
                ' therefore reads as 0 whether or not anoRegiaoSpecified is True.
                Return Me.anoRegiaoField
            End Get
            Set
                Me.anoRegiaoField = value
                ' Raised after the field is written and regardless of anoRegiaoSpecified, so a
                ' handler cannot infer from this event that the value will actually be sent.
                Me.RaisePropertyChanged("anoRegiao")
            End Set
        End Property
        
        ''' <summary>
        ''' XmlSerializer reads this flag to decide whether anoRegiao is written at all. While it is
        ''' False the element is left out, even when anoRegiao holds a non-zero value. On reading,
        ''' the flag becomes True only if the element was present, which is how a received 0 differs
        ''' from a missing one.
        ''' </summary>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property anoRegiaoSpecified() As Boolean
            Get
                Return Me.anoRegiaoFieldSpecified
            End Get
            Set
                Me.anoRegiaoFieldSpecified = value
                ' Setting the flag raises its own notification under the ...Specified name,
                ' separate from the one for the value. Code that sets both the value and the flag
                ' gets two events.
                Me.RaisePropertyChanged("anoRegiaoSpecified")
            End Set
        End Property
        
        ''' <summary>
        ''' Each array item becomes its own cafPenalidades element, with no wrapping element around
        ''' the list. Because of IsNullable, a Nothing item is written as an empty element marked
        ''' xsi:nil, so the item count is kept. A Nothing array writes no element.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute("cafPenalidades", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, IsNullable:=true, Order:=1)>  _
        Public Property cafPenalidades() As profissionalED()
            Get
                Return Me.cafPenalidadesField
            End Get
            Set
                ' Assigning Nothing writes no cafPenalidades elements, and an array of length 0
                ' also writes none. Both assignments notify listeners in the same way.
                Me.cafPenalidadesField = value
                Me.RaisePropertyChanged("cafPenalidades")
            End Set
        End Property
        
        ''' <summary>
        ''' When dadosSessao is Nothing the element is omitted. Otherwise the nested session object
        ''' is written under its own rules.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=2)>  _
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
        ''' A Nothing string leaves the element out, while an empty string writes an empty element.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=3)>  _
        Public Property descRegional() As String
            Get
                Return Me.descRegionalField
            End Get
            Set
                Me.descRegionalField = value
                Me.RaisePropertyChanged("descRegional")
            End Set
        End Property
        
        ''' <summary>
        ''' Order 4 makes this the fifth child element, between descRegional and k205Categ2r.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=4)>  _
        Public Property individuoED() As individuoED
            Get
                Return Me.individuoEDField
            End Get
            Set
                Me.individuoEDField = value
                Me.RaisePropertyChanged("individuoED")
            End Set
        End Property
        
        ''' <summary>
        ''' Strings pass through unchanged. XmlSerializer escapes characters such as &amp; and &lt;
        ''' on writing and restores them on reading, so callers need no manual escaping.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=5)>  _
        Public Property k205Categ2r() As String
            Get
                Return Me.k205Categ2rField
            End Get
            Set
                Me.k205Categ2rField = value
                Me.RaisePropertyChanged("k205Categ2r")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=6)>  _
        Public Property k205Categ4r() As String
            Get
                Return Me.k205Categ4rField
            End Get
            Set
                Me.k205Categ4rField = value
                Me.RaisePropertyChanged("k205Categ4r")
            End Set
        End Property
        
        ''' <summary>
        ''' Held as a number, so leading zeros in the source value are not carried through.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=7)>  _
        Public Property k205Cep() As Integer
            Get
                Return Me.k205CepField
            End Get
            Set
                ' Any Integer, including a negative one, is accepted. No range check happens in
                ' this setter or in the serializer when writing.
                Me.k205CepField = value
                Me.RaisePropertyChanged("k205Cep")
            End Set
        End Property
        
        ''' <summary>
        ''' Assigning k205Cep alone does not send it; this flag must also be set to True. The same
        ''' holds for every ...Specified pair in both classes.
        ''' </summary>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property k205CepSpecified() As Boolean
            Get
                Return Me.k205CepFieldSpecified
            End Get
            Set
                Me.k205CepFieldSpecified = value
                Me.RaisePropertyChanged("k205CepSpecified")
            End Set
        End Property
        
        ''' <summary>
        ''' The value and its flag are independent. Clearing k205CodIndivSpecified keeps the stored
        ''' number, so setting the flag to True again later sends the old value.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=8)>  _
        Public Property k205CodIndiv() As Integer
            Get
                Return Me.k205CodIndivField
            End Get
            Set
                Me.k205CodIndivField = value
                Me.RaisePropertyChanged("k205CodIndiv")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property k205CodIndivSpecified() As Boolean
            Get
                Return Me.k205CodIndivFieldSpecified
            End Get
            Set
                ' XmlSerializer calls this setter with True when it reads a k205CodIndiv element,
                ' so deserialization raises notifications for both k205CodIndivSpecified and
                ' k205CodIndiv.
                Me.k205CodIndivFieldSpecified = value
                Me.RaisePropertyChanged("k205CodIndivSpecified")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=9)>  _
        Public Property k205CodLogr() As Integer
            Get
                Return Me.k205CodLogrField
            End Get
            Set
                Me.k205CodLogrField = value
                Me.RaisePropertyChanged("k205CodLogr")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property k205CodLogrSpecified() As Boolean
            Get
                Return Me.k205CodLogrFieldSpecified
            End Get
            Set
                Me.k205CodLogrFieldSpecified = value
                Me.RaisePropertyChanged("k205CodLogrSpecified")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=10)>  _
        Public Property k205CodMunic() As Integer
            Get
                Return Me.k205CodMunicField
            End Get
            Set
                Me.k205CodMunicField = value
                Me.RaisePropertyChanged("k205CodMunic")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property k205CodMunicSpecified() As Boolean
            Get
                Return Me.k205CodMunicFieldSpecified
            End Get
            Set
                Me.k205CodMunicFieldSpecified = value
                Me.RaisePropertyChanged("k205CodMunicSpecified")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=11)>  _
        Public Property k205Compl() As String
            Get
                Return Me.k205ComplField
            End Get
            Set
                Me.k205ComplField = value
                Me.RaisePropertyChanged("k205Compl")
            End Set
        End Property
        
        ''' <summary>
        ''' Held as a String, so leading zeros survive here, unlike the numeric k205Cep.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=12)>  _
        Public Property k205Ddd() As String
            Get
                Return Me.k205DddField
            End Get
            Set
                Me.k205DddField = value
                Me.RaisePropertyChanged("k205Ddd")
            End Set
        End Property
        
        ''' <summary>
        ''' Related by name to k205UfDocIdent (Order 21), but the two are set independently. Nothing
        ''' here requires one when the other is present.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=13)>  _
        Public Property k205DocIdent() As String
            Get
                Return Me.k205DocIdentField
            End Get
            Set
                Me.k205DocIdentField = value
                Me.RaisePropertyChanged("k205DocIdent")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=14)>  _
        Public Property k205DtValCnh() As Integer
            Get
                Return Me.k205DtValCnhField
            End Get
            Set
                Me.k205DtValCnhField = value
                Me.RaisePropertyChanged("k205DtValCnh")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property k205DtValCnhSpecified() As Boolean
            Get
                Return Me.k205DtValCnhFieldSpecified
            End Get
            Set
                Me.k205DtValCnhFieldSpecified = value
                Me.RaisePropertyChanged("k205DtValCnhSpecified")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=15)>  _
        Public Property k205Nome() As String
            Get
                Return Me.k205NomeField
            End Get
            Set
                Me.k205NomeField = value
                Me.RaisePropertyChanged("k205Nome")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=16)>  _
        Public Property k205Nro() As String
            Get
                Return Me.k205NroField
            End Get
            Set
                Me.k205NroField = value
                Me.RaisePropertyChanged("k205Nro")
            End Set
        End Property
        
        ''' <summary>
        ''' Numeric like k205Cep, so leading zeros are not carried.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=17)>  _
        Public Property k205NroCpf() As Long
            Get
                Return Me.k205NroCpfField
            End Get
            Set
                Me.k205NroCpfField = value
                Me.RaisePropertyChanged("k205NroCpf")
            End Set
        End Property
        
        ''' <summary>
        ''' Without this flag set to True, a k205NroCpf of 0 and one never assigned look the same on
        ''' the wire: neither sends an element.
        ''' </summary>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property k205NroCpfSpecified() As Boolean
            Get
                Return Me.k205NroCpfFieldSpecified
            End Get
            Set
                Me.k205NroCpfFieldSpecified = value
                Me.RaisePropertyChanged("k205NroCpfSpecified")
            End Set
        End Property
        
        ''' <summary>
        ''' Kept separate from k205Ddd. Neither value is combined with the other or checked here.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=18)>  _
        Public Property k205NroFone() As String
            Get
                Return Me.k205NroFoneField
            End Get
            Set
                Me.k205NroFoneField = value
                Me.RaisePropertyChanged("k205NroFone")
            End Set
        End Property
        
        ''' <summary>
        ''' Short limits this to -32768 through 32767. A larger number in received XML makes
        ''' deserialization throw.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=19)>  _
        Public Property k205Regional() As Short
            Get
                Return Me.k205RegionalField
            End Get
            Set
                Me.k205RegionalField = value
                Me.RaisePropertyChanged("k205Regional")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property k205RegionalSpecified() As Boolean
            Get
                Return Me.k205RegionalFieldSpecified
            End Get
            Set
                Me.k205RegionalFieldSpecified = value
                Me.RaisePropertyChanged("k205RegionalSpecified")
            End Set
        End Property
        
        ''' <summary>
        ''' With k205NroCpf, this is one of the two Long elements in the class, so it carries values
        ''' beyond the Integer range.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=20)>  _
        Public Property k205Registro() As Long
            Get
                Return Me.k205RegistroField
            End Get
            Set
                Me.k205RegistroField = value
                Me.RaisePropertyChanged("k205Registro")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property k205RegistroSpecified() As Boolean
            Get
                Return Me.k205RegistroFieldSpecified
            End Get
            Set
                Me.k205RegistroFieldSpecified = value
                Me.RaisePropertyChanged("k205RegistroSpecified")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=21)>  _
        Public Property k205UfDocIdent() As String
            Get
                Return Me.k205UfDocIdentField
            End Get
            Set
                Me.k205UfDocIdentField = value
                Me.RaisePropertyChanged("k205UfDocIdent")
            End Set
        End Property
        
        ''' <summary>
        ''' Sent independently of k205CodMunic. Nothing in this class keeps the nested object and
        ''' the numeric code in agreement.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=22)>  _
        Public Property municipioED() As municipioED
            Get
                Return Me.municipioEDField
            End Get
            Set
                Me.municipioEDField = value
                Me.RaisePropertyChanged("municipioED")
            End Set
        End Property
        
        ''' <summary>
        ''' Written after municipioED because of Order 23. The element sequence follows these
        ''' numbers, not the alphabetical layout of the fields, so anoRegiao still comes first at
        ''' Order 0.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=23)>  _
        Public Property nroIntRegiao() As Integer
            Get
                Return Me.nroIntRegiaoField
            End Get
            Set
                Me.nroIntRegiaoField = value
                Me.RaisePropertyChanged("nroIntRegiao")
            End Set
        End Property
        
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
        
        ''' <summary>
        ''' SByte maps to xs:byte, so the range is -128 through 127. Out-of-range XML makes
        ''' deserialization throw.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=24)>  _
        Public Property status() As SByte
            Get
                Return Me.statusField
            End Get
            Set
                Me.statusField = value
                Me.RaisePropertyChanged("status")
            End Set
        End Property
        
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
        
        ''' <summary>
        ''' Omitted when Nothing. At Order 25 it is the last nested object in the sequence, just
        ''' before tpCreden.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=25)>  _
        Public Property tipoProfissionalED() As tipoProfissionalED
            Get
                Return Me.tipoProfissionalEDField
            End Get
            Set
                Me.tipoProfissionalEDField = value
                Me.RaisePropertyChanged("tipoProfissionalED")
            End Set
        End Property
        
        ''' <summary>
        ''' Order 26 makes this the 27th and final element. A property appended after it needs Order
        ''' 27 to be written last, and it cannot leave Order unset.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=26)>  _
        Public Property tpCreden() As Short
            Get
                Return Me.tpCredenField
            End Get
            Set
                Me.tpCredenField = value
                Me.RaisePropertyChanged("tpCreden")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property tpCredenSpecified() As Boolean
            Get
                Return Me.tpCredenFieldSpecified
            End Get
            Set
                Me.tpCredenFieldSpecified = value
                Me.RaisePropertyChanged("tpCredenSpecified")
            End Set
        End Property
        
        ''' <summary>
        ''' In VB, RaiseEvent does nothing when no handler is attached, so the setters work without
        ''' subscribers. Because the class is marked Serializable, binary serialization of an
        ''' instance also takes in the handlers attached to this event.
        ''' </summary>
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        ''' <summary>
        ''' Protected, so derived classes can raise notifications for their own members. Every
        ''' setter calls this after assigning the field, so a handler that reads the property sees
        ''' the new value. It fires on every assignment, even when the value is unchanged. It also
        ''' fires while XmlSerializer fills in a deserialized object.
        ''' </summary>
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            ' The event args carry only the property name, not the old or new value. A handler has
            ' to read the property back from the sender to learn what changed.
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    
    ''' <summary>
    ''' Session and organisation data for the signed-in user, carried inside
    ''' credenciadoProfissionalED.dadosSessao. Element names are the SES_/SOE_ property names, not
    ''' the lower-case field names. The same Order, Specified and notification rules apply as in
    ''' credenciadoProfissionalED.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.4260"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://fiscalizacao.caf.teltalix.com/")>  _
    Public Class sessionED
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        Private sES_MensagemField As String
        
        Private sES_Nro_IPField As String
        
        ''' <summary>
        ''' As with cafPenalidades, the getter returns this array itself. Replacing an item inside
        ''' it raises no notification.
        ''' </summary>
        Private sOE_AcoesField() As Object
        
        ''' <summary>
        ''' Like the other value fields that have no Specified companion (SOE_Matricula,
        ''' SOE_TipoAutenticacao, SOE_VerificaAutorizacao), this one is always serialized. When it
        ''' was never set, its default 0 or False is sent.
        ''' </summary>
        Private sOE_CodOrganizacaoField As Integer
        
        Private sOE_CodRetornoField As Integer
        
        Private sOE_CodRetornoFieldSpecified As Boolean
        
        Private sOE_EmailLogonField As String
        
        ''' <summary>
        ''' This is one of three RHE integers (SOE_FuncRHE, SOE_IndRHE, SOE_VincRHE). Each has its
        ''' own Specified flag, so any subset of them can be sent.
        ''' </summary>
        Private sOE_FuncRHEField As Integer
        
        Private sOE_FuncRHEFieldSpecified As Boolean
        
        Private sOE_IdeDocLogonField As String
        
        Private sOE_IndRHEField As Integer
        
        Private sOE_IndRHEFieldSpecified As Boolean
        
        Private sOE_ListaField() As Object
        
        ''' <summary>
        ''' The only Long in sessionED. Unlike the Specified-guarded numbers, it has no way to be
        ''' left out of the output.
        ''' </summary>
        Private sOE_MatriculaField As Long
        
        Private sOE_MsgPrazoOpeField As String
        
        Private sOE_Nome_UsuarioField As String
        
        Private sOE_NrDiasPrazoOpeField As Integer
        
        Private sOE_NrDiasPrazoOpeFieldSpecified As Boolean
        
        Private sOE_OrgSCAField As String
        
        ''' <summary>
        ''' Holds Date.MinValue until assigned. It is written only when SOE_PrazoSisSpecified is
        ''' True.
        ''' </summary>
        Private sOE_PrazoSisField As Date
        
        Private sOE_PrazoSisFieldSpecified As Boolean
        
        Private sOE_SetorField As String
        
        Private sOE_SiglaOrganizacaoField As String
        
        Private sOE_SistemaField As String
        
        Private sOE_TicketField As String
        
        Private sOE_TicketUnisysField As String
        
        Private sOE_TipoAutenticacaoField As Integer
        
        Private sOE_TipoDocLogonField As String
        
        Private sOE_UfDocLogonField As String
        
        Private sOE_UsuarioField As Integer
        
        Private sOE_UsuarioFieldSpecified As Boolean
        
        Private sOE_VerificaAutorizacaoField As Boolean
        
        Private sOE_VincRHEField As Integer
        
        Private sOE_VincRHEFieldSpecified As Boolean
        
        ''' <summary>
        ''' Order restarts at 0 inside sessionED. These numbers rank elements only within this type,
        ''' independent of the sequence in credenciadoProfissionalED.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=0)>  _
        Public Property SES_Mensagem() As String
            Get
                Return Me.sES_MensagemField
            End Get
            Set
                Me.sES_MensagemField = value
                ' The name passed must be the property name SES_Mensagem, not the field's
                ' differently cased name. A mismatched string leaves bound listeners showing stale
                ' values.
                Me.RaisePropertyChanged("SES_Mensagem")
            End Set
        End Property
        
        ''' <summary>
        ''' Kept as free text. No format check is applied when it is set or when it is serialized.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=1)>  _
        Public Property SES_Nro_IP() As String
            Get
                Return Me.sES_Nro_IPField
            End Get
            Set
                Me.sES_Nro_IPField = value
                Me.RaisePropertyChanged("SES_Nro_IP")
            End Set
        End Property
        
        ''' <summary>
        ''' Items are typed as Object, so each one is written with an xsi:type naming its runtime
        ''' type. Only types XmlSerializer already knows can go in here. An item read back without
        ''' xsi:type arrives as an XmlNode array, not as a typed value. IsNullable writes Nothing
        ''' items as xsi:nil elements. As with cafPenalidades, there is no wrapping element.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute("SOE_Acoes", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, IsNullable:=true, Order:=2)>  _
        Public Property SOE_Acoes() As Object()
            Get
                Return Me.sOE_AcoesField
            End Get
            Set
                ' Items may have mixed runtime types. Each is tagged with its own xsi:type, so,
                ' for example, a String and an Integer can sit side by side in one array.
                Me.sOE_AcoesField = value
                Me.RaisePropertyChanged("SOE_Acoes")
            End Set
        End Property
        
        ''' <summary>
        ''' No Specified companion, so this element is always sent, as 0 when never assigned.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=3)>  _
        Public Property SOE_CodOrganizacao() As Integer
            Get
                Return Me.sOE_CodOrganizacaoField
            End Get
            Set
                Me.sOE_CodOrganizacaoField = value
                Me.RaisePropertyChanged("SOE_CodOrganizacao")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=4)>  _
        Public Property SOE_CodRetorno() As Integer
            Get
                Return Me.sOE_CodRetornoField
            End Get
            Set
                Me.sOE_CodRetornoField = value
                Me.RaisePropertyChanged("SOE_CodRetorno")
            End Set
        End Property
        
        ''' <summary>
        ''' Tells a received SOE_CodRetorno of 0 apart from an absent one. Read this flag before
        ''' acting on the code.
        ''' </summary>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property SOE_CodRetornoSpecified() As Boolean
            Get
                Return Me.sOE_CodRetornoFieldSpecified
            End Get
            Set
                Me.sOE_CodRetornoFieldSpecified = value
                Me.RaisePropertyChanged("SOE_CodRetornoSpecified")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=5)>  _
        Public Property SOE_EmailLogon() As String
            Get
                Return Me.sOE_EmailLogonField
            End Get
            Set
                Me.sOE_EmailLogonField = value
                Me.RaisePropertyChanged("SOE_EmailLogon")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=6)>  _
        Public Property SOE_FuncRHE() As Integer
            Get
                Return Me.sOE_FuncRHEField
            End Get
            Set
                Me.sOE_FuncRHEField = value
                Me.RaisePropertyChanged("SOE_FuncRHE")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property SOE_FuncRHESpecified() As Boolean
            Get
                Return Me.sOE_FuncRHEFieldSpecified
            End Get
            Set
                Me.sOE_FuncRHEFieldSpecified = value
                Me.RaisePropertyChanged("SOE_FuncRHESpecified")
            End Set
        End Property
        
        ''' <summary>
        ''' Shares the DocLogon suffix with SOE_TipoDocLogon and SOE_UfDocLogon, yet the three are
        ''' not adjacent in the XML: this one is Order 7, and those are 22 and 23.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=7)>  _
        Public Property SOE_IdeDocLogon() As String
            Get
                Return Me.sOE_IdeDocLogonField
            End Get
            Set
                Me.sOE_IdeDocLogonField = value
                Me.RaisePropertyChanged("SOE_IdeDocLogon")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=8)>  _
        Public Property SOE_IndRHE() As Integer
            Get
                Return Me.sOE_IndRHEField
            End Get
            Set
                Me.sOE_IndRHEField = value
                Me.RaisePropertyChanged("SOE_IndRHE")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property SOE_IndRHESpecified() As Boolean
            Get
                Return Me.sOE_IndRHEFieldSpecified
            End Get
            Set
                Me.sOE_IndRHEFieldSpecified = value
                Me.RaisePropertyChanged("SOE_IndRHESpecified")
            End Set
        End Property
        
        ''' <summary>
        ''' Same rules as SOE_Acoes: repeated unwrapped elements, xsi:type on each item, and XmlNode
        ''' arrays for untyped items on reading.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute("SOE_Lista", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, IsNullable:=true, Order:=9)>  _
        Public Property SOE_Lista() As Object()
            Get
                Return Me.sOE_ListaField
            End Get
            Set
                Me.sOE_ListaField = value
                Me.RaisePropertyChanged("SOE_Lista")
            End Set
        End Property
        
        ''' <summary>
        ''' Always written, as 0 when never assigned.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=10)>  _
        Public Property SOE_Matricula() As Long
            Get
                Return Me.sOE_MatriculaField
            End Get
            Set
                Me.sOE_MatriculaField = value
                Me.RaisePropertyChanged("SOE_Matricula")
            End Set
        End Property
        
        ''' <summary>
        ''' Has no link to SOE_NrDiasPrazoOpe. Setting one never changes the other.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=11)>  _
        Public Property SOE_MsgPrazoOpe() As String
            Get
                Return Me.sOE_MsgPrazoOpeField
            End Get
            Set
                Me.sOE_MsgPrazoOpeField = value
                Me.RaisePropertyChanged("SOE_MsgPrazoOpe")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=12)>  _
        Public Property SOE_Nome_Usuario() As String
            Get
                Return Me.sOE_Nome_UsuarioField
            End Get
            Set
                Me.sOE_Nome_UsuarioField = value
                Me.RaisePropertyChanged("SOE_Nome_Usuario")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=13)>  _
        Public Property SOE_NrDiasPrazoOpe() As Integer
            Get
                Return Me.sOE_NrDiasPrazoOpeField
            End Get
            Set
                Me.sOE_NrDiasPrazoOpeField = value
                Me.RaisePropertyChanged("SOE_NrDiasPrazoOpe")
            End Set
        End Property
        
        ''' <summary>
        ''' While this is False, SOE_NrDiasPrazoOpe is neither sent nor known to have been received.
        ''' </summary>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property SOE_NrDiasPrazoOpeSpecified() As Boolean
            Get
                Return Me.sOE_NrDiasPrazoOpeFieldSpecified
            End Get
            Set
                Me.sOE_NrDiasPrazoOpeFieldSpecified = value
                Me.RaisePropertyChanged("SOE_NrDiasPrazoOpeSpecified")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=14)>  _
        Public Property SOE_OrgSCA() As String
            Get
                Return Me.sOE_OrgSCAField
            End Get
            Set
                Me.sOE_OrgSCAField = value
                Me.RaisePropertyChanged("SOE_OrgSCA")
            End Set
        End Property
        
        ''' <summary>
        ''' XmlSerializer writes a Date as xs:dateTime text. If the flag is True while the field
        ''' still holds Date.MinValue, that minimum date is what gets sent.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=15)>  _
        Public Property SOE_PrazoSis() As Date
            Get
                Return Me.sOE_PrazoSisField
            End Get
            Set
                Me.sOE_PrazoSisField = value
                Me.RaisePropertyChanged("SOE_PrazoSis")
            End Set
        End Property
        
        ''' <summary>
        ''' Must be True for SOE_PrazoSis to be sent. After reading, False means no date came back,
        ''' whatever SOE_PrazoSis holds.
        ''' </summary>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property SOE_PrazoSisSpecified() As Boolean
            Get
                Return Me.sOE_PrazoSisFieldSpecified
            End Get
            Set
                Me.sOE_PrazoSisFieldSpecified = value
                Me.RaisePropertyChanged("SOE_PrazoSisSpecified")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=16)>  _
        Public Property SOE_Setor() As String
            Get
                Return Me.sOE_SetorField
            End Get
            Set
                Me.sOE_SetorField = value
                Me.RaisePropertyChanged("SOE_Setor")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=17)>  _
        Public Property SOE_SiglaOrganizacao() As String
            Get
                Return Me.sOE_SiglaOrganizacaoField
            End Get
            Set
                Me.sOE_SiglaOrganizacaoField = value
                Me.RaisePropertyChanged("SOE_SiglaOrganizacao")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=18)>  _
        Public Property SOE_Sistema() As String
            Get
                Return Me.sOE_SistemaField
            End Get
            Set
                Me.sOE_SistemaField = value
                Me.RaisePropertyChanged("SOE_Sistema")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=19)>  _
        Public Property SOE_Ticket() As String
            Get
                Return Me.sOE_TicketField
            End Get
            Set
                Me.sOE_TicketField = value
                Me.RaisePropertyChanged("SOE_Ticket")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=20)>  _
        Public Property SOE_TicketUnisys() As String
            Get
                Return Me.sOE_TicketUnisysField
            End Get
            Set
                Me.sOE_TicketUnisysField = value
                Me.RaisePropertyChanged("SOE_TicketUnisys")
            End Set
        End Property
        
        ''' <summary>
        ''' Always written, as 0 when never assigned.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=21)>  _
        Public Property SOE_TipoAutenticacao() As Integer
            Get
                Return Me.sOE_TipoAutenticacaoField
            End Get
            Set
                Me.sOE_TipoAutenticacaoField = value
                Me.RaisePropertyChanged("SOE_TipoAutenticacao")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=22)>  _
        Public Property SOE_TipoDocLogon() As String
            Get
                Return Me.sOE_TipoDocLogonField
            End Get
            Set
                Me.sOE_TipoDocLogonField = value
                Me.RaisePropertyChanged("SOE_TipoDocLogon")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=23)>  _
        Public Property SOE_UfDocLogon() As String
            Get
                Return Me.sOE_UfDocLogonField
            End Get
            Set
                Me.sOE_UfDocLogonField = value
                Me.RaisePropertyChanged("SOE_UfDocLogon")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=24)>  _
        Public Property SOE_Usuario() As Integer
            Get
                Return Me.sOE_UsuarioField
            End Get
            Set
                ' With SOE_UsuarioSpecified set to True, assigning 0 sends an explicit 0 element,
                ' which the other side can see differs from an omitted one.
                Me.sOE_UsuarioField = value
                Me.RaisePropertyChanged("SOE_Usuario")
            End Set
        End Property
        
        ''' <summary>
        ''' Assigning SOE_Usuario alone does not send it; this flag must also be True.
        ''' </summary>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property SOE_UsuarioSpecified() As Boolean
            Get
                Return Me.sOE_UsuarioFieldSpecified
            End Get
            Set
                Me.sOE_UsuarioFieldSpecified = value
                Me.RaisePropertyChanged("SOE_UsuarioSpecified")
            End Set
        End Property
        
        ''' <summary>
        ''' Always written, as false when never assigned. There is no Specified flag to suppress it.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=25)>  _
        Public Property SOE_VerificaAutorizacao() As Boolean
            Get
                Return Me.sOE_VerificaAutorizacaoField
            End Get
            Set
                Me.sOE_VerificaAutorizacaoField = value
                Me.RaisePropertyChanged("SOE_VerificaAutorizacao")
            End Set
        End Property
        
        ''' <summary>
        ''' With Order 26, this is the last element of the session sequence.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=26)>  _
        Public Property SOE_VincRHE() As Integer
            Get
                Return Me.sOE_VincRHEField
            End Get
            Set
                Me.sOE_VincRHEField = value
                Me.RaisePropertyChanged("SOE_VincRHE")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property SOE_VincRHESpecified() As Boolean
            Get
                Return Me.sOE_VincRHEFieldSpecified
            End Get
            Set
                Me.sOE_VincRHEFieldSpecified = value
                Me.RaisePropertyChanged("SOE_VincRHESpecified")
            End Set
        End Property
        
        ''' <summary>
        ''' This event is separate from the one on credenciadoProfissionalED. A listener on a
        ''' professional record is not told about changes made inside its dadosSessao object.
        ''' </summary>
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            ' A new PropertyChangedEventArgs is allocated on every call. During deserialization
            ' that means one for each element read, plus another for each Specified flag the
            ' serializer sets.
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
End Namespace
