' Defines data classes that travel as XML between this program and a remote service. Each class
' maps its public properties to child elements through XmlSerializer attributes and raises
' PropertyChanged on every assignment, so bound views can refresh. avaliacaoED is the largest: it
' nests controlePropriedades and several other record types. lista combines a midiaED with a
' propriedadesLista, which holds an array of ordem entries plus two integers. Most value-type
' members are paired with a Specified flag that the serializer reads to decide whether the element
' is written, so callers must set both; element sequence follows the Order arguments, not the
' field order.
Namespace MidiaWS

    ''' <summary>
    ''' XmlType places instances of this type in the service's XML namespace, while each property's
    ''' Form Unqualified leaves the child elements themselves without a namespace.
    ''' DebuggerStepThrough makes step-into skip over these accessors.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.8009"),  _
     System.SerializableAttribute(),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://midia.caf.teltalix.com/"),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class avaliacaoED
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged

        ''' <summary>
        ''' Reference-type backing fields start as Nothing, and a Nothing string is left out of the
        ''' XML entirely rather than written as an empty element.
        ''' </summary>
        Private ajudaField As String

        ''' <summary>
        ''' Short holds -32768 to 32767; an incoming value outside that range makes deserialization
        ''' fail instead of being truncated.
        ''' </summary>
        Private codGddTipoAvaliacaoField As Short

        ''' <summary>
        ''' Defaults to False, so a fresh object sends no codGddTipoAvaliacao element even though
        ''' the Short field holds 0.
        ''' </summary>
        Private codGddTipoAvaliacaoFieldSpecified As Boolean

        ''' <summary>
        ''' Nothing until assigned; when set, it is written as one child element carrying its own
        ''' ordered children.
        ''' </summary>
        Private controlePropriedadesField As controlePropriedades

        ''' <summary>
        ''' Several nested criterio records sit side by side here, and the class does not enforce
        ''' that only one is filled, so whatever combination is set is written.
        ''' </summary>
        Private crdCriterioFiscalizacaoEDField As criterioFiscalizacaoCrdED

        Private criterioFiscDenunciaEDField As criterioFiscDenunciaED

        Private criterioFiscFptEDField As criterioFiscFptED

        Private criterioFiscalizacaoCredenciadoEDField As criterioFiscalizacaoCredenciadoED

        Private dadosSessaoField As sessionED

        Private descricaoCriterioField As String

        ''' <summary>
        ''' Kept as an array. Changing an item in place does not raise PropertyChanged; only
        ''' assigning a new array through destino does.
        ''' </summary>
        Private destinoField() As destinoED

        Private habCriterioFiscalizacaoEDField As criterioFiscalizacaoHabED

        Private historicoAvaliacaoEDField() As historicoAvaliacaoED

        ''' <summary>
        ''' Each Integer/Specified pair below follows the codGddTipoAvaliacao rule: the integer
        ''' defaults to 0 and is written only when its flag is True.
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
        ''' Raised by every setter through RaisePropertyChanged; with no handler attached,
        ''' RaiseEvent does nothing.
        ''' </summary>
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged

        ''' <summary>
        ''' The Order values 0 to 26 fix the element sequence on the wire. Once one member has an
        ''' Order, XmlSerializer requires every serialized member to have one, so a new property
        ''' needs its own Order placed where the service expects the element.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=0)>  _
        Public Property ajuda() As String
            Get
                Return Me.ajudaField
            End Get
            Set
                ' The value is stored before the notification, so a handler that reads ajuda back
                ' sees the new value.
                Me.ajudaField = value
                ' This literal must match the property name exactly, because listeners compare it;
                ' renaming the property without updating the string breaks binding without any
                ' error.
                Me.RaisePropertyChanged("ajuda")
            End Set
        End Property

        ''' <summary>
        ''' Setting this value alone does not send it; codGddTipoAvaliacaoSpecified must also be
        ''' True.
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
        ''' XmlIgnore keeps the flag itself out of the XML. XmlSerializer still finds it through the
        ''' member-name-plus-Specified pattern: it checks the flag before writing
        ''' codGddTipoAvaliacao and sets it True when that element arrives. For example, setting
        ''' codGddTipoAvaliacao to 3 with the flag False produces no element; after the flag is set
        ''' True, the output contains a codGddTipoAvaliacao element with text 3.
        ''' </summary>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property codGddTipoAvaliacaoSpecified() As Boolean
            Get
                Return Me.codGddTipoAvaliacaoFieldSpecified
            End Get
            Set
                Me.codGddTipoAvaliacaoFieldSpecified = value
                ' Changing the flag raises its own notification, separate from the one for the
                ' value.
                Me.RaisePropertyChanged("codGddTipoAvaliacaoSpecified")
            End Set
        End Property

        ''' <summary>
        ''' No IsNullable is set, so a Nothing value omits the element rather than sending a nil
        ''' marker.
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

        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=3)>  _
        Public Property crdCriterioFiscalizacaoED() As criterioFiscalizacaoCrdED
            Get
                Return Me.crdCriterioFiscalizacaoEDField
            End Get
            Set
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

        ''' <summary>
        ''' Like the other nested criterio records, this is filled independently of
        ''' nroIntCritFiscCreden; neither setter reads or updates the other.
        ''' </summary>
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
        ''' The session record is serialized like any other nested object; leaving it Nothing drops
        ''' the element.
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
        ''' Giving XmlElement a name on an array flattens it: each item becomes a sibling destino
        ''' element with no wrapper. IsNullable True writes a Nothing item as destino with
        ''' xsi:nil="true". For example, an array of one object followed by Nothing gives two
        ''' destino elements, the second nil. A Nothing array writes no destino elements at all.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute("destino", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, IsNullable:=true, Order:=9)>  _
        Public Property destino() As destinoED()
            Get
                ' Returns the stored array reference, so a caller that changes its items changes
                ' this object's data without any notification.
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
        ''' Flattened the same way as destino: every entry is a sibling historicoAvaliacaoED
        ''' element, with Nothing entries sent as nil.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute("historicoAvaliacaoED", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, IsNullable:=true, Order:=11)>  _
        Public Property historicoAvaliacaoED() As historicoAvaliacaoED()
            Get
                Return Me.historicoAvaliacaoEDField
            End Get
            Set
                Me.historicoAvaliacaoEDField = value
                Me.RaisePropertyChanged("historicoAvaliacaoED")
            End Set
        End Property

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
        ''' XmlSerializer sets this True when nroIntAvaliacao is present on read, so after
        ''' deserialization a False flag means the element was absent, not that the number is 0.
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
        ''' nroIntCritFiscCrd and crdCriterioFiscalizacaoED are separate members; setting one
        ''' neither fills nor checks the other, so keeping them consistent is left to the caller.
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
        ''' Independent of criterioFiscDenunciaED, with the same consistency rule as the other
        ''' number and record pairs.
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
                Me.nroIntCritFiscDenunciaFieldSpecified = value
                Me.RaisePropertyChanged("nroIntCritFiscDenunciaSpecified")
            End Set
        End Property

        ''' <summary>
        ''' Independent of criterioFiscFptED; both can be sent, either alone, or neither.
        ''' </summary>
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
        ''' Pairs loosely with habCriterioFiscalizacaoED at Order 10, but nothing in the setter
        ''' links them.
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

        ''' <summary>
        ''' Paired by name with veiCriterioFiscalizacaoED at Order 26, but nothing links them; each
        ''' is written on its own terms.
        ''' </summary>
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
        ''' This class has no nested record matching this number, so only the integer travels.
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
        ''' Its record counterpart subCritAssocCritED sits at Order 23, after all the number
        ''' elements, not next to this one.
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
        ''' Sent alongside tipoGrauED only if the caller fills both; there is no cross-check.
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
        ''' Like the other integers, a value of 0 with the flag True is sent as an explicit 0,
        ''' unlike a False flag, which sends nothing.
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
        ''' The three record members at Orders 23 to 25 follow all the integer elements, matching
        ''' the alphabetical layout of the declarations.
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
        ''' Last element in the sequence; a new member placed after it needs Order 27.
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
        ''' Shared by all setters and Protected, so a subclass can raise notifications for its own
        ''' properties. It fires on every assignment, even when the new value equals the old one,
        ''' and handlers run synchronously on the assigning thread. During deserialization the
        ''' object has only just been created, so no handlers can see those assignments.
        ''' </summary>
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class

    ''' <summary>
    ''' Follows the same pattern as avaliacaoED for a smaller record: two Date values, two strings
    ''' and two Long values, with each value-type member paired with a Specified flag.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.8009"),  _
     System.SerializableAttribute(),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://midia.caf.teltalix.com/"),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class controlePropriedades
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged

        ''' <summary>
        ''' Defaults to Date.MinValue; that default is never sent unless ctrDthAtuSpecified is set.
        ''' </summary>
        Private ctrDthAtuField As Date

        Private ctrDthAtuFieldSpecified As Boolean

        Private ctrDthIncField As Date

        Private ctrDthIncFieldSpecified As Boolean

        Private ctrNroIpAtuField As String

        Private ctrNroIpIncField As String

        Private ctrUsuAtuField As Long

        Private ctrUsuAtuFieldSpecified As Boolean

        Private ctrUsuIncField As Long

        Private ctrUsuIncFieldSpecified As Boolean

        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged

        ''' <summary>
        ''' XmlSerializer writes a Date as xs:dateTime text, and the value's Kind decides whether an
        ''' offset or Z is appended, so a Local value and a Utc value of the same clock time produce
        ''' different text.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=0)>  _
        Public Property ctrDthAtu() As Date
            Get
                Return Me.ctrDthAtuField
            End Get
            Set
                Me.ctrDthAtuField = value
                Me.RaisePropertyChanged("ctrDthAtu")
            End Set
        End Property

        ''' <summary>
        ''' Defaults to False, so even a date that has been assigned stays off the wire until this
        ''' is set True.
        ''' </summary>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property ctrDthAtuSpecified() As Boolean
            Get
                Return Me.ctrDthAtuFieldSpecified
            End Get
            Set
                Me.ctrDthAtuFieldSpecified = value
                Me.RaisePropertyChanged("ctrDthAtuSpecified")
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=1)>  _
        Public Property ctrDthInc() As Date
            Get
                Return Me.ctrDthIncField
            End Get
            Set
                Me.ctrDthIncField = value
                Me.RaisePropertyChanged("ctrDthInc")
            End Set
        End Property

        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property ctrDthIncSpecified() As Boolean
            Get
                Return Me.ctrDthIncFieldSpecified
            End Get
            Set
                Me.ctrDthIncFieldSpecified = value
                Me.RaisePropertyChanged("ctrDthIncSpecified")
            End Set
        End Property

        ''' <summary>
        ''' A plain string with no Specified flag: it is written whenever it is not Nothing, and an
        ''' empty string produces an empty element.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=2)>  _
        Public Property ctrNroIpAtu() As String
            Get
                Return Me.ctrNroIpAtuField
            End Get
            Set
                Me.ctrNroIpAtuField = value
                Me.RaisePropertyChanged("ctrNroIpAtu")
            End Set
        End Property

        ''' <summary>
        ''' Independent of ctrNroIpAtu; the setters do not copy one value into the other.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=3)>  _
        Public Property ctrNroIpInc() As String
            Get
                Return Me.ctrNroIpIncField
            End Get
            Set
                Me.ctrNroIpIncField = value
                Me.RaisePropertyChanged("ctrNroIpInc")
            End Set
        End Property

        ''' <summary>
        ''' Long is 64-bit, so values beyond the Integer range round-trip intact.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=4)>  _
        Public Property ctrUsuAtu() As Long
            Get
                Return Me.ctrUsuAtuField
            End Get
            Set
                Me.ctrUsuAtuField = value
                Me.RaisePropertyChanged("ctrUsuAtu")
            End Set
        End Property

        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property ctrUsuAtuSpecified() As Boolean
            Get
                Return Me.ctrUsuAtuFieldSpecified
            End Get
            Set
                Me.ctrUsuAtuFieldSpecified = value
                Me.RaisePropertyChanged("ctrUsuAtuSpecified")
            End Set
        End Property

        ''' <summary>
        ''' Sent only with ctrUsuIncSpecified True, like ctrUsuAtu.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=5)>  _
        Public Property ctrUsuInc() As Long
            Get
                Return Me.ctrUsuIncField
            End Get
            Set
                Me.ctrUsuIncField = value
                Me.RaisePropertyChanged("ctrUsuInc")
            End Set
        End Property

        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property ctrUsuIncSpecified() As Boolean
            Get
                Return Me.ctrUsuIncFieldSpecified
            End Get
            Set
                Me.ctrUsuIncFieldSpecified = value
                Me.RaisePropertyChanged("ctrUsuIncSpecified")
            End Set
        End Property

        ''' <summary>
        ''' Same notification helper as in avaliacaoED; each class keeps its own event and helper,
        ''' with no shared base class.
        ''' </summary>
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class

    ''' <summary>
    ''' Holds one crescente and propriedade pair; instances are serialized as the ordenacao items of
    ''' propriedadesLista.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.8009"),  _
     System.SerializableAttribute(),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://midia.caf.teltalix.com/"),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class ordem
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged

        Private crescenteField As Boolean

        Private propriedadeField As String

        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged

        ''' <summary>
        ''' There is no Specified flag, so this element is always written; a fresh instance sends
        ''' false.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=0)>  _
        Public Property crescente() As Boolean
            Get
                Return Me.crescenteField
            End Get
            Set
                Me.crescenteField = value
                Me.RaisePropertyChanged("crescente")
            End Set
        End Property

        ''' <summary>
        ''' Omitted from the XML while Nothing, so an ordem with no propriedade sends only
        ''' crescente.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=1)>  _
        Public Property propriedade() As String
            Get
                Return Me.propriedadeField
            End Get
            Set
                Me.propriedadeField = value
                Me.RaisePropertyChanged("propriedade")
            End Set
        End Property

        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class

    ''' <summary>
    ''' Combines the ordenacao array with primeiro and quantidade. Neither integer has a Specified
    ''' flag, so both are always sent, as 0 by default.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.8009"),  _
     System.SerializableAttribute(),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://midia.caf.teltalix.com/"),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class propriedadesLista
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged

        Private ordenacaoField() As ordem

        Private primeiroField As Integer

        Private quantidadeField As Integer

        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged

        ''' <summary>
        ''' Flattened like destino: each ordem becomes a sibling ordenacao element in array order,
        ''' so the array order is the order the receiver sees. A Nothing entry is sent as nil.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute("ordenacao", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, IsNullable:=true, Order:=0)>  _
        Public Property ordenacao() As ordem()
            Get
                Return Me.ordenacaoField
            End Get
            Set
                Me.ordenacaoField = value
                Me.RaisePropertyChanged("ordenacao")
            End Set
        End Property

        ''' <summary>
        ''' Always serialized with no range check, so negative values are sent unchanged.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=1)>  _
        Public Property primeiro() As Integer
            Get
                Return Me.primeiroField
            End Get
            Set
                Me.primeiroField = value
                Me.RaisePropertyChanged("primeiro")
            End Set
        End Property

        ''' <summary>
        ''' Also always written; a quantidade left at 0 is sent as an explicit 0, not omitted.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=2)>  _
        Public Property quantidade() As Integer
            Get
                Return Me.quantidadeField
            End Get
            Set
                Me.quantidadeField = value
                Me.RaisePropertyChanged("quantidade")
            End Set
        End Property

        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class

    ''' <summary>
    ''' Pairs a midiaED, written as the arg0 element, with a propriedadesLista, written as arg1.
    ''' Order 0 and 1 fix that sequence.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.8009"),  _
     System.SerializableAttribute(),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://midia.caf.teltalix.com/"),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class lista
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged

        ''' <summary>
        ''' Nothing by default; without IsNullable, a Nothing arg0 leaves the element out instead of
        ''' sending nil.
        ''' </summary>
        Private arg0Field As midiaED

        ''' <summary>
        ''' Nothing by default, with the same rule as arg0: no arg1 element is written until one is
        ''' assigned.
        ''' </summary>
        Private arg1Field As propriedadesLista

        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged

        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=0)>  _
        Public Property arg0() As midiaED
            Get
                Return Me.arg0Field
            End Get
            Set
                Me.arg0Field = value
                Me.RaisePropertyChanged("arg0")
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=1)>  _
        Public Property arg1() As propriedadesLista
            Get
                Return Me.arg1Field
            End Get
            Set
                Me.arg1Field = value
                Me.RaisePropertyChanged("arg1")
            End Set
        End Property

        ''' <summary>
        ''' Same helper again; the literals passed to it must stay in step with the property names
        ''' arg0 and arg1.
        ''' </summary>
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class

End Namespace
