' Defines the data shapes exchanged with a SOAP web service for two kinds of criteria, each
' carrying a list of destination-type entries, so XmlSerializer can turn them into XML and back.
' Each criterion class holds an array of its matching destination class, and both levels repeat
' the same integer criterion number and a session object. Every optional value-type element is
' paired with a Boolean Specified flag that the serializer reads on write and sets on read;
' callers must set both for a value to reach the wire. Every property setter raises
' PropertyChanged, so bound views refresh after any assignment.
Option Strict Off
Option Explicit On

Imports System.ComponentModel
Imports System.Xml.Serialization

Namespace CredenciadoProfissionalWS
    
    ''' <summary>
    ''' Maps the class to the service's XML namespace, so its elements validate against that schema;
    ''' Serializable also allows binary or remoting copies, and DebuggerStepThrough makes the
    ''' debugger skip these accessors when stepping.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.8009"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(Namespace:="http://credenciadoprofissional.caf.teltalix.com/")>  _
    Public Class criterioFiscDenunciaED
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' Backing fields are touched only by the properties below, so every change goes through a
        ''' setter that raises PropertyChanged.
        ''' </summary>
        Private ajudaField As String
        
        Private codGddTipoAvaliacaoField As Short
        
        ''' <summary>
        ''' XmlSerializer pairs this flag with codGddTipoAvaliacaoField by name: False means the
        ''' element is left out on write, and the serializer sets it True on read when the element
        ''' is present.
        ''' </summary>
        Private codGddTipoAvaliacaoFieldSpecified As Boolean
        
        Private dadosSessaoField As sessionED
        
        Private descricaoField As String
        
        Private indHomologacaoCafField As String
        
        Private indRelatorioFiscalizacaoField As String
        
        Private nroIntCritFiscDenunciaField As Integer
        
        Private nroIntCritFiscDenunciaFieldSpecified As Boolean
        
        Private temAvaliacaoField As Boolean
        
        Private temAvaliacaoFieldSpecified As Boolean
        
        ''' <summary>
        ''' Holds the child entries as a plain array, so adding an entry means building a new,
        ''' larger array and assigning it through the property.
        ''' </summary>
        Private tipoDestinoCritDenunciaEDField() As tipoDestinoCritDenunciaED
        
        ''' <summary>
        ''' SByte limits the value to -128..127; a reply element outside that range makes
        ''' deserialization throw instead of truncating.
        ''' </summary>
        Private tpSituacaoField As SByte
        
        Private tpSituacaoFieldSpecified As Boolean
        
        ''' <summary>
        ''' Once any member uses Order, XmlSerializer requires every serialized member to have one;
        ''' the numbers fix the element sequence on write and the sequence expected on read. A
        ''' string left as Nothing is written as no element at all.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=0)>  _
        Public Property ajuda() As String
            Get
                Return Me.ajudaField
            End Get
            Set
                Me.ajudaField = value
                ' Raised on every assignment, even when the new value equals the old one, so
                ' listeners may see redundant notifications.
                Me.RaisePropertyChanged("ajuda")
            End Set
        End Property
        
        ''' <summary>
        ''' As a value type this always holds a number (0 by default), so only
        ''' codGddTipoAvaliacaoSpecified decides whether it is sent.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=1)>  _
        Public Property codGddTipoAvaliacao() As Short
            Get
                Return Me.codGddTipoAvaliacaoField
            End Get
            Set
                Me.codGddTipoAvaliacaoField = value
                Me.RaisePropertyChanged("codGddTipoAvaliacao")
            End Set
        End Property
        
        ''' <summary>
        ''' XmlIgnore keeps the flag out of the XML itself. Example: setting codGddTipoAvaliacao = 5
        ''' while this stays False sends no codGddTipoAvaliacao element, and the service sees the
        ''' value as absent rather than 5.
        ''' </summary>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property codGddTipoAvaliacaoSpecified() As Boolean
            Get
                Return Me.codGddTipoAvaliacaoFieldSpecified
            End Get
            Set
                Me.codGddTipoAvaliacaoFieldSpecified = value
                ' Flag changes notify listeners as well, so a bound control can react when a value
                ' becomes present or absent.
                Me.RaisePropertyChanged("codGddTipoAvaliacaoSpecified")
            End Set
        End Property
        
        ''' <summary>
        ''' The session object travels inside the criterion itself, and again inside each
        ''' destination entry, so each level carries its own dadosSessao.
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
        ''' Unqualified form writes this and the other child elements without a namespace prefix,
        ''' while the enclosing type uses the namespace set on the class.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=3)>  _
        Public Property descricao() As String
            Get
                Return Me.descricaoField
            End Get
            Set
                Me.descricaoField = value
                Me.RaisePropertyChanged("descricao")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=4)>  _
        Public Property indHomologacaoCaf() As String
            Get
                Return Me.indHomologacaoCafField
            End Get
            Set
                Me.indHomologacaoCafField = value
                Me.RaisePropertyChanged("indHomologacaoCaf")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=5)>  _
        Public Property indRelatorioFiscalizacao() As String
            Get
                Return Me.indRelatorioFiscalizacaoField
            End Get
            Set
                Me.indRelatorioFiscalizacaoField = value
                Me.RaisePropertyChanged("indRelatorioFiscalizacao")
            End Set
        End Property
        
        ''' <summary>
        ''' The same number appears on each tipoDestinoCritDenunciaED entry; nothing here copies it
        ''' down to the children, so callers set it at each level.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=6)>  _
        Public Property nroIntCritFiscDenuncia() As Integer
            Get
                Return Me.nroIntCritFiscDenunciaField
            End Get
            Set
                Me.nroIntCritFiscDenunciaField = value
                Me.RaisePropertyChanged("nroIntCritFiscDenuncia")
            End Set
        End Property
        
        ''' <summary>
        ''' Must be True for nroIntCritFiscDenuncia to be written; a reply without that element
        ''' leaves the number at 0 and this flag False.
        ''' </summary>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property nroIntCritFiscDenunciaSpecified() As Boolean
            Get
                Return Me.nroIntCritFiscDenunciaFieldSpecified
            End Get
            Set
                Me.nroIntCritFiscDenunciaFieldSpecified = value
                Me.RaisePropertyChanged("nroIntCritFiscDenunciaSpecified")
            End Set
        End Property
        
        ''' <summary>
        ''' With temAvaliacaoSpecified False, a False here cannot be told apart from an element that
        ''' was never sent.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=7)>  _
        Public Property temAvaliacao() As Boolean
            Get
                Return Me.temAvaliacaoField
            End Get
            Set
                Me.temAvaliacaoField = value
                Me.RaisePropertyChanged("temAvaliacao")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property temAvaliacaoSpecified() As Boolean
            Get
                Return Me.temAvaliacaoFieldSpecified
            End Get
            Set
                Me.temAvaliacaoFieldSpecified = value
                Me.RaisePropertyChanged("temAvaliacaoSpecified")
            End Set
        End Property
        
        ''' <summary>
        ''' XmlElement on an array writes one repeated sibling element per item with no wrapper.
        ''' Example: two entries produce two tipoDestinoCritDenunciaED elements; an array left as
        ''' Nothing produces none, and a Nothing item inside the array is written as an element
        ''' marked xsi:nil because of IsNullable.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute("tipoDestinoCritDenunciaED", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, IsNullable:=True, Order:=8)>  _
        Public Property tipoDestinoCritDenunciaED() As tipoDestinoCritDenunciaED()
            Get
                Return Me.tipoDestinoCritDenunciaEDField
            End Get
            Set
                Me.tipoDestinoCritDenunciaEDField = value
                Me.RaisePropertyChanged("tipoDestinoCritDenunciaED")
            End Set
        End Property
        
        ''' <summary>
        ''' Last in the sequence; on read, elements must arrive in the Order given here for the
        ''' serializer to map them.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=9)>  _
        Public Property tpSituacao() As SByte
            Get
                Return Me.tpSituacaoField
            End Get
            Set
                Me.tpSituacaoField = value
                Me.RaisePropertyChanged("tpSituacao")
            End Set
        End Property
        
        ''' <summary>
        ''' Same pairing rule as the other Specified flags: tpSituacao is sent only while this is
        ''' True.
        ''' </summary>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property tpSituacaoSpecified() As Boolean
            Get
                Return Me.tpSituacaoFieldSpecified
            End Get
            Set
                Me.tpSituacaoFieldSpecified = value
                Me.RaisePropertyChanged("tpSituacaoSpecified")
            End Set
        End Property
        
        ''' <summary>
        ''' Satisfies INotifyPropertyChanged, letting data binding observe every property of this
        ''' class.
        ''' </summary>
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        ''' <summary>
        ''' Single point through which every setter notifies; it is Protected so a derived class can
        ''' raise the same event for its own members.
        ''' </summary>
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            ' RaiseEvent does nothing when no handler is attached, so setters work without
            ' subscribers; handlers run on the caller's thread, during the assignment.
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    
    ''' <summary>
    ''' Destination entry nested inside criterioFiscDenunciaED; it uses the same namespace and the
    ''' same notify-on-set and Specified pattern as its parent.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.8009"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(Namespace:="http://credenciadoprofissional.caf.teltalix.com/")>  _
    Public Class tipoDestinoCritDenunciaED
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        Private codGddTipoDestinoField As Short
        
        ''' <summary>
        ''' Controls whether codGddTipoDestino is written; the serializer sets it on read when the
        ''' element is present.
        ''' </summary>
        Private codGddTipoDestinoFieldSpecified As Boolean
        
        ''' <summary>
        ''' Each entry keeps its own session reference, separate from the parent criterion's
        ''' dadosSessao.
        ''' </summary>
        Private dadosSessaoField As sessionED
        
        ''' <summary>
        ''' Repeats the parent criterion's number so an entry can be linked back to its criterion
        ''' when sent on its own.
        ''' </summary>
        Private nroIntCritFiscDenunciaField As Integer
        
        Private nroIntCritFiscDenunciaFieldSpecified As Boolean
        
        ''' <summary>
        ''' Number of this destination entry itself, distinct from the criterion number above it.
        ''' </summary>
        Private nroIntTpDesCritDenuField As Integer
        
        Private nroIntTpDesCritDenuFieldSpecified As Boolean
        
        ''' <summary>
        ''' Order restarts at 0 here because each class defines its own element sequence.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=0)>  _
        Public Property codGddTipoDestino() As Short
            Get
                Return Me.codGddTipoDestinoField
            End Get
            Set
                Me.codGddTipoDestinoField = value
                Me.RaisePropertyChanged("codGddTipoDestino")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property codGddTipoDestinoSpecified() As Boolean
            Get
                Return Me.codGddTipoDestinoFieldSpecified
            End Get
            Set
                Me.codGddTipoDestinoFieldSpecified = value
                Me.RaisePropertyChanged("codGddTipoDestinoSpecified")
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
        ''' Only emitted while nroIntCritFiscDenunciaSpecified is True; a parent holding the number
        ''' does not make the child send it.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=2)>  _
        Public Property nroIntCritFiscDenuncia() As Integer
            Get
                Return Me.nroIntCritFiscDenunciaField
            End Get
            Set
                Me.nroIntCritFiscDenunciaField = value
                Me.RaisePropertyChanged("nroIntCritFiscDenuncia")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property nroIntCritFiscDenunciaSpecified() As Boolean
            Get
                Return Me.nroIntCritFiscDenunciaFieldSpecified
            End Get
            Set
                Me.nroIntCritFiscDenunciaFieldSpecified = value
                Me.RaisePropertyChanged("nroIntCritFiscDenunciaSpecified")
            End Set
        End Property
        
        ''' <summary>
        ''' Last element of the entry; a value of 0 with the flag False is treated as absent.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=3)>  _
        Public Property nroIntTpDesCritDenu() As Integer
            Get
                Return Me.nroIntTpDesCritDenuField
            End Get
            Set
                Me.nroIntTpDesCritDenuField = value
                Me.RaisePropertyChanged("nroIntTpDesCritDenu")
            End Set
        End Property
        
        ''' <summary>
        ''' The flag's name must match nroIntTpDesCritDenu plus the Specified suffix exactly, or the
        ''' serializer no longer links the two.
        ''' </summary>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property nroIntTpDesCritDenuSpecified() As Boolean
            Get
                Return Me.nroIntTpDesCritDenuFieldSpecified
            End Get
            Set
                Me.nroIntTpDesCritDenuFieldSpecified = value
                Me.RaisePropertyChanged("nroIntTpDesCritDenuSpecified")
            End Set
        End Property
        
        ''' <summary>
        ''' Same notification contract as the parent class, so entries inside the array can be bound
        ''' one by one.
        ''' </summary>
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            ' A new PropertyChangedEventArgs is allocated on each call; listeners get only the
            ' property name, not the old or new value.
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    
    ''' <summary>
    ''' Second criterion kind, with the same layout as criterioFiscDenunciaED plus
    ''' codGddNaturezaInfr and controlePropriedades, which shifts the Order numbers of the later
    ''' elements.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.8009"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(Namespace:="http://credenciadoprofissional.caf.teltalix.com/")>  _
    Public Class criterioFiscFptED
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        Private ajudaField As String
        
        ''' <summary>
        ''' SByte backing value; like the other value-type fields, it is paired with a Specified
        ''' flag that decides whether it is sent.
        ''' </summary>
        Private codGddNaturezaInfrField As SByte
        
        Private codGddNaturezaInfrFieldSpecified As Boolean
        
        Private codGddTipoAvaliacaoField As Short
        
        Private codGddTipoAvaliacaoFieldSpecified As Boolean
        
        ''' <summary>
        ''' Held as an element of its own type at Order 3; this class only stores and notifies on
        ''' it.
        ''' </summary>
        Private controlePropriedadesField As controlePropriedades
        
        Private dadosSessaoField As sessionED
        
        Private descricaoField As String
        
        Private indHomologacaoCafField As String
        
        Private nroIntCritFiscFptField As Integer
        
        Private nroIntCritFiscFptFieldSpecified As Boolean
        
        Private temAvaliacaoField As Boolean
        
        Private temAvaliacaoFieldSpecified As Boolean
        
        ''' <summary>
        ''' Children are tipoDestinoCritFptED entries, not the Denuncia entry type, though the two
        ''' share the same shape.
        ''' </summary>
        Private tipoDestinoCritFptEDField() As tipoDestinoCritFptED
        
        Private tpSituacaoField As SByte
        
        Private tpSituacaoFieldSpecified As Boolean
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=0)>  _
        Public Property ajuda() As String
            Get
                Return Me.ajudaField
            End Get
            Set
                Me.ajudaField = value
                Me.RaisePropertyChanged("ajuda")
            End Set
        End Property
        
        ''' <summary>
        ''' Placed at Order 1, between ajuda and codGddTipoAvaliacao; reordering these attributes
        ''' changes the XML the service receives.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=1)>  _
        Public Property codGddNaturezaInfr() As SByte
            Get
                Return Me.codGddNaturezaInfrField
            End Get
            Set
                Me.codGddNaturezaInfrField = value
                Me.RaisePropertyChanged("codGddNaturezaInfr")
            End Set
        End Property
        
        ''' <summary>
        ''' Must be set True alongside codGddNaturezaInfr, otherwise the value stays local and is
        ''' never sent.
        ''' </summary>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property codGddNaturezaInfrSpecified() As Boolean
            Get
                Return Me.codGddNaturezaInfrFieldSpecified
            End Get
            Set
                Me.codGddNaturezaInfrFieldSpecified = value
                Me.RaisePropertyChanged("codGddNaturezaInfrSpecified")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=2)>  _
        Public Property codGddTipoAvaliacao() As Short
            Get
                Return Me.codGddTipoAvaliacaoField
            End Get
            Set
                Me.codGddTipoAvaliacaoField = value
                Me.RaisePropertyChanged("codGddTipoAvaliacao")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property codGddTipoAvaliacaoSpecified() As Boolean
            Get
                Return Me.codGddTipoAvaliacaoFieldSpecified
            End Get
            Set
                Me.codGddTipoAvaliacaoFieldSpecified = value
                Me.RaisePropertyChanged("codGddTipoAvaliacaoSpecified")
            End Set
        End Property
        
        ''' <summary>
        ''' Sits before dadosSessao in the sequence, so on read a controlePropriedades element must
        ''' precede the session element.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=3)>  _
        Public Property controlePropriedades() As controlePropriedades
            Get
                Return Me.controlePropriedadesField
            End Get
            Set
                Me.controlePropriedadesField = value
                Me.RaisePropertyChanged("controlePropriedades")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=4)>  _
        Public Property dadosSessao() As sessionED
            Get
                Return Me.dadosSessaoField
            End Get
            Set
                Me.dadosSessaoField = value
                Me.RaisePropertyChanged("dadosSessao")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=5)>  _
        Public Property descricao() As String
            Get
                Return Me.descricaoField
            End Get
            Set
                Me.descricaoField = value
                Me.RaisePropertyChanged("descricao")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=6)>  _
        Public Property indHomologacaoCaf() As String
            Get
                Return Me.indHomologacaoCafField
            End Get
            Set
                Me.indHomologacaoCafField = value
                Me.RaisePropertyChanged("indHomologacaoCaf")
            End Set
        End Property
        
        ''' <summary>
        ''' Counterpart of nroIntCritFiscDenuncia for this criterion kind, repeated on each
        ''' tipoDestinoCritFptED entry.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=7)>  _
        Public Property nroIntCritFiscFpt() As Integer
            Get
                Return Me.nroIntCritFiscFptField
            End Get
            Set
                Me.nroIntCritFiscFptField = value
                Me.RaisePropertyChanged("nroIntCritFiscFpt")
            End Set
        End Property
        
        ''' <summary>
        ''' Paired flag for nroIntCritFiscFpt; the serializer sets it on read when the element is
        ''' present.
        ''' </summary>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property nroIntCritFiscFptSpecified() As Boolean
            Get
                Return Me.nroIntCritFiscFptFieldSpecified
            End Get
            Set
                Me.nroIntCritFiscFptFieldSpecified = value
                Me.RaisePropertyChanged("nroIntCritFiscFptSpecified")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=8)>  _
        Public Property temAvaliacao() As Boolean
            Get
                Return Me.temAvaliacaoField
            End Get
            Set
                Me.temAvaliacaoField = value
                Me.RaisePropertyChanged("temAvaliacao")
            End Set
        End Property
        
        ''' <summary>
        ''' With this False, neither True nor False is sent for temAvaliacao.
        ''' </summary>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property temAvaliacaoSpecified() As Boolean
            Get
                Return Me.temAvaliacaoFieldSpecified
            End Get
            Set
                Me.temAvaliacaoFieldSpecified = value
                Me.RaisePropertyChanged("temAvaliacaoSpecified")
            End Set
        End Property
        
        ''' <summary>
        ''' Same repeated-element rule as the other criterion: one tipoDestinoCritFptED element per
        ''' array item, none for a Nothing array, and xsi:nil for a Nothing item.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute("tipoDestinoCritFptED", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, IsNullable:=True, Order:=9)>  _
        Public Property tipoDestinoCritFptED() As tipoDestinoCritFptED()
            Get
                Return Me.tipoDestinoCritFptEDField
            End Get
            Set
                Me.tipoDestinoCritFptEDField = value
                Me.RaisePropertyChanged("tipoDestinoCritFptED")
            End Set
        End Property
        
        ''' <summary>
        ''' Order 10 rather than 9 because of the two extra members earlier in this class.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=10)>  _
        Public Property tpSituacao() As SByte
            Get
                Return Me.tpSituacaoField
            End Get
            Set
                Me.tpSituacaoField = value
                Me.RaisePropertyChanged("tpSituacao")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property tpSituacaoSpecified() As Boolean
            Get
                Return Me.tpSituacaoFieldSpecified
            End Get
            Set
                Me.tpSituacaoFieldSpecified = value
                Me.RaisePropertyChanged("tpSituacaoSpecified")
            End Set
        End Property
        
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        ''' <summary>
        ''' Same notification helper as the other classes; every setter in this class goes through
        ''' it.
        ''' </summary>
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    
    ''' <summary>
    ''' Destination entry nested inside criterioFiscFptED; it adds controlePropriedades compared
    ''' with tipoDestinoCritDenunciaED.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.8009"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(Namespace:="http://credenciadoprofissional.caf.teltalix.com/")>  _
    Public Class tipoDestinoCritFptED
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        Private codGddTipoDestinoField As Short
        
        Private codGddTipoDestinoFieldSpecified As Boolean
        
        ''' <summary>
        ''' Lets each entry carry its own controlePropriedades, separate from the one on the parent
        ''' criterion.
        ''' </summary>
        Private controlePropriedadesField As controlePropriedades
        
        Private dadosSessaoField As sessionED
        
        ''' <summary>
        ''' Repeats the parent's nroIntCritFiscFpt, and like the other numbers it is sent only while
        ''' its Specified flag is True.
        ''' </summary>
        Private nroIntCritFiscFptField As Integer
        
        Private nroIntCritFiscFptFieldSpecified As Boolean
        
        Private nroIntTpDestCritFptField As Integer
        
        Private nroIntTpDestCritFptFieldSpecified As Boolean
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=0)>  _
        Public Property codGddTipoDestino() As Short
            Get
                Return Me.codGddTipoDestinoField
            End Get
            Set
                Me.codGddTipoDestinoField = value
                Me.RaisePropertyChanged("codGddTipoDestino")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property codGddTipoDestinoSpecified() As Boolean
            Get
                Return Me.codGddTipoDestinoFieldSpecified
            End Get
            Set
                Me.codGddTipoDestinoFieldSpecified = value
                Me.RaisePropertyChanged("codGddTipoDestinoSpecified")
            End Set
        End Property
        
        ''' <summary>
        ''' Order 1 places controlePropriedades between codGddTipoDestino and dadosSessao in the
        ''' entry's XML.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=1)>  _
        Public Property controlePropriedades() As controlePropriedades
            Get
                Return Me.controlePropriedadesField
            End Get
            Set
                Me.controlePropriedadesField = value
                Me.RaisePropertyChanged("controlePropriedades")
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
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=3)>  _
        Public Property nroIntCritFiscFpt() As Integer
            Get
                Return Me.nroIntCritFiscFptField
            End Get
            Set
                Me.nroIntCritFiscFptField = value
                Me.RaisePropertyChanged("nroIntCritFiscFpt")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property nroIntCritFiscFptSpecified() As Boolean
            Get
                Return Me.nroIntCritFiscFptFieldSpecified
            End Get
            Set
                Me.nroIntCritFiscFptFieldSpecified = value
                Me.RaisePropertyChanged("nroIntCritFiscFptSpecified")
            End Set
        End Property
        
        ''' <summary>
        ''' Number of this entry itself; 0 with nroIntTpDestCritFptSpecified False means the service
        ''' did not send one.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=4)>  _
        Public Property nroIntTpDestCritFpt() As Integer
            Get
                Return Me.nroIntTpDestCritFptField
            End Get
            Set
                Me.nroIntTpDestCritFptField = value
                Me.RaisePropertyChanged("nroIntTpDestCritFpt")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property nroIntTpDestCritFptSpecified() As Boolean
            Get
                Return Me.nroIntTpDestCritFptFieldSpecified
            End Get
            Set
                Me.nroIntTpDestCritFptFieldSpecified = value
                Me.RaisePropertyChanged("nroIntTpDestCritFptSpecified")
            End Set
        End Property
        
        ''' <summary>
        ''' Exposes change notification so a list of these entries can be bound and kept in sync as
        ''' properties are assigned.
        ''' </summary>
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        ''' <summary>
        ''' Called by every setter after the field is written, so a handler reading the property
        ''' sees the new value.
        ''' </summary>
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    
End Namespace
