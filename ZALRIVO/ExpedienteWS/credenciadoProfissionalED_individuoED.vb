' Defines two XML-serializable data classes, credenciadoProfissionalED and individuoED, that carry
' a record in and out of XML as nested elements. XmlSerializer writes and reads each public
' property in the sequence set by its Order value. credenciadoProfissionalED nests an individuoED,
' a sessionED, a municipioED, a tipoProfissionalED and an array of profissionalED as child
' elements. Each value-type property has a paired, XML-ignored Specified flag that decides whether
' its element is written and records whether the element was present when read. Each setter stores
' its value and then raises PropertyChanged with the property's name, so listeners see every
' assignment, including the ones XmlSerializer makes while reading.
Option Strict On
Option Explicit On


Namespace ExpedienteWS
    
    ''' <summary>
    ''' Serializable also allows formatter-based serialization of the fields, not just XML.
    ''' DebuggerStepThrough makes the debugger step over these accessors, so a breakpoint must be
    ''' placed inside one to stop there. XmlType puts the type in the given XML namespace, while
    ''' each property uses Unqualified form, so the child elements are written without a namespace.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.4260"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://expediente.caf.example/")>  _
    Public Class credenciadoProfissionalED
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' Value-type backing fields start at zero and their Specified companions start at False,
        ''' so a newly constructed instance writes none of its numeric elements until the matching
        ''' flags are set.
        ''' </summary>
        Private anoRegiaoField As Integer
        
        ''' <summary>
        ''' This flag is the only thing that tells a real zero apart from a missing element.
        ''' anoRegiaoField alone cannot, because both cases leave it at 0.
        ''' </summary>
        Private anoRegiaoFieldSpecified As Boolean
        
        ''' <summary>
        ''' Holds the nested records exactly as assigned. Both Nothing and an empty array produce no
        ''' cafPenalidades elements on output.
        ''' </summary>
        Private cafPenalidadesField() As profissionalED
        
        ''' <summary>
        ''' Reference-type fields have no Specified companion. XmlSerializer leaves out the element
        ''' when the field is Nothing and writes it otherwise.
        ''' </summary>
        Private dadosSessaoField As sessionED
        
        Private descRegionalField As String
        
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
        
        Private k205DtValCnhField As Integer
        
        Private k205DtValCnhFieldSpecified As Boolean
        
        Private k205NomeField As String
        
        Private k205NroField As String
        
        ''' <summary>
        ''' Held as a Long, so a value with leading zeros loses them: 00123 is stored and written as
        ''' 123.
        ''' </summary>
        Private k205NroCpfField As Long
        
        Private k205NroCpfFieldSpecified As Boolean
        
        Private k205NroFoneField As String
        
        ''' <summary>
        ''' Short limits this value to -32768 through 32767; an incoming element outside that range
        ''' makes deserialization fail instead of being clamped.
        ''' </summary>
        Private k205RegionalField As Short
        
        Private k205RegionalFieldSpecified As Boolean
        
        Private k205RegistroField As Long
        
        Private k205RegistroFieldSpecified As Boolean
        
        Private k205UfDocIdentField As String
        
        Private municipioEDField As municipioED
        
        Private nroIntRegiaoField As Integer
        
        Private nroIntRegiaoFieldSpecified As Boolean
        
        ''' <summary>
        ''' SByte limits status to -128 through 127. An incoming status element outside that range,
        ''' or one that is not an integer, makes deserialization fail.
        ''' </summary>
        Private statusField As SByte
        
        Private statusFieldSpecified As Boolean
        
        Private tipoProfissionalEDField As tipoProfissionalED
        
        ''' <summary>
        ''' Short, so the same -32768 through 32767 range applies as for k205RegionalField.
        ''' </summary>
        Private tpCredenField As Short
        
        Private tpCredenFieldSpecified As Boolean
        
        ''' <summary>
        ''' Order fixes the element sequence on output and the sequence expected on input. Once any
        ''' member of a class uses Order, every serialized member must have one, so a new property
        ''' needs the next unused number.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=0)>  _
        Public Property anoRegiao() As Integer
            Get
                Return Me.anoRegiaoField
            End Get
            Set
                Me.anoRegiaoField = value
                ' The string must match the property name exactly, because listeners use it to
                ' find which property changed. Renaming the property without updating this string
                ' leaves bindings unaware of changes. The event fires even when the new value
                ' equals the old one, because no comparison is made.
                Me.RaisePropertyChanged("anoRegiao")
            End Set
        End Property
        
        ''' <summary>
        ''' XmlSerializer pairs this flag with anoRegiao through the Specified suffix. For example,
        ''' setting anoRegiao to 5 while this stays False writes no anoRegiao element. Reading a
        ''' document that contains the element sets the flag to True. XmlIgnore keeps the flag
        ''' itself out of the XML.
        ''' </summary>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property anoRegiaoSpecified() As Boolean
            Get
                Return Me.anoRegiaoFieldSpecified
            End Get
            Set
                Me.anoRegiaoFieldSpecified = value
                Me.RaisePropertyChanged("anoRegiaoSpecified")
            End Set
        End Property
        
        ''' <summary>
        ''' XmlElement on an array writes one sibling cafPenalidades element per item, with no
        ''' wrapper element. IsNullable writes a Nothing item as an element marked xsi:nil, so the
        ''' item's position survives a round trip.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute("cafPenalidades", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, IsNullable:=true, Order:=1)>  _
        Public Property cafPenalidades() As profissionalED()
            Get
                Return Me.cafPenalidadesField
            End Get
            Set
                ' Only the array reference is stored, so later changes to its items show through
                ' this property without raising PropertyChanged.
                Me.cafPenalidadesField = value
                Me.RaisePropertyChanged("cafPenalidades")
            End Set
        End Property
        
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
        ''' Without IsNullable, Nothing leaves out the element. An empty string writes an empty
        ''' element, which reads back as an empty string rather than Nothing.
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
        ''' Written as a nested element whose children follow individuoED's own Order values. The
        ''' property has the same name as its type.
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
        ''' An Integer, so leading zeros in an incoming value are dropped and values outside the
        ''' Int32 range make deserialization fail.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=7)>  _
        Public Property k205Cep() As Integer
            Get
                Return Me.k205CepField
            End Get
            Set
                Me.k205CepField = value
                Me.RaisePropertyChanged("k205Cep")
            End Set
        End Property
        
        ''' <summary>
        ''' Same pairing as anoRegiaoSpecified. Clearing this flag drops k205Cep from the output
        ''' even when the value is non-zero.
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
        ''' Written only when k205CodIndivSpecified is True. A zero with the flag set is sent as an
        ''' explicit 0.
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
        
        ''' <summary>
        ''' Set to True automatically when a k205CodIndiv element is read. Callers building a
        ''' request must set it themselves.
        ''' </summary>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property k205CodIndivSpecified() As Boolean
            Get
                Return Me.k205CodIndivFieldSpecified
            End Get
            Set
                Me.k205CodIndivFieldSpecified = value
                Me.RaisePropertyChanged("k205CodIndivSpecified")
            End Set
        End Property
        
        ''' <summary>
        ''' Integer element whose presence follows k205CodLogrSpecified.
        ''' </summary>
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
        
        ''' <summary>
        ''' Integer element whose presence follows k205CodMunicSpecified. The separate municipioED
        ''' property is written independently of it.
        ''' </summary>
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
        
        ''' <summary>
        ''' Plain string element. Nothing leaves it out, and no length or format is checked here.
        ''' </summary>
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
        
        ''' <summary>
        ''' Stored as a plain Integer with no conversion, and written only when
        ''' k205DtValCnhSpecified is True.
        ''' </summary>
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
        
        ''' <summary>
        ''' Same pairing rule as the other Specified flags. False means the k205DtValCnh element is
        ''' neither sent nor was received.
        ''' </summary>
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
        ''' Written only when k205NroCpfSpecified is True. Leading zeros are not kept, as noted on
        ''' the backing field.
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
        ''' Kept as a string, unlike the numeric k205 members, so any leading zeros or separators in
        ''' it are preserved as given.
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
        ''' Written only when k205RegionalSpecified is True. The value is limited to the Short
        ''' range.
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
        ''' Long element, paired with k205RegistroSpecified.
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
        
        ''' <summary>
        ''' Plain string element with no Specified flag. Its presence depends only on whether it is
        ''' Nothing.
        ''' </summary>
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
        ''' Nested element serialized with municipioED's own element order, or left out when
        ''' Nothing.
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
        ''' Integer element written only when nroIntRegiaoSpecified is True.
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
        ''' Written only when statusSpecified is True, as a signed byte.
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
        
        ''' <summary>
        ''' Companion to status. Because 0 is a valid status value, this flag is the only way to
        ''' tell a sent 0 from an absent element.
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
        
        ''' <summary>
        ''' Nested element that is left out when Nothing. It shares its name with its type, like
        ''' individuoED and municipioED.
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
        ''' Short element, paired with tpCredenSpecified. It is the last serialized member, at Order
        ''' 26.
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
        ''' Handlers attached here run synchronously inside each setter, including during
        ''' deserialization, because XmlSerializer assigns through the public properties.
        ''' </summary>
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        ''' <summary>
        ''' RaiseEvent does nothing when no handler is attached, so setters work without
        ''' subscribers. Protected lets a subclass raise notifications for its own properties.
        ''' </summary>
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            ' A new event-args object is made on every call. An exception thrown by a handler
            ' propagates out of the setter after the field has already been updated.
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    
    ''' <summary>
    ''' Uses the same serialization settings as credenciadoProfissionalED. Instances appear nested
    ''' under its individuoED element and keep a dadosSessao field of their own, independent of the
    ''' outer record's.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.4260"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://expediente.caf.example/")>  _
    Public Class individuoED
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' Order numbering starts again at 0 here, because sequence numbers are scoped to each
        ''' class.
        ''' </summary>
        Private dadosSessaoField As sessionED
        
        Private k251CategAtualField As String
        
        ''' <summary>
        ''' Defaults to 0 with k251CodIndivFieldSpecified False, so the element is left out until
        ''' the flag is set.
        ''' </summary>
        Private k251CodIndivField As Integer
        
        Private k251CodIndivFieldSpecified As Boolean
        
        Private k251NomeField As String
        
        ''' <summary>
        ''' A Long, so leading zeros in an incoming value are not kept.
        ''' </summary>
        Private k251RegistroField As Long
        
        Private k251RegistroFieldSpecified As Boolean
        
        ''' <summary>
        ''' Plain Integer holding whatever number the element carries; no conversion is applied.
        ''' </summary>
        Private k251SamdValidField As Integer
        
        Private k251SamdValidFieldSpecified As Boolean
        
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
        
        ''' <summary>
        ''' String element left out when Nothing and written as an empty element when empty.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=1)>  _
        Public Property k251CategAtual() As String
            Get
                Return Me.k251CategAtualField
            End Get
            Set
                Me.k251CategAtualField = value
                Me.RaisePropertyChanged("k251CategAtual")
            End Set
        End Property
        
        ''' <summary>
        ''' Written only when k251CodIndivSpecified is True.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=2)>  _
        Public Property k251CodIndiv() As Integer
            Get
                Return Me.k251CodIndivField
            End Get
            Set
                Me.k251CodIndivField = value
                Me.RaisePropertyChanged("k251CodIndiv")
            End Set
        End Property
        
        ''' <summary>
        ''' For example, k251CodIndiv = 0 with this flag True writes an element containing 0, while
        ''' with the flag False nothing is written. Callers can therefore send an explicit zero.
        ''' </summary>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property k251CodIndivSpecified() As Boolean
            Get
                Return Me.k251CodIndivFieldSpecified
            End Get
            Set
                Me.k251CodIndivFieldSpecified = value
                Me.RaisePropertyChanged("k251CodIndivSpecified")
            End Set
        End Property
        
        ''' <summary>
        ''' Plain string element with no Specified companion.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=3)>  _
        Public Property k251Nome() As String
            Get
                Return Me.k251NomeField
            End Get
            Set
                Me.k251NomeField = value
                Me.RaisePropertyChanged("k251Nome")
            End Set
        End Property
        
        ''' <summary>
        ''' Long element, paired with k251RegistroSpecified.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=4)>  _
        Public Property k251Registro() As Long
            Get
                Return Me.k251RegistroField
            End Get
            Set
                Me.k251RegistroField = value
                Me.RaisePropertyChanged("k251Registro")
            End Set
        End Property
        
        ''' <summary>
        ''' Set to True by XmlSerializer when the k251Registro element is read. Left False, it keeps
        ''' the element out of the output.
        ''' </summary>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property k251RegistroSpecified() As Boolean
            Get
                Return Me.k251RegistroFieldSpecified
            End Get
            Set
                Me.k251RegistroFieldSpecified = value
                Me.RaisePropertyChanged("k251RegistroSpecified")
            End Set
        End Property
        
        ''' <summary>
        ''' Integer element, paired with k251SamdValidSpecified. It is the last serialized member,
        ''' at Order 5.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=5)>  _
        Public Property k251SamdValid() As Integer
            Get
                Return Me.k251SamdValidField
            End Get
            Set
                Me.k251SamdValidField = value
                Me.RaisePropertyChanged("k251SamdValid")
            End Set
        End Property
        
        ''' <summary>
        ''' Follows the same rule as the other Specified flags: False means no k251SamdValid element
        ''' is written, and a value read while it was absent stays 0.
        ''' </summary>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property k251SamdValidSpecified() As Boolean
            Get
                Return Me.k251SamdValidFieldSpecified
            End Get
            Set
                Me.k251SamdValidFieldSpecified = value
                Me.RaisePropertyChanged("k251SamdValidSpecified")
            End Set
        End Property
        
        ''' <summary>
        ''' Declared the same way as in credenciadoProfissionalED. Handlers run inside each setter,
        ''' including during deserialization.
        ''' </summary>
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        ''' <summary>
        ''' Does nothing when no handler is attached. An exception from a handler propagates out of
        ''' the setter after the field has changed.
        ''' </summary>
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    
End Namespace
