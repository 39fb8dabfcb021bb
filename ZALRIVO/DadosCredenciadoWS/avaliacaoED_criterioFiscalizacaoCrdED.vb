' Defines three XML-serializable data classes: avaliacaoED is an evaluation record holding nested
' criterion objects, criterioFiscalizacaoCrdED is one of those criteria, and
' crdTipoDestinoCriterioED is an item of that criterion's array. XmlSerializer drives both
' directions. When writing, it reads each public property through its getter in the sequence given
' by the Order values. When reading, it assigns through the setters. Every setter stores the value
' and then calls its class's RaisePropertyChanged, so listeners hear about every assignment,
' including those made while a message is being deserialized. Value-type members come with a
' companion Specified flag that decides whether their element is written at all.
Option Strict On
Option Explicit On

Imports System
Imports System.Xml.Serialization
Imports System.Diagnostics
Imports System.ComponentModel
Imports System.ServiceModel

Namespace DadosCredenciadoWS

    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.8009"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://dadoscredenciado.caf.example/")>  _
    Partial Public Class avaliacaoED
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged

        ''' <summary>
        ''' Backing store for ajuda. It starts as Nothing, and while it stays Nothing XmlSerializer
        ''' writes no ajuda element, because the element is not marked nullable.
        ''' </summary>
        Private ajudaField As String

        ''' <summary>
        ''' Holds the Short behind codGddTipoAvaliacao. Being a value type it starts at 0, not
        ''' Nothing, so a 0 here cannot by itself tell a caller whether the element was received.
        ''' </summary>
        Private codGddTipoAvaliacaoField As Short

        ''' <summary>
        ''' Companion flag for codGddTipoAvaliacaoField. It starts False, which keeps the element
        ''' out of the output until a caller sets it True.
        ''' </summary>
        Private codGddTipoAvaliacaoFieldSpecified As Boolean

        Private controlePropriedadesField As controlePropriedades

        ''' <summary>
        ''' The nested criterion objects from here through veiCriterioFiscalizacaoEDField are
        ''' separate reference fields. Any mix of them may be Nothing, and each one that is set
        ''' becomes its own element.
        ''' </summary>
        Private crdCriterioFiscalizacaoEDField As criterioFiscalizacaoCrdED

        Private criterioFiscDenunciaEDField As criterioFiscDenunciaED

        Private criterioFiscFptEDField As criterioFiscFptED

        Private criterioFiscalizacaoCredenciadoEDField As criterioFiscalizacaoCredenciadoED

        Private dadosSessaoField As sessionED

        Private descricaoCriterioField As String

        ''' <summary>
        ''' Array behind destino. The class stores and returns this exact array and never copies or
        ''' clones it.
        ''' </summary>
        Private destinoField() As destinoED

        Private habCriterioFiscalizacaoEDField As criterioFiscalizacaoHabED

        Private historicoAvaliacaoEDField() As historicoAvaliacaoED

        ''' <summary>
        ''' The Integer fields from here through nroIntTipoResultadoFieldSpecified come in
        ''' value/flag pairs. Each pair is linked only by the XmlSerializer naming convention; no
        ''' code in this class sets one when the other changes.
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
        ''' Order values 0 through 26 fix the element sequence on the wire. XmlSerializer rejects a
        ''' type where some serialized members have an Order and others do not, so any new element
        ''' needs one. Unqualified means child elements are written without the namespace given on
        ''' the type.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Order:=0, Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public Property ajuda() As String
            Get
                Return Me.ajudaField
            End Get
            Set(ByVal value As String)
                Me.ajudaField = value
                ' The notification fires on every assignment, even when the new value equals the
                ' old one, because the setter makes no comparison first.
                Me.RaisePropertyChanged("ajuda")
            End Set
        End Property

        ''' <summary>
        ''' Written as an xs:short element only while codGddTipoAvaliacaoSpecified is True. With the
        ''' flag False the value is dropped from the output even when it is non-zero.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Order:=1, Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public Property codGddTipoAvaliacao() As Short
            Get
                Return Me.codGddTipoAvaliacaoField
            End Get
            Set(ByVal value As Short)
                ' Assigning the value does not touch codGddTipoAvaliacaoSpecified. A caller who
                ' stores 5 here must also set the flag, or no element is written.
                Me.codGddTipoAvaliacaoField = value
                Me.RaisePropertyChanged("codGddTipoAvaliacao")
            End Set
        End Property

        ''' <summary>
        ''' XmlIgnore keeps the flag itself off the wire. XmlSerializer finds it by the name
        ''' codGddTipoAvaliacao plus Specified: it reads the flag when writing and sets it True when
        ''' it meets the element while reading.
        ''' </summary>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property codGddTipoAvaliacaoSpecified() As Boolean
            Get
                Return Me.codGddTipoAvaliacaoFieldSpecified
            End Get
            Set(ByVal value As Boolean)
                ' Changing the flag raises a separate notification under the flag's own name,
                ' distinct from the one raised for the value.
                Me.codGddTipoAvaliacaoFieldSpecified = value
                Me.RaisePropertyChanged("codGddTipoAvaliacaoSpecified")
            End Set
        End Property

        ''' <summary>
        ''' A reference-typed element. When Nothing it is left out entirely; when set, the nested
        ''' object is serialized according to its own attributes.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Order:=2, Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public Property controlePropriedades() As controlePropriedades
            Get
                Return Me.controlePropriedadesField
            End Get
            Set(ByVal value As controlePropriedades)
                Me.controlePropriedadesField = value
                ' The name passed here is a string literal. Renaming the property without updating
                ' this string would report the old name to listeners.
                Me.RaisePropertyChanged("controlePropriedades")
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(Order:=3, Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public Property crdCriterioFiscalizacaoED() As criterioFiscalizacaoCrdED
            Get
                Return Me.crdCriterioFiscalizacaoEDField
            End Get
            Set(ByVal value As criterioFiscalizacaoCrdED)
                ' Replacing the nested criterion only swaps the reference. Later changes made
                ' inside the nested object raise that object's own PropertyChanged, which this
                ' class does not forward.
                Me.crdCriterioFiscalizacaoEDField = value
                Me.RaisePropertyChanged("crdCriterioFiscalizacaoED")
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(Order:=4, Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public Property criterioFiscDenunciaED() As criterioFiscDenunciaED
            Get
                Return Me.criterioFiscDenunciaEDField
            End Get
            Set(ByVal value As criterioFiscDenunciaED)
                Me.criterioFiscDenunciaEDField = value
                Me.RaisePropertyChanged("criterioFiscDenunciaED")
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(Order:=5, Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public Property criterioFiscFptED() As criterioFiscFptED
            Get
                Return Me.criterioFiscFptEDField
            End Get
            Set(ByVal value As criterioFiscFptED)
                Me.criterioFiscFptEDField = value
                Me.RaisePropertyChanged("criterioFiscFptED")
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(Order:=6, Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public Property criterioFiscalizacaoCredenciadoED() As criterioFiscalizacaoCredenciadoED
            Get
                Return Me.criterioFiscalizacaoCredenciadoEDField
            End Get
            Set(ByVal value As criterioFiscalizacaoCredenciadoED)
                Me.criterioFiscalizacaoCredenciadoEDField = value
                Me.RaisePropertyChanged("criterioFiscalizacaoCredenciadoED")
            End Set
        End Property

        ''' <summary>
        ''' The same sessionED type appears as dadosSessao in every class here. Each instance keeps
        ''' its own reference, and nothing in these classes copies a session from a parent to its
        ''' children.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Order:=7, Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public Property dadosSessao() As sessionED
            Get
                Return Me.dadosSessaoField
            End Get
            Set(ByVal value As sessionED)
                Me.dadosSessaoField = value
                Me.RaisePropertyChanged("dadosSessao")
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(Order:=8, Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public Property descricaoCriterio() As String
            Get
                Return Me.descricaoCriterioField
            End Get
            Set(ByVal value As String)
                Me.descricaoCriterioField = value
                ' An empty string is written as an empty descricaoCriterio element, while Nothing
                ' leaves the element out.
                Me.RaisePropertyChanged("descricaoCriterio")
            End Set
        End Property

        ''' <summary>
        ''' XmlElement on an array without an XmlArray wrapper writes each item as a sibling destino
        ''' element directly inside the parent. IsNullable True makes a Nothing item appear as an
        ''' element marked xsi:nil instead of being skipped.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute("destino", Order:=9, Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, IsNullable:=true)>  _
        Public Property destino() As destinoED()
            Get
                ' Returns the stored array itself. Changing an element through this reference
                ' alters the record without raising PropertyChanged; only assigning a new array
                ' through the setter notifies.
                Return Me.destinoField
            End Get
            Set(ByVal value As destinoED())
                Me.destinoField = value
                Me.RaisePropertyChanged("destino")
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(Order:=10, Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public Property habCriterioFiscalizacaoED() As criterioFiscalizacaoHabED
            Get
                Return Me.habCriterioFiscalizacaoEDField
            End Get
            Set(ByVal value As criterioFiscalizacaoHabED)
                Me.habCriterioFiscalizacaoEDField = value
                Me.RaisePropertyChanged("habCriterioFiscalizacaoED")
            End Set
        End Property

        ''' <summary>
        ''' Uses the same repeated-element layout as destino, with historicoAvaliacaoED as the
        ''' element name and Nothing items written as nil elements.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute("historicoAvaliacaoED", Order:=11, Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, IsNullable:=true)>  _
        Public Property historicoAvaliacaoED() As historicoAvaliacaoED()
            Get
                Return Me.historicoAvaliacaoEDField
            End Get
            Set(ByVal value As historicoAvaliacaoED())
                ' Assigning Nothing removes every historicoAvaliacaoED element from the output.
                Me.historicoAvaliacaoEDField = value
                Me.RaisePropertyChanged("historicoAvaliacaoED")
            End Set
        End Property

        ''' <summary>
        ''' Worked case: with nroIntAvaliacao set to 42 and nroIntAvaliacaoSpecified False, no
        ''' element is written; setting the flag True then writes 42. When reading, an absent
        ''' element leaves the value at 0 and the flag False.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Order:=12, Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public Property nroIntAvaliacao() As Integer
            Get
                Return Me.nroIntAvaliacaoField
            End Get
            Set(ByVal value As Integer)
                Me.nroIntAvaliacaoField = value
                Me.RaisePropertyChanged("nroIntAvaliacao")
            End Set
        End Property

        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property nroIntAvaliacaoSpecified() As Boolean
            Get
                Return Me.nroIntAvaliacaoFieldSpecified
            End Get
            Set(ByVal value As Boolean)
                Me.nroIntAvaliacaoFieldSpecified = value
                Me.RaisePropertyChanged("nroIntAvaliacaoSpecified")
            End Set
        End Property

        ''' <summary>
        ''' An element named nroIntCritFiscCrd also exists on criterioFiscalizacaoCrdED and
        ''' crdTipoDestinoCriterioED. This class keeps its own copy and never reads it from
        ''' crdCriterioFiscalizacaoED, so a caller who changes one must update the others itself.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Order:=13, Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public Property nroIntCritFiscCrd() As Integer
            Get
                Return Me.nroIntCritFiscCrdField
            End Get
            Set(ByVal value As Integer)
                Me.nroIntCritFiscCrdField = value
                Me.RaisePropertyChanged("nroIntCritFiscCrd")
            End Set
        End Property

        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property nroIntCritFiscCrdSpecified() As Boolean
            Get
                Return Me.nroIntCritFiscCrdFieldSpecified
            End Get
            Set(ByVal value As Boolean)
                Me.nroIntCritFiscCrdFieldSpecified = value
                Me.RaisePropertyChanged("nroIntCritFiscCrdSpecified")
            End Set
        End Property

        ''' <summary>
        ''' The criterion numbers from here through nroIntCritFiscVei sit beside matching nested
        ''' objects declared earlier in the order. Each number and each object is serialized on its
        ''' own, so a message may carry a number, an object, both or neither.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Order:=14, Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public Property nroIntCritFiscCreden() As Integer
            Get
                Return Me.nroIntCritFiscCredenField
            End Get
            Set(ByVal value As Integer)
                Me.nroIntCritFiscCredenField = value
                Me.RaisePropertyChanged("nroIntCritFiscCreden")
            End Set
        End Property

        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property nroIntCritFiscCredenSpecified() As Boolean
            Get
                Return Me.nroIntCritFiscCredenFieldSpecified
            End Get
            Set(ByVal value As Boolean)
                Me.nroIntCritFiscCredenFieldSpecified = value
                Me.RaisePropertyChanged("nroIntCritFiscCredenSpecified")
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(Order:=15, Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public Property nroIntCritFiscDenuncia() As Integer
            Get
                Return Me.nroIntCritFiscDenunciaField
            End Get
            Set(ByVal value As Integer)
                Me.nroIntCritFiscDenunciaField = value
                Me.RaisePropertyChanged("nroIntCritFiscDenuncia")
            End Set
        End Property

        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property nroIntCritFiscDenunciaSpecified() As Boolean
            Get
                Return Me.nroIntCritFiscDenunciaFieldSpecified
            End Get
            Set(ByVal value As Boolean)
                Me.nroIntCritFiscDenunciaFieldSpecified = value
                Me.RaisePropertyChanged("nroIntCritFiscDenunciaSpecified")
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(Order:=16, Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public Property nroIntCritFiscFpt() As Integer
            Get
                Return Me.nroIntCritFiscFptField
            End Get
            Set(ByVal value As Integer)
                Me.nroIntCritFiscFptField = value
                Me.RaisePropertyChanged("nroIntCritFiscFpt")
            End Set
        End Property

        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property nroIntCritFiscFptSpecified() As Boolean
            Get
                Return Me.nroIntCritFiscFptFieldSpecified
            End Get
            Set(ByVal value As Boolean)
                Me.nroIntCritFiscFptFieldSpecified = value
                Me.RaisePropertyChanged("nroIntCritFiscFptSpecified")
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(Order:=17, Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public Property nroIntCritFiscHab() As Integer
            Get
                Return Me.nroIntCritFiscHabField
            End Get
            Set(ByVal value As Integer)
                Me.nroIntCritFiscHabField = value
                Me.RaisePropertyChanged("nroIntCritFiscHab")
            End Set
        End Property

        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property nroIntCritFiscHabSpecified() As Boolean
            Get
                Return Me.nroIntCritFiscHabFieldSpecified
            End Get
            Set(ByVal value As Boolean)
                Me.nroIntCritFiscHabFieldSpecified = value
                Me.RaisePropertyChanged("nroIntCritFiscHabSpecified")
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(Order:=18, Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public Property nroIntCritFiscVei() As Integer
            Get
                Return Me.nroIntCritFiscVeiField
            End Get
            Set(ByVal value As Integer)
                Me.nroIntCritFiscVeiField = value
                Me.RaisePropertyChanged("nroIntCritFiscVei")
            End Set
        End Property

        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property nroIntCritFiscVeiSpecified() As Boolean
            Get
                Return Me.nroIntCritFiscVeiFieldSpecified
            End Get
            Set(ByVal value As Boolean)
                Me.nroIntCritFiscVeiFieldSpecified = value
                Me.RaisePropertyChanged("nroIntCritFiscVeiSpecified")
            End Set
        End Property

        ''' <summary>
        ''' A value outside the Integer range in the incoming XML makes XmlSerializer throw while
        ''' reading rather than clamp. The same holds for every Integer element in this class.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Order:=19, Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public Property nroIntItemFiscalizado() As Integer
            Get
                Return Me.nroIntItemFiscalizadoField
            End Get
            Set(ByVal value As Integer)
                Me.nroIntItemFiscalizadoField = value
                Me.RaisePropertyChanged("nroIntItemFiscalizado")
            End Set
        End Property

        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property nroIntItemFiscalizadoSpecified() As Boolean
            Get
                Return Me.nroIntItemFiscalizadoFieldSpecified
            End Get
            Set(ByVal value As Boolean)
                Me.nroIntItemFiscalizadoFieldSpecified = value
                Me.RaisePropertyChanged("nroIntItemFiscalizadoSpecified")
            End Set
        End Property

        ''' <summary>
        ''' This number and the subCritAssocCritED object at Order 23 travel as independent
        ''' elements, and neither setter updates the other.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Order:=20, Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public Property nroIntSubCritAssocCrit() As Integer
            Get
                Return Me.nroIntSubCritAssocCritField
            End Get
            Set(ByVal value As Integer)
                Me.nroIntSubCritAssocCritField = value
                Me.RaisePropertyChanged("nroIntSubCritAssocCrit")
            End Set
        End Property

        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property nroIntSubCritAssocCritSpecified() As Boolean
            Get
                Return Me.nroIntSubCritAssocCritFieldSpecified
            End Get
            Set(ByVal value As Boolean)
                Me.nroIntSubCritAssocCritFieldSpecified = value
                Me.RaisePropertyChanged("nroIntSubCritAssocCritSpecified")
            End Set
        End Property

        ''' <summary>
        ''' nroIntTipoGrau and the tipoGrauED object at Order 24 follow the same pattern: separate
        ''' elements with no code keeping them consistent.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Order:=21, Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public Property nroIntTipoGrau() As Integer
            Get
                Return Me.nroIntTipoGrauField
            End Get
            Set(ByVal value As Integer)
                Me.nroIntTipoGrauField = value
                Me.RaisePropertyChanged("nroIntTipoGrau")
            End Set
        End Property

        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property nroIntTipoGrauSpecified() As Boolean
            Get
                Return Me.nroIntTipoGrauFieldSpecified
            End Get
            Set(ByVal value As Boolean)
                Me.nroIntTipoGrauFieldSpecified = value
                Me.RaisePropertyChanged("nroIntTipoGrauSpecified")
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(Order:=22, Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public Property nroIntTipoResultado() As Integer
            Get
                Return Me.nroIntTipoResultadoField
            End Get
            Set(ByVal value As Integer)
                Me.nroIntTipoResultadoField = value
                Me.RaisePropertyChanged("nroIntTipoResultado")
            End Set
        End Property

        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property nroIntTipoResultadoSpecified() As Boolean
            Get
                Return Me.nroIntTipoResultadoFieldSpecified
            End Get
            Set(ByVal value As Boolean)
                Me.nroIntTipoResultadoFieldSpecified = value
                Me.RaisePropertyChanged("nroIntTipoResultadoSpecified")
            End Set
        End Property

        ''' <summary>
        ''' Nothing here leaves the element out; there is no Specified flag for reference-typed
        ''' members.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Order:=23, Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public Property subCritAssocCritED() As subCritAssocCritED
            Get
                Return Me.subCritAssocCritEDField
            End Get
            Set(ByVal value As subCritAssocCritED)
                Me.subCritAssocCritEDField = value
                Me.RaisePropertyChanged("subCritAssocCritED")
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(Order:=24, Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public Property tipoGrauED() As tipoGrauED
            Get
                Return Me.tipoGrauEDField
            End Get
            Set(ByVal value As tipoGrauED)
                Me.tipoGrauEDField = value
                Me.RaisePropertyChanged("tipoGrauED")
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(Order:=25, Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public Property tipoResultadoED() As tipoResultadoED
            Get
                Return Me.tipoResultadoEDField
            End Get
            Set(ByVal value As tipoResultadoED)
                Me.tipoResultadoEDField = value
                Me.RaisePropertyChanged("tipoResultadoED")
            End Set
        End Property

        ''' <summary>
        ''' Order 26 is the last element, so a member added after it would need Order 27 to keep the
        ''' sequence contiguous.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Order:=26, Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public Property veiCriterioFiscalizacaoED() As criterioFiscalizacaoVeiED
            Get
                Return Me.veiCriterioFiscalizacaoEDField
            End Get
            Set(ByVal value As criterioFiscalizacaoVeiED)
                Me.veiCriterioFiscalizacaoEDField = value
                Me.RaisePropertyChanged("veiCriterioFiscalizacaoED")
            End Set
        End Property

        ''' <summary>
        ''' Declaring the event this way makes VB generate a backing delegate field named
        ''' PropertyChangedEvent, which RaisePropertyChanged reads directly.
        ''' </summary>
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged

        ''' <summary>
        ''' Every setter in the class calls this helper. Being Protected, it can also be called from
        ''' derived classes.
        ''' </summary>
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            ' The delegate is copied to a local before the test. A handler removed by another
            ' thread between the check and the call therefore cannot turn the call into a
            ' NullReferenceException.
            Dim propertyChanged As System.ComponentModel.PropertyChangedEventHandler = Me.PropertyChangedEvent
            ' With no subscribers, a setter only stores its value and nothing else happens.
            If (Not (propertyChanged) Is Nothing) Then
                ' Handlers run synchronously on the setter's thread. If a handler throws, the
                ' property assignment throws after the backing field has already changed.
                propertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
            End If
        End Sub
    End Class

    <System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://dadoscredenciado.caf.example/"),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.8009"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Partial Public Class criterioFiscalizacaoCrdED
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged

        ''' <summary>
        ''' Backing fields of the nested criterion. As in avaliacaoED, value types are paired with
        ''' Specified flags, while strings and the array rely on Nothing to be omitted.
        ''' </summary>
        Private ajudaField As String

        ''' <summary>
        ''' SByte holds only -128 to 127 and maps to xs:byte. Under Option Strict On, an Integer
        ''' variable must be converted with CSByte before assignment, and an incoming value such as
        ''' 200 fails deserialization.
        ''' </summary>
        Private codGddNaturezaInfrField As SByte

        Private codGddNaturezaInfrFieldSpecified As Boolean

        Private codGddTipoAvaliacaoField As Short

        Private codGddTipoAvaliacaoFieldSpecified As Boolean

        Private crdTipoDestinoCriterioEDField() As crdTipoDestinoCriterioED

        Private dadosSessaoField As sessionED

        Private descricaoField As String

        ''' <summary>
        ''' indHomologacaoCafField and indRelatorioProcessoFisicoField are plain strings with no
        ''' flag. Any text is accepted, and Nothing omits the element.
        ''' </summary>
        Private indHomologacaoCafField As String

        Private indRelatorioProcessoFisicoField As String

        Private nroIntCritFiscCrdField As Integer

        Private nroIntCritFiscCrdFieldSpecified As Boolean

        ''' <summary>
        ''' Together with its flag, temAvaliacao can express three states on the wire: element
        ''' absent, false and true. The Boolean alone holds only two.
        ''' </summary>
        Private temAvaliacaoField As Boolean

        Private temAvaliacaoFieldSpecified As Boolean

        ''' <summary>
        ''' The same -128 to 127 SByte limit applies to tpSituacao.
        ''' </summary>
        Private tpSituacaoField As SByte

        Private tpSituacaoFieldSpecified As Boolean

        <System.Xml.Serialization.XmlElementAttribute(Order:=0, Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public Property ajuda() As String
            Get
                Return Me.ajudaField
            End Get
            Set(ByVal value As String)
                Me.ajudaField = value
                Me.RaisePropertyChanged("ajuda")
            End Set
        End Property

        ''' <summary>
        ''' Order numbering restarts at 0 in each class, because it ranks only the members of the
        ''' type being serialized.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Order:=1, Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public Property codGddNaturezaInfr() As SByte
            Get
                ' Returns 0 when the element was absent; check codGddNaturezaInfrSpecified to tell
                ' that apart from a real 0.
                Return Me.codGddNaturezaInfrField
            End Get
            Set(ByVal value As SByte)
                Me.codGddNaturezaInfrField = value
                Me.RaisePropertyChanged("codGddNaturezaInfr")
            End Set
        End Property

        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property codGddNaturezaInfrSpecified() As Boolean
            Get
                Return Me.codGddNaturezaInfrFieldSpecified
            End Get
            Set(ByVal value As Boolean)
                Me.codGddNaturezaInfrFieldSpecified = value
                Me.RaisePropertyChanged("codGddNaturezaInfrSpecified")
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(Order:=2, Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public Property codGddTipoAvaliacao() As Short
            Get
                Return Me.codGddTipoAvaliacaoField
            End Get
            Set(ByVal value As Short)
                Me.codGddTipoAvaliacaoField = value
                Me.RaisePropertyChanged("codGddTipoAvaliacao")
            End Set
        End Property

        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property codGddTipoAvaliacaoSpecified() As Boolean
            Get
                Return Me.codGddTipoAvaliacaoFieldSpecified
            End Get
            Set(ByVal value As Boolean)
                Me.codGddTipoAvaliacaoFieldSpecified = value
                Me.RaisePropertyChanged("codGddTipoAvaliacaoSpecified")
            End Set
        End Property

        ''' <summary>
        ''' Destination items are written as repeated crdTipoDestinoCriterioED elements directly
        ''' inside this criterion, with Nothing items written as nil elements.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute("crdTipoDestinoCriterioED", Order:=3, Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, IsNullable:=true)>  _
        Public Property crdTipoDestinoCriterioED() As crdTipoDestinoCriterioED()
            Get
                Return Me.crdTipoDestinoCriterioEDField
            End Get
            Set(ByVal value As crdTipoDestinoCriterioED())
                Me.crdTipoDestinoCriterioEDField = value
                Me.RaisePropertyChanged("crdTipoDestinoCriterioED")
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(Order:=4, Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public Property dadosSessao() As sessionED
            Get
                Return Me.dadosSessaoField
            End Get
            Set(ByVal value As sessionED)
                Me.dadosSessaoField = value
                Me.RaisePropertyChanged("dadosSessao")
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(Order:=5, Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public Property descricao() As String
            Get
                Return Me.descricaoField
            End Get
            Set(ByVal value As String)
                Me.descricaoField = value
                ' The description is raised under the name descricao, which differs from the
                ' descricaoCriterio name used on avaliacaoED. Listeners must watch each class's
                ' own names.
                Me.RaisePropertyChanged("descricao")
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(Order:=6, Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public Property indHomologacaoCaf() As String
            Get
                Return Me.indHomologacaoCafField
            End Get
            Set(ByVal value As String)
                Me.indHomologacaoCafField = value
                Me.RaisePropertyChanged("indHomologacaoCaf")
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(Order:=7, Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public Property indRelatorioProcessoFisico() As String
            Get
                Return Me.indRelatorioProcessoFisicoField
            End Get
            Set(ByVal value As String)
                Me.indRelatorioProcessoFisicoField = value
                Me.RaisePropertyChanged("indRelatorioProcessoFisico")
            End Set
        End Property

        ''' <summary>
        ''' Each crdTipoDestinoCriterioED item carries its own nroIntCritFiscCrd. This setter does
        ''' not push its value into those items.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Order:=8, Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public Property nroIntCritFiscCrd() As Integer
            Get
                Return Me.nroIntCritFiscCrdField
            End Get
            Set(ByVal value As Integer)
                Me.nroIntCritFiscCrdField = value
                Me.RaisePropertyChanged("nroIntCritFiscCrd")
            End Set
        End Property

        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property nroIntCritFiscCrdSpecified() As Boolean
            Get
                Return Me.nroIntCritFiscCrdFieldSpecified
            End Get
            Set(ByVal value As Boolean)
                Me.nroIntCritFiscCrdFieldSpecified = value
                Me.RaisePropertyChanged("nroIntCritFiscCrdSpecified")
            End Set
        End Property

        ''' <summary>
        ''' Written as an xs:boolean element only while temAvaliacaoSpecified is True.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Order:=9, Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public Property temAvaliacao() As Boolean
            Get
                Return Me.temAvaliacaoField
            End Get
            Set(ByVal value As Boolean)
                Me.temAvaliacaoField = value
                Me.RaisePropertyChanged("temAvaliacao")
            End Set
        End Property

        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property temAvaliacaoSpecified() As Boolean
            Get
                Return Me.temAvaliacaoFieldSpecified
            End Get
            Set(ByVal value As Boolean)
                Me.temAvaliacaoFieldSpecified = value
                Me.RaisePropertyChanged("temAvaliacaoSpecified")
            End Set
        End Property

        ''' <summary>
        ''' Written as an xs:byte element only while tpSituacaoSpecified is True.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Order:=10, Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public Property tpSituacao() As SByte
            Get
                Return Me.tpSituacaoField
            End Get
            Set(ByVal value As SByte)
                Me.tpSituacaoField = value
                Me.RaisePropertyChanged("tpSituacao")
            End Set
        End Property

        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property tpSituacaoSpecified() As Boolean
            Get
                Return Me.tpSituacaoFieldSpecified
            End Get
            Set(ByVal value As Boolean)
                Me.tpSituacaoFieldSpecified = value
                Me.RaisePropertyChanged("tpSituacaoSpecified")
            End Set
        End Property

        ''' <summary>
        ''' Each class declares its own event and helper, since they share no base class other than
        ''' Object.
        ''' </summary>
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged

        ''' <summary>
        ''' Follows the same local-copy, null-check and synchronous-call sequence as the helper in
        ''' avaliacaoED.
        ''' </summary>
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            Dim propertyChanged As System.ComponentModel.PropertyChangedEventHandler = Me.PropertyChangedEvent
            If (Not (propertyChanged) Is Nothing) Then
                propertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
            End If
        End Sub
    End Class

    <System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://dadoscredenciado.caf.example/"),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.8009"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Partial Public Class crdTipoDestinoCriterioED
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged

        ''' <summary>
        ''' One destination-type link of a criterion. All three numbers are value types, and each is
        ''' paired with its own Specified flag.
        ''' </summary>
        Private codGddTipoDestinoField As Short

        Private codGddTipoDestinoFieldSpecified As Boolean

        Private dadosSessaoField As sessionED

        Private nroIntCritFiscCrdField As Integer

        Private nroIntCritFiscCrdFieldSpecified As Boolean

        Private nroIntTipoDestinoCritCrdField As Integer

        Private nroIntTipoDestinoCritCrdFieldSpecified As Boolean

        ''' <summary>
        ''' Written as an xs:short element, so incoming values are limited to -32768 through 32767.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Order:=0, Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public Property codGddTipoDestino() As Short
            Get
                Return Me.codGddTipoDestinoField
            End Get
            Set(ByVal value As Short)
                Me.codGddTipoDestinoField = value
                Me.RaisePropertyChanged("codGddTipoDestino")
            End Set
        End Property

        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property codGddTipoDestinoSpecified() As Boolean
            Get
                Return Me.codGddTipoDestinoFieldSpecified
            End Get
            Set(ByVal value As Boolean)
                Me.codGddTipoDestinoFieldSpecified = value
                Me.RaisePropertyChanged("codGddTipoDestinoSpecified")
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(Order:=1, Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public Property dadosSessao() As sessionED
            Get
                Return Me.dadosSessaoField
            End Get
            Set(ByVal value As sessionED)
                ' Like the other classes, this keeps its own session reference, separate from the
                ' parent criterion's dadosSessao.
                Me.dadosSessaoField = value
                Me.RaisePropertyChanged("dadosSessao")
            End Set
        End Property

        ''' <summary>
        ''' No code here checks that this number equals the owning criterion's nroIntCritFiscCrd.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Order:=2, Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public Property nroIntCritFiscCrd() As Integer
            Get
                Return Me.nroIntCritFiscCrdField
            End Get
            Set(ByVal value As Integer)
                Me.nroIntCritFiscCrdField = value
                Me.RaisePropertyChanged("nroIntCritFiscCrd")
            End Set
        End Property

        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property nroIntCritFiscCrdSpecified() As Boolean
            Get
                Return Me.nroIntCritFiscCrdFieldSpecified
            End Get
            Set(ByVal value As Boolean)
                Me.nroIntCritFiscCrdFieldSpecified = value
                Me.RaisePropertyChanged("nroIntCritFiscCrdSpecified")
            End Set
        End Property

        ''' <summary>
        ''' nroIntTipoDestinoCritCrd is written only with its flag set. A 0 with the flag False
        ''' produces no element.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Order:=3, Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public Property nroIntTipoDestinoCritCrd() As Integer
            Get
                Return Me.nroIntTipoDestinoCritCrdField
            End Get
            Set(ByVal value As Integer)
                Me.nroIntTipoDestinoCritCrdField = value
                Me.RaisePropertyChanged("nroIntTipoDestinoCritCrd")
            End Set
        End Property

        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property nroIntTipoDestinoCritCrdSpecified() As Boolean
            Get
                Return Me.nroIntTipoDestinoCritCrdFieldSpecified
            End Get
            Set(ByVal value As Boolean)
                Me.nroIntTipoDestinoCritCrdFieldSpecified = value
                Me.RaisePropertyChanged("nroIntTipoDestinoCritCrdSpecified")
            End Set
        End Property

        ''' <summary>
        ''' Raised for both the value properties and their Specified flags, each under its own
        ''' property name.
        ''' </summary>
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged

        ''' <summary>
        ''' If no handler is attached, the call does nothing beyond the null test.
        ''' </summary>
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            Dim propertyChanged As System.ComponentModel.PropertyChangedEventHandler = Me.PropertyChangedEvent
            If (Not (propertyChanged) Is Nothing) Then
                propertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
            End If
        End Sub
    End Class

End Namespace
