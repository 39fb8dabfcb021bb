' Defines three XML data classes that carry an evaluation, the criterion it refers to and that
' criterion's destination types through XmlSerializer-based messages. avaliacaoED holds a
' criterioFiscalizacaoCrdED in crdCriterioFiscalizacaoED, and that object holds an array of
' crdTipoDestinoCriterioED, so one serialized evaluation nests all three. Every property setter
' stores its value and then raises PropertyChanged with the property's own name, so bound views
' see each change. Each value-type element has a companion XmlIgnore "Specified" Boolean that
' decides whether the element is written. The same ids, such as nroIntCritFiscCrd, sit at several
' levels as independent copies that no code here keeps in agreement.
Imports System.ComponentModel
Imports System.Xml.Serialization

Namespace CredenciadoProfissionalWS
    
    ''' <summary>
    ''' Serialized into the namespace set by XmlType, with its children unqualified.
    ''' DebuggerStepThrough makes the debugger step over these accessors, and
    ''' DesignerCategory("code") opens the file in the code editor, not a designer. Most members are
    ''' typed references to other data classes; the integer and Short ids each come with a Specified
    ''' flag.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.8009"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://credenciadoprofissional.caf.teltalix.com/")>  _
    Public Class avaliacaoED
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        Private ajudaField As String
        
        ''' <summary>
        ''' Value-type fields cannot hold Nothing, so an unset Short reads as 0; the paired
        ''' Specified field below is what tells "absent" from a real 0.
        ''' </summary>
        Private codGddTipoAvaliacaoField As Short
        
        ''' <summary>
        ''' Defaults to False, so codGddTipoAvaliacao is left out of the XML until a caller or the
        ''' deserializer sets this to True.
        ''' </summary>
        Private codGddTipoAvaliacaoFieldSpecified As Boolean
        
        Private controlePropriedadesField As controlePropriedades
        
        ''' <summary>
        ''' Holds the nested criterion object; Nothing here means no crdCriterioFiscalizacaoED
        ''' element is written.
        ''' </summary>
        Private crdCriterioFiscalizacaoEDField As criterioFiscalizacaoCrdED
        
        Private criterioFiscDenunciaEDField As criterioFiscDenunciaED
        
        Private criterioFiscFptEDField As criterioFiscFptED
        
        Private criterioFiscalizacaoCredenciadoEDField As criterioFiscalizacaoCredenciadoED
        
        Private dadosSessaoField As sessionED
        
        Private descricaoCriterioField As String
        
        ''' <summary>
        ''' Stored as a plain array reference; the property hands out this same instance, not a
        ''' copy.
        ''' </summary>
        Private destinoField() As destinoED
        
        Private habCriterioFiscalizacaoEDField As criterioFiscalizacaoHabED
        
        Private historicoAvaliacaoEDField() As historicoAvaliacaoED
        
        ''' <summary>
        ''' First of the Integer ids, each followed by its own Specified flag; the pairs keep the
        ''' same field-then-flag order down to nroIntTipoResultado.
        ''' </summary>
        Private nroIntAvaliacaoField As Integer
        
        Private nroIntAvaliacaoFieldSpecified As Boolean
        
        Private nroIntCritFiscCrdField As Integer
        
        Private nroIntCritFiscCrdFieldSpecified As Boolean
        
        Private nroIntCritFiscCredenField As Integer
        
        Private nroIntCritFiscCredenFieldSpecified As Boolean
        
        Private nroIntCritFiscDenunciaField As Integer
        
        Private nroIntCritFiscDenunciaFieldSpecified As Boolean
        
        Private nroIntCritFiscFptField As Integer
        
        Private nroIntCritFiscFptFieldSpecified As Boolean
        
        Private nroIntCritFiscHabField As Integer
        
        Private nroIntCritFiscHabFieldSpecified As Boolean
        
        Private nroIntCritFiscVeiField As Integer
        
        Private nroIntCritFiscVeiFieldSpecified As Boolean
        
        Private nroIntItemFiscalizadoField As Integer
        
        Private nroIntItemFiscalizadoFieldSpecified As Boolean
        
        Private nroIntSubCritAssocCritField As Integer
        
        Private nroIntSubCritAssocCritFieldSpecified As Boolean
        
        Private nroIntTipoGrauField As Integer
        
        Private nroIntTipoGrauFieldSpecified As Boolean
        
        Private nroIntTipoResultadoField As Integer
        
        Private nroIntTipoResultadoFieldSpecified As Boolean
        
        Private subCritAssocCritEDField As subCritAssocCritED
        
        Private tipoGrauEDField As tipoGrauED
        
        Private tipoResultadoEDField As tipoResultadoED
        
        Private veiCriterioFiscalizacaoEDField As criterioFiscalizacaoVeiED
        
        ''' <summary>
        ''' Order:=0 fixes this as the first child element; because the class uses Order on its
        ''' elements, a new serialized property must also get an Order or serialization of the type
        ''' fails. A Nothing string is left out, not written empty.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=0)>  _
        Public Property ajuda() As String
            Get
                Return Me.ajudaField
            End Get
            Set
                ' The field is assigned before the event is raised so any PropertyChanged handler
                ' that reads ajuda already sees the new value.
                Me.ajudaField = value
                ' Raised on every set, even when the new value equals the old one, because there
                ' is no comparison.
                Me.RaisePropertyChanged("ajuda")
            End Set
        End Property
        
        ''' <summary>
        ''' Short holds -32768 to 32767; incoming text such as 40000 cannot be read into it and
        ''' makes deserialization fail instead of being clipped.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=1)>  _
        Public Property codGddTipoAvaliacao() As Short
            Get
                Return Me.codGddTipoAvaliacaoField
            End Get
            Set
                ' Setting the value does not touch codGddTipoAvaliacaoSpecified; a caller that
                ' sets 5 here but leaves the flag False sends no codGddTipoAvaliacao element at
                ' all.
                Me.codGddTipoAvaliacaoField = value
                Me.RaisePropertyChanged("codGddTipoAvaliacao")
            End Set
        End Property
        
        ''' <summary>
        ''' XmlIgnore keeps this flag out of the XML itself; XmlSerializer reads it to decide
        ''' whether to write codGddTipoAvaliacao and sets it to True when that element is present in
        ''' input.
        ''' </summary>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property codGddTipoAvaliacaoSpecified() As Boolean
            Get
                Return Me.codGddTipoAvaliacaoFieldSpecified
            End Get
            Set
                Me.codGddTipoAvaliacaoFieldSpecified = value
                ' Notifies under the flag's own name, so a listener for "codGddTipoAvaliacao" does
                ' not hear flag changes.
                Me.RaisePropertyChanged("codGddTipoAvaliacaoSpecified")
            End Set
        End Property
        
        ''' <summary>
        ''' Reference-typed elements need no Specified flag: Nothing means the element is omitted,
        ''' any instance means it is written.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=2)>  _
        Public Property controlePropriedades() As controlePropriedades
            Get
                Return Me.controlePropriedadesField
            End Get
            Set
                Me.controlePropriedadesField = value
                Me.RaisePropertyChanged("controlePropriedades")
            End Set
        End Property
        
        ''' <summary>
        ''' This is where the evaluation links to a criterioFiscalizacaoCrdED; that object's own
        ''' nroIntCritFiscCrd and codGddTipoAvaliacao are separate from the same-named members on
        ''' this class.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=3)>  _
        Public Property crdCriterioFiscalizacaoED() As criterioFiscalizacaoCrdED
            Get
                Return Me.crdCriterioFiscalizacaoEDField
            End Get
            Set
                ' Only the reference changes here; edits made later to properties of the stored
                ' object raise that object's PropertyChanged, not this one's.
                Me.crdCriterioFiscalizacaoEDField = value
                Me.RaisePropertyChanged("crdCriterioFiscalizacaoED")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=4)>  _
        Public Property criterioFiscDenunciaED() As criterioFiscDenunciaED
            Get
                Return Me.criterioFiscDenunciaEDField
            End Get
            Set
                Me.criterioFiscDenunciaEDField = value
                Me.RaisePropertyChanged("criterioFiscDenunciaED")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=5)>  _
        Public Property criterioFiscFptED() As criterioFiscFptED
            Get
                Return Me.criterioFiscFptEDField
            End Get
            Set
                Me.criterioFiscFptEDField = value
                Me.RaisePropertyChanged("criterioFiscFptED")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=6)>  _
        Public Property criterioFiscalizacaoCredenciadoED() As criterioFiscalizacaoCredenciadoED
            Get
                Return Me.criterioFiscalizacaoCredenciadoEDField
            End Get
            Set
                Me.criterioFiscalizacaoCredenciadoEDField = value
                Me.RaisePropertyChanged("criterioFiscalizacaoCredenciadoED")
            End Set
        End Property
        
        ''' <summary>
        ''' Each of the three classes has its own dadosSessao; assigning one here does not fill the
        ''' nested objects' copies.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=7)>  _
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
        ''' Order 8 places descricaoCriterio after dadosSessao; the Order values, not the order of
        ''' declarations, decide the element sequence.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=8)>  _
        Public Property descricaoCriterio() As String
            Get
                Return Me.descricaoCriterioField
            End Get
            Set
                Me.descricaoCriterioField = value
                Me.RaisePropertyChanged("descricaoCriterio")
            End Set
        End Property
        
        ''' <summary>
        ''' XmlElement on an array writes one repeated "destino" element per item with no wrapper
        ''' element, and IsNullable:=True writes a Nothing item as an element marked xsi:nil. A
        ''' Nothing array writes no destino elements.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute("destino", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, IsNullable:=True, Order:=9)>  _
        Public Property destino() As destinoED()
            Get
                ' Returns the stored array itself, so replacing an item in place changes this
                ' object without raising PropertyChanged; assign a new array to get the event.
                Return Me.destinoField
            End Get
            Set
                Me.destinoField = value
                Me.RaisePropertyChanged("destino")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=10)>  _
        Public Property habCriterioFiscalizacaoED() As criterioFiscalizacaoHabED
            Get
                Return Me.habCriterioFiscalizacaoEDField
            End Get
            Set
                Me.habCriterioFiscalizacaoEDField = value
                Me.RaisePropertyChanged("habCriterioFiscalizacaoED")
            End Set
        End Property
        
        ''' <summary>
        ''' Same repeated-element layout as destino; for example, two entries produce two sibling
        ''' historicoAvaliacaoED elements at position 11.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute("historicoAvaliacaoED", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, IsNullable:=True, Order:=11)>  _
        Public Property historicoAvaliacaoED() As historicoAvaliacaoED()
            Get
                Return Me.historicoAvaliacaoEDField
            End Get
            Set
                Me.historicoAvaliacaoEDField = value
                Me.RaisePropertyChanged("historicoAvaliacaoED")
            End Set
        End Property
        
        ''' <summary>
        ''' Example: nroIntAvaliacao = 42 with nroIntAvaliacaoSpecified = True is written as a
        ''' nroIntAvaliacao element containing 42; with the flag False the receiver gets no element
        ''' and cannot see the 42.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=12)>  _
        Public Property nroIntAvaliacao() As Integer
            Get
                Return Me.nroIntAvaliacaoField
            End Get
            Set
                Me.nroIntAvaliacaoField = value
                Me.RaisePropertyChanged("nroIntAvaliacao")
            End Set
        End Property
        
        ''' <summary>
        ''' Read by XmlSerializer, not by any code here; nothing in this class sets it automatically
        ''' when nroIntAvaliacao changes.
        ''' </summary>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property nroIntAvaliacaoSpecified() As Boolean
            Get
                Return Me.nroIntAvaliacaoFieldSpecified
            End Get
            Set
                Me.nroIntAvaliacaoFieldSpecified = value
                Me.RaisePropertyChanged("nroIntAvaliacaoSpecified")
            End Set
        End Property
        
        ''' <summary>
        ''' Duplicates the id also held by crdCriterioFiscalizacaoED.nroIntCritFiscCrd; both are
        ''' serialized as given, so a caller that changes one must change the other itself if they
        ''' are to match.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=13)>  _
        Public Property nroIntCritFiscCrd() As Integer
            Get
                Return Me.nroIntCritFiscCrdField
            End Get
            Set
                Me.nroIntCritFiscCrdField = value
                Me.RaisePropertyChanged("nroIntCritFiscCrd")
            End Set
        End Property
        
        ''' <summary>
        ''' Needed separately from the nested object's flag of the same name; each level's flag
        ''' governs only its own element.
        ''' </summary>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property nroIntCritFiscCrdSpecified() As Boolean
            Get
                Return Me.nroIntCritFiscCrdFieldSpecified
            End Get
            Set
                Me.nroIntCritFiscCrdFieldSpecified = value
                Me.RaisePropertyChanged("nroIntCritFiscCrdSpecified")
            End Set
        End Property
        
        ''' <summary>
        ''' Orders 13 to 22 run through the Integer ids in the same sequence as their fields, each
        ''' an element only when its Specified flag is True.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=14)>  _
        Public Property nroIntCritFiscCreden() As Integer
            Get
                Return Me.nroIntCritFiscCredenField
            End Get
            Set
                Me.nroIntCritFiscCredenField = value
                Me.RaisePropertyChanged("nroIntCritFiscCreden")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property nroIntCritFiscCredenSpecified() As Boolean
            Get
                Return Me.nroIntCritFiscCredenFieldSpecified
            End Get
            Set
                Me.nroIntCritFiscCredenFieldSpecified = value
                Me.RaisePropertyChanged("nroIntCritFiscCredenSpecified")
            End Set
        End Property
        
        ''' <summary>
        ''' Integer range limits apply on reading: element text outside the 32-bit signed range
        ''' fails deserialization rather than wrapping.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=15)>  _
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
                ' Like every setter here, this one runs the handlers synchronously before
                ' returning, so an exception thrown by a handler comes out of the assignment.
                Me.nroIntCritFiscDenunciaFieldSpecified = value
                Me.RaisePropertyChanged("nroIntCritFiscDenunciaSpecified")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=16)>  _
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
        ''' Same value-plus-flag pattern; 0 with the flag True is written as 0, which the flag is
        ''' what separates from "not sent".
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=17)>  _
        Public Property nroIntCritFiscHab() As Integer
            Get
                Return Me.nroIntCritFiscHabField
            End Get
            Set
                Me.nroIntCritFiscHabField = value
                Me.RaisePropertyChanged("nroIntCritFiscHab")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property nroIntCritFiscHabSpecified() As Boolean
            Get
                Return Me.nroIntCritFiscHabFieldSpecified
            End Get
            Set
                Me.nroIntCritFiscHabFieldSpecified = value
                Me.RaisePropertyChanged("nroIntCritFiscHabSpecified")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=18)>  _
        Public Property nroIntCritFiscVei() As Integer
            Get
                Return Me.nroIntCritFiscVeiField
            End Get
            Set
                Me.nroIntCritFiscVeiField = value
                Me.RaisePropertyChanged("nroIntCritFiscVei")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property nroIntCritFiscVeiSpecified() As Boolean
            Get
                Return Me.nroIntCritFiscVeiFieldSpecified
            End Get
            Set
                Me.nroIntCritFiscVeiFieldSpecified = value
                Me.RaisePropertyChanged("nroIntCritFiscVeiSpecified")
            End Set
        End Property
        
        ''' <summary>
        ''' Order 19; inserting a new element between existing ones means renumbering the Orders
        ''' after it so the sequence still matches the schema the other side expects.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=19)>  _
        Public Property nroIntItemFiscalizado() As Integer
            Get
                Return Me.nroIntItemFiscalizadoField
            End Get
            Set
                Me.nroIntItemFiscalizadoField = value
                Me.RaisePropertyChanged("nroIntItemFiscalizado")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property nroIntItemFiscalizadoSpecified() As Boolean
            Get
                Return Me.nroIntItemFiscalizadoFieldSpecified
            End Get
            Set
                Me.nroIntItemFiscalizadoFieldSpecified = value
                Me.RaisePropertyChanged("nroIntItemFiscalizadoSpecified")
            End Set
        End Property
        
        ''' <summary>
        ''' The Integer id sits beside subCritAssocCritED at Order 23; both are sent independently
        ''' and nothing here checks that they refer to the same record.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=20)>  _
        Public Property nroIntSubCritAssocCrit() As Integer
            Get
                Return Me.nroIntSubCritAssocCritField
            End Get
            Set
                Me.nroIntSubCritAssocCritField = value
                Me.RaisePropertyChanged("nroIntSubCritAssocCrit")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property nroIntSubCritAssocCritSpecified() As Boolean
            Get
                Return Me.nroIntSubCritAssocCritFieldSpecified
            End Get
            Set
                Me.nroIntSubCritAssocCritFieldSpecified = value
                Me.RaisePropertyChanged("nroIntSubCritAssocCritSpecified")
            End Set
        End Property
        
        ''' <summary>
        ''' As with nroIntSubCritAssocCrit, this id and the tipoGrauED object are separate elements
        ''' that the caller must fill consistently.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=21)>  _
        Public Property nroIntTipoGrau() As Integer
            Get
                Return Me.nroIntTipoGrauField
            End Get
            Set
                Me.nroIntTipoGrauField = value
                Me.RaisePropertyChanged("nroIntTipoGrau")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property nroIntTipoGrauSpecified() As Boolean
            Get
                Return Me.nroIntTipoGrauFieldSpecified
            End Get
            Set
                Me.nroIntTipoGrauFieldSpecified = value
                Me.RaisePropertyChanged("nroIntTipoGrauSpecified")
            End Set
        End Property
        
        ''' <summary>
        ''' Last of the flagged ids; Order 22 puts it before the three trailing object elements.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=22)>  _
        Public Property nroIntTipoResultado() As Integer
            Get
                Return Me.nroIntTipoResultadoField
            End Get
            Set
                Me.nroIntTipoResultadoField = value
                Me.RaisePropertyChanged("nroIntTipoResultado")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property nroIntTipoResultadoSpecified() As Boolean
            Get
                Return Me.nroIntTipoResultadoFieldSpecified
            End Get
            Set
                Me.nroIntTipoResultadoFieldSpecified = value
                Me.RaisePropertyChanged("nroIntTipoResultadoSpecified")
            End Set
        End Property
        
        ''' <summary>
        ''' Objects from Order 23 onward need no flag; Nothing leaves the element out.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=23)>  _
        Public Property subCritAssocCritED() As subCritAssocCritED
            Get
                Return Me.subCritAssocCritEDField
            End Get
            Set
                Me.subCritAssocCritEDField = value
                Me.RaisePropertyChanged("subCritAssocCritED")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=24)>  _
        Public Property tipoGrauED() As tipoGrauED
            Get
                Return Me.tipoGrauEDField
            End Get
            Set
                Me.tipoGrauEDField = value
                Me.RaisePropertyChanged("tipoGrauED")
            End Set
        End Property
        
        ''' <summary>
        ''' Paired in meaning with nroIntTipoResultado above, but stored and serialized separately.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=25)>  _
        Public Property tipoResultadoED() As tipoResultadoED
            Get
                Return Me.tipoResultadoEDField
            End Get
            Set
                Me.tipoResultadoEDField = value
                Me.RaisePropertyChanged("tipoResultadoED")
            End Set
        End Property
        
        ''' <summary>
        ''' Order 26 is the last child element of avaliacaoED.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=26)>  _
        Public Property veiCriterioFiscalizacaoED() As criterioFiscalizacaoVeiED
            Get
                Return Me.veiCriterioFiscalizacaoEDField
            End Get
            Set
                Me.veiCriterioFiscalizacaoEDField = value
                Me.RaisePropertyChanged("veiCriterioFiscalizacaoED")
            End Set
        End Property
        
        ''' <summary>
        ''' Declared to satisfy INotifyPropertyChanged; listeners such as data-binding code
        ''' subscribe here to learn which property was set.
        ''' </summary>
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        ''' <summary>
        ''' Protected so a derived class can raise the same notification for its own members;
        ''' propertyName should match a property name exactly for bindings to react.
        ''' </summary>
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            ' In Visual Basic RaiseEvent does nothing when no handler is attached, so a freshly
            ' created or just-deserialized object raises no error here.
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    
    ''' <summary>
    ''' Criterion object nested inside avaliacaoED and serialized in the same namespace; it carries
    ''' two SByte codes, text fields, a Boolean and its destination-type array, each value type
    ''' again paired with a Specified flag.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.8009"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://credenciadoprofissional.caf.teltalix.com/")>  _
    Public Class criterioFiscalizacaoCrdED
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        Private ajudaField As String
        
        ''' <summary>
        ''' SByte holds only -128 to 127, narrower than the Short and Integer codes elsewhere in
        ''' this file.
        ''' </summary>
        Private codGddNaturezaInfrField As SByte
        
        Private codGddNaturezaInfrFieldSpecified As Boolean
        
        Private codGddTipoAvaliacaoField As Short
        
        Private codGddTipoAvaliacaoFieldSpecified As Boolean
        
        ''' <summary>
        ''' Array of the destination-type rows owned by this criterion; Nothing sends none.
        ''' </summary>
        Private crdTipoDestinoCriterioEDField() As crdTipoDestinoCriterioED
        
        Private dadosSessaoField As sessionED
        
        Private descricaoField As String
        
        Private indHomologacaoCafField As String
        
        Private indRelatorioProcessoFisicoField As String
        
        Private nroIntCritFiscCrdField As Integer
        
        Private nroIntCritFiscCrdFieldSpecified As Boolean
        
        Private temAvaliacaoField As Boolean
        
        Private temAvaliacaoFieldSpecified As Boolean
        
        Private tpSituacaoField As SByte
        
        Private tpSituacaoFieldSpecified As Boolean
        
        ''' <summary>
        ''' Same Order-0 help text element as on avaliacaoED, but a separate value; the two are not
        ''' linked.
        ''' </summary>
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
        ''' Example: incoming text 100 fits and reads as 100, while 130 exceeds SByte's maximum of
        ''' 127 and makes deserialization of the whole message fail.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=1)>  _
        Public Property codGddNaturezaInfr() As SByte
            Get
                Return Me.codGddNaturezaInfrField
            End Get
            Set
                ' Does not set codGddNaturezaInfrSpecified; set both for the element to be sent.
                Me.codGddNaturezaInfrField = value
                Me.RaisePropertyChanged("codGddNaturezaInfr")
            End Set
        End Property
        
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
        
        ''' <summary>
        ''' Short here, matching the type of avaliacaoED.codGddTipoAvaliacao, so a value copied
        ''' between them needs no conversion.
        ''' </summary>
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
        ''' Written as repeated crdTipoDestinoCriterioED elements at Order 3 with no wrapper; a
        ''' Nothing item becomes an xsi:nil element and each item serializes its own
        ''' nroIntCritFiscCrd.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute("crdTipoDestinoCriterioED", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, IsNullable:=True, Order:=3)>  _
        Public Property crdTipoDestinoCriterioED() As crdTipoDestinoCriterioED()
            Get
                Return Me.crdTipoDestinoCriterioEDField
            End Get
            Set
                Me.crdTipoDestinoCriterioEDField = value
                Me.RaisePropertyChanged("crdTipoDestinoCriterioED")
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
        
        ''' <summary>
        ''' Plain string with no length or value check here; whatever text is assigned is sent as it
        ''' is.
        ''' </summary>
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
        ''' Also unchecked text; Nothing omits the element while an empty string writes an empty
        ''' one.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=7)>  _
        Public Property indRelatorioProcessoFisico() As String
            Get
                Return Me.indRelatorioProcessoFisicoField
            End Get
            Set
                Me.indRelatorioProcessoFisicoField = value
                Me.RaisePropertyChanged("indRelatorioProcessoFisico")
            End Set
        End Property
        
        ''' <summary>
        ''' Same id as avaliacaoED.nroIntCritFiscCrd and crdTipoDestinoCriterioED.nroIntCritFiscCrd,
        ''' each stored and sent on its own.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=8)>  _
        Public Property nroIntCritFiscCrd() As Integer
            Get
                Return Me.nroIntCritFiscCrdField
            End Get
            Set
                Me.nroIntCritFiscCrdField = value
                Me.RaisePropertyChanged("nroIntCritFiscCrd")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property nroIntCritFiscCrdSpecified() As Boolean
            Get
                Return Me.nroIntCritFiscCrdFieldSpecified
            End Get
            Set
                Me.nroIntCritFiscCrdFieldSpecified = value
                Me.RaisePropertyChanged("nroIntCritFiscCrdSpecified")
            End Set
        End Property
        
        ''' <summary>
        ''' A Boolean also needs a Specified flag because False is its default; on reading, the XML
        ''' forms true, false, 1 and 0 are accepted.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=9)>  _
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
        ''' Left False, temAvaliacao is not written even when temAvaliacao is True.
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
        ''' SByte again: incoming 200 fails to read since it exceeds 127, while -1 is accepted.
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
        
        ''' <summary>
        ''' Paired with tpSituacao like the other flags; deserialization sets it True when the
        ''' element is present in input.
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
        ''' Separate event from avaliacaoED's; a listener on the parent does not hear changes made
        ''' here.
        ''' </summary>
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        ''' <summary>
        ''' Same pattern as in avaliacaoED: called from every setter after the field is assigned.
        ''' </summary>
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    
    ''' <summary>
    ''' Destination-type row held in criterioFiscalizacaoCrdED.crdTipoDestinoCriterioED; four
    ''' elements, three of them value types paired with Specified flags.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.8009"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://credenciadoprofissional.caf.teltalix.com/")>  _
    Public Class crdTipoDestinoCriterioED
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' Short code, so values from -32768 to 32767 are read; anything outside fails
        ''' deserialization.
        ''' </summary>
        Private codGddTipoDestinoField As Short
        
        Private codGddTipoDestinoFieldSpecified As Boolean
        
        Private dadosSessaoField As sessionED
        
        Private nroIntCritFiscCrdField As Integer
        
        Private nroIntCritFiscCrdFieldSpecified As Boolean
        
        Private nroIntTipoDestinoCritCrdField As Integer
        
        Private nroIntTipoDestinoCritCrdFieldSpecified As Boolean
        
        ''' <summary>
        ''' Order 0 through 3 fix the element sequence for this small type as codGddTipoDestino,
        ''' dadosSessao, nroIntCritFiscCrd and nroIntTipoDestinoCritCrd.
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
        
        ''' <summary>
        ''' Its own session reference, separate from the parent criterion's dadosSessao.
        ''' </summary>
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
        ''' Repeats the owning criterion's id; nothing here copies it from the parent, so each row
        ''' must be given the value directly.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=2)>  _
        Public Property nroIntCritFiscCrd() As Integer
            Get
                Return Me.nroIntCritFiscCrdField
            End Get
            Set
                Me.nroIntCritFiscCrdField = value
                Me.RaisePropertyChanged("nroIntCritFiscCrd")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property nroIntCritFiscCrdSpecified() As Boolean
            Get
                Return Me.nroIntCritFiscCrdFieldSpecified
            End Get
            Set
                Me.nroIntCritFiscCrdFieldSpecified = value
                Me.RaisePropertyChanged("nroIntCritFiscCrdSpecified")
            End Set
        End Property
        
        ''' <summary>
        ''' Integer id for this row; with its flag False the element is omitted and the row reaches
        ''' the other side without it.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=3)>  _
        Public Property nroIntTipoDestinoCritCrd() As Integer
            Get
                Return Me.nroIntTipoDestinoCritCrdField
            End Get
            Set
                Me.nroIntTipoDestinoCritCrdField = value
                Me.RaisePropertyChanged("nroIntTipoDestinoCritCrd")
            End Set
        End Property
        
        ''' <summary>
        ''' Like every flag here, it changes only with an explicit set or during deserialization.
        ''' </summary>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property nroIntTipoDestinoCritCrdSpecified() As Boolean
            Get
                Return Me.nroIntTipoDestinoCritCrdFieldSpecified
            End Get
            Set
                Me.nroIntTipoDestinoCritCrdFieldSpecified = value
                Me.RaisePropertyChanged("nroIntTipoDestinoCritCrdSpecified")
            End Set
        End Property
        
        ''' <summary>
        ''' Lets each row be observed on its own; array entries raise no notification through their
        ''' parent when changed.
        ''' </summary>
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        ''' <summary>
        ''' Raises synchronously with this row as sender, so one handler shared by several rows can
        ''' tell them apart.
        ''' </summary>
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    
End Namespace
