' Defines two data classes that XmlSerializer maps to and from XML: a credential record, and an
' individual record nested inside it through its individuoED property. Each class keeps one
' private field per XML element and exposes it through a property. Each setter stores the value
' and then calls RaisePropertyChanged, which fires the INotifyPropertyChanged event so bound views
' can refresh. Every numeric element is paired with an XmlIgnore Boolean ...Specified property,
' and the serializer writes that element only while the flag is True. String and object members
' need no flag because Nothing already marks them absent, and the Order numbers fix the sequence
' of child elements on output.
Option Strict Off
Option Explicit On

Imports System
Imports System.ComponentModel
Imports System.Diagnostics
Imports System.Xml.Serialization

Namespace RelatorioWS
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.4260"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://relatorio.caf.teltalix.com/")>  _
    Public Class credenciadoProfissionalED
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' Holds anoRegiao, the first child element written (Order 0); the order runs up to
        ''' tpCreden at 26. As a value type it can't be Nothing, so it starts at 0, and that 0 looks
        ''' like a real zero unless anoRegiaoFieldSpecified is checked as well.
        ''' </summary>
        Private anoRegiaoField As Integer
        
        ''' <summary>
        ''' Presence flag for anoRegiaoField, starting False. Until something sets it True, the
        ''' serializer leaves the anoRegiao element out even if anoRegiaoField holds a nonzero value
        ''' such as 5.
        ''' </summary>
        Private anoRegiaoFieldSpecified As Boolean
        
        ''' <summary>
        ''' Backs cafPenalidades. Each array item becomes its own repeated cafPenalidades element
        ''' with no wrapping element. Because IsNullable is true, a Nothing item is written as an
        ''' empty element marked xsi:nil rather than skipped, so the number of items survives a
        ''' round trip.
        ''' </summary>
        Private cafPenalidadesField() As profissionalED
        
        ''' <summary>
        ''' Nested sessionED element; being a reference, Nothing means the element is absent, so it
        ''' needs no Specified flag.
        ''' </summary>
        Private dadosSessaoField As sessionED
        
        ''' <summary>
        ''' Like every element in both classes, descRegional is written unqualified: the child
        ''' element carries no namespace even though its parent type sits in the XmlType namespace.
        ''' Incoming child elements that carry a namespace therefore do not bind to this member and
        ''' are ignored.
        ''' </summary>
        Private descRegionalField As String
        
        ''' <summary>
        ''' Holds the nested individuoED object declared later in this document. The serializer
        ''' writes it as one child element containing that object's own ordered members; the
        ''' property shares its type's name.
        ''' </summary>
        Private individuoEDField As individuoED
        
        Private k205Categ2rField As String
        
        Private k205Categ4rField As String
        
        ''' <summary>
        ''' Like every numeric field in this class, k205CepField has a companion ...FieldSpecified
        ''' Boolean, while the String and object fields have none.
        ''' </summary>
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
        ''' k205DtValCnhField is a plain Integer, so the serializer writes and reads it as a whole
        ''' number with no date conversion of any kind.
        ''' </summary>
        Private k205DtValCnhField As Integer
        
        Private k205DtValCnhFieldSpecified As Boolean
        
        Private k205NomeField As String
        
        Private k205NroField As String
        
        ''' <summary>
        ''' Long rather than Integer, so values beyond 2,147,483,647 fit. XML text outside the Long
        ''' range makes deserialization throw instead of truncating.
        ''' </summary>
        Private k205NroCpfField As Long
        
        Private k205NroCpfFieldSpecified As Boolean
        
        Private k205NroFoneField As String
        
        ''' <summary>
        ''' Short holds -32768 through 32767; an incoming value outside that range makes
        ''' deserialization throw rather than wrap around.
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
        ''' SByte limits status to -128 through 127. The serializer maps it to the XML schema byte
        ''' type, so any text outside that range fails to parse.
        ''' </summary>
        Private statusField As SByte
        
        Private statusFieldSpecified As Boolean
        
        Private tipoProfissionalEDField As tipoProfissionalED
        
        Private tpCredenField As Short
        
        Private tpCredenFieldSpecified As Boolean
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=0)>  _
        Public Property anoRegiao() As Integer
            Get
                ' Returns the stored value even when anoRegiaoSpecified is False. Callers reading
                ' any numeric property should check its flag to tell an absent element from a real
                ' 0.
                Return Me.anoRegiaoField
            End Get
            Set
                ' Assigning the value does not set anoRegiaoSpecified. Code that fills this object
                ' for output must set that flag too, or the value is dropped when serialized.
                Me.anoRegiaoField = value
                ' The notification fires on every assignment, even when the new value equals the
                ' old one, because the setter does no comparison.
                Me.RaisePropertyChanged("anoRegiao")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property anoRegiaoSpecified() As Boolean
            Get
                Return Me.anoRegiaoFieldSpecified
            End Get
            Set
                ' The flag raises its own notification under the name anoRegiaoSpecified, so a
                ' listener watching only anoRegiao misses changes in presence.
                Me.anoRegiaoFieldSpecified = value
                Me.RaisePropertyChanged("anoRegiaoSpecified")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute("cafPenalidades", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, IsNullable:=true, Order:=1)>  _
        Public Property cafPenalidades() As profissionalED()
            Get
                ' Returns the stored array reference, not a copy, so changing its items changes
                ' this record without raising PropertyChanged.
                Return Me.cafPenalidadesField
            End Get
            Set
                ' Only replacing the whole array raises the event. The array is stored as passed,
                ' so later edits the caller makes to it show up here.
                Me.cafPenalidadesField = value
                Me.RaisePropertyChanged("cafPenalidades")
            End Set
        End Property
        
        '''<remarks/>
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
        
        '''<remarks/>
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
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=4)>  _
        Public Property individuoED() As individuoED
            Get
                Return Me.individuoEDField
            End Get
            Set
                ' Stores the reference given. PropertyChanged events raised inside the nested
                ' individuoED do not reach listeners of this object, since nothing here subscribes
                ' to them.
                Me.individuoEDField = value
                Me.RaisePropertyChanged("individuoED")
            End Set
        End Property
        
        '''<remarks/>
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
        
        '''<remarks/>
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
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=7)>  _
        Public Property k205Cep() As Integer
            Get
                Return Me.k205CepField
            End Get
            Set
                ' Example: setting k205Cep to 12345 stores it and notifies, but the XML output
                ' contains no k205Cep element until k205CepSpecified is also True.
                Me.k205CepField = value
                Me.RaisePropertyChanged("k205Cep")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property k205CepSpecified() As Boolean
            Get
                Return Me.k205CepFieldSpecified
            End Get
            Set
                ' During deserialization the serializer sets this flag to True when the k205Cep
                ' element appears, so after reading, False means the element was missing.
                Me.k205CepFieldSpecified = value
                Me.RaisePropertyChanged("k205CepSpecified")
            End Set
        End Property
        
        '''<remarks/>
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
        
        '''<remarks/>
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
        
        '''<remarks/>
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
        
        '''<remarks/>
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
        
        '''<remarks/>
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
        
        '''<remarks/>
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
        
        '''<remarks/>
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
        
        '''<remarks/>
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
        
        '''<remarks/>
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
        
        '''<remarks/>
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
        
        '''<remarks/>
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
        
        '''<remarks/>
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
        
        '''<remarks/>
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
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=17)>  _
        Public Property k205NroCpf() As Long
            Get
                Return Me.k205NroCpfField
            End Get
            Set
                ' As a Long, a digit string with leading zeros loses them: 01234 is stored and
                ' written back as 1234.
                Me.k205NroCpfField = value
                Me.RaisePropertyChanged("k205NroCpf")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property k205NroCpfSpecified() As Boolean
            Get
                Return Me.k205NroCpfFieldSpecified
            End Get
            Set
                ' Clearing this flag hides k205NroCpf from output but keeps k205NroCpfField
                ' intact, so setting the flag True again restores the old value.
                Me.k205NroCpfFieldSpecified = value
                Me.RaisePropertyChanged("k205NroCpfSpecified")
            End Set
        End Property
        
        '''<remarks/>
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
        
        '''<remarks/>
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
        
        '''<remarks/>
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
        
        '''<remarks/>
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
        
        '''<remarks/>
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
        
        '''<remarks/>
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
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=22)>  _
        Public Property municipioED() As municipioED
            Get
                ' municipioED, like tipoProfissionalED further down, is a nested element whose
                ' members this class never touches; it only holds the reference.
                Return Me.municipioEDField
            End Get
            Set
                Me.municipioEDField = value
                Me.RaisePropertyChanged("municipioED")
            End Set
        End Property
        
        '''<remarks/>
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
        
        '''<remarks/>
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
        
        '''<remarks/>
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
        
        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property statusSpecified() As Boolean
            Get
                Return Me.statusFieldSpecified
            End Get
            Set
                ' Setting statusSpecified back to False later removes the status element from
                ' output again while leaving statusField unchanged.
                Me.statusFieldSpecified = value
                Me.RaisePropertyChanged("statusSpecified")
            End Set
        End Property
        
        '''<remarks/>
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
        
        '''<remarks/>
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
        
        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property tpCredenSpecified() As Boolean
            Get
                ' tpCredenSpecified is the last flag in this class. Like the others it is
                ' XmlIgnore, so it never appears in the XML itself and only steers whether
                ' tpCreden is written.
                Return Me.tpCredenFieldSpecified
            End Get
            Set
                Me.tpCredenFieldSpecified = value
                Me.RaisePropertyChanged("tpCredenSpecified")
            End Set
        End Property
        
        '''<remarks/>
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        '''<remarks/>
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            ' RaiseEvent does nothing when no handler is attached, so the setters work without
            ' listeners. When handlers exist, they run synchronously on the setter's thread in
            ' subscription order, before the setter returns. The method is Protected so that a
            ' derived class can notify for its own properties.
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.4260"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://relatorio.caf.teltalix.com/")>  _
    Public Class individuoED
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' individuoED carries its own dadosSessao, separate from the one on
        ''' credenciadoProfissionalED; nothing in either class keeps the two in step.
        ''' </summary>
        Private dadosSessaoField As sessionED
        
        Private k251CategAtualField As String
        
        ''' <summary>
        ''' Starts at 0; its k251CodIndivFieldSpecified partner decides whether the value is written
        ''' at all.
        ''' </summary>
        Private k251CodIndivField As Integer
        
        Private k251CodIndivFieldSpecified As Boolean
        
        Private k251NomeField As String
        
        ''' <summary>
        ''' Long, like k205Registro in the outer class, but the two are independent fields and no
        ''' code here copies or compares them.
        ''' </summary>
        Private k251RegistroField As Long
        
        Private k251RegistroFieldSpecified As Boolean
        
        Private k251SamdValidField As Integer
        
        Private k251SamdValidFieldSpecified As Boolean
        
        '''<remarks/>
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
        
        '''<remarks/>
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
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=2)>  _
        Public Property k251CodIndiv() As Integer
            Get
                Return Me.k251CodIndivField
            End Get
            Set
                ' Works like k205CodIndiv in the containing record: the value alone is not
                ' serialized until k251CodIndivSpecified is True.
                Me.k251CodIndivField = value
                Me.RaisePropertyChanged("k251CodIndiv")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property k251CodIndivSpecified() As Boolean
            Get
                Return Me.k251CodIndivFieldSpecified
            End Get
            Set
                ' After deserialization this reads True only if the k251CodIndiv element was
                ' present in the incoming XML.
                Me.k251CodIndivFieldSpecified = value
                Me.RaisePropertyChanged("k251CodIndivSpecified")
            End Set
        End Property
        
        '''<remarks/>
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
        
        '''<remarks/>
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
        
        '''<remarks/>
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
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=5)>  _
        Public Property k251SamdValid() As Integer
            Get
                Return Me.k251SamdValidField
            End Get
            Set
                ' Order 5 is the highest here, so when present k251SamdValid is always written as
                ' the last child inside an individuoED element.
                Me.k251SamdValidField = value
                Me.RaisePropertyChanged("k251SamdValid")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property k251SamdValidSpecified() As Boolean
            Get
                Return Me.k251SamdValidFieldSpecified
            End Get
            Set
                ' Same pattern as every flag in both classes: False by default, set True by the
                ' serializer on reading, and required to be True for the value to be written.
                Me.k251SamdValidFieldSpecified = value
                Me.RaisePropertyChanged("k251SamdValidSpecified")
            End Set
        End Property
        
        '''<remarks/>
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        '''<remarks/>
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            ' Passes Me as sender, so a handler attached to both classes can tell an individuoED
            ' change from one on the containing record by checking the sender's type.
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    
End Namespace
