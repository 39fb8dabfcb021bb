' Defines XML data classes and WCF message wrappers for a service's records, referred to here only
' by their type names. The first four classes are written and read by XmlSerializer. Each stores
' its values in private fields behind properties whose setters raise PropertyChanged, and each
' Integer, Short or SByte value is paired with a Specified flag that decides whether its element
' appears in the XML. municipioRegionalEquipeED nests a municipioED, and listaPorRegionalMunicipio
' carries a regionalED and a municipioRegionalEquipeED as arg0 and arg1. The last three classes
' shape whole message bodies: two requests each carry one equipeED as arg0 inside a named wrapper
' element, and the response wrapper carries nothing.
Namespace EquipeWS
    
    ''' <summary>
    ''' XmlType puts this type into the given XML namespace, so XmlSerializer uses that namespace
    ''' for the type it writes and accepts. Changing the namespace string changes the type's XML
    ''' identity, and messages exchanged with the existing peer stop matching. DebuggerStepThrough
    ''' makes the debugger step over these accessors, so a breakpoint must be placed inside them on
    ''' purpose.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.8009"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://equipe.caf.teltalix.com/")>  _
    Public Class municipioED
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' Each Integer, Short or SByte field from here on has a Boolean partner ending in
        ''' FieldSpecified. A value type cannot be Nothing, so the partner is the only way to tell a
        ''' missing element from a real zero. Both fields start at their defaults, 0 and False, on a
        ''' new instance.
        ''' </summary>
        Private codMunSedeRegiaoField As Integer
        
        Private codMunSedeRegiaoFieldSpecified As Boolean
        
        Private codigoRegiaoField As Integer
        
        Private codigoRegiaoFieldSpecified As Boolean
        
        ''' <summary>
        ''' Reference-typed fields such as this one and the String fields have no Specified partner.
        ''' When they are Nothing, XmlSerializer leaves their element out. On reading, they stay
        ''' Nothing if the element is absent.
        ''' </summary>
        Private dadosSessaoField As sessionED
        
        ''' <summary>
        ''' A Nothing string omits the element entirely, while an empty string is still written as
        ''' an empty element. Receivers can therefore tell "not sent" from "sent blank" for strings
        ''' without any flag.
        ''' </summary>
        Private descricaoRegiaoField As String
        
        Private descricaoRegionalField As String
        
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
        ''' SByte holds only -128 to 127. If incoming XML has integer text outside that range,
        ''' deserialization throws instead of wrapping the value. The same applies when code
        ''' converts a larger number into this property.
        ''' </summary>
        Private k32InativoField As SByte
        
        Private k32InativoFieldSpecified As Boolean
        
        ''' <summary>
        ''' Short limits this value to -32768 to 32767. Incoming text outside that range makes
        ''' reading the whole object fail.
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
        ''' Order fixes the position of this child element, and the Order numbers here run from 0 to
        ''' 20. Once one member of a type uses Order, XmlSerializer requires it on every serialized
        ''' member of that type, so any new property needs its own unique Order value as well.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=0)>  _
        Public Property codMunSedeRegiao() As Integer
            Get
                Return Me.codMunSedeRegiaoField
            End Get
            Set
                ' The value is stored first and the event is raised afterwards, so a handler that
                ' reads the property back sees the new value. The event fires even when the same
                ' value is assigned again.
                Me.codMunSedeRegiaoField = value
                Me.RaisePropertyChanged("codMunSedeRegiao")
            End Set
        End Property
        
        ''' <summary>
        ''' XmlIgnore keeps the flag itself out of the XML. XmlSerializer pairs it with
        ''' codMunSedeRegiao by the name pattern "property name plus Specified". When writing, it
        ''' emits codMunSedeRegiao only if this flag is True. When reading, it sets the flag True on
        ''' finding that element. Renaming either property breaks the pairing silently.
        ''' </summary>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property codMunSedeRegiaoSpecified() As Boolean
            Get
                Return Me.codMunSedeRegiaoFieldSpecified
            End Get
            Set
                ' The value setter never sets this flag. Assigning codMunSedeRegiao = 5 while the
                ' flag is still False keeps the element out of the message, so callers must set
                ' both.
                Me.codMunSedeRegiaoFieldSpecified = value
                Me.RaisePropertyChanged("codMunSedeRegiaoSpecified")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=1)>  _
        Public Property codigoRegiao() As Integer
            Get
                Return Me.codigoRegiaoField
            End Get
            Set
                Me.codigoRegiaoField = value
                Me.RaisePropertyChanged("codigoRegiao")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property codigoRegiaoSpecified() As Boolean
            Get
                Return Me.codigoRegiaoFieldSpecified
            End Get
            Set
                Me.codigoRegiaoFieldSpecified = value
                Me.RaisePropertyChanged("codigoRegiaoSpecified")
            End Set
        End Property
        
        ''' <summary>
        ''' The nested object is written as a child element using its own type's members. Replacing
        ''' it raises PropertyChanged here, but changes made inside the nested object do not.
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
        ''' Both description strings are stored exactly as given, with no trimming or length check.
        ''' Any limits are left to the receiving side.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=3)>  _
        Public Property descricaoRegiao() As String
            Get
                Return Me.descricaoRegiaoField
            End Get
            Set
                Me.descricaoRegiaoField = value
                Me.RaisePropertyChanged("descricaoRegiao")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=4)>  _
        Public Property descricaoRegional() As String
            Get
                Return Me.descricaoRegionalField
            End Get
            Set
                Me.descricaoRegionalField = value
                Me.RaisePropertyChanged("descricaoRegional")
            End Set
        End Property
        
        ''' <summary>
        ''' Worked example: with k32Cep = 0 and k32CepSpecified = True, the element is written
        ''' carrying 0. With the flag False, nothing is written. Reading a message without that
        ''' element leaves k32Cep at 0 and the flag False.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=5)>  _
        Public Property k32Cep() As Integer
            Get
                Return Me.k32CepField
            End Get
            Set
                Me.k32CepField = value
                Me.RaisePropertyChanged("k32Cep")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property k32CepSpecified() As Boolean
            Get
                Return Me.k32CepFieldSpecified
            End Get
            Set
                Me.k32CepFieldSpecified = value
                Me.RaisePropertyChanged("k32CepSpecified")
            End Set
        End Property
        
        ''' <summary>
        ''' k32CepFinal and k32CepInicial are independent fields, and nothing here checks that the
        ''' initial value is at most the final one. Values are sent exactly as assigned, provided
        ''' each Specified flag is set.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=6)>  _
        Public Property k32CepFinal() As Integer
            Get
                Return Me.k32CepFinalField
            End Get
            Set
                Me.k32CepFinalField = value
                Me.RaisePropertyChanged("k32CepFinal")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property k32CepFinalSpecified() As Boolean
            Get
                Return Me.k32CepFinalFieldSpecified
            End Get
            Set
                Me.k32CepFinalFieldSpecified = value
                Me.RaisePropertyChanged("k32CepFinalSpecified")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=7)>  _
        Public Property k32CepInicial() As Integer
            Get
                Return Me.k32CepInicialField
            End Get
            Set
                Me.k32CepInicialField = value
                Me.RaisePropertyChanged("k32CepInicial")
            End Set
        End Property
        
        ''' <summary>
        ''' As with every Specified flag here, a deserialized instance reports True only when the
        ''' element was actually present in the message. That makes it the test to use before
        ''' trusting a 0 in k32CepInicial.
        ''' </summary>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property k32CepInicialSpecified() As Boolean
            Get
                Return Me.k32CepInicialFieldSpecified
            End Get
            Set
                Me.k32CepInicialFieldSpecified = value
                Me.RaisePropertyChanged("k32CepInicialSpecified")
            End Set
        End Property
        
        ''' <summary>
        ''' k32CodCliente is a String rather than a number, so text such as leading zeros passes
        ''' through unchanged. There is no Specified partner; Nothing means the element is omitted.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=8)>  _
        Public Property k32CodCliente() As String
            Get
                Return Me.k32CodClienteField
            End Get
            Set
                Me.k32CodClienteField = value
                Me.RaisePropertyChanged("k32CodCliente")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=9)>  _
        Public Property k32CodMunSede() As Integer
            Get
                Return Me.k32CodMunSedeField
            End Get
            Set
                Me.k32CodMunSedeField = value
                Me.RaisePropertyChanged("k32CodMunSede")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property k32CodMunSedeSpecified() As Boolean
            Get
                Return Me.k32CodMunSedeFieldSpecified
            End Get
            Set
                Me.k32CodMunSedeFieldSpecified = value
                Me.RaisePropertyChanged("k32CodMunSedeSpecified")
            End Set
        End Property
        
        ''' <summary>
        ''' Like every numeric property here, k32CodMunic is transmitted only when
        ''' k32CodMunicSpecified is True. Copying values between instances therefore needs both
        ''' properties copied, or the receiving copy drops the value from its XML.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=10)>  _
        Public Property k32CodMunic() As Integer
            Get
                Return Me.k32CodMunicField
            End Get
            Set
                Me.k32CodMunicField = value
                Me.RaisePropertyChanged("k32CodMunic")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property k32CodMunicSpecified() As Boolean
            Get
                Return Me.k32CodMunicFieldSpecified
            End Get
            Set
                Me.k32CodMunicFieldSpecified = value
                Me.RaisePropertyChanged("k32CodMunicSpecified")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=11)>  _
        Public Property k32CodProxLogr() As Integer
            Get
                Return Me.k32CodProxLogrField
            End Get
            Set
                Me.k32CodProxLogrField = value
                Me.RaisePropertyChanged("k32CodProxLogr")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property k32CodProxLogrSpecified() As Boolean
            Get
                Return Me.k32CodProxLogrFieldSpecified
            End Get
            Set
                Me.k32CodProxLogrFieldSpecified = value
                Me.RaisePropertyChanged("k32CodProxLogrSpecified")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=12)>  _
        Public Property k32CodRenavam() As Integer
            Get
                Return Me.k32CodRenavamField
            End Get
            Set
                Me.k32CodRenavamField = value
                Me.RaisePropertyChanged("k32CodRenavam")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property k32CodRenavamSpecified() As Boolean
            Get
                Return Me.k32CodRenavamFieldSpecified
            End Get
            Set
                Me.k32CodRenavamFieldSpecified = value
                Me.RaisePropertyChanged("k32CodRenavamSpecified")
            End Set
        End Property
        
        ''' <summary>
        ''' The element's text must parse as an SByte when read. Values are sent as they stand; this
        ''' code gives no meaning to 0 versus non-zero.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=13)>  _
        Public Property k32Inativo() As SByte
            Get
                Return Me.k32InativoField
            End Get
            Set
                Me.k32InativoField = value
                Me.RaisePropertyChanged("k32Inativo")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property k32InativoSpecified() As Boolean
            Get
                Return Me.k32InativoFieldSpecified
            End Get
            Set
                Me.k32InativoFieldSpecified = value
                Me.RaisePropertyChanged("k32InativoSpecified")
            End Set
        End Property
        
        ''' <summary>
        ''' The Short type bounds k32MunicAfe to -32768..32767. Widening it to Integer would change
        ''' the declared XML type, which the other side must also accept.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=14)>  _
        Public Property k32MunicAfe() As Short
            Get
                Return Me.k32MunicAfeField
            End Get
            Set
                Me.k32MunicAfeField = value
                Me.RaisePropertyChanged("k32MunicAfe")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property k32MunicAfeSpecified() As Boolean
            Get
                Return Me.k32MunicAfeFieldSpecified
            End Get
            Set
                Me.k32MunicAfeFieldSpecified = value
                Me.RaisePropertyChanged("k32MunicAfeSpecified")
            End Set
        End Property
        
        ''' <summary>
        ''' k32NomeMunic is a plain string with no validation. Nothing omits the element, and an
        ''' empty string still sends an empty one.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=15)>  _
        Public Property k32NomeMunic() As String
            Get
                Return Me.k32NomeMunicField
            End Get
            Set
                Me.k32NomeMunicField = value
                Me.RaisePropertyChanged("k32NomeMunic")
            End Set
        End Property
        
        ''' <summary>
        ''' k32RegionalAdm is a Short, and regionalED's regionalAdmKgid32 is also a Short. Moving a
        ''' value between them needs no conversion and cannot overflow.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=16)>  _
        Public Property k32RegionalAdm() As Short
            Get
                Return Me.k32RegionalAdmField
            End Get
            Set
                Me.k32RegionalAdmField = value
                Me.RaisePropertyChanged("k32RegionalAdm")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property k32RegionalAdmSpecified() As Boolean
            Get
                Return Me.k32RegionalAdmFieldSpecified
            End Get
            Set
                Me.k32RegionalAdmFieldSpecified = value
                Me.RaisePropertyChanged("k32RegionalAdmSpecified")
            End Set
        End Property
        
        ''' <summary>
        ''' The k32Uf string is stored exactly as assigned; no case change or length check is
        ''' applied before sending.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=17)>  _
        Public Property k32Uf() As String
            Get
                Return Me.k32UfField
            End Get
            Set
                Me.k32UfField = value
                Me.RaisePropertyChanged("k32Uf")
            End Set
        End Property
        
        ''' <summary>
        ''' nomeMunicSedeECodRegiao is a stored string, not computed from nomeMunicipioSede or
        ''' codigoRegiao. Changing those properties does not update it, and it raises no event when
        ''' they change.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=18)>  _
        Public Property nomeMunicSedeECodRegiao() As String
            Get
                Return Me.nomeMunicSedeECodRegiaoField
            End Get
            Set
                Me.nomeMunicSedeECodRegiaoField = value
                Me.RaisePropertyChanged("nomeMunicSedeECodRegiao")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=19)>  _
        Public Property nomeMunicipioSede() As String
            Get
                Return Me.nomeMunicipioSedeField
            End Get
            Set
                Me.nomeMunicipioSedeField = value
                Me.RaisePropertyChanged("nomeMunicipioSede")
            End Set
        End Property
        
        ''' <summary>
        ''' At Order 20, nroIntRegiao is the last element written for this type.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=20)>  _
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
        ''' Handlers receive Me as sender and the literal property name string. Renaming a property
        ''' without editing the string in its setter leaves bound listeners watching a name that no
        ''' longer fires.
        ''' </summary>
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        ''' <summary>
        ''' This is the single place where PropertyChanged is raised. Every setter in the class
        ''' calls it after storing its value. RaiseEvent does nothing when no handler is attached,
        ''' so setters work on objects nobody observes.
        ''' </summary>
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    
    ''' <summary>
    ''' This type wraps a nested municipioED together with its own numeric keys and seqAtu. It uses
    ''' the same namespace, Order and Specified rules as the other data classes.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.8009"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://equipe.caf.teltalix.com/")>  _
    Public Class municipioRegionalEquipeED
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' As with the other numeric fields, codMunicKgid32 has a Specified partner. It is sent
        ''' only when that partner is True.
        ''' </summary>
        Private codMunicKgid32Field As Integer
        
        Private codMunicKgid32FieldSpecified As Boolean
        
        Private dadosSessaoField As sessionED
        
        ''' <summary>
        ''' This holds a reference to a nested municipioED, which has its own PropertyChanged event.
        ''' Editing that object's members does not raise this class's event; only assigning a
        ''' different instance through the property does.
        ''' </summary>
        Private municipioEDField As municipioED
        
        Private nroIntMunRegEquField As Integer
        
        Private nroIntMunRegEquFieldSpecified As Boolean
        
        Private nroIntRegionalEquipeField As Integer
        
        Private nroIntRegionalEquipeFieldSpecified As Boolean
        
        ''' <summary>
        ''' seqAtuField also appears in regionalED with the same Integer and Specified pair. Each
        ''' class stores its own copy, and nothing here keeps the two in step.
        ''' </summary>
        Private seqAtuField As Integer
        
        Private seqAtuFieldSpecified As Boolean
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=0)>  _
        Public Property codMunicKgid32() As Integer
            Get
                Return Me.codMunicKgid32Field
            End Get
            Set
                Me.codMunicKgid32Field = value
                Me.RaisePropertyChanged("codMunicKgid32")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property codMunicKgid32Specified() As Boolean
            Get
                Return Me.codMunicKgid32FieldSpecified
            End Get
            Set
                Me.codMunicKgid32FieldSpecified = value
                Me.RaisePropertyChanged("codMunicKgid32Specified")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=1)>  _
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
        ''' municipioED is written as a child element whose own children follow municipioED's Order
        ''' 0–20 sequence. Setting it to Nothing removes the whole nested element from the XML.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=2)>  _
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
        ''' nroIntMunRegEqu and nroIntRegionalEquipe are plain Integers with Specified partners.
        ''' Neither setter checks its value against the nested municipioED or against each other.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=3)>  _
        Public Property nroIntMunRegEqu() As Integer
            Get
                Return Me.nroIntMunRegEquField
            End Get
            Set
                Me.nroIntMunRegEquField = value
                Me.RaisePropertyChanged("nroIntMunRegEqu")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property nroIntMunRegEquSpecified() As Boolean
            Get
                Return Me.nroIntMunRegEquFieldSpecified
            End Get
            Set
                Me.nroIntMunRegEquFieldSpecified = value
                Me.RaisePropertyChanged("nroIntMunRegEquSpecified")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=4)>  _
        Public Property nroIntRegionalEquipe() As Integer
            Get
                Return Me.nroIntRegionalEquipeField
            End Get
            Set
                Me.nroIntRegionalEquipeField = value
                Me.RaisePropertyChanged("nroIntRegionalEquipe")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property nroIntRegionalEquipeSpecified() As Boolean
            Get
                Return Me.nroIntRegionalEquipeFieldSpecified
            End Get
            Set
                Me.nroIntRegionalEquipeFieldSpecified = value
                Me.RaisePropertyChanged("nroIntRegionalEquipeSpecified")
            End Set
        End Property
        
        ''' <summary>
        ''' seqAtu is the last element of this type, at Order 5. A value of 0 is sent only when
        ''' seqAtuSpecified is True.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=5)>  _
        Public Property seqAtu() As Integer
            Get
                Return Me.seqAtuField
            End Get
            Set
                Me.seqAtuField = value
                Me.RaisePropertyChanged("seqAtu")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property seqAtuSpecified() As Boolean
            Get
                Return Me.seqAtuFieldSpecified
            End Get
            Set
                Me.seqAtuFieldSpecified = value
                Me.RaisePropertyChanged("seqAtuSpecified")
            End Set
        End Property
        
        ''' <summary>
        ''' Each data class declares its own PropertyChanged event and raiser rather than sharing a
        ''' base class. A change to notification behaviour must therefore be repeated in all four.
        ''' </summary>
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    
    ''' <summary>
    ''' regionalED follows the same pattern as municipioED: string members are omitted when Nothing,
    ''' and numeric members are gated by Specified flags.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.8009"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://equipe.caf.teltalix.com/")>  _
    Public Class regionalED
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' codEDesc and nomeMunicSedeECodRegional are stored strings. They are not derived from
        ''' nroIntRegional, descRegional or nomeMunicipioSede, so any consistency between them
        ''' depends on whoever fills the object.
        ''' </summary>
        Private codEDescField As String
        
        Private dadosSessaoField As sessionED
        
        Private descRegionalField As String
        
        Private nomeMunicSedeECodRegionalField As String
        
        Private nomeMunicipioSedeField As String
        
        ''' <summary>
        ''' nroDistanciaKmDePoaField is an Integer stored without unit conversion or range check.
        ''' Because it is Integer, a 0 needs nroDistanciaKmDePoaSpecified = True to reach the XML.
        ''' </summary>
        Private nroDistanciaKmDePoaField As Integer
        
        Private nroDistanciaKmDePoaFieldSpecified As Boolean
        
        Private nroIntRegionalField As Integer
        
        Private nroIntRegionalFieldSpecified As Boolean
        
        ''' <summary>
        ''' regionalAdmKgid32Field is a Short, so any incoming value must fit -32768..32767.
        ''' Otherwise reading the regionalED fails.
        ''' </summary>
        Private regionalAdmKgid32Field As Short
        
        Private regionalAdmKgid32FieldSpecified As Boolean
        
        Private seqAtuField As Integer
        
        Private seqAtuFieldSpecified As Boolean
        
        ''' <summary>
        ''' Order 0 makes codEDesc the first child element of a regionalED.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=0)>  _
        Public Property codEDesc() As String
            Get
                Return Me.codEDescField
            End Get
            Set
                Me.codEDescField = value
                Me.RaisePropertyChanged("codEDesc")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=1)>  _
        Public Property dadosSessao() As sessionED
            Get
                Return Me.dadosSessaoField
            End Get
            Set
                Me.dadosSessaoField = value
                Me.RaisePropertyChanged("dadosSessao")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=2)>  _
        Public Property descRegional() As String
            Get
                Return Me.descRegionalField
            End Get
            Set
                Me.descRegionalField = value
                Me.RaisePropertyChanged("descRegional")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=3)>  _
        Public Property nomeMunicSedeECodRegional() As String
            Get
                Return Me.nomeMunicSedeECodRegionalField
            End Get
            Set
                Me.nomeMunicSedeECodRegionalField = value
                Me.RaisePropertyChanged("nomeMunicSedeECodRegional")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=4)>  _
        Public Property nomeMunicipioSede() As String
            Get
                Return Me.nomeMunicipioSedeField
            End Get
            Set
                Me.nomeMunicipioSedeField = value
                Me.RaisePropertyChanged("nomeMunicipioSede")
            End Set
        End Property
        
        ''' <summary>
        ''' The property raises PropertyChanged with its own name. A separate event, named with
        ''' Specified, fires when the flag changes, so listeners must watch both names to follow
        ''' what will be sent.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=5)>  _
        Public Property nroDistanciaKmDePoa() As Integer
            Get
                Return Me.nroDistanciaKmDePoaField
            End Get
            Set
                Me.nroDistanciaKmDePoaField = value
                Me.RaisePropertyChanged("nroDistanciaKmDePoa")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property nroDistanciaKmDePoaSpecified() As Boolean
            Get
                Return Me.nroDistanciaKmDePoaFieldSpecified
            End Get
            Set
                Me.nroDistanciaKmDePoaFieldSpecified = value
                Me.RaisePropertyChanged("nroDistanciaKmDePoaSpecified")
            End Set
        End Property
        
        ''' <summary>
        ''' nroIntRegional is just a stored Integer; nothing here enforces uniqueness or a positive
        ''' value. Its element is written only when nroIntRegionalSpecified is True.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=6)>  _
        Public Property nroIntRegional() As Integer
            Get
                Return Me.nroIntRegionalField
            End Get
            Set
                Me.nroIntRegionalField = value
                Me.RaisePropertyChanged("nroIntRegional")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property nroIntRegionalSpecified() As Boolean
            Get
                Return Me.nroIntRegionalFieldSpecified
            End Get
            Set
                Me.nroIntRegionalFieldSpecified = value
                Me.RaisePropertyChanged("nroIntRegionalSpecified")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=7)>  _
        Public Property regionalAdmKgid32() As Short
            Get
                Return Me.regionalAdmKgid32Field
            End Get
            Set
                Me.regionalAdmKgid32Field = value
                Me.RaisePropertyChanged("regionalAdmKgid32")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property regionalAdmKgid32Specified() As Boolean
            Get
                Return Me.regionalAdmKgid32FieldSpecified
            End Get
            Set
                Me.regionalAdmKgid32FieldSpecified = value
                Me.RaisePropertyChanged("regionalAdmKgid32Specified")
            End Set
        End Property
        
        ''' <summary>
        ''' As in municipioRegionalEquipeED, seqAtu here has Order as the last element and is gated
        ''' by seqAtuSpecified.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=8)>  _
        Public Property seqAtu() As Integer
            Get
                Return Me.seqAtuField
            End Get
            Set
                Me.seqAtuField = value
                Me.RaisePropertyChanged("seqAtu")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property seqAtuSpecified() As Boolean
            Get
                Return Me.seqAtuFieldSpecified
            End Get
            Set
                Me.seqAtuFieldSpecified = value
                Me.RaisePropertyChanged("seqAtuSpecified")
            End Set
        End Property
        
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    
    ''' <summary>
    ''' This type carries two arguments. arg0 is a regionalED and arg1 is a
    ''' municipioRegionalEquipeED, written in that order as child elements named arg0 and arg1.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.8009"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://equipe.caf.teltalix.com/")>  _
    Public Class listaPorRegionalMunicipio
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' Neither argument field has a Specified partner. When either one is Nothing, its element
        ''' is simply left out of the XML.
        ''' </summary>
        Private arg0Field As regionalED
        
        Private arg1Field As municipioRegionalEquipeED
        
        ''' <summary>
        ''' The property names arg0 and arg1 are also the XML element names. Renaming them in code
        ''' changes the names on the wire.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=0)>  _
        Public Property arg0() As regionalED
            Get
                Return Me.arg0Field
            End Get
            Set
                Me.arg0Field = value
                Me.RaisePropertyChanged("arg0")
            End Set
        End Property
        
        ''' <summary>
        ''' arg1 must follow arg0 because of Order 1. Assigning it raises this class's
        ''' PropertyChanged but does not copy or inspect the object.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=1)>  _
        Public Property arg1() As municipioRegionalEquipeED
            Get
                Return Me.arg1Field
            End Get
            Set
                Me.arg1Field = value
                Me.RaisePropertyChanged("arg1")
            End Set
        End Property
        
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    
    ''' <summary>
    ''' With IsWrapped True, WCF places the body inside one element named by WrapperName, here
    ''' "altera", in the given namespace. The wrapper name, not the class name, identifies the
    ''' message on the wire.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="altera", WrapperNamespace:="http://equipe.caf.teltalix.com/", IsWrapped:=true)>  _
    Public Class alteraRequest
        
        ''' <summary>
        ''' The XmlElement attribute on a message body member makes it XmlSerializer-formatted. Form
        ''' Unqualified writes the arg0 element without a namespace, matching the unqualified
        ''' children of the data classes. arg0 is a public field with no change notification.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://equipe.caf.teltalix.com/", Order:=0),  _
         System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public arg0 As equipeED
        
        ''' <summary>
        ''' The parameterless constructor lets WCF create an empty instance before filling arg0 when
        ''' reading a message. In that case arg0 stays Nothing until it is set.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' This constructor stores the given reference as is, and Nothing is accepted. Later
        ''' changes to that equipeED object are what gets sent when the message is written.
        ''' </summary>
        Public Sub New(ByVal arg0 As equipeED)
            MyBase.New
            Me.arg0 = arg0
        End Sub
    End Class
    
    ''' <summary>
    ''' The body shape is identical to alteraRequest, a single equipeED named arg0. Only the wrapper
    ''' name "alteraDescricaoEquipe" distinguishes the two messages, so that string must not be
    ''' altered.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="alteraDescricaoEquipe", WrapperNamespace:="http://equipe.caf.teltalix.com/", IsWrapped:=true)>  _
    Public Class alteraDescricaoEquipeRequest
        
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://equipe.caf.teltalix.com/", Order:=0),  _
         System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public arg0 As equipeED
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal arg0 As equipeED)
            MyBase.New
            Me.arg0 = arg0
        End Sub
    End Class
    
    ''' <summary>
    ''' The class name ends in 1, but the XML uses the WrapperName "alteraDescricaoEquipeResponse".
    ''' Renaming the class does not affect what is sent or received.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="alteraDescricaoEquipeResponse", WrapperNamespace:="http://equipe.caf.teltalix.com/", IsWrapped:=true)>  _
    Public Class alteraDescricaoEquipeResponse1
        
        ''' <summary>
        ''' The class has no body members, so the reply is an empty wrapper element. Receiving one
        ''' carries no data beyond the reply itself.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
    End Class
End Namespace
