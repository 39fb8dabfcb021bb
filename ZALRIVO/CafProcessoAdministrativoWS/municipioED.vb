Option Strict On
Namespace CafProcessoAdministrativoWS
<System.SerializableAttribute(),
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://processoadministrativo.caf.example/"),
 System.ComponentModel.DesignerCategoryAttribute("code"),
 System.Diagnostics.DebuggerStepThroughAttribute(),
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.8009")>
Partial Public Class municipioED
    Inherits Object
    Implements System.ComponentModel.INotifyPropertyChanged

    ''' <summary>
    ''' Every value-type member of this record has a Specified companion, so none is sent until its
    ''' flag is set True. On reading, a 0 with its flag False means the element was absent, not
    ''' zero.
    ''' </summary>
    Private codMunSedeRegiaoField As Integer
    ''' <summary>
    ''' The serializer links each flag to its value by name, the member name plus "Specified". On
    ''' reading, it sets the flag True when the element appears. A received
    ''' &lt;codMunSedeRegiao&gt;0&lt;/codMunSedeRegiao&gt; therefore gives value 0 with flag True,
    ''' which tells it apart from an absent element.
    ''' </summary>
    Private codMunSedeRegiaoFieldSpecified As Boolean
    Private codigoRegiaoField As Integer
    Private codigoRegiaoFieldSpecified As Boolean
    ''' <summary>
    ''' Starts as Nothing. Its element attribute has no IsNullable setting, so a Nothing reference
    ''' is left out of the XML rather than written as an empty or nil element.
    ''' </summary>
    Private dadosSessaoField As sessionED
    ''' <summary>
    ''' String fields also start as Nothing, so a newly created record writes none of its text
    ''' elements until they are assigned.
    ''' </summary>
    Private descricaoRegiaoField As String
    Private descricaoRegionalField As String
    ''' <summary>
    ''' Integer maps to xs:int, so an eight-digit number such as 99999999 fits well inside the
    ''' 2147483647 limit.
    ''' </summary>
    Private k32CepField As Integer
    Private k32CepFieldSpecified As Boolean
    Private k32CepFinalField As Integer
    Private k32CepFinalFieldSpecified As Boolean
    Private k32CepInicialField As Integer
    Private k32CepInicialFieldSpecified As Boolean
    Private k32CodClienteField As String
    Private k32CodMunSedeField As Integer
    Private k32CodMunSedeFieldSpecified As Boolean
    Private k32CodMunicField As Integer
    Private k32CodMunicFieldSpecified As Boolean
    Private k32CodProxLogrField As Integer
    Private k32CodProxLogrFieldSpecified As Boolean
    Private k32CodRenavamField As Integer
    Private k32CodRenavamFieldSpecified As Boolean
    ''' <summary>
    ''' Stored as SByte; the range it allows is noted on k32Inativo.
    ''' </summary>
    Private k32InativoField As SByte
    Private k32InativoFieldSpecified As Boolean
    ''' <summary>
    ''' Stored as Short; the range it allows is noted on k32MunicAfe.
    ''' </summary>
    Private k32MunicAfeField As Short
    Private k32MunicAfeFieldSpecified As Boolean
    Private k32NomeMunicField As String
    Private k32RegionalAdmField As Short
    Private k32RegionalAdmFieldSpecified As Boolean
    Private k32UfField As String
    Private nomeMunicSedeECodRegiaoField As String
    Private nomeMunicipioSedeField As String
    Private nroIntRegiaoField As Integer
    Private nroIntRegiaoFieldSpecified As Boolean

    ''' <summary>
    ''' Order fixes each element's place in the written sequence, from 0 here to 20 on nroIntRegiao.
    ''' Once any member carries Order, the serializer requires every serialized member to carry one,
    ''' so a new property needs its own number. Unqualified writes the child element without a
    ''' namespace, while the type itself sits in the namespace given on the class.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=0)>
    Public Property codMunSedeRegiao() As Integer
        Get
            Return Me.codMunSedeRegiaoField
        End Get
        Set(value As Integer)
            ' The value is stored before the event fires, so a handler reading codMunSedeRegiao
            ' sees the new number. Setting the value does not touch codMunSedeRegiaoSpecified. A
            ' caller that assigns 5 but leaves the flag False sends nothing.
            Me.codMunSedeRegiaoField = value
            Me.RaisePropertyChanged("codMunSedeRegiao")
        End Set
    End Property

    ''' <summary>
    ''' XmlIgnore keeps the flag from being written as an element of its own. The serializer still
    ''' consults it by name when deciding whether to emit codMunSedeRegiao.
    ''' </summary>
    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property codMunSedeRegiaoSpecified() As Boolean
        Get
            Return Me.codMunSedeRegiaoFieldSpecified
        End Get
        Set(value As Boolean)
            ' Setting True while the value is still 0 sends an explicit 0 element. Setting False
            ' later hides the value without clearing it, so turning the flag back on resends the
            ' last number stored.
            Me.codMunSedeRegiaoFieldSpecified = value
            Me.RaisePropertyChanged("codMunSedeRegiaoSpecified")
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=1)>
    Public Property codigoRegiao() As Integer
        Get
            Return Me.codigoRegiaoField
        End Get
        Set(value As Integer)
            ' Same pattern as above: the number is kept even while codigoRegiaoSpecified is False,
            ' and it is written only when the flag is True.
            Me.codigoRegiaoField = value
            Me.RaisePropertyChanged("codigoRegiao")
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property codigoRegiaoSpecified() As Boolean
        Get
            Return Me.codigoRegiaoFieldSpecified
        End Get
        Set(value As Boolean)
            ' The event carries the flag's own name, "codigoRegiaoSpecified", so a listener
            ' watching only codigoRegiao does not see the flag change.
            Me.codigoRegiaoFieldSpecified = value
            Me.RaisePropertyChanged("codigoRegiaoSpecified")
        End Set
    End Property

    ''' <summary>
    ''' Order 2 sends the session element third, between codigoRegiao and descricaoRegiao. As in
    ''' individuoED, the reference is shared, and changes inside it are not reported by this record.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=2)>
    Public Property dadosSessao() As sessionED
        Get
            ' Hands back the stored reference itself, so edits made through the returned object
            ' change what this record later sends.
            Return Me.dadosSessaoField
        End Get
        Set(value As sessionED)
            ' Assigning Nothing removes the session element from the next serialization. Assigning
            ' a new object replaces the old one and raises the event once.
            Me.dadosSessaoField = value
            Me.RaisePropertyChanged("dadosSessao")
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=3)>
    Public Property descricaoRegiao() As String
        Get
            Return Me.descricaoRegiaoField
        End Get
        Set(value As String)
            ' No trimming or length check is done, so the text goes out as given. Assigning the
            ' same text again still raises the event.
            Me.descricaoRegiaoField = value
            Me.RaisePropertyChanged("descricaoRegiao")
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=4)>
    Public Property descricaoRegional() As String
        Get
            ' Returns Nothing until assigned, and in that state the element is omitted from the
            ' output.
            Return Me.descricaoRegionalField
        End Get
        Set(value As String)
            Me.descricaoRegionalField = value
            Me.RaisePropertyChanged("descricaoRegional")
        End Set
    End Property

    ''' <summary>
    ''' Held as Integer, so leading zeros do not survive. Element text 01001000 reads back as
    ''' 1001000 and is written out again as 1001000.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=5)>
    Public Property k32Cep() As Integer
        Get
            Return Me.k32CepField
        End Get
        Set(value As Integer)
            ' Any Integer is accepted, including negatives and numbers longer than eight digits.
            ' Nothing here checks the postal format.
            Me.k32CepField = value
            Me.RaisePropertyChanged("k32Cep")
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property k32CepSpecified() As Boolean
        Get
            ' This flag governs only k32Cep. The range bounds k32CepInicial and k32CepFinal keep
            ' separate flags of their own.
            Return Me.k32CepFieldSpecified
        End Get
        Set(value As Boolean)
            Me.k32CepFieldSpecified = value
            Me.RaisePropertyChanged("k32CepSpecified")
        End Set
    End Property

    ''' <summary>
    ''' Nothing here checks that k32CepInicial is not above k32CepFinal. Each has its own Specified
    ''' flag, so one can be sent without the other.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=6)>
    Public Property k32CepFinal() As Integer
        Get
            Return Me.k32CepFinalField
        End Get
        Set(value As Integer)
            ' Order 6 writes the final bound before the initial one at Order 7, so in the XML the
            ' upper bound comes first.
            Me.k32CepFinalField = value
            Me.RaisePropertyChanged("k32CepFinal")
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property k32CepFinalSpecified() As Boolean
        Get
            Return Me.k32CepFinalFieldSpecified
        End Get
        Set(value As Boolean)
            Me.k32CepFinalFieldSpecified = value
            Me.RaisePropertyChanged("k32CepFinalSpecified")
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=7)>
    Public Property k32CepInicial() As Integer
        Get
            Return Me.k32CepInicialField
        End Get
        Set(value As Integer)
            ' Setting k32CepInicial alone leaves k32CepInicialSpecified False, so the lower bound
            ' is not sent until that flag is set as well.
            Me.k32CepInicialField = value
            Me.RaisePropertyChanged("k32CepInicial")
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property k32CepInicialSpecified() As Boolean
        Get
            Return Me.k32CepInicialFieldSpecified
        End Get
        Set(value As Boolean)
            Me.k32CepInicialFieldSpecified = value
            Me.RaisePropertyChanged("k32CepInicialSpecified")
        End Set
    End Property

    ''' <summary>
    ''' Strings have no Specified flag. Nothing omits the element, while an empty string sends an
    ''' empty element.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=8)>
    Public Property k32CodCliente() As String
        Get
            Return Me.k32CodClienteField
        End Get
        Set(value As String)
            ' Stored as text, so, unlike the numeric fields, any leading zeros in a client code
            ' are kept exactly.
            Me.k32CodClienteField = value
            Me.RaisePropertyChanged("k32CodCliente")
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=9)>
    Public Property k32CodMunSede() As Integer
        Get
            Return Me.k32CodMunSedeField
        End Get
        Set(value As Integer)
            ' Independent of codMunSedeRegiao. Nothing here copies one into the other, so a caller
            ' sending both must assign both.
            Me.k32CodMunSedeField = value
            Me.RaisePropertyChanged("k32CodMunSede")
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property k32CodMunSedeSpecified() As Boolean
        Get
            Return Me.k32CodMunSedeFieldSpecified
        End Get
        Set(value As Boolean)
            Me.k32CodMunSedeFieldSpecified = value
            Me.RaisePropertyChanged("k32CodMunSedeSpecified")
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=10)>
    Public Property k32CodMunic() As Integer
        Get
            Return Me.k32CodMunicField
        End Get
        Set(value As Integer)
            ' Any Integer passes through unchecked. A value of 0 sent with its flag True goes out
            ' as a literal 0 element.
            Me.k32CodMunicField = value
            Me.RaisePropertyChanged("k32CodMunic")
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property k32CodMunicSpecified() As Boolean
        Get
            Return Me.k32CodMunicFieldSpecified
        End Get
        Set(value As Boolean)
            Me.k32CodMunicFieldSpecified = value
            Me.RaisePropertyChanged("k32CodMunicSpecified")
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=11)>
    Public Property k32CodProxLogr() As Integer
        Get
            Return Me.k32CodProxLogrField
        End Get
        Set(value As Integer)
            ' Follows the same value-plus-flag pattern; assigning this property never sets
            ' k32CodProxLogrSpecified.
            Me.k32CodProxLogrField = value
            Me.RaisePropertyChanged("k32CodProxLogr")
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property k32CodProxLogrSpecified() As Boolean
        Get
            Return Me.k32CodProxLogrFieldSpecified
        End Get
        Set(value As Boolean)
            Me.k32CodProxLogrFieldSpecified = value
            Me.RaisePropertyChanged("k32CodProxLogrSpecified")
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=12)>
    Public Property k32CodRenavam() As Integer
        Get
            Return Me.k32CodRenavamField
        End Get
        Set(value As Integer)
            ' Held as Integer, so an incoming value above 2147483647 cannot be read into it, and
            ' deserialization fails.
            Me.k32CodRenavamField = value
            Me.RaisePropertyChanged("k32CodRenavam")
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property k32CodRenavamSpecified() As Boolean
        Get
            Return Me.k32CodRenavamFieldSpecified
        End Get
        Set(value As Boolean)
            Me.k32CodRenavamFieldSpecified = value
            Me.RaisePropertyChanged("k32CodRenavamSpecified")
        End Set
    End Property

    ''' <summary>
    ''' SByte maps to xs:byte, so only -128 to 127 can be read, and a larger value in the XML makes
    ''' deserialization fail. Option Strict On requires an explicit conversion from Integer, such as
    ''' CSByte(x), which throws OverflowException above 127.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=13)>
    Public Property k32Inativo() As SByte
        Get
            Return Me.k32InativoField
        End Get
        Set(value As SByte)
            ' The setter accepts any SByte and does not limit it to a smaller set of codes.
            Me.k32InativoField = value
            Me.RaisePropertyChanged("k32Inativo")
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property k32InativoSpecified() As Boolean
        Get
            Return Me.k32InativoFieldSpecified
        End Get
        Set(value As Boolean)
            Me.k32InativoFieldSpecified = value
            Me.RaisePropertyChanged("k32InativoSpecified")
        End Set
    End Property

    ''' <summary>
    ''' Short maps to xs:short, range -32768 to 32767. The same explicit narrowing conversion and
    ''' overflow rule apply under Option Strict On.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=14)>
    Public Property k32MunicAfe() As Short
        Get
            Return Me.k32MunicAfeField
        End Get
        Set(value As Short)
            ' The narrowing conversion happens in the caller before this setter runs. An overflow
            ' therefore surfaces at the call site, and the stored value stays unchanged.
            Me.k32MunicAfeField = value
            Me.RaisePropertyChanged("k32MunicAfe")
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property k32MunicAfeSpecified() As Boolean
        Get
            Return Me.k32MunicAfeFieldSpecified
        End Get
        Set(value As Boolean)
            Me.k32MunicAfeFieldSpecified = value
            Me.RaisePropertyChanged("k32MunicAfeSpecified")
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=15)>
    Public Property k32NomeMunic() As String
        Get
            ' Returns Nothing until a value is assigned in code or read from XML.
            Return Me.k32NomeMunicField
        End Get
        Set(value As String)
            Me.k32NomeMunicField = value
            Me.RaisePropertyChanged("k32NomeMunic")
        End Set
    End Property

    ''' <summary>
    ''' This has the same Short range and Specified rule as k32MunicAfe.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=16)>
    Public Property k32RegionalAdm() As Short
        Get
            Return Me.k32RegionalAdmField
        End Get
        Set(value As Short)
            Me.k32RegionalAdmField = value
            Me.RaisePropertyChanged("k32RegionalAdm")
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property k32RegionalAdmSpecified() As Boolean
        Get
            Return Me.k32RegionalAdmFieldSpecified
        End Get
        Set(value As Boolean)
            ' Clearing this flag leaves the k32RegionalAdm value in place and only suppresses its
            ' output.
            Me.k32RegionalAdmFieldSpecified = value
            Me.RaisePropertyChanged("k32RegionalAdmSpecified")
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=17)>
    Public Property k32Uf() As String
        Get
            Return Me.k32UfField
        End Get
        Set(value As String)
            ' No case or length rule is applied to the state code, so whatever string is assigned
            ' is sent.
            Me.k32UfField = value
            Me.RaisePropertyChanged("k32Uf")
        End Set
    End Property

    ''' <summary>
    ''' Stored and sent as given. No member here derives it from any other field, so changing other
    ''' properties leaves it untouched.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=18)>
    Public Property nomeMunicSedeECodRegiao() As String
        Get
            Return Me.nomeMunicSedeECodRegiaoField
        End Get
        Set(value As String)
            Me.nomeMunicSedeECodRegiaoField = value
            Me.RaisePropertyChanged("nomeMunicSedeECodRegiao")
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=19)>
    Public Property nomeMunicipioSede() As String
        Get
            ' Kept separately from k32CodMunSede and nomeMunicSedeECodRegiao. Assigning one of
            ' them does not update the others.
            Return Me.nomeMunicipioSedeField
        End Get
        Set(value As String)
            Me.nomeMunicipioSedeField = value
            Me.RaisePropertyChanged("nomeMunicipioSede")
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=20)>
    Public Property nroIntRegiao() As Integer
        Get
            Return Me.nroIntRegiaoField
        End Get
        Set(value As Integer)
            ' This is the last element in the sequence, at Order 20. A property added after it
            ' would take Order 21.
            Me.nroIntRegiaoField = value
            Me.RaisePropertyChanged("nroIntRegiao")
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property nroIntRegiaoSpecified() As Boolean
        Get
            Return Me.nroIntRegiaoFieldSpecified
        End Get
        Set(value As Boolean)
            Me.nroIntRegiaoFieldSpecified = value
            ' As with every flag setter, the event fires even when the flag already held the same
            ' value.
            Me.RaisePropertyChanged("nroIntRegiaoSpecified")
        End Set
    End Property

    ''' <summary>
    ''' Handlers get the property name as a string. Each value property and each Specified flag
    ''' reports its own name, so a listener tracking both must handle both names.
    ''' </summary>
    Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged

    ''' <summary>
    ''' Raised after the field is stored, on every assignment whether or not the value changed. An
    ''' assignment during deserialization also raises it, though a freshly created object usually
    ''' has no listeners yet.
    ''' </summary>
    Protected Sub RaisePropertyChanged(ByVal propertyName As String)
        ' RaiseEvent does nothing when no handler is attached. Handlers run synchronously inside
        ' the setter, after the field is already stored. An exception thrown by a handler
        ' therefore reaches the caller even though the assignment has already taken effect.
        RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
    End Sub

End Class
End Namespace
